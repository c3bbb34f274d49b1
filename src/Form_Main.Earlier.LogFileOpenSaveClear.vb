' Keeps a log file in the user folder in step with the on-screen log box. Opening writes the whole
' box only when the file is missing, then hands the file to the shell. Saving appends only text
' not yet written. LOG_SAVED_TEXT, the box text as of the last write, is shared by the open and
' save routines. Clearing resets the box only when the file exists and never writes the file.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


#Region " Form Button Actions "
    ''' <summary>
    ''' Set after every write, including the one in OPEN_LOG_FILE, so a later SAVE_LOG_FILE appends
    ''' only what came after it.
    ''' </summary>
    Private LOG_SAVED_TEXT As String = ""

    Private Sub OPEN_LOG_FILE()
        ' When the file exists, opening writes nothing; Process.Start opens the path with whatever
        ' program the shell associates with .log files.
        If My.Computer.FileSystem.FileExists(APP_UserP & ("\ED Updater Utility v2.log")) Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Appending Application Log File")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Application Log File")
            Process.Start(APP_UserP & ("\ED Updater Utility v2.log"))
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Application Log File")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Application Log File")
            ' Append is True, but the file was just found missing, so this creates it holding the
            ' whole box.
            My.Computer.FileSystem.WriteAllText(APP_UserP & ("\ED Updater Utility v2.log"), TextBox_LOG_NEWUI.Text, True)
            LOG_SAVED_TEXT = TextBox_LOG_NEWUI.Text
            Process.Start(APP_UserP & ("\ED Updater Utility v2.log"))
        End If
    End Sub
    Private Sub SAVE_LOG_FILE()
        If My.Computer.FileSystem.FileExists(APP_UserP & ("\ED Updater Utility v2.log")) Then
            ' This line is added before the box is read below, so it is part of what gets
            ' appended.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Appending Application Log File")
            ' Only the text added since the last save is appended. The text saved last is skipped
            ' only while the box still starts with it, so after the box is cleared the whole box
            ' is written.
            Dim LOG_BOX As String = TextBox_LOG_NEWUI.Text
            ' Example: last saved "A", box now "A" & newline & "B", so LOG_NEW is newline & "B".
            Dim LOG_NEW As String = If(LOG_BOX.StartsWith(LOG_SAVED_TEXT, StringComparison.Ordinal), LOG_BOX.Substring(LOG_SAVED_TEXT.Length), LOG_BOX)
            My.Computer.FileSystem.WriteAllText(APP_UserP & ("\ED Updater Utility v2.log"), LOG_NEW, True)
            LOG_SAVED_TEXT = LOG_BOX
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Application Log File")
            My.Computer.FileSystem.WriteAllText(APP_UserP & ("\ED Updater Utility v2.log"), TextBox_LOG_NEWUI.Text, True)
            LOG_SAVED_TEXT = TextBox_LOG_NEWUI.Text
            Exit Sub
        End If
    End Sub
    Private Sub CLEAR_LOG_FILE()
        If My.Computer.FileSystem.FileExists(APP_UserP & ("\ED Updater Utility v2.log")) Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Application Log File")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Clearing Application Log Screen")
            TextBox_LOG_NEWUI.Clear()
            ' Assigning Text replaces the two lines appended above, leaving only this notice.
            TextBox_LOG_NEWUI.Text = Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Log Screen Cleared"
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Log File not Found")
        End If
        Exit Sub
    End Sub
#End Region

End Class
