' Slider handlers for a preset editor, and routines that relabel the build and preset slots. Each
' handler first writes a value label for its slider. When the preset editor tab is visible, it
' then turns the slider value into seven cost strings (CPU, RAM, HDD, GPU, GPU memory, shader,
' render) in shared TERRAN_* fields. It calls CALCULATE_RENDERING only after all seven of its
' fields are assigned. The slot routines copy text already held in shared SLOT* and MINI_SLOT*
' fields into systray menu items and Form_Mini buttons. They read no folders themselves.
Imports System.Management
Imports System.Security.AccessControl
Imports System.Security.Cryptography
Imports MetroSet_UI.Components
Imports Newtonsoft.Json

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Sets the preload label in km² with a tier word. When the editor tab is visible, it also
    ''' derives preload costs from the slider value.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_PRELOAD_Scroll(sender As Object) Handles MetroSetTrackBar_USER_PRELOAD.Scroll

        ' These checks run in sequence and each may overwrite the text. Below 30000 gives LOW,
        ' 30000 to 60000 gives MEDIUM, and above 60000 gives HIGH. Value / 1000 is floating
        ' division, so 45500 shows as "45.5 km² (MEDIUM)".
        If MetroSetTrackBar_USER_PRELOAD.Value < 30000 Then
            MetroSetLabel_USER_PRELOAD_VALUE.Text = CStr(MetroSetTrackBar_USER_PRELOAD.Value / 1000) + " km² (LOW)"
        End If
        If MetroSetTrackBar_USER_PRELOAD.Value >= 30000 Then
            MetroSetLabel_USER_PRELOAD_VALUE.Text = CStr(MetroSetTrackBar_USER_PRELOAD.Value / 1000) + " km² (MEDIUM)"
        End If
        If MetroSetTrackBar_USER_PRELOAD.Value > 60000 Then
            MetroSetLabel_USER_PRELOAD_VALUE.Text = CStr(MetroSetTrackBar_USER_PRELOAD.Value / 1000) + " km² (HIGH)"
        End If

        ' These exact-value checks come after the tier checks so they win. 150000 replaces HIGH
        ' with MAXIMUM, and 100 replaces LOW with MINIMUM ("0.1 km²"). Reordering them would let a
        ' tier word overwrite them.
        If MetroSetTrackBar_USER_PRELOAD.Value = 150000 Then
            MetroSetLabel_USER_PRELOAD_VALUE.Text = CStr(MetroSetTrackBar_USER_PRELOAD.Value / 1000) + " km² (MAXIMUM)"
        End If
        If MetroSetTrackBar_USER_PRELOAD.Value = 100 Then
            MetroSetLabel_USER_PRELOAD_VALUE.Text = CStr(MetroSetTrackBar_USER_PRELOAD.Value / 1000) + " km² (MINIMUM)"
        End If

        ' The cost fields and the recalculation only update while the preset editor tab is
        ' visible. Otherwise only the label changes.
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then

            ' Value / 1500 is the base unit, then each resource scales it. For 45000 the base is
            ' 30, so CPU, GPU, shader and render get 20, RAM and HDD get 120, and GPU memory gets
            ' 150. Uneven values leave fractions in the strings, e.g. 1000 gives about 0.444 for
            ' CPU.
            TERRAN_PRLD_CPU = CStr((MetroSetTrackBar_USER_PRELOAD.Value / 1500) / 1.5)
            TERRAN_PRLD_RAM = CStr((MetroSetTrackBar_USER_PRELOAD.Value / 1500) * 4)
            TERRAN_PRLD_HDD = CStr((MetroSetTrackBar_USER_PRELOAD.Value / 1500) * 4)
            TERRAN_PRLD_GPU = CStr((MetroSetTrackBar_USER_PRELOAD.Value / 1500) / 1.5)
            TERRAN_PRLD_GPU_MEM = CStr((MetroSetTrackBar_USER_PRELOAD.Value / 1500) * 5)
            TERRAN_PRLD_SHADER = CStr((MetroSetTrackBar_USER_PRELOAD.Value / 1500) / 1.5)
            TERRAN_PRLD_RENDER = CStr((MetroSetTrackBar_USER_PRELOAD.Value / 1500) / 1.5)

            ' Runs after all seven preload fields are set, so the recalculation sees a complete
            ' group.
            CALCULATE_RENDERING()

        End If

    End Sub

    ''' <summary>
    ''' The slider steps are shown as tenths of 100 %. Step 1 is labelled MINIMUM and step 10
    ''' MAXIMUM; every other step gets the plain label first.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_SCENERY_QUALITY_Scroll(sender As Object) Handles MetroSetTrackBar_USER_SCENERY_QUALITY.Scroll


        MetroSetLabel_USER_SCNRYQUAL_VALUE.Text = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10) + " %"
        If MetroSetTrackBar_USER_SCENERY_QUALITY.Value = 1 Then
            MetroSetLabel_USER_SCNRYQUAL_VALUE.Text = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10) + " % (MINIMUM)"
        End If
        If MetroSetTrackBar_USER_SCENERY_QUALITY.Value = 10 Then
            MetroSetLabel_USER_SCNRYQUAL_VALUE.Text = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10) + " % (MAXIMUM)"
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then

            ' Integer multiplication keeps these strings whole. Step 7 gives 70 for every resource
            ' except HDD, which uses half the weight and gets 35.
            TERRAN_SRNQ_CPU = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10)
            TERRAN_SRNQ_RAM = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10)
            TERRAN_SRNQ_HDD = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 5)

            TERRAN_SRNQ_GPU = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10)
            TERRAN_SRNQ_GPU_MEM = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10)
            TERRAN_SRNQ_SHADER = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10)
            TERRAN_SRNQ_RENDER = CStr(MetroSetTrackBar_USER_SCENERY_QUALITY.Value * 10)

            CALCULATE_RENDERING()
        End If
    End Sub


    ''' <summary>
    ''' Forest detail follows the same label and cost pattern as scenery quality, but writes the
    ''' TERRAN_FRNQ_* fields.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_FORREST_DETAILS_Scroll(sender As Object) Handles MetroSetTrackBar_USER_FORREST_DETAILS.Scroll

        MetroSetLabel_USER_FRRSTQUAL_VALUE.Text = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10) + " %"
        If MetroSetTrackBar_USER_FORREST_DETAILS.Value = 1 Then
            MetroSetLabel_USER_FRRSTQUAL_VALUE.Text = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10) + " % (MINIMUM)"
        End If
        If MetroSetTrackBar_USER_FORREST_DETAILS.Value = 10 Then
            MetroSetLabel_USER_FRRSTQUAL_VALUE.Text = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10) + " % (MAXIMUM)"
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then

            TERRAN_FRNQ_CPU = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10)
            TERRAN_FRNQ_RAM = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10)
            ' HDD again takes half weight: step 4 gives 20 here against 40 for the other
            ' resources.
            TERRAN_FRNQ_HDD = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 5)

            TERRAN_FRNQ_GPU = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10)
            TERRAN_FRNQ_GPU_MEM = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10)
            TERRAN_FRNQ_SHADER = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10)
            TERRAN_FRNQ_RENDER = CStr(MetroSetTrackBar_USER_FORREST_DETAILS.Value * 10)

            CALCULATE_RENDERING()

        End If
    End Sub

    ''' <summary>
    ''' The raw slider value is shown directly as a percentage. Exactly 30 is marked MINIMUM and
    ''' exactly 100 MAXIMUM.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_FORREST_VIS_Scroll(sender As Object) Handles MetroSetTrackBar_USER_FORREST_VIS.Scroll
        MetroSetLabel_USER_FRRSTDIST_VALUE.Text = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value) + " %"
        If MetroSetTrackBar_USER_FORREST_VIS.Value = 30 Then
            MetroSetLabel_USER_FRRSTDIST_VALUE.Text = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value) + " % (MINIMUM)"
        End If

        If MetroSetTrackBar_USER_FORREST_VIS.Value = 100 Then
            MetroSetLabel_USER_FRRSTDIST_VALUE.Text = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value) + " % (MAXIMUM)"
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then

            TERRAN_FRND_CPU = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value)
            TERRAN_FRND_RAM = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value)
            ' Floating division by 2 means an odd value such as 45 stores "22.5" while the other
            ' resources store "45".
            TERRAN_FRND_HDD = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value / 2)

            TERRAN_FRND_GPU = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value)
            TERRAN_FRND_GPU_MEM = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value)
            TERRAN_FRND_SHADER = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value)
            TERRAN_FRND_RENDER = CStr(MetroSetTrackBar_USER_FORREST_VIS.Value)

            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Grass distance is labelled in metres. 0 is marked MINIMUM and 1500 MAXIMUM.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_GRASS_Scroll(sender As Object) Handles MetroSetTrackBar_USER_GRASS.Scroll
        MetroSetLabel_USER_CLUTTER_VALUE.Text = CStr(MetroSetTrackBar_USER_GRASS.Value) + " m"
        If MetroSetTrackBar_USER_GRASS.Value = 0 Then
            MetroSetLabel_USER_CLUTTER_VALUE.Text = CStr(MetroSetTrackBar_USER_GRASS.Value) + " m (MINIMUM)"
        End If

        If MetroSetTrackBar_USER_GRASS.Value = 1500 Then
            MetroSetLabel_USER_CLUTTER_VALUE.Text = CStr(MetroSetTrackBar_USER_GRASS.Value) + " m (MAXIMUM)"
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then

            ' Each resource uses its own divisor. At 300 m, CPU, RAM and HDD get 15, GPU and
            ' render get 20, and GPU memory and shader get 300 / 17, about 17.65, kept with its
            ' fractional digits.
            TERRAN_CLDN_CPU = CStr(MetroSetTrackBar_USER_GRASS.Value / 20)
            TERRAN_CLDN_RAM = CStr(MetroSetTrackBar_USER_GRASS.Value / 20)
            TERRAN_CLDN_HDD = CStr(MetroSetTrackBar_USER_GRASS.Value / 20)

            TERRAN_CLDN_GPU = CStr(MetroSetTrackBar_USER_GRASS.Value / 15)
            TERRAN_CLDN_GPU_MEM = CStr(MetroSetTrackBar_USER_GRASS.Value / 17)
            TERRAN_CLDN_SHADER = CStr(MetroSetTrackBar_USER_GRASS.Value / 17)
            TERRAN_CLDN_RENDER = CStr(MetroSetTrackBar_USER_GRASS.Value / 15)
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Smoke steps are shown times ten as a percentage. Step 0 is marked MINIMUM and step 10
    ''' MAXIMUM.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_SMOKE_Scroll(sender As Object) Handles MetroSetTrackBar_USER_SMOKE.Scroll
        MetroSetLabel_USER_CHIMSMK_VALUE.Text = CStr(MetroSetTrackBar_USER_SMOKE.Value * 10) + " %"
        If MetroSetTrackBar_USER_SMOKE.Value = 0 Then
            MetroSetLabel_USER_CHIMSMK_VALUE.Text = CStr(MetroSetTrackBar_USER_SMOKE.Value * 10) + " % (MINIMUM)"
        End If

        If MetroSetTrackBar_USER_SMOKE.Value = 10 Then
            MetroSetLabel_USER_CHIMSMK_VALUE.Text = CStr(MetroSetTrackBar_USER_SMOKE.Value * 10) + " % (MAXIMUM)"
        End If


        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then

            ' The weights differ per resource. Step 6 gives 30 for CPU, RAM and HDD, 60 for GPU
            ' and render, and 48 for GPU memory and shader.
            TERRAN_CSDN_CPU = CStr(MetroSetTrackBar_USER_SMOKE.Value * 5)
            TERRAN_CSDN_RAM = CStr(MetroSetTrackBar_USER_SMOKE.Value * 5)
            TERRAN_CSDN_HDD = CStr(MetroSetTrackBar_USER_SMOKE.Value * 5)

            TERRAN_CSDN_GPU = CStr(MetroSetTrackBar_USER_SMOKE.Value * 10)
            TERRAN_CSDN_GPU_MEM = CStr(MetroSetTrackBar_USER_SMOKE.Value * 8)
            TERRAN_CSDN_SHADER = CStr(MetroSetTrackBar_USER_SMOKE.Value * 8)
            TERRAN_CSDN_RENDER = CStr(MetroSetTrackBar_USER_SMOKE.Value * 10)

            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Birds only update the label. No TERRAN_* fields change and CALCULATE_RENDERING is not
    ''' called, so this slider has no effect on the computed totals.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_BIRDS_Scroll(sender As Object) Handles MetroSetTrackBar_USER_BIRDS.Scroll
        MetroSetLabel_USER_BIRDS_VALUE.Text = CStr(MetroSetTrackBar_USER_BIRDS.Value * 10) + " %"

        If MetroSetTrackBar_USER_BIRDS.Value = 0 Then
            ' At 0 the unscaled value prints the same "0" as the scaled form would.
            MetroSetLabel_USER_BIRDS_VALUE.Text = CStr(MetroSetTrackBar_USER_BIRDS.Value) + " % (MINIMUM)"
        End If

        ' Step 10 reads "100 % (EST. DAILY AVG.)". Step 100 is the MAXIMUM mark and reads "1000
        ' %".
        If MetroSetTrackBar_USER_BIRDS.Value = 10 Then
            MetroSetLabel_USER_BIRDS_VALUE.Text = CStr(MetroSetTrackBar_USER_BIRDS.Value * 10) + " % (EST. DAILY AVG.)"
        End If

        If MetroSetTrackBar_USER_BIRDS.Value = 100 Then
            MetroSetLabel_USER_BIRDS_VALUE.Text = CStr(MetroSetTrackBar_USER_BIRDS.Value * 10) + " % (MAXIMUM)"
        End If


    End Sub

    ''' <summary>
    ''' Runs the build-label rebuild below on every call.
    ''' </summary>
    Private Sub UPDATE_BUILDS_Enable(enable As Boolean)

        FOLDER_SCAN_AND_VERIFY_UPDATE_BUILDS()

    End Sub

    ''' <summary>
    ''' Rebuilds the six systray build entries and six Form_Mini slot buttons from the SLOTn fields.
    ''' These fields must already be filled before the call, because this routine only formats them.
    ''' </summary>
    Sub FOLDER_SCAN_AND_VERIFY_UPDATE_BUILDS()

        ' Each systray entry is a single line: build name, then branch and version after comma
        ' separators.
        SYSTRAY_BUILD01ToolStripMenuItem.Text = ("" + SLOT1_BUILDNAME) + ", Branch: " + SLOT1_BRANCH + ", Version: " + SLOT1_BUILDVERSION
        SYSTRAY_BUILD02ToolStripMenuItem.Text = ("" + SLOT2_BUILDNAME) + ", Branch: " + SLOT2_BRANCH + ", Version: " + SLOT2_BUILDVERSION
        SYSTRAY_BUILD03ToolStripMenuItem.Text = ("" + SLOT3_BUILDNAME) + ", Branch: " + SLOT3_BRANCH + ", Version: " + SLOT3_BUILDVERSION
        SYSTRAY_BUILD04ToolStripMenuItem.Text = ("" + SLOT4_BUILDNAME) + ", Branch: " + SLOT4_BRANCH + ", Version: " + SLOT4_BUILDVERSION
        SYSTRAY_BUILD05ToolStripMenuItem.Text = ("" + SLOT5_BUILDNAME) + ", Branch: " + SLOT5_BRANCH + ", Version: " + SLOT5_BUILDVERSION
        SYSTRAY_BUILD06ToolStripMenuItem.Text = ("" + SLOT6_BUILDNAME) + ", Branch: " + SLOT6_BRANCH + ", Version: " + SLOT6_BUILDVERSION

        ' Mini buttons use MINI_SLOTn_NAME instead of the build name. They stack four lines joined
        ' by Environment.NewLine: name, platform, branch and version.
        Form_Mini.Button_MINI_SLOT1.Text = MINI_SLOT1_NAME & Environment.NewLine & "Platform: " & SLOT1_PLATFORM & Environment.NewLine & "Branch: " & SLOT1_BRANCH & Environment.NewLine & "Version: " & SLOT1_BUILDVERSION
        Form_Mini.Button_MINI_SLOT2.Text = MINI_SLOT2_NAME & Environment.NewLine & "Platform: " & SLOT2_PLATFORM & Environment.NewLine & "Branch: " & SLOT2_BRANCH & Environment.NewLine & "Version: " & SLOT2_BUILDVERSION
        Form_Mini.Button_MINI_SLOT3.Text = MINI_SLOT3_NAME & Environment.NewLine & "Platform: " & SLOT3_PLATFORM & Environment.NewLine & "Branch: " & SLOT3_BRANCH & Environment.NewLine & "Version: " & SLOT3_BUILDVERSION
        Form_Mini.Button_MINI_SLOT4.Text = MINI_SLOT4_NAME & Environment.NewLine & "Platform: " & SLOT4_PLATFORM & Environment.NewLine & "Branch: " & SLOT4_BRANCH & Environment.NewLine & "Version: " & SLOT4_BUILDVERSION
        Form_Mini.Button_MINI_SLOT5.Text = MINI_SLOT5_NAME & Environment.NewLine & "Platform: " & SLOT5_PLATFORM & Environment.NewLine & "Branch: " & SLOT5_BRANCH & Environment.NewLine & "Version: " & SLOT5_BUILDVERSION
        Form_Mini.Button_MINI_SLOT6.Text = MINI_SLOT6_NAME & Environment.NewLine & "Platform: " & SLOT6_PLATFORM & Environment.NewLine & "Branch: " & SLOT6_BRANCH & Environment.NewLine & "Version: " & SLOT6_BUILDVERSION

    End Sub


    ''' <summary>
    ''' Runs the preset-label rebuild below on every call.
    ''' </summary>
    Private Sub UPDATE_PRESETS_Enable(enable As Boolean)

        FOLDER_SCAN_AND_VERIFY_UPDATE_PRESETS()

    End Sub

    ''' <summary>
    ''' Relabels the four systray preset entries for the selected build slot. Slots are tested from
    ''' 1 to 6 with ElseIf, so if several slot items are checked the lowest-numbered one wins.
    ''' </summary>
    Sub FOLDER_SCAN_AND_VERIFY_UPDATE_PRESETS()

        If HOME_SLOT1BUILDToolStripMenuItem1.Checked Then
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT01_PRESET01_NAME
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT01_PRESET02_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT01_PRESET03_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT01_PRESET04_NAME
        ElseIf HOME_SLOT2BUILDToolStripMenuItem1.Checked Then
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT02_PRESET01_NAME
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT02_PRESET02_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT02_PRESET03_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT02_PRESET04_NAME
        ElseIf HOME_SLOT3BUILDToolStripMenuItem1.Checked Then
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT03_PRESET01_NAME
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT03_PRESET02_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT03_PRESET03_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT03_PRESET04_NAME
        ElseIf HOME_SLOT4BUILDToolStripMenuItem1.Checked Then
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT04_PRESET01_NAME
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT04_PRESET02_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT04_PRESET03_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT04_PRESET04_NAME
        ElseIf HOME_SLOT5BUILDToolStripMenuItem1.Checked Then
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT05_PRESET01_NAME
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT05_PRESET02_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT05_PRESET03_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT05_PRESET04_NAME
        ElseIf HOME_SLOT6BUILDToolStripMenuItem1.Checked Then
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT06_PRESET01_NAME
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT06_PRESET02_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT06_PRESET03_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT06_PRESET04_NAME
        Else
            SYSTRAY_PRESET_01_MenuItem.Text = "Preset #1"
            SYSTRAY_PRESET_02_MenuItem.Text = "Preset #2"
            SYSTRAY_PRESET_03_MenuItem.Text = "Preset #3"
            SYSTRAY_PRESET_04_MenuItem.Text = "Preset #4"
        End If

    End Sub

    ''' <summary>
    ''' The scan button delegates all work to FOLDER_SCAN_AND_VERIFY.
    ''' </summary>
    Private Sub Button_SCAN_SIMBUILDS_Click(sender As Object, e As EventArgs) Handles Button_SCAN_SIMBUILDS.Click
        FOLDER_SCAN_AND_VERIFY()
    End Sub
End Class
