' Loads graphics settings into the preset editor's controls from two kinds of source. Four fixed
' tables (low, medium, high, VR) are written straight into the combo boxes, switches and track
' bars, and two other buttons hand off to the ultra and user-profile loaders. The custom-slot and
' browse handlers instead pick a .lua file, store its path in the form-level fields below and set
' IMPORT_FULL_LUA_PRESET. They then call IMPORT_PRESET_SCAN followed by
' PRESET_EDITOR_IMPORT_SETTINGS. Progress and failures are appended to TextBox_LOG_NEWUI, and
' exceptions are caught and logged rather than raised to the caller.
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports MetroSet_UI.Forms
Imports System.IO.Compression
Partial Public Class Form_Main
    Inherits MetroSetForm


    'SAVED GAMES PATH
    'GENERIC PRESET VARIABLES
    '******************************************************
    'USER IMPORTED PRESET HANDLER SINGLE PRESET GENERIC
    Private USER_SELECTED_FILE
    ''' <summary>
    ''' Declared without a type, so it holds Object. The custom and browse handlers set it to the
    ''' same path as IMPORT_PRESET_SCAN_FILE just before the scan and import calls, which take no
    ''' arguments.
    ''' </summary>
    Private IMPORT_PRESET_FILE
    ''' <summary>
    ''' Set just before IMPORT_PRESET_SCAN runs. Each handler that assigns it gives it the same path
    ''' as IMPORT_PRESET_FILE, so the two differ only if code elsewhere changes one of them.
    ''' </summary>
    Private IMPORT_PRESET_SCAN_FILE
    '******************************************************

    '******************************************************
    'CATEGORY HANDLERS
    '******************************************************
    'TIMESTAMP HANDLER
    '******************************************************

    'OPTION PRESET EDITOR

    '*********************************************************************************************************
    '********************************** OPTIONS PRESET EDITOR ************************************************
    '*********************************************************************************************************

    'PRESET EDITOR OOB LOW PRESET COMMAND
    Private Sub PRESET_ED_LOW_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_ED_PRESET_LOW.Click
        ' The four fixed-table buttons only delegate. The editor's controls are overwritten in
        ' place and nothing is read from disk.
        PRESET_EDITOR_LOAD_ED_LOW_PRESET()
    End Sub

    'PRESET EDITOR OOB MEDIUM PRESET COMMAND
    Private Sub PRESET_ED_MED_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_ED_PRESET_MED.Click
        PRESET_EDITOR_LOAD_ED_MED_PRESET()
    End Sub

    'PRESET EDITOR OOB HIGH PRESET COMMAND
    Private Sub PRESET_ED_HIGH_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_ED_PRESET_HIGH.Click
        PRESET_EDITOR_LOAD_ED_HIGH_PRESET()
    End Sub

    'PRESET EDITOR OOB VR PRESET COMMAND
    Private Sub PRESET_ED_VR_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_ED_PRESET_VR.Click
        PRESET_EDITOR_LOAD_ED_VR_PRESET()
    End Sub

    'PRESET EDITOR DORRONOR ULTRA PRESET COMMAND
    Private Sub PRESET_SZ_ULT_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_SZ_PRESET_ULTRA.Click
        PRESET_EDITOR_LOAD_SZ_ULTRA_PRESET()
    End Sub

    'PRESET EDITOR DORRONOR USER PRESET COMMAND
    Private Sub PRESET_SZ_USER_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_SZ_PRESET_USER.Click
        PRESET_EDITOR_LOAD_USER_PROFILE()
    End Sub

    'PRESET EDITOR ED CUSTOM 01 PRESET COMMAND
    Private Sub PRESET_ED_CUSTOM_01_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_ED_CUSTOM_01.Click
        ' Cleared before any file work, so the scan and import calls later in this handler see
        ' this run's value. The browse handler sets it True instead.
        IMPORT_FULL_LUA_PRESET = False
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Parse ED Custom 1 Preset")
        ' A missing file ends the handler here, so neither the scan nor the import runs and the
        ' path fields keep their earlier values.
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom1.lua") Then
            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom1.lua"
            IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom1.lua"
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read Custom 1.lua")
            Exit Sub
        End If
        ' Scan and import sit in separate Try blocks. A scan failure is logged and the import is
        ' still attempted afterwards, with its own error message.
        Try
            IMPORT_PRESET_SCAN()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse Custom 1.lua")
        End Try
        Try
            PRESET_EDITOR_IMPORT_SETTINGS()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Custom 1.lua")
        End Try
    End Sub

    'PRESET EDITOR ED CUSTOM 02 PRESET COMMAND
    Private Sub PRESET_ED_CUSTOM_02_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_ED_CUSTOM_02.Click
        ' Same sequence as the Custom 1 handler, differing only in the file name Custom2.lua and
        ' the log text.
        IMPORT_FULL_LUA_PRESET = False
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Parse ED Custom 2 Preset")
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom2.lua") Then
            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom2.lua"
            IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom2.lua"
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read Custom 2.lua")
            Exit Sub
        End If
        Try
            IMPORT_PRESET_SCAN()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse Custom 2.lua")
        End Try
        Try
            PRESET_EDITOR_IMPORT_SETTINGS()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Custom 2.lua")
        End Try
    End Sub

    'PRESET EDITOR ED CUSTOM 03 PRESET COMMAND
    Private Sub PRESET_ED_CUSTOM_03_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_ED_CUSTOM_03.Click
        ' Same sequence as the Custom 1 handler, differing only in the file name Custom3.lua and
        ' the log text.
        IMPORT_FULL_LUA_PRESET = False
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Parse ED Custom 3 Preset")
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom3.lua") Then
            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom3.lua"
            IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom3.lua"
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read Custom 3.lua")
            Exit Sub
        End If
        Try
            IMPORT_PRESET_SCAN()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse Custom 3.lua")
        End Try
        Try
            PRESET_EDITOR_IMPORT_SETTINGS()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Custom 3.lua")
        End Try
    End Sub

    'PRESET EDITOR SELECT USER PRESET COMMAND
    Private Sub PRESET_USER_BROWSE_BUTTON_Click(Sender As Object, e As EventArgs) Handles Button_USER_CUSTOM.Click
        'LOAD FULL LUA FILE
        IMPORT_FULL_LUA_PRESET = True
        ' Preloads the dialog's suggested name and filter. The filter uses the description|pattern
        ' form, so only .lua files are listed by default.
        OpenFileDialog1.FileName = "Options.lua"
        OpenFileDialog1.Filter = "ED Config Files|*.lua"
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            USER_SELECTED_FILE = OpenFileDialog1.FileName
        Else
            ' On cancel both properties are reset before leaving, matching the reset at the end,
            ' so the dialog carries no leftover name or filter into its next use.
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = ""
            Exit Sub
        End If
        ' Written after the dialog closes with a file chosen.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Parse User Loaded Preset")
        ' Reached only when a file was chosen, so USER_SELECTED_FILE holds the current pick.
        If My.Computer.FileSystem.FileExists(USER_SELECTED_FILE) Then
            IMPORT_PRESET_SCAN_FILE = USER_SELECTED_FILE
            IMPORT_PRESET_FILE = USER_SELECTED_FILE
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read User Loaded Preset")
        End If
        ' Unlike the custom-slot handlers, there is no Exit Sub after the missing-file message, so
        ' the scan and import calls below are still made.
        Try
            IMPORT_PRESET_SCAN()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse User Loaded Preset")
        End Try
        Try
            PRESET_EDITOR_IMPORT_SETTINGS()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import User Loaded Preset")
        End Try
        ' Reached on every path past the dialog, including when the scan or import failed, since
        ' both errors are caught above.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    'PRESET EDITOR LOAD DCS GRAPHICAL PRESET LOW PRESET
    Sub PRESET_EDITOR_LOAD_ED_LOW_PRESET()
        ' All assignments share one Try, so a throw partway through leaves the earlier controls
        ' already changed and the later ones untouched. For example, if the preload value of 100
        ' were rejected, grass, forest and scenery would hold these low values while smoke, FSAF,
        ' terrain shadows and the last two switches kept their previous ones.
        Try
            ' Items are chosen by their text, so these strings must match the entries loaded into
            ' each combo box.
            MetroSetComboBox_USER_TEXQ.SelectedItem = "LOW"
            MetroSetComboBox_USER_TRNTEX.SelectedItem = "LOW"
            MetroSetComboBox_USER_CIVTRF.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_WATER.SelectedItem = "LOW"
            MetroSetComboBox_USER_VISRNG.SelectedItem = "LOW"
            MetroSetComboBox_USER_HEATBLUR.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_SHADOWS.SelectedItem = "FLAT"
            ' The second shadow switch is on in all four fixed tables.
            MetroSetSwitch_USER_SECONDSHADOW.Switched = True
            MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "256x256"
            MetroSetComboBox_USER_MSAA.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_DOF.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DISABLED"
            MetroSetComboBox_MOTION_BLUR.SelectedItem = "OFF"
            MetroSetComboBox_USER_ATMOS.SelectedItem = "LOW"
            MetroSetComboBox_USER_SSAA.SelectedItem = "DISABLED"
            MetroSetSwitch_USER_SSLR.Switched = False
            MetroSetSwitch_USER_SSAO.Switched = False
            ' Track bar values are raw numbers on each bar's own scale. Grass is 0 here, 500 for
            ' medium, 750 for VR and 1000 for high.
            MetroSetTrackBar_USER_GRASS.Value = 0
            MetroSetTrackBar_USER_FORREST_VIS.Value = 30
            MetroSetTrackBar_USER_FORREST_DETAILS.Value = 1
            MetroSetTrackBar_USER_SCENERY_QUALITY.Value = 1
            ' Preload is the widest-ranging value across the tables: 100 for low, 30000 for
            ' medium, 60000 for high and 100000 for VR. The preload bar must therefore accept
            ' values up to 100000 for the VR table to apply in full.
            MetroSetTrackBar_USER_PRELOAD.Value = 100
            MetroSetTrackBar_USER_SMOKE.Value = 1
            MetroSetComboBox_USER_FSAF.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_TRNSHD.SelectedItem = "FLAT"
            MetroSetSwitch_USER_COCKPITGI.Switched = False
            MetroSetSwitch_USER_RAINDROPS.Switched = False
        Catch ex As Exception
            ' Logged as a warning, not an error. The method returns normally and leaves any partly
            ' applied values on screen.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try
    End Sub

    'PRESET EDITOR LOAD DCS GRAPHICAL PRESET MED PRESET
    Sub PRESET_EDITOR_LOAD_ED_MED_PRESET()
        Try
            ' Compared with low, terrain textures, shadows, MSAA and every switch are unchanged.
            ' Texture quality, traffic, water, visibility range, heat blur, avionics resolution,
            ' atmosphere, grass, forest visibility, preload, smoke and FSAF all rise.
            MetroSetComboBox_USER_TEXQ.SelectedItem = "MEDIUM"
            MetroSetComboBox_USER_TRNTEX.SelectedItem = "LOW"
            MetroSetComboBox_USER_CIVTRF.SelectedItem = "MEDIUM"
            MetroSetComboBox_USER_WATER.SelectedItem = "MEDIUM"
            MetroSetComboBox_USER_VISRNG.SelectedItem = "MEDIUM"
            MetroSetComboBox_USER_HEATBLUR.SelectedItem = "LOW"
            MetroSetComboBox_USER_SHADOWS.SelectedItem = "FLAT"
            MetroSetSwitch_USER_SECONDSHADOW.Switched = True
            MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "512x512"
            MetroSetComboBox_USER_MSAA.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_DOF.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DISABLED"
            MetroSetComboBox_MOTION_BLUR.SelectedItem = "OFF"
            MetroSetComboBox_USER_ATMOS.SelectedItem = "STANDARD"
            MetroSetComboBox_USER_SSAA.SelectedItem = "DISABLED"
            MetroSetSwitch_USER_SSLR.Switched = False
            MetroSetSwitch_USER_SSAO.Switched = False
            MetroSetTrackBar_USER_GRASS.Value = 500
            MetroSetTrackBar_USER_FORREST_VIS.Value = 70
            MetroSetTrackBar_USER_FORREST_DETAILS.Value = 1
            MetroSetTrackBar_USER_SCENERY_QUALITY.Value = 1
            MetroSetTrackBar_USER_PRELOAD.Value = 30000
            MetroSetTrackBar_USER_SMOKE.Value = 5
            MetroSetComboBox_USER_FSAF.SelectedItem = "4X"
            MetroSetComboBox_USER_TRNSHD.SelectedItem = "FLAT"
            MetroSetSwitch_USER_COCKPITGI.Switched = False
            MetroSetSwitch_USER_RAINDROPS.Switched = False
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try
    End Sub

    'PRESET EDITOR LOAD DCS GRAPHICAL PRESET HIGH PRESET
    Sub PRESET_EDITOR_LOAD_ED_HIGH_PRESET()
        Try
            ' Of the four fixed tables, only this one turns on SSLR, SSAO, cockpit GI and
            ' raindrops, sets MSAA to 2X and sets terrain shadows to ENABLED.
            MetroSetComboBox_USER_TEXQ.SelectedItem = "HIGH"
            MetroSetComboBox_USER_TRNTEX.SelectedItem = "HIGH"
            MetroSetComboBox_USER_CIVTRF.SelectedItem = "HIGH"
            MetroSetComboBox_USER_WATER.SelectedItem = "HIGH"
            MetroSetComboBox_USER_VISRNG.SelectedItem = "HIGH"
            MetroSetComboBox_USER_HEATBLUR.SelectedItem = "LOW"
            MetroSetComboBox_USER_SHADOWS.SelectedItem = "HIGH"
            MetroSetSwitch_USER_SECONDSHADOW.Switched = True
            MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "1024x1024"
            MetroSetComboBox_USER_MSAA.SelectedItem = "2X"
            MetroSetComboBox_USER_DOF.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DISABLED"
            MetroSetComboBox_MOTION_BLUR.SelectedItem = "OFF"
            MetroSetComboBox_USER_ATMOS.SelectedItem = "HIGH"
            MetroSetComboBox_USER_SSAA.SelectedItem = "DISABLED"
            MetroSetSwitch_USER_SSLR.Switched = True
            MetroSetSwitch_USER_SSAO.Switched = True
            MetroSetTrackBar_USER_GRASS.Value = 1000
            MetroSetTrackBar_USER_FORREST_VIS.Value = 100
            MetroSetTrackBar_USER_FORREST_DETAILS.Value = 1
            MetroSetTrackBar_USER_SCENERY_QUALITY.Value = 1
            MetroSetTrackBar_USER_PRELOAD.Value = 60000
            MetroSetTrackBar_USER_SMOKE.Value = 5
            MetroSetComboBox_USER_FSAF.SelectedItem = "8X"
            MetroSetComboBox_USER_TRNSHD.SelectedItem = "ENABLED"
            MetroSetSwitch_USER_COCKPITGI.Switched = True
            MetroSetSwitch_USER_RAINDROPS.Switched = True
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try
    End Sub

    'PRESET EDITOR LOAD DCS GRAPHICAL PRESET VR PRESET
    Sub PRESET_EDITOR_LOAD_ED_VR_PRESET()
        Try
            ' Textures, water, visibility range and avionics resolution match the medium table.
            ' Traffic drops to LOW, heat blur to DISABLED, atmosphere to LOW, forest to 50, smoke
            ' to 0 and FSAF to 2X. Shadows go to MEDIUM, grass rises to 750 and preload to 100000.
            MetroSetComboBox_USER_TEXQ.SelectedItem = "MEDIUM"
            MetroSetComboBox_USER_TRNTEX.SelectedItem = "LOW"
            MetroSetComboBox_USER_CIVTRF.SelectedItem = "LOW"
            MetroSetComboBox_USER_WATER.SelectedItem = "MEDIUM"
            MetroSetComboBox_USER_VISRNG.SelectedItem = "MEDIUM"
            MetroSetComboBox_USER_HEATBLUR.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_SHADOWS.SelectedItem = "MEDIUM"
            MetroSetSwitch_USER_SECONDSHADOW.Switched = True
            MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "512x512"
            MetroSetComboBox_USER_MSAA.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_DOF.SelectedItem = "DISABLED"
            MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DISABLED"
            MetroSetComboBox_MOTION_BLUR.SelectedItem = "OFF"
            MetroSetComboBox_USER_ATMOS.SelectedItem = "LOW"
            MetroSetComboBox_USER_SSAA.SelectedItem = "DISABLED"
            MetroSetSwitch_USER_SSLR.Switched = False
            MetroSetSwitch_USER_SSAO.Switched = False
            MetroSetTrackBar_USER_GRASS.Value = 750
            MetroSetTrackBar_USER_FORREST_VIS.Value = 50
            MetroSetTrackBar_USER_FORREST_DETAILS.Value = 1
            MetroSetTrackBar_USER_SCENERY_QUALITY.Value = 1
            MetroSetTrackBar_USER_PRELOAD.Value = 100000
            MetroSetTrackBar_USER_SMOKE.Value = 0
            MetroSetComboBox_USER_FSAF.SelectedItem = "2X"
            MetroSetComboBox_USER_TRNSHD.SelectedItem = "FLAT"
            MetroSetSwitch_USER_COCKPITGI.Switched = False
            MetroSetSwitch_USER_RAINDROPS.Switched = False
        Catch ex As Exception
            ' Uses the same warning text as the other three tables, so the log does not show which
            ' table failed.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try
    End Sub

End Class
