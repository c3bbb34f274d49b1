' Event handlers for the rendering part of the main form's options editor. The trackbar Scroll
' handlers turn the raw slider value into a label with a descriptive tag, and reset the slider if
' it lies outside its Minimum..Maximum. The combo box and field-of-view handlers write
' per-resource cost figures into shared RENDER_* fields: CPU, RAM, HDD, GPU, GPU memory, shader
' and render. They then call CALCULATE_RENDERING, and only while TAB_CONTROL_OPTIONS_RENDERING is
' visible. The two anti-aliasing handlers compare the same two versions with opposite tests, so
' for a given BUILD only one of them ever updates its fields.
Imports DCS_Updater_GUI_Utility.Core_Functions.Common
Imports DCS_Updater_GUI_Utility.Core_Functions.OPENALLDATA
Imports DCS_Updater_GUI_Utility.Core_Functions.OPTIONSDATA

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Shows the frame-rate cap: the number goes into the OPTIONS_EDITOR_RENDER_MAX_FPS text box
    ''' and the unit and tag go into OPTIONS_EDITOR_RENDER_FPS_VALUE.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Scroll
        ' The plain suffix is written first so that the exact-value tests below can overwrite it.
        ' Any value other than 30, 180 or 300 keeps just " Hz".
        OPTIONS_EDITOR_RENDER_FPS_VALUE.Text() = " Hz"
        ' Skipped while the text box has focus, so scrolling never replaces what the user is
        ' typing. The Integer value is implicitly converted to text.
        If OPTIONS_EDITOR_RENDER_MAX_FPS.Focused = False Then OPTIONS_EDITOR_RENDER_MAX_FPS.Text() = OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value
        ' The three tags are exclusive exact matches. For example, a value of 180 ends as " Hz
        ' (DEFAULT LIMIT)" and 181 as " Hz".
        If OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value = 30 Then OPTIONS_EDITOR_RENDER_FPS_VALUE.Text() = " Hz (MINIMUM LIMIT)"
        If OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value = 180 Then OPTIONS_EDITOR_RENDER_FPS_VALUE.Text() = " Hz (DEFAULT LIMIT)"
        If OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value = 300 Then OPTIONS_EDITOR_RENDER_FPS_VALUE.Text() = " Hz (MAXIMUM LIMIT)"
        ' The range check runs after the labels are written and puts the slider back at 60.
        If OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value > OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Maximum Or OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value < OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Minimum Then OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value = 60
    End Sub

    ''' <summary>
    ''' The slider holds gamma times ten, so the label divides by 10. For example, 22 becomes "2.2
    ''' (DEFAULT)". The Double is formatted with the current culture's decimal separator.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Scroll
        ' The LOW/HIGH tests split at 22, and the exact tests after them override those tags.
        If OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value < 22 Then OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value / 10 & " (LOW)"
        If OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value > 22 Then OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value / 10 & " (HIGH)"
        ' Order matters here. A value of 35 is first labelled "3.5 (HIGH)" above, then relabelled
        ' "3.5 (MAXIMUM)". Likewise, 10 goes from "1 (LOW)" to "1 (MINIMUM)" two lines down.
        If OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = 35 Then OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value / 10 & " (MAXIMUM)"
        If OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = 22 Then OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value / 10 & " (DEFAULT)"
        If OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = 10 Then OPTIONS_EDITOR_RENDER_GAMMA_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value / 10 & " (MINIMUM)"
        ' Out-of-range values are reset to 22, the value tagged DEFAULT above.
        If OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value > OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Maximum Or OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value < OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Minimum Then OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = 22
    End Sub

    ''' <summary>
    ''' Labels the external field of view in degrees and, on the rendering tab, turns it into a cost
    ''' that scales with the angle.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Scroll
        ' NARROW/WIDE split at 70. The exact matches for 30, 140 and 70 follow, so they take
        ' precedence.
        If OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value < 70 Then OPTIONS_EDITOR_RENDER_FOV_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value & "° (NARROW)"
        If OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value > 70 Then OPTIONS_EDITOR_RENDER_FOV_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value & "° (WIDE)"
        If OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value = 30 Then OPTIONS_EDITOR_RENDER_FOV_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value & "° (MINIMUM)"
        If OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value = 140 Then OPTIONS_EDITOR_RENDER_FOV_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value & "° (MAXIMUM)"
        If OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value = 70 Then OPTIONS_EDITOR_RENDER_FOV_VALUE.Text() = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value & "° (DEFAULT)"
        ' Cost fields are only touched while the rendering tab is shown, so changing the slider
        ' elsewhere leaves the previous figures in place.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            ' All seven resource figures get the same value, 0.75 per degree. For example, 90°
            ' gives 67.5 and the default 70° gives 52.5.
            RENDER_EXTFOV_CPU = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value * 0.75
            RENDER_EXTFOV_RAM = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value * 0.75
            RENDER_EXTFOV_HDD = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value * 0.75
            RENDER_EXTFOV_GPU = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value * 0.75
            RENDER_EXTFOV_GPU_MEM = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value * 0.75
            RENDER_EXTFOV_SHADER = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value * 0.75
            RENDER_EXTFOV_RENDER = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value * 0.75
            ' Called after all seven fields are assigned, so the recalculation reads the new
            ' field-of-view figures.
            CALCULATE_RENDERING()
        End If
        ' Resets an out-of-range slider to 70. This happens after the cost fields were computed
        ' from the old value.
        If OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value > OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Maximum Or OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value < OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Minimum Then OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value = 70
    End Sub

    ''' <summary>
    ''' Maps the five slider steps to GUI scale factors in 0.25 steps: value v shows 0.75 + 0.25·v.
    ''' For example, 3 gives "1.5x". A value outside 1..5 that is still within the slider's range
    ''' leaves the label unchanged.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Scroll
        If OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = 1 Then OPTIONS_EDITOR_RENDER_GUI_VALUE.Text() = "1.0x (DEFAULT)"
        If OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = 2 Then OPTIONS_EDITOR_RENDER_GUI_VALUE.Text() = "1.25x"
        If OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = 3 Then OPTIONS_EDITOR_RENDER_GUI_VALUE.Text() = "1.5x"
        If OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = 4 Then OPTIONS_EDITOR_RENDER_GUI_VALUE.Text() = "1.75x"
        If OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = 5 Then OPTIONS_EDITOR_RENDER_GUI_VALUE.Text() = "2.0x"
        ' Out-of-range values fall back to step 1, the default 1.0x.
        If OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value > OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Maximum Or OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value < OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Minimum Then OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = 1
    End Sub

    ''' <summary>
    ''' Same five-step mapping as the GUI scale slider (1 → "1.0x (DEFAULT)" up to 5 → "2.0x"),
    ''' written to the message label instead, with the same reset to step 1.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Scroll
        If OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = 1 Then OPTIONS_EDITOR_RENDER_MSG_VALUE.Text() = "1.0x (DEFAULT)"
        If OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = 2 Then OPTIONS_EDITOR_RENDER_MSG_VALUE.Text() = "1.25x"
        If OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = 3 Then OPTIONS_EDITOR_RENDER_MSG_VALUE.Text() = "1.5x"
        If OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = 4 Then OPTIONS_EDITOR_RENDER_MSG_VALUE.Text() = "1.75x"
        If OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = 5 Then OPTIONS_EDITOR_RENDER_MSG_VALUE.Text() = "2.0x"
        If OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value > OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Maximum Or OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value < OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Minimum Then OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = 1
    End Sub


    ''' <summary>
    ''' Cost figures for the newer anti-aliasing combo box. They apply only when the build is at or
    ''' above the version stored in VERSIONS_CHART_OPTIONS_NEW_AA_MODES.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            ' Both strings are parsed by System.Version, which throws if either is not a valid
            ' version string, so BUILD must be set before the rendering tab becomes visible.
            Dim AA_BUILD_VERSION As New Version(BUILD)
            Dim NEW_AA_MODES_VERSION As New Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES)
            ' CompareTo is negative when the threshold is older than the build and zero when they
            ' are equal. For example, a threshold of 2.7 against a build of 2.8 gives a negative
            ' result, so the branch below runs.
            Dim NEW_AA_MODES_COMPARE As Integer = NEW_AA_MODES_VERSION.CompareTo(AA_BUILD_VERSION)
            If NEW_AA_MODES_COMPARE <= 0 Then
                ' SelectedItem is an Object compared to text with late binding. The five item
                ' strings are distinct, so at most one block runs; an item matching none of them
                ' leaves the previous figures in place.
                If OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "DISABLED" Then
                    RENDER_NEWAAMODE_CPU = 0
                    RENDER_NEWAAMODE_RAM = 0
                    RENDER_NEWAAMODE_HDD = 0
                    RENDER_NEWAAMODE_GPU = 0
                    RENDER_NEWAAMODE_GPU_MEM = 0
                    RENDER_NEWAAMODE_RENDER = 0
                    RENDER_NEWAAMODE_SHADER = 0
                End If
                ' Each mode sets all seven fields, so switching modes never mixes figures from two
                ' selections. The 4X block carries roughly double the 2X GPU figures.
                If OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 2X" Then
                    RENDER_NEWAAMODE_CPU = 25
                    RENDER_NEWAAMODE_RAM = 10
                    RENDER_NEWAAMODE_HDD = 10
                    RENDER_NEWAAMODE_GPU = 40
                    RENDER_NEWAAMODE_GPU_MEM = 45
                    RENDER_NEWAAMODE_RENDER = 40
                    RENDER_NEWAAMODE_SHADER = 15
                End If
                If OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 4X" Then
                    RENDER_NEWAAMODE_CPU = 50
                    RENDER_NEWAAMODE_RAM = 20
                    RENDER_NEWAAMODE_HDD = 20
                    RENDER_NEWAAMODE_GPU = 85
                    RENDER_NEWAAMODE_GPU_MEM = 90
                    RENDER_NEWAAMODE_RENDER = 85
                    RENDER_NEWAAMODE_SHADER = 30
                End If
                If OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "TEMPORAL ANTI-ALIASING" Then
                    RENDER_NEWAAMODE_CPU = 45
                    RENDER_NEWAAMODE_RAM = 15
                    RENDER_NEWAAMODE_HDD = 15
                    RENDER_NEWAAMODE_GPU = 65
                    RENDER_NEWAAMODE_GPU_MEM = 55
                    RENDER_NEWAAMODE_RENDER = 30
                    RENDER_NEWAAMODE_SHADER = 50
                End If
                If OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "DEEP LEARNING ANTI-ALIASING (RTX)" Then
                    RENDER_NEWAAMODE_CPU = 30
                    RENDER_NEWAAMODE_RAM = 10
                    RENDER_NEWAAMODE_HDD = 10
                    RENDER_NEWAAMODE_GPU = 75
                    RENDER_NEWAAMODE_GPU_MEM = 60
                    RENDER_NEWAAMODE_RENDER = 25
                    RENDER_NEWAAMODE_SHADER = 65
                End If
                ' Recalculation runs even when no item matched, using whatever figures the fields
                ' already hold.
                Call CALCULATE_RENDERING()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both the SSAA and MSAA combo boxes. Either change re-reads both selections, so the
    ''' two field sets always reflect the current state of both boxes.
    ''' </summary>
    Private Sub PTIONS_EDITOR_RENDER_USER_AA_MODES_SelectedValueChanged(Sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedValueChanged, OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            Dim AA_BUILD_VERSION As New Version(BUILD)
            Dim NEW_AA_MODES_VERSION As New Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES)
            Dim NEW_AA_MODES_COMPARE As Integer = NEW_AA_MODES_VERSION.CompareTo(AA_BUILD_VERSION)
            ' This is the opposite of the test in the handler above: the build is older than the
            ' new-mode threshold. So for any build only one of the two anti-aliasing handlers
            ' changes fields.
            If NEW_AA_MODES_COMPARE > 0 Then
                If OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED" Then
                    RENDER_SSAA_CPU = 0
                    RENDER_SSAA_RAM = 0
                    RENDER_SSAA_HDD = 0
                    RENDER_SSAA_GPU = 0
                    RENDER_SSAA_GPU_MEM = 0
                    RENDER_SSAA_RENDER = 0
                    RENDER_SSAA_SHADER = 0
                End If
                If OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "1.5X" Then
                    RENDER_SSAA_CPU = 30
                    RENDER_SSAA_RAM = 15
                    RENDER_SSAA_HDD = 15
                    RENDER_SSAA_GPU = 50
                    RENDER_SSAA_GPU_MEM = 60
                    RENDER_SSAA_RENDER = 50
                    RENDER_SSAA_SHADER = 20
                End If
                If OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "2.0X" Then
                    RENDER_SSAA_CPU = 45
                    RENDER_SSAA_RAM = 20
                    RENDER_SSAA_HDD = 20
                    ' Three of the 2.0X figures are set to 99.9 rather than a whole number; the
                    ' RENDER_SSAA_* fields must accept fractional values.
                    RENDER_SSAA_GPU = 99.9
                    RENDER_SSAA_GPU_MEM = 99.9
                    RENDER_SSAA_RENDER = 99.9
                    RENDER_SSAA_SHADER = 30
                End If

                ' The MSAA figures follow the same pattern as SSAA: every field is set for
                ' DISABLED, 2X and 4X, and any other item keeps the old values.
                If OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED" Then
                    RENDER_MSAA_CPU = 0
                    RENDER_MSAA_RAM = 0
                    RENDER_MSAA_HDD = 0
                    RENDER_MSAA_GPU = 0
                    RENDER_MSAA_GPU_MEM = 0
                    RENDER_MSAA_RENDER = 0
                    RENDER_MSAA_SHADER = 0
                End If
                If OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "2X" Then
                    RENDER_MSAA_CPU = 25
                    RENDER_MSAA_RAM = 10
                    RENDER_MSAA_HDD = 10
                    RENDER_MSAA_GPU = 40
                    RENDER_MSAA_GPU_MEM = 45
                    RENDER_MSAA_RENDER = 40
                    RENDER_MSAA_SHADER = 20
                End If
                If OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "4X" Then
                    RENDER_MSAA_CPU = 50
                    RENDER_MSAA_RAM = 20
                    RENDER_MSAA_HDD = 20
                    RENDER_MSAA_GPU = 85
                    RENDER_MSAA_GPU_MEM = 90
                    RENDER_MSAA_RENDER = 85
                    RENDER_MSAA_SHADER = 40
                End If

                ' A single recalculation after both SSAA and MSAA fields are updated.
                Call CALCULATE_RENDERING()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Texture-filtering cost figures. Unlike the anti-aliasing handlers, this one has no version
    ''' check and applies on any build while the rendering tab is visible.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            ' Each level sets all seven RENDER_ANISOTROPHIC_* fields; an unlisted item leaves them
            ' unchanged.
            If OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "DISABLED" Then
                RENDER_ANISOTROPHIC_CPU = 0
                RENDER_ANISOTROPHIC_RAM = 0
                RENDER_ANISOTROPHIC_HDD = 0
                RENDER_ANISOTROPHIC_GPU = 0
                RENDER_ANISOTROPHIC_GPU_MEM = 0
                RENDER_ANISOTROPHIC_SHADER = 0
                RENDER_ANISOTROPHIC_RENDER = 0
            End If
            If OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "2X" Then
                ' The CPU figure of 2.5 is fractional, so these fields must hold non-integer
                ' values.
                RENDER_ANISOTROPHIC_CPU = 2.5
                RENDER_ANISOTROPHIC_RAM = 5
                RENDER_ANISOTROPHIC_HDD = 5
                RENDER_ANISOTROPHIC_GPU = 5
                RENDER_ANISOTROPHIC_GPU_MEM = 10
                RENDER_ANISOTROPHIC_SHADER = 5
                RENDER_ANISOTROPHIC_RENDER = 6
            End If
            If OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "4X" Then
                RENDER_ANISOTROPHIC_CPU = 5
                RENDER_ANISOTROPHIC_RAM = 10
                RENDER_ANISOTROPHIC_HDD = 10
                RENDER_ANISOTROPHIC_GPU = 10
                RENDER_ANISOTROPHIC_GPU_MEM = 20
                RENDER_ANISOTROPHIC_SHADER = 10
                RENDER_ANISOTROPHIC_RENDER = 12
            End If
            If OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "8X" Then
                RENDER_ANISOTROPHIC_CPU = 10
                RENDER_ANISOTROPHIC_RAM = 15
                RENDER_ANISOTROPHIC_HDD = 15
                RENDER_ANISOTROPHIC_GPU = 15
                RENDER_ANISOTROPHIC_GPU_MEM = 40
                RENDER_ANISOTROPHIC_SHADER = 20
                RENDER_ANISOTROPHIC_RENDER = 25
            End If
            ' Most figures double from one level to the next; for example, GPU memory goes 10, 20,
            ' 40, 80 from 2X to 16X.
            If OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "16X" Then
                RENDER_ANISOTROPHIC_CPU = 20
                RENDER_ANISOTROPHIC_RAM = 20
                RENDER_ANISOTROPHIC_HDD = 20
                RENDER_ANISOTROPHIC_GPU = 20
                RENDER_ANISOTROPHIC_GPU_MEM = 80
                RENDER_ANISOTROPHIC_SHADER = 40
                RENDER_ANISOTROPHIC_RENDER = 50
            End If
            ' Runs after whichever level block applied, so the totals use the new filtering
            ' figures.
            Call CALCULATE_RENDERING()
        End If
    End Sub


End Class
