' Each of six click handlers imports a saved options preset: the default Options.lua, the VR
' preset, or numbered presets 01 to 04, all found under the folder in SELECTED_SAVEGPATH. A
' handler sets the shared IMPORT_FULL_LUA_PRESET flag and logs the attempt. If the file exists, it
' puts the same path into IMPORT_PRESET_SCAN_FILE and IMPORT_PRESET_FILE. It then calls
' IMPORT_PRESET_SCAN and then PRESET_EDITOR_IMPORT_SETTINGS. Neither call takes arguments, so the
' flag and the two path fields are all that these handlers pass to them.
Imports System.IO.Compression
Imports System.Text.Encoding
Imports System.ServiceProcess
Imports System.Management
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Imports the top-level Config\Options.lua, which is not under Config\Presets. Nothing is
    ''' returned, and every failure is only written to TextBox_LOG_NEWUI.
    ''' </summary>
    Private Sub Button_PRESET_IMPORT_DEF_Click(sender As Object, e As EventArgs) Handles Button_PRESET_IMPORT_DEF.Click

        ' The flag is set before the existence check, so it is left True even when the file is
        ' missing and nothing is imported.
        IMPORT_FULL_LUA_PRESET = True


        ' The log prefix is built from shared fields plus CAT_SCN here. The error lines below use
        ' CAT_ERR instead.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Default Preset")
        ' The path literal starts with a backslash, so a SELECTED_SAVEGPATH ending in one gives a
        ' doubled separator. For example, "C:\Saves" gives "C:\Saves\Config\Options.lua".
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Options.lua") Then

            ' Both fields get the identical path. Since the two calls below take no parameters,
            ' this is the only way the chosen file reaches them, so both fields must be assigned
            ' before either call.
            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Options.lua"
            IMPORT_PRESET_FILE =  SELECTED_SAVEGPATH & "\Config\Options.lua"


            ' Each call has its own Try, and the exception is discarded. A scan failure is logged,
            ' and the settings import still runs afterward.
            Try
                IMPORT_PRESET_SCAN()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Default Preset")
            End Try

            ' This runs whether or not the scan succeeded. If both steps throw, the same error
            ' line appears twice.
            Try
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Default Preset")
            End Try


        Else
            ' A missing file and a failure in either step log the same text, so the log alone does
            ' not show which case happened.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Default Preset")
        End If

    End Sub

    ''' <summary>
    ''' Same sequence as the default import, but it reads Config\Presets\PresetVR\Options.lua.
    ''' </summary>
    Private Sub Button_PRESET_IMPORT_VR_Click(sender As Object, e As EventArgs) Handles Button_PRESET_IMPORT_VR.Click

        IMPORT_FULL_LUA_PRESET = True


        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset VR")
        ' Only the folder name inside Config\Presets tells the VR and numbered handlers apart.
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua") Then

            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
            IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"


            Try
                IMPORT_PRESET_SCAN()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset VR")
            End Try

            Try
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset VR")
            End Try


        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset VR")
        End If

    End Sub

    ''' <summary>
    ''' Preset01 variant. The flag, the field assignments, the call order and the separate error
    ''' handling all match the other handlers.
    ''' </summary>
    Private Sub Button_PRESET_IMPORT_01_Click(sender As Object, e As EventArgs) Handles Button_PRESET_IMPORT_01.Click

        IMPORT_FULL_LUA_PRESET = True


        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 01")
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua") Then

            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
            IMPORT_PRESET_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"


            Try
                IMPORT_PRESET_SCAN()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 01")
            End Try

            Try
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 01")
            End Try


        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 01")
        End If

    End Sub

    ''' <summary>
    ''' With SELECTED_SAVEGPATH "C:\Saves", this checks and imports
    ''' "C:\Saves\Config\Presets\Preset02\Options.lua".
    ''' </summary>
    Private Sub Button_PRESET_IMPORT_02_Click(sender As Object, e As EventArgs) Handles Button_PRESET_IMPORT_02.Click

        IMPORT_FULL_LUA_PRESET = True


        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 02")
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua") Then

            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
            IMPORT_PRESET_FILE =  SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"


            Try
                IMPORT_PRESET_SCAN()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 02")
            End Try

            Try
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 02")
            End Try


        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 02")
        End If

    End Sub

    ''' <summary>
    ''' Preset03 variant. The log text names the preset, so the message strings must be changed
    ''' together with the folder when copying a handler.
    ''' </summary>
    Private Sub Button_PRESET_IMPORT_03_Click(sender As Object, e As EventArgs) Handles Button_PRESET_IMPORT_03.Click

        IMPORT_FULL_LUA_PRESET = True


        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 03")
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua") Then

            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
            IMPORT_PRESET_FILE =  SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"


            Try
                IMPORT_PRESET_SCAN()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 03")
            End Try

            Try
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 03")
            End Try


        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 03")
        End If

    End Sub

    ''' <summary>
    ''' Preset04 variant. Any change to the import sequence has to be repeated in all six handlers,
    ''' since each spells it out on its own.
    ''' </summary>
    Private Sub Button_PRESET_IMPORT_04_Click(sender As Object, e As EventArgs) Handles Button_PRESET_IMPORT_04.Click

        IMPORT_FULL_LUA_PRESET = True


        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Attempting to Import Preset 04")
        If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua") Then

            IMPORT_PRESET_SCAN_FILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
            IMPORT_PRESET_FILE =  SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"


            Try
                IMPORT_PRESET_SCAN()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 04")
            End Try

            ' As in the other handlers, this step runs even when the scan above threw.
            Try
                PRESET_EDITOR_IMPORT_SETTINGS()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 04")
            End Try


        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Import Preset 04")
        End If

    End Sub
End Class
