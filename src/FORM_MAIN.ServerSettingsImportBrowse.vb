' Lets the user pick a Lua server settings file with the shared FILE_DIALOG_MAIN, checks that it
' exists, copies its path into SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT and then runs
' SERVER_OPTIONS_EDITOR_SCAN_IMPORT. Each exit path, whether cancelled, missing or finished,
' clears the dialog's FileName and Filter.
Imports System.Windows.Forms
Imports System.IO
Imports System.IO.Compression
Imports System.Math
Imports Microsoft.VisualBasic.FileIO
Imports System.Net.NetworkInformation
Imports System.Security.AccessControl
Imports System.Security.Cryptography
Imports System.Management
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared without a type, so it is an Object; it is assigned only after the file passes the
    ''' existence check, just before the import runs.
    ''' </summary>
    Private SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT
    Private GAME_OPTIONS_EDITOR_USER_SELECTED_FILE

    Private Sub SERVER_PRESET_USER_BROWSE_BUTTON_Click(Sender As Object, e As EventArgs) Handles SERVER_SETTINGS_PRESETS_MENU_IMPORT.Click
        ' Prefills the suggested name and limits the list to .lua files before showing the dialog.
        FILE_DIALOG_MAIN.FileName = "serverSettings.lua"
        FILE_DIALOG_MAIN.Filter = "ED Config Files|*.lua"
        If FILE_DIALOG_MAIN.ShowDialog() = DialogResult.OK Then
            GAME_OPTIONS_EDITOR_USER_SELECTED_FILE = FILE_DIALOG_MAIN.FileName
        Else
            FILE_DIALOG_MAIN.FileName = ""
            FILE_DIALOG_MAIN.Filter = ""
            Exit Sub
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Checking User Loaded Server Settings File")

        ' A cancelled dialog ends the import above, so this check and the import
        ' use the file just picked.
        If My.Computer.FileSystem.FileExists(GAME_OPTIONS_EDITOR_USER_SELECTED_FILE) Then
            SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT = GAME_OPTIONS_EDITOR_USER_SELECTED_FILE
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to read User Loaded Preset")
            FILE_DIALOG_MAIN.FileName = ""
            FILE_DIALOG_MAIN.Filter = ""
            Exit Sub
        End If
        Try
            ' Runs only when the existence check passed. Any exception is logged as a parse
            ' failure instead of reaching the user.
            SERVER_OPTIONS_EDITOR_SCAN_IMPORT()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Parse User Loaded Preset")
        End Try

        ' Reached after a successful import and after a logged parse failure alike, because the
        ' Catch swallows the exception.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub
End Class
