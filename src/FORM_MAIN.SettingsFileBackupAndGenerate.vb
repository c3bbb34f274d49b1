' Backs up and regenerates two Lua config files under SELECTED_SAVEGPATH:
' Config\serverSettings.lua, and an Options.lua for whichever preset menu item is checked. Each
' file is written from the text of a form TextBox. Menu and button click handlers route to the
' backup, generate, scan and save routines, and most steps append a line to HOME_LOG_TEXTBOX.
' Backups are timestamped copies placed next to the original. The preset routines share state
' through fields: the generate routine fills in the preset file and folder paths that
' PRESET_EDITOR_BACKUP copies from and into, and the backup sets a success flag that the generate
' routine checks before it deletes anything.
Imports System.IO
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared as Object but assigned path strings. SERVERSCANFILE is set after every server
    ''' generate run. The two preset fields are set by GENERATE_PRESET_SETTINGS_FILE and keep their
    ''' last values between calls.
    ''' </summary>
    Private SERVER_OPTIONS_EDITOR_SERVERSCANFILE, GAME_OPTIONS_EDITOR_EDITORPRESETFILE, GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER As Object

    Friend WithEvents SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX As TextBox

    ''' <summary>
    ''' Set to False at the start of PRESET_EDITOR_BACKUP and to True only after its copy returns
    ''' without throwing.
    ''' </summary>
    Private PRESET_EDITOR_BACKUP_DONE As Boolean

#Region "Server Options"

#Region "Backup"
    ''' <summary>
    ''' Has no Try, so a failed copy throws to the caller. Inside GENERATE_SERVER_SETTINGS_FILE,
    ''' that exception jumps straight to its Catch, so the original file is never deleted when the
    ''' copy fails.
    ''' </summary>
    Public Sub SERVER_OPTIONS_EDITOR_BACKUP()
        Dim SERVER_OPTIONS_EDITOR_BACKUPFILE = "serverSettings.lua"
        ' Inserts an underscore plus the timestamp before the extension. The timestamp is month,
        ' day and four-digit year, then an underscore and 24-hour hours, minutes and seconds. So
        ' the name becomes serverSettings_ followed by those fourteen digits and .lua.
        SERVER_OPTIONS_EDITOR_BACKUPFILE = SERVER_OPTIONS_EDITOR_BACKUPFILE.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
        FileCopy(SELECTED_SAVEGPATH & "\Config\serverSettings.lua", SELECTED_SAVEGPATH & "\Config\" & SERVER_OPTIONS_EDITOR_BACKUPFILE)
    End Sub
#End Region

#Region "Generate Config File"
    Public Sub GENERATE_SERVER_SETTINGS_FILE()
        Try
            ' "Not Configured" is the sentinel path value, so nothing is backed up or written
            ' until a real path has been chosen.
            If Not SELECTED_SAVEGPATH = "Not Configured" Then

                If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\serverSettings.lua") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Backing Up Server Settings File")
                    ' The backup runs before the delete, so an exception here leaves the existing
                    ' file in place.
                    SERVER_OPTIONS_EDITOR_BACKUP()
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Deleting Server Settings File")
                    My.Computer.FileSystem.DeleteFile(SELECTED_SAVEGPATH & "\Config\serverSettings.lua")
                End If

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Generating Server Settings File")

                ' Passing False suppresses the UTF-8 byte-order mark, so the file begins directly
                ' with the Lua text.
                Dim UTF8EncodingNoBOM As New Text.UTF8Encoding(False)

                ' With append set to False, the writer creates the file or truncates any file
                ' still there.
                Using SERVER_OPTIONS_EDITOR_WRITE As StreamWriter = New StreamWriter(SELECTED_SAVEGPATH & "\Config\serverSettings.lua", False, UTF8EncodingNoBOM)
                    ' WriteLine adds one trailing newline after the TextBox contents.
                    SERVER_OPTIONS_EDITOR_WRITE.WriteLine(SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Text)
                End Using

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Server Settings File Created")

            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save Server Settings File")

        End Try
        ' Runs whether the write succeeded, failed or was skipped, so the editor always re-enables
        ' and rescans from the expected file path.
        SERVER_OPTIONS_EDITOR_SERVERSCANFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
        SERVER_OPTIONS_EDITOR_ENABLE()
        SERVER_OPTIONS_EDITOR_SCAN()
    End Sub
#End Region

    Private Sub SERVER_SETTINGS_PRESET_CONTROL_Click(Sender As Object, e As EventArgs) Handles SERVER_SETTINGS_PRESET_CONTROL.Click
        SERVER_SETTINGS_PRESETS_MENU.Show()
        SERVER_SETTINGS_PRESETS_MENU.Hide()
        ' The point is in the control's own coordinates, so the menu opens 10 pixels right of and
        ' below its top-left corner.
        SERVER_SETTINGS_PRESETS_MENU.Show(SERVER_SETTINGS_PRESET_CONTROL, New Point(10, 10))
    End Sub

    Private Sub SERVER_OPTIONS_REFRESH_Click(sender As Object, e As EventArgs) Handles SERVER_SETTINGS_PRESETS_MENU_REFRESH.Click
        Call SERVER_OPTIONS_EDITOR_SCAN()
    End Sub

    Private Sub SERVER_OPTIONS_SAVE_Click(sender As Object, e As EventArgs) Handles SERVER_SETTINGS_PRESETS_MENU_SAVE.Click
        Call SERVER_OPTIONS_EDITOR_SAVE()
    End Sub

    ''' <summary>
    ''' Here a failed copy is only logged as a warning, with no delete or rewrite following it.
    ''' </summary>
    Private Sub SERVER_OPTIONS_BACKUP_Click(sender As Object, e As EventArgs) Handles SERVER_SETTINGS_PRESETS_MENU_BACKUP.Click
        Try
            Call SERVER_OPTIONS_EDITOR_BACKUP()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Backup old serverSettings.lua")
        End Try
    End Sub

    Private Sub SERVER_OPTIONS_GENERATE_Click(sender As Object, e As EventArgs) Handles SERVER_SETTINGS_PRESETS_MENU_GENERATE.Click
        Call GENERATE_SERVER_SETTINGS_FILE()
    End Sub

#End Region

#Region "Preset Editor"
    Private Sub OPTIONS_SETTINGS_PRESET_CONTROL_Click(Sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESET_CONTROL.Click
        OPTIONS_SETTINGS_PRESETS_MENU.Show()
        OPTIONS_SETTINGS_PRESETS_MENU.Hide()
        OPTIONS_SETTINGS_PRESETS_MENU.Show(OPTIONS_SETTINGS_PRESET_CONTROL, New Point(10, 10))
    End Sub


    ''' <summary>
    ''' Scans first so the load works from freshly scanned preset data, then returns focus to the
    ''' preset editor tab.
    ''' </summary>
    Private Sub EDITOR_LOAD_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_LOAD.Click
        PRESET_EDITOR_SCAN()
        PRESET_EDITOR_LOAD_PRESET()
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub

    ''' <summary>
    ''' Wired to both the menu Save item and the quick-save control.
    ''' </summary>
    Private Sub EDITOR_SAVE_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_SAVE.Click, OPTIONS_SETTINGS_PRESET_QUICKSAVE.Click
        PRESET_EDITOR_SAVE_PRESET()
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub

    Private Sub EDITOR_BACKUP_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_BACKUP.Click
        PRESET_EDITOR_BACKUP()
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub

    Private Sub PRESET_EDITOR_BACKUP()
        ' Resetting first keeps a True left over from an earlier successful backup from
        ' authorising a delete after this copy fails.
        PRESET_EDITOR_BACKUP_DONE = False
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing up old Options.lua")

            Dim PRESET_EDITOR_BACKUPFILE = "Options.lua"
            PRESET_EDITOR_BACKUPFILE = PRESET_EDITOR_BACKUPFILE.Replace(".lua", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
            ' Failures are caught and only logged as a warning; GENERATE_PRESET_SETTINGS_FILE
            ' checks PRESET_EDITOR_BACKUP_DONE and skips the delete and rewrite when this copy
            ' did not succeed.
            FileCopy(GAME_OPTIONS_EDITOR_EDITORPRESETFILE, GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER & "\" & PRESET_EDITOR_BACKUPFILE)
            PRESET_EDITOR_BACKUP_DONE = True

        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Backup old Options.lua")
        End Try
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub

    Private Sub EDITOR_GENERATE_Click(sender As Object, e As EventArgs) Handles OPTIONS_SETTINGS_PRESETS_MENU_GENERATE.Click
        GENERATE_PRESET_SETTINGS_FILE()
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub

    ''' <summary>
    ''' The checked preset item decides the target. Default maps to Config\Options.lua, and each
    ''' numbered or VR item maps to Config\Presets\&lt;name&gt;\Options.lua. The target folder, plus
    ''' Presets\Backup and Presets\Default, is created if missing. An existing file is backed up and
    ''' deleted, then OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS is written as UTF-8 without a BOM.
    ''' </summary>
    Public Sub GENERATE_PRESET_SETTINGS_FILE()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Generating Sim Settings File")
        Try
            If My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH) Then
                ' If no preset item is checked, none of these branches runs and the file and
                ' folder fields keep whatever paths they last held.
                If PRESETS_MENU_PRESET_DEF.Checked Then
                    GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Options.lua"
                    ' Only this folder value ends with a backslash. PRESET_EDITOR_BACKUP appends
                    ' another "\" before the backup name.
                    GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\"
                ElseIf PRESETS_MENU_PRESET_01.Checked Then
                    GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
                    GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset01"
                ElseIf PRESETS_MENU_PRESET_02.Checked Then
                    GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
                    GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset02"
                ElseIf PRESETS_MENU_PRESET_03.Checked Then
                    GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
                    GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset03"
                ElseIf PRESETS_MENU_PRESET_04.Checked Then
                    GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
                    GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset04"
                ElseIf PRESETS_MENU_PRESET_05.Checked Then
                    GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua"
                    GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset05"
                ElseIf PRESETS_MENU_PRESET_VR.Checked Then
                    GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
                    GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR"
                End If
                ' Ensures the preset folder exists before the StreamWriter below opens a file
                ' inside it.
                If Not My.Computer.FileSystem.DirectoryExists(GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER) Then
                    My.Computer.FileSystem.CreateDirectory(GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER)
                End If
                If Not My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH & "\Config\Presets\Backup") Then
                    My.Computer.FileSystem.CreateDirectory(SELECTED_SAVEGPATH & "\Config\Presets\Backup")
                End If
                If Not My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH & "\Config\Presets\Default") Then
                    My.Computer.FileSystem.CreateDirectory(SELECTED_SAVEGPATH & "\Config\Presets\Default")
                End If
                ' The inner Try catches write and backup failures with a save error. The outer one
                ' catches failures from the directory checks and creation above with a path error.
                Try
                    If Not SELECTED_SAVEGPATH = "Not Configured" Then

                        If My.Computer.FileSystem.FileExists(GAME_OPTIONS_EDITOR_EDITORPRESETFILE) Then
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Backing Up Options Settings File")
                            PRESET_EDITOR_BACKUP()
                            If Not PRESET_EDITOR_BACKUP_DONE Then
                                ' The throw lands in the inner Catch, so the log shows the backup
                                ' warning followed by "Unable to Save Sim Settings File".
                                Throw New IOException("Options.lua could not be backed up")
                            End If
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Deleting Options Settings File")
                            My.Computer.FileSystem.DeleteFile(GAME_OPTIONS_EDITOR_EDITORPRESETFILE)
                        End If

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Generating Options Settings File")

                        Dim UTF8EncodingNoBOM As New Text.UTF8Encoding(False)

                        Using PRESET_EDITOR_WRITE As StreamWriter = New StreamWriter(GAME_OPTIONS_EDITOR_EDITORPRESETFILE, False, UTF8EncodingNoBOM)
                            PRESET_EDITOR_WRITE.WriteLine(OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Text)
                        End Using

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Options Settings File Created")

                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save Sim Settings File")
                End Try
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Path Does Not Exist")
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Path Does Not Exist Or Not Accessible")
        End Try
        ' Runs after every outcome, including a missing path or a failed write.
        Call PresetSelect()
    End Sub


    ''' <summary>
    ''' APP_STARTUP is compared as the strings "True" and "False". Both log the same line and start
    ''' the scan, but "False" resets the scan timer first. Any other value does nothing and logs
    ''' nothing.
    ''' </summary>
    Public Sub PRESET_EDITOR_SCAN()
        If APP_STARTUP = "True" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Starting Preset Scan Engine on Thread 00")
            PRESET_EDITOR_SCAN_MULTI_THREAD()
        ElseIf APP_STARTUP = "False" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Starting Preset Scan Engine on Thread 00")
            Call Timer_SCAN_RESET()
            Call PRESET_EDITOR_SCAN_MULTI_THREAD()
        End If
    End Sub

    Private Sub PRESET_SCAN_UPDATE_UI()
        HOME_APP_STATUS.Text = "APP STATUS: TESTT"
    End Sub
#End Region

End Class
