' Menu clicks on the main form's preset menu either load a fixed set of options-editor values or
' import a Lua preset file. The ED low, medium and high loaders write hard-coded values straight
' into the editor's combo boxes, switches and track bars. The import handlers first set
' GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET and the two preset path fields. Only then do they
' call PRESET_EDITOR_IMPORT_SCAN followed by PRESET_EDITOR_IMPORT_SETTINGS. Each failure is caught
' and written as a timestamped line to HOME_LOG_TEXTBOX, so none of these handlers lets an
' exception escape.
#Region "Imports"

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports Newtonsoft
Imports Newtonsoft.Json

#End Region ' Imports

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Presets"

    ''' <summary>
    ''' This handler and the nine below it only forward the click to a loader method; they add no
    ''' guard, logging or exception handling of their own.
    ''' </summary>
    Private Sub PRESET_ED_LOW_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_LOW.Click
        PRESET_EDITOR_LOAD_ED_LOW_PRESET()
    End Sub

    Private Sub PRESET_ED_MED_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_MED.Click
        PRESET_EDITOR_LOAD_ED_MED_PRESET()
    End Sub

    Private Sub PRESET_ED_HIGH_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_HIGH.Click
        PRESET_EDITOR_LOAD_ED_HIGH_PRESET()
    End Sub

    Private Sub PRESET_ED_VR_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_VR.Click
        PRESET_EDITOR_LOAD_ED_VR_PRESET()
    End Sub

    ''' <summary>
    ''' The SZ entries forward to loaders of their own rather than reusing the ED loaders, so SZ
    ''' values are changed separately from the ED values in this file.
    ''' </summary>
    Private Sub PRESET_SZ_ULT_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_SZULT.Click
        PRESET_EDITOR_LOAD_SZ_ULTRA_PRESET()
    End Sub

    Private Sub PRESET_SZ_CINEMA_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_SZCIN.Click
        PRESET_EDITOR_LOAD_SZ_CINEMA_PRESET()
    End Sub

    Private Sub PRESET_SZ_PERFORMANCE_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_SZPERF.Click
        PRESET_EDITOR_LOAD_SZ_PERFORMANCE_PRESET()
    End Sub

    Private Sub PRESET_SZ_VR_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_SZVR.Click
        PRESET_EDITOR_LOAD_SZ_VR_PRESET()
    End Sub

    Private Sub PRESET_GAME_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_GAME.Click
        PRESET_EDITOR_LOAD_GAME_PRESET()
    End Sub

    Private Sub PRESET_SIM_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_SIM.Click
        PRESET_EDITOR_LOAD_SIM_PRESET()
    End Sub

    ''' <summary>
    ''' Loads the user's profile values rather than a fixed preset.
    ''' </summary>
    Private Sub PRESET_USER_PREV_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_USERPREV.Click
        PRESET_EDITOR_LOAD_USER_PROFILE()
    End Sub

    ''' <summary>
    ''' The three fixed custom-slot handlers differ only in the file name and log text. Keep them in
    ''' step when changing one.
    ''' </summary>
    Private Sub PRESET_ED_CUSTOM_01_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1.Click
        ' False marks a fixed-slot import; the browse handler sets True instead, so the flag
        ' always reflects which menu started the current import.
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = False
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Parse ED Custom 1 Preset")
        ' The file is looked for under SELECTED_SAVEGPATH plus a fixed relative path. If it is
        ' missing, the error is logged and the handler returns before either path field is
        ' reassigned or any import step runs.
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom1.lua") Then
            ' The scan file and the import file are set to the same path before the two calls
            ' below, so both steps are handed the same file.
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom1.lua"
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom1.lua"
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read Custom 1.lua")
            Exit Sub
        End If
        ' Scan and import sit in separate Try blocks, so a failed scan does not stop the import.
        ' For example, if the scan throws, "Unable to Parse" is logged and the import is still
        ' attempted, possibly adding "Unable to Import" as a second line.
        Try
            PRESET_EDITOR_IMPORT_SCAN()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse Custom 1.lua")
        End Try
        Try
            PRESET_EDITOR_IMPORT_SETTINGS()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Custom 1.lua")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the Custom 1 handler, using Custom2.lua.
    ''' </summary>
    Private Sub PRESET_ED_CUSTOM_02_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2.Click
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = False
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Parse ED Custom 2 Preset")
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom2.lua") Then
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom2.lua"
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom2.lua"
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read Custom 2.lua")
            Exit Sub
        End If
        Try
            PRESET_EDITOR_IMPORT_SCAN()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse Custom 2.lua")
        End Try
        Try
            PRESET_EDITOR_IMPORT_SETTINGS()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Custom 2.lua")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the Custom 1 handler, using Custom3.lua.
    ''' </summary>
    Private Sub PRESET_ED_CUSTOM_03_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED3.Click
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = False
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Parse ED Custom 3 Preset")
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom3.lua") Then
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom3.lua"
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\OptionsPresets\Custom3.lua"
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read Custom 3.lua")
            Exit Sub
        End If
        Try
            PRESET_EDITOR_IMPORT_SCAN()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse Custom 3.lua")
        End Try
        Try
            PRESET_EDITOR_IMPORT_SETTINGS()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Custom 3.lua")
        End Try
    End Sub

    ''' <summary>
    ''' Imports a file the user picks; the flag is True here, unlike in the fixed-slot handlers.
    ''' </summary>
    Private Sub PRESET_USER_BROWSE_BUTTON_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_IMPORT.Click
        GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET = True
        ' The dialog is pre-filled with a suggested file name and limited to .lua files before it
        ' opens.
        FILE_DIALOG_MAIN.FileName = "Options.lua"
        FILE_DIALOG_MAIN.Filter = "ED Config Files|*.lua"
        If FILE_DIALOG_MAIN.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GAME_OPTIONS_EDITOR_USER_SELECTED_FILE = FILE_DIALOG_MAIN.FileName
        Else
            ' On any result other than OK, the shared dialog's name and filter are cleared and the
            ' handler returns without logging or importing.
            FILE_DIALOG_MAIN.FileName = ""
            FILE_DIALOG_MAIN.Filter = ""
            Exit Sub
        End If
        ' This log line and the steps after it run only when the dialog returned OK.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Parse User Loaded Preset")
        ' Unlike the fixed-slot handlers, a missing file is logged but does not exit. The scan and
        ' import below still run, with the two path fields holding whatever they held before.
        If My.Computer.FileSystem.FileExists(GAME_OPTIONS_EDITOR_USER_SELECTED_FILE) Then
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_SCAN_FILE = GAME_OPTIONS_EDITOR_USER_SELECTED_FILE
            GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE = GAME_OPTIONS_EDITOR_USER_SELECTED_FILE
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read User Loaded Preset")
        End If
        ' As with the custom slots, the scan and import are tried independently, and each logs its
        ' own error text.
        Try
            PRESET_EDITOR_IMPORT_SCAN()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse User Loaded Preset")
        End Try
        Try
            PRESET_EDITOR_IMPORT_SETTINGS()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import User Loaded Preset")
        End Try
        ' Clears the dialog's name and filter after an OK path, matching the reset done on cancel,
        ' so the shared dialog keeps neither setting.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub

    ''' <summary>
    ''' Writes a fixed low-quality set into the options editor. One Try covers every assignment, so
    ''' if any control throws, the assignments after it are skipped and the earlier ones stay
    ''' applied. For example, a failure at the grass track bar leaves forest, scenery, preload,
    ''' smoke, anisotropic, terrain-shadow, cockpit-GI and raindrop controls unchanged, and only one
    ''' warning is logged.
    ''' </summary>
    Public Sub PRESET_EDITOR_LOAD_ED_LOW_PRESET()
        Try
            ' The assigned strings are compared against the combo boxes' item text, so a renamed
            ' item breaks the preset.
            OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "FLAT"
            ' The second-shadow switch is turned on even in this lowest preset, and all three ED
            ' loaders set it True.
            OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "256x256"
            OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "OFF"
            OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = False
            ' The track bar values rise across the three ED presets. Grass goes 0, 500, 1000;
            ' forest visibility 30, 70, 100; preload 100, 30000, 60000; smoke 1, 5, 5. Forest
            ' detail and scenery quality stay at 1 in all three.
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 0
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 30
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 1
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 1
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 100
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 1
            OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "FLAT"
            OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = False
        Catch ex As Exception
            ' Preset failures are logged as warnings (CAT_WRN), while the import handlers log
            ' errors (CAT_ERR).
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try
    End Sub

    ''' <summary>
    ''' Compared with LOW, this raises texture, civil traffic, water and visible range to MEDIUM. It
    ''' also sets heat blur to LOW, avionics resolution to 512x512, atmosphere to STANDARD and
    ''' anisotropic filtering to 4X. Terrain textures stay LOW, and shadows and terrain shadows stay
    ''' FLAT.
    ''' </summary>
    Public Sub PRESET_EDITOR_LOAD_ED_MED_PRESET()
        Try
            OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "FLAT"
            OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512"
            OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "OFF"
            ' STANDARD is used here for the atmosphere item rather than MEDIUM, so the item list
            ' must contain that exact text.
            OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "STANDARD"
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = False
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 500
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 70
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 1
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 1
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 30000
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 5
            OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "4X"
            OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "FLAT"
            OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = False
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try
    End Sub

    ''' <summary>
    ''' Compared with MED, this sets most quality combos to HIGH and MSAA to 2X. It sets anisotropic
    ''' filtering to 8X, terrain shadows to ENABLED and turns on SSLR, SSAO, cockpit GI and
    ''' raindrops. Depth of field, lens effects, motion blur and SSAA stay off here as in the lower
    ''' presets.
    ''' </summary>
    Public Sub PRESET_EDITOR_LOAD_ED_HIGH_PRESET()
        Try
            OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "HIGH"
            ' Heat blur stays LOW in HIGH, the same as in MED.
            OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "1024x1024"
            OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "2X"
            OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "OFF"
            OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = True
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 1000
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 100
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 1
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 1
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 60000
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 5
            OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "8X"
            OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "ENABLED"
            OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = True
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try
    End Sub

#End Region ' Presets

End Class
