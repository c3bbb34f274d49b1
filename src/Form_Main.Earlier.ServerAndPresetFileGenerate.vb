' Writes the server settings file and the sim options preset file from editor text boxes, and
' makes timestamped backup copies of both. Button handlers pass control to the generate, save,
' load and backup routines, and every step reports to the log text box. The two fields hold the
' target Options.lua path and folder chosen from the checked preset menu item. Backing up
' Options.lua needs those fields set by GENERATE_PRESET_SETTINGS_FILE first.
Imports System.IO

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Untyped, so both fields are Object. GENERATE_PRESET_SETTINGS_FILE sets them and the
    ''' Options.lua backup handler reads them.
    ''' </summary>
    Dim EDITORPRESETFILE
    Dim EDITORPRESETFOLDER

#Region "Generate Presets Server"
    Public Sub PRESET_SERVER_BACKUP() '4.2.9
        Dim file As String = "serverSettings.lua"
        ' Puts the time before the extension in month, day, four-digit year, then 24-hour hours,
        ' minutes and seconds, so each backup in a different second gets its own name.
        file = file.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
        ' Has no error handling of its own, so a missing source file raises to the caller, and the
        ' backup button handler catches it as a warning.
        FileCopy(SELECTED_SAVEGPATH & "\Config\serverSettings.lua", SELECTED_SAVEGPATH & "\Config\" & file)
    End Sub
    Public Sub GENERATE_SERVER_SETTINGS_FILE() '4.0.0
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Generating Server Settings File")

        Try
            ' False means no byte order mark is written, so the file begins directly with the Lua
            ' text.
            Dim encoding As New System.Text.UTF8Encoding(False)
            ' Append is False, so any existing serverSettings.lua is replaced entirely.
            Using writer As New StreamWriter(SELECTED_SAVEGPATH & "\Config\serverSettings.lua", False, encoding)
                writer.WriteLine(TextBox_SERVER_SETTINGS_GENERATE_DEFAULT.Text)
            End Using
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Server Settings File Created")


        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save Server Settings File")

        End Try

        ' Runs after the Try block whether or not the write worked, so the editor points at the
        ' file path in either case.
        SERVERSCANFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
        SERVER_EDITOR_ENABLE()
        SERVER_SCAN()
    End Sub

    Private Sub Button_SERVER_OPTIONS_REFRESH_Click(sender As Object, e As EventArgs) Handles Button_SERVER_OPTIONS_REFRESH.Click
        PRESET_SERVER_LOAD()
    End Sub
    Private Sub Button_SERVER_OPTIONS_SAVE_Click(sender As Object, e As EventArgs) Handles Button_SERVER_OPTIONS_SAVE.Click
        PRESET_SERVER_SAVE()
    End Sub
    Private Sub Button_SERVER_OPTIONS_BACKUP_Click(sender As Object, e As EventArgs) Handles Button_SERVER_OPTIONS_BACKUP.Click
        Try
            PRESET_SERVER_BACKUP()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Backup old serverSettings.lua")
        End Try
    End Sub
#End Region
#Region "Generate Presets Sim Settings"
    Private Sub Button_EDITOR_LOAD_Click(sender As Object, e As EventArgs) Handles Button_EDITOR_LOAD.Click
        ' Scans before loading, so loading sees the current scan results.
        PRESET_EDITOR_SCAN()
        PRESET_EDITOR_LOAD_PRESET()
        ' Gives focus back to the preset editor tabs after the button click.
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub
    Private Sub Button_EDITOR_SAVE_Click(sender As Object, e As EventArgs) Handles Button_EDITOR_SAVE.Click
        PRESET_EDITOR_SAVE_PRESET()
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub
    Private Sub Button_EDITOR_BACKUP_Click(sender As Object, e As EventArgs) Handles Button_EDITOR_BACKUP.Click
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing up old Options.lua")
            Dim file As String = "Options.lua"
            file = file.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
            ' If the generate routine has not run yet, both fields are still Nothing, the copy
            ' fails, and the warning below is logged.
            FileCopy(EDITORPRESETFILE, EDITORPRESETFOLDER & "\" & file)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Backup old Options.lua")
        End Try
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub
    Public Sub GENERATE_PRESET_SETTINGS_FILE() '4.0.0
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Generating Sim Settings File")
        ' The first checked item wins. If none is checked, the fields keep their earlier values.
        If PRESET_DF_MenuItem.Checked Then
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\"
        ElseIf PRESET_01_MenuItem.Checked Then
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset01"
        ElseIf PRESET_02_MenuItem.Checked Then
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset02"
        ElseIf PRESET_03_MenuItem.Checked Then
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset03"
        ElseIf PRESET_04_MenuItem.Checked Then
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset04"
        ElseIf PRESET_VR_MenuItem.Checked Then
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR"
        End If
        ' StreamWriter does not create missing folders, so the target folder is made first.
        If Not My.Computer.FileSystem.DirectoryExists(EDITORPRESETFOLDER) Then
            My.Computer.FileSystem.CreateDirectory(EDITORPRESETFOLDER)
        End If
        ' The Backup and Default folders are created on every run, whichever preset is selected.
        If Not My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH & "\Config\Presets\Backup") Then
            My.Computer.FileSystem.CreateDirectory(SELECTED_SAVEGPATH & "\Config\Presets\Backup")
        End If
        If Not My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH & "\Config\Presets\Default") Then
            My.Computer.FileSystem.CreateDirectory(SELECTED_SAVEGPATH & "\Config\Presets\Default")
        End If
        Try
            Dim encoding As New System.Text.UTF8Encoding(False)
            Using writer As New StreamWriter(EDITORPRESETFILE, False, encoding)
                writer.WriteLine(TextBox_DEFAULT_SIM_OPTIONS.Text)
            End Using

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Sim Settings File Created")
            ' Shown only when the write succeeds. A failure skips straight to the error log entry.
            MessageBox.Show("Default File Generated," & Environment.NewLine & "Please Launch DCS to Populate System Specific Values." & Environment.NewLine & "To Generate App Preset Files, Relaunch Application" & Environment.NewLine & "or Select Preset and Generate File", "Sim Settings")

        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save Sim Settings File")

        End Try

        ' Called whether or not the file was written.
        PresetSelect()
    End Sub
#End Region

End Class
