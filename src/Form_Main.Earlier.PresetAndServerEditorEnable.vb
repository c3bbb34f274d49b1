' Unlocks the preset editor and server settings tabs of the main form, then fits the preset editor
' to the game build in use and the installed GPU. PRESET_EDITOR_ENABLE first shows the hardware
' profile chart and its labels and enables the input controls on six tabs. It then works out BUILD
' from the selected launcher and checks the recorded graphics card makers and names for NVIDIA
' RTX. Next it shows, hides or refills each build- or GPU-dependent option, logging findings to
' TextBox_LOG_NEWUI. SERVER_EDITOR_ENABLE does the enabling pass for the server settings tab
' alone. The upscaling and anti-aliasing lists read RTX_ENABLED, so the GPU check must run before
' them, and BuildAtLeast serves only the upscaling check while the other feature checks compare
' BUILD with their thresholds directly.
Imports System
Imports System.Linq
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices
Imports System.Management
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Drawing
Imports System.Drawing.Bitmap
Imports System.Windows.Forms
Imports System.Math
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports System.Media
Imports Microsoft.VisualBasic.FileIO
Imports System.IO.Compression
Imports Microsoft.Win32.SafeHandles
Imports DCS_Updater_GUI_Utility.Form_Main
Imports DCS_Updater_GUI_Utility.Custom_Functions
Imports DCS_Updater_GUI_Utility.DCS_Updater_XSplash_V2
Imports DCS_Updater_GUI_Utility.GlobalVariables
Imports DCS_Updater_GUI_Utility.ToolTipManager
Imports DCS_Updater_GUI_Utility.SettingsLoader
Imports DCS_Updater_GUI_Utility.ResourceLoad
Imports DCS_Updater_GUI_Utility.FileReader
Imports DCS_Updater_GUI_Utility.SwitchRunState
Imports DCS_Updater_GUI_Utility.STUTTER_REMEDY
Imports DCS_Updater_GUI_Utility.SaveConfigToMemory
Imports MetroSet_UI.Child
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Animates
Imports MetroSet_UI.Native
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Every combo box list this method fills is cleared first, so calling it again after the build
    ''' or GPU changes replaces entries instead of appending duplicates.
    ''' </summary>
    Public Sub PRESET_EDITOR_ENABLE()

        ' The chart and its seven labels are shown rather than enabled; the loops below change
        ' only Enabled and never Visible, so hidden controls on the tabs stay hidden.
        Chart_PRESET_HARDWARE_PROFILE.Show()
        MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Show()
        MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Show()
        MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Show()
        MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Show()
        MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Show()
        MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Show()
        MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Show()

        ' Only the direct children of each tab are visited, so controls placed inside a panel or
        ' group box on the tab keep their current Enabled state. Labels, charts and any control
        ' type not tested here are left as they are. The same six type tests are repeated for each
        ' of the six tabs, so a new input control type must be added to every loop to be unlocked
        ' everywhere.
        For Each ControlElements As Control In TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls
            If TypeOf ControlElements Is Button Then
                CType(ControlElements, Button).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetDefaultButton Then
                CType(ControlElements, MetroSetDefaultButton).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetComboBox Then
                CType(ControlElements, MetroSetComboBox).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetSwitch Then
                CType(ControlElements, MetroSetSwitch).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetTrackBar Then
                CType(ControlElements, MetroSetTrackBar).Enabled = True
            End If
            If TypeOf ControlElements Is TextBox Then
                CType(ControlElements, TextBox).Enabled = True
            End If
        Next

        For Each ControlElements As Control In TAB_CONTROL_OPTIONS_RENDERING.Controls
            If TypeOf ControlElements Is Button Then
                CType(ControlElements, Button).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetDefaultButton Then
                CType(ControlElements, MetroSetDefaultButton).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetComboBox Then
                CType(ControlElements, MetroSetComboBox).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetSwitch Then
                CType(ControlElements, MetroSetSwitch).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetTrackBar Then
                CType(ControlElements, MetroSetTrackBar).Enabled = True
            End If
            If TypeOf ControlElements Is TextBox Then
                CType(ControlElements, TextBox).Enabled = True
            End If
        Next

        For Each ControlElements As Control In TAB_CONTROL_OPTIONS_SHADERS.Controls
            If TypeOf ControlElements Is Button Then
                CType(ControlElements, Button).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetDefaultButton Then
                CType(ControlElements, MetroSetDefaultButton).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetComboBox Then
                CType(ControlElements, MetroSetComboBox).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetSwitch Then
                CType(ControlElements, MetroSetSwitch).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetTrackBar Then
                CType(ControlElements, MetroSetTrackBar).Enabled = True
            End If
            If TypeOf ControlElements Is TextBox Then
                CType(ControlElements, TextBox).Enabled = True
            End If
        Next

        For Each ControlElements As Control In TAB_CONTROL_OPTIONS_VR.Controls
            If TypeOf ControlElements Is Button Then
                CType(ControlElements, Button).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetDefaultButton Then
                CType(ControlElements, MetroSetDefaultButton).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetComboBox Then
                CType(ControlElements, MetroSetComboBox).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetSwitch Then
                CType(ControlElements, MetroSetSwitch).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetTrackBar Then
                CType(ControlElements, MetroSetTrackBar).Enabled = True
            End If
            If TypeOf ControlElements Is TextBox Then
                CType(ControlElements, TextBox).Enabled = True
            End If
        Next

        For Each ControlElements As Control In TAB_CONTROL_OPTIONS_TERRAIN.Controls
            If TypeOf ControlElements Is Button Then
                CType(ControlElements, Button).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetDefaultButton Then
                CType(ControlElements, MetroSetDefaultButton).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetComboBox Then
                CType(ControlElements, MetroSetComboBox).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetSwitch Then
                CType(ControlElements, MetroSetSwitch).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetTrackBar Then
                CType(ControlElements, MetroSetTrackBar).Enabled = True
            End If
            If TypeOf ControlElements Is TextBox Then
                CType(ControlElements, TextBox).Enabled = True
            End If
        Next


        For Each ControlElements As Control In TAB_CONTROL_OPTIONS_VIEWS.Controls
            If TypeOf ControlElements Is Button Then
                CType(ControlElements, Button).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetDefaultButton Then
                CType(ControlElements, MetroSetDefaultButton).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetComboBox Then
                CType(ControlElements, MetroSetComboBox).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetSwitch Then
                CType(ControlElements, MetroSetSwitch).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetTrackBar Then
                CType(ControlElements, MetroSetTrackBar).Enabled = True
            End If
            If TypeOf ControlElements Is TextBox Then
                CType(ControlElements, TextBox).Enabled = True
            End If
        Next

        ' The build is read from the selected launcher file first; if that call throws for any
        ' reason, the stored SELECTED_BUILDVERS string is used instead.
        Try
            BUILD = GetFileVersionInfo(SELECTED_LAUNCHER).ToString()
        Catch ex As Exception
            BUILD = SELECTED_BUILDVERS
        End Try

        If BUILD Is Nothing Then
            BUILD = "0.0.0.0"
        End If

        ' The maker and the name are tested separately across the two recorded adapters, so an
        ' NVIDIA maker on one adapter and an RTX name on the other also sets RTX_ENABLED. Or
        ' evaluates both operands, so GraphicsCardMfg2 and GraphicsCardName2 must not be Nothing
        ' even when the first adapter already matches. The Contains tests are case-sensitive.
        If GraphicsCardMfg.Contains("NVIDIA") Or GraphicsCardMfg2.Contains("NVIDIA") Then
            If GraphicsCardName.Contains("RTX") Or GraphicsCardName2.Contains("RTX") Then
                RTX_ENABLED = True
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NVIDIA RTX GPU INSTALLED")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NVIDIA RTX API'S SUPPORTED")
            Else
                RTX_ENABLED = False
            End If
        Else
            ' On a non-NVIDIA maker RTX_ENABLED is not assigned here and keeps whatever value it
            ' already had when the upscaling and anti-aliasing lists read it.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "NVIDIA RTX GPU NOT INSTALLED")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "NVIDIA RTX API'S NOT SUPPORTED ON AMD/INTEL/NVIDIA GTX GPUs")
        End If

        If BuildAtLeast(BUILD, UPSCALING) Then
            MetroSetComboBox_USER_UPSCALING.Enabled = True
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Upsampling Available")
            ' With RTX the order is OFF, NIS, DLSS, then FSR when BUILD reaches FSR; without RTX
            ' the DLSS entry is left out, so FSR sits at index 2 instead of 3. Code that maps the
            ' selected index back to a setting must allow for this shift.
            If RTX_ENABLED = True Then
                MetroSetComboBox_USER_UPSCALING.Items.Clear()
                MetroSetComboBox_USER_UPSCALING.Items.Add("OFF")
                MetroSetComboBox_USER_UPSCALING.Items.Add("NIS (Native)")
                MetroSetComboBox_USER_UPSCALING.Items.Add("NVIDIA DLSS")
                If BUILD >= FSR Then
                    MetroSetComboBox_USER_UPSCALING.Items.Add("AMD FSR")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "AMD FSR SUPPORTED")
                End If
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NVIDIA DLSS 2.0 SUPPORTED")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Native Image Scaling SUPPORTED")
            ElseIf RTX_ENABLED = False Then
                MetroSetComboBox_USER_UPSCALING.Items.Clear()
                MetroSetComboBox_USER_UPSCALING.Items.Add("OFF")
                MetroSetComboBox_USER_UPSCALING.Items.Add("NIS (Native)")
                If BUILD >= FSR Then
                    MetroSetComboBox_USER_UPSCALING.Items.Add("AMD FSR")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "AMD FSR SUPPORTED")
                End If
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "NVIDIA DLSS 2.0 NOT SUPPORTED")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Native Image Scaling SUPPORTED")
            End If
        Else
            ' Below the threshold the item list is not rebuilt; the combo box is set to OFF and
            ' disabled so no upscaling mode can be chosen.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "Upsampling Not Available")
            MetroSetComboBox_USER_UPSCALING.SelectedItem = "OFF"
            MetroSetComboBox_USER_UPSCALING.Enabled = False
        End If

        ' Newer builds get three blur levels plus the flat-shadow switch and blur amount slider;
        ' older builds get a two-entry on/off list and those extra controls are hidden. Because
        ' the second branch tests BUILD < FLATSH_MOTIONBLUR instead of using Else, a value for
        ' which neither comparison holds leaves these controls unchanged; the same pattern recurs
        ' in the anti-aliasing, touch and offset blocks.
        If BUILD >= FLATSH_MOTIONBLUR Then
            MetroSetLabel_BLUR_FLAT_SHADOWS.Visible = True
            MetroSetSwitch_BLUR_FLAT_SHADOWS.Visible = True
            MetroSetLabel_BLUR_AMOUNT.Visible = True
            MetroSetLabel_BLUR_AMOUNT_VALUE.Visible = True
            MetroSetTrackBar_BLUR_AMOUNT.Visible = True
            MetroSetComboBox_MOTION_BLUR.Items.Clear()
            MetroSetComboBox_MOTION_BLUR.Items.Add("DISABLED")
            MetroSetComboBox_MOTION_BLUR.Items.Add("LOW")
            MetroSetComboBox_MOTION_BLUR.Items.Add("HIGH")
        ElseIf BUILD < FLATSH_MOTIONBLUR Then
            MetroSetLabel_BLUR_FLAT_SHADOWS.Visible = False
            MetroSetSwitch_BLUR_FLAT_SHADOWS.Visible = False
            MetroSetLabel_BLUR_AMOUNT.Visible = False
            MetroSetLabel_BLUR_AMOUNT_VALUE.Visible = False
            MetroSetTrackBar_BLUR_AMOUNT.Visible = False
            MetroSetComboBox_MOTION_BLUR.Items.Clear()
            MetroSetComboBox_MOTION_BLUR.Items.Add("DISABLED")
            MetroSetComboBox_MOTION_BLUR.Items.Add("ENABLED")
        End If

        ' From NEW_AA_MODES on, the separate MSAA and SSAA pickers are replaced by one mode list.
        ' The RTX list has five entries with the deep learning mode last at index 4, the other
        ' list has four; the first four entries match in both, so their indices mean the same
        ' thing either way.
        If BUILD >= NEW_AA_MODES Then
            MetroSetComboBox_USER_MSAA.Visible = False
            MetroSetComboBox_USER_SSAA.Visible = False
            MetroSetLabel_PRESETEDITOR_MSAA.Visible = False
            MetroSetLabel_PRESETEDITOR_SSAA.Visible = False
            MetroSetLabel_NEW_AA_MODE.Visible = True
            MetroSetComboBox_USER_NEW_AA_MODE.Visible = True
            If RTX_ENABLED = True Then
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Clear()
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("DISABLED")
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("MULTI-SAMPLE ANTI-ALIASING 2X")
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("MULTI-SAMPLE ANTI-ALIASING 4X")
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("TEMPORAL ANTI-ALIASING")
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("DEEP LEARNING ANTI-ALIASING (RTX)")
            ElseIf RTX_ENABLED = False Then
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Clear()
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("DISABLED")
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("MULTI-SAMPLE ANTI-ALIASING 2X")
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("MULTI-SAMPLE ANTI-ALIASING 4X")
                MetroSetComboBox_USER_NEW_AA_MODE.Items.Add("TEMPORAL ANTI-ALIASING")
            End If
        ElseIf BUILD < NEW_AA_MODES Then
            ' Older builds show the separate pickers again; the single mode list is hidden but its
            ' items are left as an earlier call set them.
            MetroSetComboBox_USER_MSAA.Visible = True
            MetroSetComboBox_USER_SSAA.Visible = True
            MetroSetLabel_PRESETEDITOR_MSAA.Visible = True
            MetroSetLabel_PRESETEDITOR_SSAA.Visible = True
            MetroSetLabel_NEW_AA_MODE.Visible = False
            MetroSetComboBox_USER_NEW_AA_MODE.Visible = False
        End If

        ' Unlike the blocks around it this uses Else, so every value not at or above the threshold
        ' hides the terrain LOD slider and both of its labels.
        If BUILD >= TERRAIN_LOD_MULTIPLIER Then
            MetroSetTrackBar_USER_TRN_LOD_MULTI.Visible = True
            MetroSetLabel_USER_TRNLOD.Visible = True
            MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.Visible = True
        Else
            MetroSetTrackBar_USER_TRN_LOD_MULTI.Visible = False
            MetroSetLabel_USER_TRNLOD.Visible = False
            MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI.Visible = False
        End If

        ' Both lists share the same first four entries in the same order; newer builds add "No
        ' Pointers or touch" at index 4, and only they write a log line.
        If BUILD >= ENABLE_TOUCH_OPTIONS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Touch Pointers Enabled")
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Clear()
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("Use on both hands")
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("Use on left hand")
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("Use on right hand")
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("No Pointers")
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("No Pointers or touch")
        ElseIf BUILD < ENABLE_TOUCH_OPTIONS Then
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Clear()
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("Use on both hands")
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("Use on left hand")
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("Use on right hand")
            MetroSetComboBox_HANDCONTROLLER_POINTER.Items.Add("No Pointers")
        End If

        ' Shows or hides all nine offset controls together: a name label, a value label and a
        ' track bar for each of the X, Y and Z axes. Only the enabling branch writes to the log.
        If BUILD >= HAND_CONTROL_OFFSET Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Hand Controllers Axes Offset Enabled")
            MetroSetLabel_HANDCONTR_XOFF.Visible = True
            MetroSetLabel_HANDCONTR_YOFF.Visible = True
            MetroSetLabel_HANDCONTR_ZOFF.Visible = True
            MetroSetLabel_HANDCONTR_XOFF_VALUE.Visible = True
            MetroSetLabel_HANDCONTR_YOFF_VALUE.Visible = True
            MetroSetLabel_HANDCONTR_ZOFF_VALUE.Visible = True
            MetroSetTrackBar_HANDCONTR_XOFFSET.Visible = True
            MetroSetTrackBar_HANDCONTR_YOFFSET.Visible = True
            MetroSetTrackBar_HANDCONTR_ZOFFSET.Visible = True
        ElseIf BUILD < HAND_CONTROL_OFFSET Then
            MetroSetLabel_HANDCONTR_XOFF.Visible = False
            MetroSetLabel_HANDCONTR_YOFF.Visible = False
            MetroSetLabel_HANDCONTR_ZOFF.Visible = False
            MetroSetLabel_HANDCONTR_XOFF_VALUE.Visible = False
            MetroSetLabel_HANDCONTR_YOFF_VALUE.Visible = False
            MetroSetLabel_HANDCONTR_ZOFF_VALUE.Visible = False
            MetroSetTrackBar_HANDCONTR_XOFFSET.Visible = False
            MetroSetTrackBar_HANDCONTR_YOFFSET.Visible = False
            MetroSetTrackBar_HANDCONTR_ZOFFSET.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Unlike the preset pass, this loop has no MetroSetTrackBar test, so track bars on the server
    ''' tab keep their Enabled state; it also visits only the tab's direct children, as the preset
    ''' loops do.
    ''' </summary>
    Public Sub SERVER_EDITOR_ENABLE()

        For Each ControlElements As Control In TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls
            If TypeOf ControlElements Is Button Then
                CType(ControlElements, Button).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetComboBox Then
                CType(ControlElements, MetroSetComboBox).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetSwitch Then
                CType(ControlElements, MetroSetSwitch).Enabled = True
            End If
            If TypeOf ControlElements Is MetroSetDefaultButton Then
                CType(ControlElements, MetroSetDefaultButton).Enabled = True
            End If
            If TypeOf ControlElements Is TextBox Then
                CType(ControlElements, TextBox).Enabled = True
            End If
        Next

    End Sub

    ''' <summary>
    ''' Compares two build values as versions when both parse, and falls back to an ordinal string
    ''' comparison otherwise. Version comparison goes part by part from major to revision and counts
    ''' a missing part as lower than a present one, so "2.9" is below "2.9.0".
    ''' </summary>
    Private Shared Function BuildAtLeast(build As Object, threshold As Object) As Boolean
        Dim b As Version = Nothing
        Dim t As Version = Nothing
        ' Convert.ToString accepts Nothing or any object, and Version.TryParse returns False
        ' instead of throwing on text that is not a version, so this line does not throw on bad
        ' input.
        If Version.TryParse(Convert.ToString(build), b) AndAlso Version.TryParse(Convert.ToString(threshold), t) Then
            Return b >= t
        End If
        ' A result of zero or more means build sorts at or after threshold by character codes.
        ' Example: "2.10b" fails to parse, so against "2.9" it is compared as text, '1' sorts
        ' below '9', and the result is False.
        Return String.CompareOrdinal(Convert.ToString(build), Convert.ToString(threshold)) >= 0
    End Function


End Class
