' Event handlers in this part of the main form cover the preset editor's GUI scale, font scale,
' anti-aliasing, anisotropic filtering and upscaling controls. The two trackbar handlers only
' rewrite their value labels. The combo box handlers turn the selected text into fixed cost
' figures for CPU, RAM, HDD, GPU, GPU memory, render and shader, and store them in form-level
' fields that each option group owns. They then call CALCULATE_RENDERING, which reads those
' fields. BUILD decides which anti-aliasing handler is live. The upscaling handler also shows,
' hides, enables and locks the related controls.
Imports System.CodeDom.Compiler
Imports System.Data.OleDb
Imports System.Diagnostics.Eventing
Imports System.Management
Imports System.Net.Security
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports System.Windows.Forms.AxHost
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports DCS_Updater_GUI_Utility.Core_Functions.Translations
Imports DCS_Updater_GUI_Utility.Core_Functions.Misc_Functions
Imports DCS_Updater_GUI_Utility.Core_Functions.GPU_Functions
Imports DCS_Updater_GUI_Utility.Core_Functions.UIColors
Imports DCS_Updater_GUI_Utility.Core_Functions.FileSystem
Imports DCS_Updater_GUI_Utility.RTB_ScrollBar
Imports DCS_Updater_GUI_Utility.InputBox
Imports DCS_Updater_GUI_Utility.Core_Functions.UILocalizer
Imports DCS_Updater_GUI_Utility.Auto_Update_Functions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Security.Cryptography

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' Maps trackbar positions 1 to 5 onto 0.25 steps from 1.0x, so position 3 gives 1.0 + (3 - 1)
    ''' * 0.25 = 1.5x. Any other value leaves the label text as it was.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_GUI_Scroll(sender As System.Object) Handles MetroSetTrackBar_USER_GUI.Scroll
        'END USER GUI TRACKBAR LIVE VALUE CHANGE UPDATE AND LABEL CHANGE

        If MetroSetTrackBar_USER_GUI.Value = 1 Then MetroSetLabel_USER_GUI.Text = "1.0x (DEFAULT)"
        ' The checks are separate Ifs rather than ElseIf, but each tests a different value, so at
        ' most one of them can set the label.
        If MetroSetTrackBar_USER_GUI.Value = 2 Then MetroSetLabel_USER_GUI.Text = "1.25x"
        If MetroSetTrackBar_USER_GUI.Value = 3 Then MetroSetLabel_USER_GUI.Text = "1.5x"
        If MetroSetTrackBar_USER_GUI.Value = 4 Then MetroSetLabel_USER_GUI.Text = "1.75x"
        If MetroSetTrackBar_USER_GUI.Value = 5 Then MetroSetLabel_USER_GUI.Text = "2.0x"


    End Sub


    ''' <summary>
    ''' Uses the same 1 to 5 mapping as the GUI scale trackbar, but for the font scale label. Only
    ''' the label changes here.
    ''' </summary>
    Private Sub MetroSetTrackBar_FONTSCALE_Scroll(sender As System.Object) Handles MetroSetTrackBar_USER_FONTSCALE.Scroll
        'END USER GUI TRACKBAR LIVE VALUE CHANGE UPDATE AND LABEL CHANGE

        If MetroSetTrackBar_USER_FONTSCALE.Value = 1 Then MetroSetLabel_SCALEFONT_VALUE.Text = "1.0x (DEFAULT)"
        If MetroSetTrackBar_USER_FONTSCALE.Value = 2 Then MetroSetLabel_SCALEFONT_VALUE.Text = "1.25x"
        If MetroSetTrackBar_USER_FONTSCALE.Value = 3 Then MetroSetLabel_SCALEFONT_VALUE.Text = "1.5x"
        If MetroSetTrackBar_USER_FONTSCALE.Value = 4 Then MetroSetLabel_SCALEFONT_VALUE.Text = "1.75x"
        If MetroSetTrackBar_USER_FONTSCALE.Value = 5 Then MetroSetLabel_SCALEFONT_VALUE.Text = "2.0x"

    End Sub


    ''' <summary>
    ''' Handles the single combined AA mode list used by newer builds. The old handler exits under
    ''' the opposite BUILD test, so for any BUILD only one of the two AA handlers can recalculate.
    ''' </summary>
    Private Sub MetroSetComboBox_NEW_AA_MODE_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles MetroSetComboBox_USER_NEW_AA_MODE.SelectedValueChanged
        ' Selections made while the rendering tab is hidden, such as a preset being loaded into
        ' the controls, change no cost fields and trigger no recalculation.
        If Not TAB_CONTROL_OPTIONS_RENDERING.Visible Then Exit Sub  'INVISIBLE LOOKUP THRU
        ' Builds below NEW_AA_MODES use the separate SSAA and MSAA lists, so this list is ignored
        ' for them.
        If BUILD < NEW_AA_MODES Then Exit Sub


        ' SelectedItem is compared to text, so the items must match these strings exactly. Text
        ' that matches no branch keeps the previous cost values but still recalculates.
        If MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "DISABLED" Then
            RENDER_NEWAAMODE_CPU = 0
            RENDER_NEWAAMODE_RAM = 0
            RENDER_NEWAAMODE_HDD = 0
            RENDER_NEWAAMODE_GPU = 0
            RENDER_NEWAAMODE_GPU_MEM = 0
            RENDER_NEWAAMODE_RENDER = 0
            RENDER_NEWAAMODE_SHADER = 0
        End If

        ' The 2X and 4X multi-sample figures match the old MSAA list, except for the shader cost
        ' (15 and 30 here, 20 and 40 there).
        If MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 2X" Then
            RENDER_NEWAAMODE_CPU = 25
            RENDER_NEWAAMODE_RAM = 10
            RENDER_NEWAAMODE_HDD = 10
            RENDER_NEWAAMODE_GPU = 40
            RENDER_NEWAAMODE_GPU_MEM = 45
            RENDER_NEWAAMODE_RENDER = 40
            RENDER_NEWAAMODE_SHADER = 15
        End If

        If MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 4X" Then
            RENDER_NEWAAMODE_CPU = 50
            RENDER_NEWAAMODE_RAM = 20
            RENDER_NEWAAMODE_HDD = 20
            RENDER_NEWAAMODE_GPU = 85
            RENDER_NEWAAMODE_GPU_MEM = 90
            RENDER_NEWAAMODE_RENDER = 85
            RENDER_NEWAAMODE_SHADER = 30
        End If

        If MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "TEMPORAL ANTI-ALIASING" Then
            RENDER_NEWAAMODE_CPU = 45
            RENDER_NEWAAMODE_RAM = 15
            RENDER_NEWAAMODE_HDD = 15
            RENDER_NEWAAMODE_GPU = 65
            RENDER_NEWAAMODE_GPU_MEM = 55
            RENDER_NEWAAMODE_RENDER = 30
            RENDER_NEWAAMODE_SHADER = 50
        End If

        'NEW!
        If MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "DEEP LEARNING ANTI-ALIASING (RTX)" Then
            ' Deep learning AA has a lower CPU cost than temporal AA (30 against 45) but the
            ' highest shader cost in this list (65).
            RENDER_NEWAAMODE_CPU = 30
            RENDER_NEWAAMODE_RAM = 10
            RENDER_NEWAAMODE_HDD = 10
            RENDER_NEWAAMODE_GPU = 75
            RENDER_NEWAAMODE_GPU_MEM = 60
            RENDER_NEWAAMODE_RENDER = 25
            RENDER_NEWAAMODE_SHADER = 65
        End If

        ' Recalculates once, after every cost field for the chosen mode has been set.
        CALCULATE_RENDERING()

    End Sub

    ''' <summary>
    ''' One handler serves both the SSAA and MSAA lists. On every change it re-reads both
    ''' selections, so either list changing refreshes both sets of fields.
    ''' </summary>
    Private Sub MetroSetComboBox_OLD_AA_Mode_SelectedValueChanged(Sender As Object, e As System.EventArgs) Handles MetroSetComboBox_USER_SSAA.SelectedValueChanged, MetroSetComboBox_USER_MSAA.SelectedValueChanged
        If Not TAB_CONTROL_OPTIONS_RENDERING.Visible Then Exit Sub  'INVISIBLE LOOKUP THRU
        ' Runs only on builds older than NEW_AA_MODES, the reverse of the combined-mode handler.
        If BUILD >= NEW_AA_MODES Then Exit Sub


        ' SSAA fields are set only from the SSAA list, and the MSAA block below sets only MSAA
        ' fields. CALCULATE_RENDERING reads both sets.
        If MetroSetComboBox_USER_SSAA.SelectedItem = "DISABLED" Then
            RENDER_SSAA_CPU = 0
            RENDER_SSAA_RAM = 0
            RENDER_SSAA_HDD = 0
            RENDER_SSAA_GPU = 0
            RENDER_SSAA_GPU_MEM = 0
            RENDER_SSAA_RENDER = 0
            RENDER_SSAA_SHADER = 0
        End If

        If MetroSetComboBox_USER_SSAA.SelectedItem = "1.5X" Then
            RENDER_SSAA_CPU = 30
            RENDER_SSAA_RAM = 15
            RENDER_SSAA_HDD = 15
            RENDER_SSAA_GPU = 50
            RENDER_SSAA_GPU_MEM = 60
            RENDER_SSAA_RENDER = 50
            RENDER_SSAA_SHADER = 20
        End If

        ' 2.0X sets GPU, GPU memory and render to 99.9 instead of the 50 to 60 range used by 1.5X.
        If MetroSetComboBox_USER_SSAA.SelectedItem = "2.0X" Then
            RENDER_SSAA_CPU = 45
            RENDER_SSAA_RAM = 20
            RENDER_SSAA_HDD = 20
            RENDER_SSAA_GPU = 99.9
            RENDER_SSAA_GPU_MEM = 99.9
            RENDER_SSAA_RENDER = 99.9
            RENDER_SSAA_SHADER = 30
        End If


        ' The MSAA figures roughly double from 2X to 4X, for example GPU goes 40 to 85 and shader
        ' 20 to 40.
        If MetroSetComboBox_USER_MSAA.SelectedItem = "DISABLED" Then
            RENDER_MSAA_CPU = 0
            RENDER_MSAA_RAM = 0
            RENDER_MSAA_HDD = 0
            RENDER_MSAA_GPU = 0
            RENDER_MSAA_GPU_MEM = 0
            RENDER_MSAA_RENDER = 0
            RENDER_MSAA_SHADER = 0
        End If

        If MetroSetComboBox_USER_MSAA.SelectedItem = "2X" Then
            RENDER_MSAA_CPU = 25
            RENDER_MSAA_RAM = 10
            RENDER_MSAA_HDD = 10
            RENDER_MSAA_GPU = 40
            RENDER_MSAA_GPU_MEM = 45
            RENDER_MSAA_RENDER = 40
            RENDER_MSAA_SHADER = 20
        End If

        If MetroSetComboBox_USER_MSAA.SelectedItem = "4X" Then
            RENDER_MSAA_CPU = 50
            RENDER_MSAA_RAM = 20
            RENDER_MSAA_HDD = 20
            RENDER_MSAA_GPU = 85
            RENDER_MSAA_GPU_MEM = 90
            RENDER_MSAA_RENDER = 85
            RENDER_MSAA_SHADER = 40
        End If

        ' Recalculates after both the SSAA and MSAA field sets have been refreshed.
        CALCULATE_RENDERING()

    End Sub


    ''' <summary>
    ''' Anisotropic filtering has no BUILD check, so it applies on every build while the rendering
    ''' tab is visible.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_FSAF_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles MetroSetComboBox_USER_FSAF.SelectedValueChanged
        If Not TAB_CONTROL_OPTIONS_RENDERING.Visible Then Exit Sub  'INVISIBLE LOOKUP THRU


        ' All seven anisotropic fields are reset together, so switching from a higher level back
        ' to DISABLED leaves no old cost behind.
        If MetroSetComboBox_USER_FSAF.SelectedItem = "DISABLED" Then
            RENDER_ANISOTROPHIC_CPU = 0
            RENDER_ANISOTROPHIC_RAM = 0
            RENDER_ANISOTROPHIC_HDD = 0
            RENDER_ANISOTROPHIC_GPU = 0
            RENDER_ANISOTROPHIC_GPU_MEM = 0
            RENDER_ANISOTROPHIC_SHADER = 0
            RENDER_ANISOTROPHIC_RENDER = 0
        End If

        ' Each level doubles the GPU memory cost, from 10 at 2X to 20, 40 and then 80 at 16X,
        ' while CPU goes from 2.5 to 5, 10 and then 20.
        If MetroSetComboBox_USER_FSAF.SelectedItem = "2X" Then
            RENDER_ANISOTROPHIC_CPU = 2.5
            RENDER_ANISOTROPHIC_RAM = 5
            RENDER_ANISOTROPHIC_HDD = 5
            RENDER_ANISOTROPHIC_GPU = 5
            RENDER_ANISOTROPHIC_GPU_MEM = 10
            RENDER_ANISOTROPHIC_SHADER = 5
            RENDER_ANISOTROPHIC_RENDER = 6
        End If

        If MetroSetComboBox_USER_FSAF.SelectedItem = "4X" Then
            RENDER_ANISOTROPHIC_CPU = 5
            RENDER_ANISOTROPHIC_RAM = 10
            RENDER_ANISOTROPHIC_HDD = 10
            RENDER_ANISOTROPHIC_GPU = 10
            RENDER_ANISOTROPHIC_GPU_MEM = 20
            RENDER_ANISOTROPHIC_SHADER = 10
            RENDER_ANISOTROPHIC_RENDER = 12
        End If

        If MetroSetComboBox_USER_FSAF.SelectedItem = "8X" Then
            RENDER_ANISOTROPHIC_CPU = 10
            RENDER_ANISOTROPHIC_RAM = 15
            RENDER_ANISOTROPHIC_HDD = 15
            RENDER_ANISOTROPHIC_GPU = 15
            RENDER_ANISOTROPHIC_GPU_MEM = 40
            RENDER_ANISOTROPHIC_SHADER = 20
            RENDER_ANISOTROPHIC_RENDER = 25
        End If

        ' 16X is the only level where GPU memory (80) far exceeds the GPU cost (20).
        If MetroSetComboBox_USER_FSAF.SelectedItem = "16X" Then
            RENDER_ANISOTROPHIC_CPU = 20
            RENDER_ANISOTROPHIC_RAM = 20
            RENDER_ANISOTROPHIC_HDD = 20
            RENDER_ANISOTROPHIC_GPU = 20
            RENDER_ANISOTROPHIC_GPU_MEM = 80
            RENDER_ANISOTROPHIC_SHADER = 40
            RENDER_ANISOTROPHIC_RENDER = 50
        End If

        ' Recalculates with the new anisotropic figures.
        CALCULATE_RENDERING()


    End Sub
    ''' <summary>
    ''' Unlike the other combo handlers, this one always updates control visibility and lock state,
    ''' even while the rendering tab is hidden. Only the recalculation at the end is guarded.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_UPSAMPLE_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles MetroSetComboBox_USER_UPSCALING.SelectedIndexChanged

        'TURN OFF UPSAMPLING
        If MetroSetComboBox_USER_UPSCALING.SelectedItem = "OFF" Then

            ' OFF hides the scale, sharpness and DLSS mode controls and unlocks all three AA
            ' lists, which undoes the locks that the FSR or DLSS branches set.
            MetroSetLabel_UPSCALING_SCALE.Visible = False
            MetroSetLabel_UPSCALING_SHARPNESS.Visible = False
            MetroSetTrackBar_USER_UPSCALING_SCALE.Visible = False
            MetroSetTrackBar_UPSCALING_SHARPNESS.Visible = False
            MetroSetLabel_UPSCALING_SCALE_VALUE.Visible = False
            MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Visible = False
            MetroSetComboBox_USER_DLSS_MODE.Visible = False
            MetroSetComboBox_USER_MSAA.Enabled = True
            MetroSetComboBox_USER_SSAA.Enabled = True
            MetroSetComboBox_USER_NEW_AA_MODE.Enabled = True

            'Turn Rendering to Zero
            RENDER_UPSCALING_CPU = 0
            RENDER_UPSCALING_RAM = 0
            RENDER_UPSCALING_HDD = 0
            RENDER_UPSCALING_GPU = 0
            RENDER_UPSCALING_GPU_MEM = 0
            RENDER_UPSCALING_RENDER = 0
            RENDER_UPSCALING_SHADER = 0

            'NATIVE IMAGE SCALING
        ElseIf MetroSetComboBox_USER_UPSCALING.SelectedItem = "NIS (Native)" Then


            ' NIS shows the shared scale and sharpness trackbars and retitles their labels. The
            ' DLSS mode list stays hidden and every AA list stays usable.
            MetroSetLabel_UPSCALING_SCALE.Visible = True
            MetroSetLabel_UPSCALING_SHARPNESS.Visible = True
            MetroSetLabel_UPSCALING_SCALE.Text = "Native Image Scaling"
            MetroSetLabel_UPSCALING_SHARPNESS.Text = "Native Image Sharpening"
            MetroSetTrackBar_USER_UPSCALING_SCALE.Visible = True
            MetroSetTrackBar_UPSCALING_SHARPNESS.Visible = True
            MetroSetLabel_UPSCALING_SCALE_VALUE.Visible = True
            MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Visible = True
            MetroSetComboBox_USER_DLSS_MODE.Visible = False
            MetroSetComboBox_USER_MSAA.Enabled = True
            MetroSetComboBox_USER_SSAA.Enabled = True
            MetroSetComboBox_USER_NEW_AA_MODE.Enabled = True

            RENDER_UPSCALING_CPU = 20
            RENDER_UPSCALING_RAM = 25
            RENDER_UPSCALING_HDD = 25
            RENDER_UPSCALING_GPU = 65
            RENDER_UPSCALING_GPU_MEM = 30
            RENDER_UPSCALING_RENDER = 30
            RENDER_UPSCALING_SHADER = 65

            'AMD FSR

        ElseIf MetroSetComboBox_USER_UPSCALING.SelectedItem = "AMD FSR" Then


            ' FSR reuses the same trackbars with its own label titles.
            MetroSetLabel_UPSCALING_SCALE.Visible = True
            MetroSetLabel_UPSCALING_SHARPNESS.Visible = True
            MetroSetLabel_UPSCALING_SCALE.Text = "AMD FSR Scaling"
            MetroSetLabel_UPSCALING_SHARPNESS.Text = "AMD FSR Sharpening"
            MetroSetTrackBar_USER_UPSCALING_SCALE.Visible = True
            MetroSetTrackBar_UPSCALING_SHARPNESS.Visible = True
            MetroSetLabel_UPSCALING_SCALE_VALUE.Visible = True
            MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Visible = True
            MetroSetComboBox_USER_DLSS_MODE.Visible = False
            MetroSetComboBox_USER_MSAA.Enabled = True
            MetroSetComboBox_USER_SSAA.Enabled = True
            ' FSR locks only the combined AA mode list and leaves SSAA and MSAA usable.
            MetroSetComboBox_USER_NEW_AA_MODE.Enabled = False

            RENDER_UPSCALING_CPU = 15
            RENDER_UPSCALING_RAM = 20
            RENDER_UPSCALING_HDD = 20
            RENDER_UPSCALING_GPU = 75
            RENDER_UPSCALING_GPU_MEM = 25
            RENDER_UPSCALING_RENDER = 30
            RENDER_UPSCALING_SHADER = 70

            'nVidia DLSS

        ElseIf MetroSetComboBox_USER_UPSCALING.SelectedItem = "NVIDIA DLSS" Then

            ' DLSS is the only choice that shows the DLSS mode list.
            MetroSetLabel_UPSCALING_SCALE.Visible = True
            MetroSetLabel_UPSCALING_SHARPNESS.Visible = True
            MetroSetLabel_UPSCALING_SCALE.Text = "nVidia DLSS Scaling"
            MetroSetLabel_UPSCALING_SHARPNESS.Text = "nVidia DLSS Sharpening"
            MetroSetTrackBar_USER_UPSCALING_SCALE.Visible = True
            MetroSetTrackBar_UPSCALING_SHARPNESS.Visible = True
            MetroSetLabel_UPSCALING_SCALE_VALUE.Visible = True
            MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Visible = True
            MetroSetComboBox_USER_DLSS_MODE.Visible = True

            'TURN OFF MSAA AND SSAA
            MetroSetComboBox_USER_MSAA.SelectedItem = "DISABLED"
            ' Both old AA lists are forced to DISABLED before they are locked, so a locked list
            ' cannot keep a non-zero cost. If these assignments raise SelectedValueChanged, the
            ' old AA handler reruns under its own guards.
            MetroSetComboBox_USER_SSAA.SelectedItem = "DISABLED"

            'LOCK MSAA AND SSAA ENABLED BUTTONS
            MetroSetComboBox_USER_MSAA.Enabled = False
            ' The locks stay in place until the user picks OFF, NIS or the empty item, since each
            ' of those re-enables these lists.
            MetroSetComboBox_USER_SSAA.Enabled = False


            ' The combined AA list is locked here too, without resetting its current selection.
            MetroSetComboBox_USER_NEW_AA_MODE.Enabled = False

            ' DLSS has the lowest CPU cost (10) and the highest shader cost (80) of the upscalers.
            RENDER_UPSCALING_CPU = 10
            RENDER_UPSCALING_RAM = 20
            RENDER_UPSCALING_HDD = 20
            RENDER_UPSCALING_GPU = 75
            RENDER_UPSCALING_GPU_MEM = 25
            RENDER_UPSCALING_RENDER = 30
            RENDER_UPSCALING_SHADER = 80

        ElseIf MetroSetComboBox_USER_UPSCALING.SelectedItem = "" Then
            'SAFE ALL OTHER OPTIONS

            MetroSetLabel_UPSCALING_SCALE.Visible = False
            ' An empty selection is treated exactly like OFF, both for the controls and for the
            ' zeroed costs.
            MetroSetLabel_UPSCALING_SHARPNESS.Visible = False
            MetroSetTrackBar_USER_UPSCALING_SCALE.Visible = False
            MetroSetTrackBar_UPSCALING_SHARPNESS.Visible = False
            MetroSetLabel_UPSCALING_SCALE_VALUE.Visible = False
            MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Visible = False
            MetroSetComboBox_USER_DLSS_MODE.Visible = False
            MetroSetComboBox_USER_MSAA.Enabled = True
            MetroSetComboBox_USER_SSAA.Enabled = True
            MetroSetComboBox_USER_NEW_AA_MODE.Enabled = True

            RENDER_UPSCALING_CPU = 0
            RENDER_UPSCALING_RAM = 0
            RENDER_UPSCALING_HDD = 0
            RENDER_UPSCALING_GPU = 0
            RENDER_UPSCALING_GPU_MEM = 0
            RENDER_UPSCALING_RENDER = 0
            RENDER_UPSCALING_SHADER = 0


        End If

        ' Recalculates only when the rendering tab is shown and BUILD is at least UPSCALING. On
        ' older builds the upscaling fields are updated but not applied here.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible AndAlso BUILD >= UPSCALING Then CALCULATE_RENDERING()


    End Sub

End Class
