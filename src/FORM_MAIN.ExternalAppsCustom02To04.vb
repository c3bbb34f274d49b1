' Manages user-configured external program slots 2 to 4 on the main form: choosing the file,
' setting its parameter, working folder and display name, and starting it. Each slot keeps its
' settings in form-level fields (file path, parameter, working folder, app name), and these
' handlers write those fields. The CHECK routine for a slot turns the fields into UI: it shows the
' home launch button with the file's icon when the path names an existing file, and hides it
' otherwise. Handlers that change the path, parameter or name call CHECK afterwards so the button,
' menu text, tag and tooltips match the new state. The LAUNCH routines read the same fields to
' start the program through the shell, writing every outcome to the home log.
Imports System.Drawing.Imaging
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Microsoft.VisualBasic.Devices
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Reflection
Imports System.Management
Imports System.IO
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Design
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Forms


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    '/////////////////////////////////////////////////////////////////////////////////////////////////////////
    '/////////////////////// MISC LINKS  -SELECTABLE APPS CUS #2 and #3, Rename, and Parameters/////////////
    '/////////////////////////////////////////////////////////////////////////////////////////////////////////   
    Public Sub EXTERNAL_APPS_Button_CUS_02_PARAMS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS02_PARAMS.Click
        ' With no stored parameter the prompt opens empty; otherwise it is prefilled with the
        ' current value. InputBox returns an empty string on Cancel, so cancelling either prompt
        ' stores an empty parameter.
        If EXTERNAL_APPS_CUS_02_PARAM = "" Then
            EXTERNAL_APPS_CUS_02_PARAM = InputBox("Enter a Parameter for Custom App #2", "Custom App #2 Parameter")
        Else
            EXTERNAL_APPS_CUS_02_PARAM = InputBox("Enter a Parameter for Custom App #2", "Custom App #2 Parameter", EXTERNAL_APPS_CUS_02_PARAM)
        End If
        ' The tooltip is the only place the parameter is shown, so it is refreshed on every edit,
        ' including when the value is empty.
        EXTERNAL_APPS_MENU_CUS02_PARAMS.ToolTipText = "Parameters: " & EXTERNAL_APPS_CUS_02_PARAM
        ' Re-running the slot check logs the check and refreshes the slot's button and menu; the
        ' parameter itself does not affect the result.
        EXTERNAL_APPS_CUS_02_CHECK()
    End Sub

    Public Sub EXTERNAL_APPS_Button_CUS_02_WORKDIR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS02_WORKDIR.Click
        ' If the folder dialog is cancelled, the typed entry is used instead. Cancelling that too,
        ' or accepting the default "Not Configured" unchanged, keeps the current folder.
        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_CUS_02_WORKDIR = FOLDER_DIALOG_MAIN.SelectedPath
        Else
            Dim NEW_WORKDIR As String = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            If NEW_WORKDIR <> "" And NEW_WORKDIR <> "Not Configured" Then EXTERNAL_APPS_CUS_02_WORKDIR = NEW_WORKDIR
        End If

        ' The tooltip is rewritten even when both prompts were cancelled and the folder did not
        ' change.
        EXTERNAL_APPS_MENU_CUS02_WORKDIR.ToolTipText = "Current Working Directory: " & EXTERNAL_APPS_CUS_02_WORKDIR
    End Sub
    Public Sub EXTERNAL_APPS_Button_CUS_02_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS02_WORKDIR_CLEAR.Click
        ' The empty string is what the launch routine then passes as the working directory.
        EXTERNAL_APPS_CUS_02_WORKDIR = ""
    End Sub
    Private Sub EXTERNAL_APPS_Button_HOME_C02_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_C02_LAUNCH.Click
        EXTERNAL_APPS_CUS_02_LAUNCH()
    End Sub
    Private Sub EXTERNAL_APPS_CUS_02_LAUNCH()
        ' Written before the Try, so "Launching" appears in the log even when the start fails and
        ' the error lines follow it.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & EXTERNAL_APPS_CUS_02_APPNAME)
        Try
            Dim WORK_DIRECTORY = EXTERNAL_APPS_CUS_02_WORKDIR
            Dim FILEPATH = EXTERNAL_APPS_CUS_02_FILEPATH
            ' A leading space is always added, so an empty parameter becomes the single-space
            ' argument string " ".
            Dim PARAMETER = " " & EXTERNAL_APPS_CUS_02_PARAM
            Dim P As New Process()
            ' Shell execution lets the path be a batch file or any file with an associated
            ' program, matching the file filter offered when browsing.
            P.StartInfo.UseShellExecute = True
            P.StartInfo.Arguments = PARAMETER
            P.StartInfo.FileName = FILEPATH
            P.StartInfo.WorkingDirectory = WORK_DIRECTORY
            P.Start()
            ' Disposing the Process object releases only this form's handle to it; the started
            ' program keeps running.
            P.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & EXTERNAL_APPS_CUS_02_APPNAME)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub
    Private Sub EXTERNAL_APPS_CUS_02_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #2")
        Try

            ' A path that does not name an existing file, such as one just cleared, takes the Else
            ' branch and hides the launch button.
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_02_FILEPATH) Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")
                ' The icon is extracted before any control is changed, so if extraction throws,
                ' the catch below leaves the slot's UI as it was.
                Dim _icon As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_CUS_02_FILEPATH)
                ' The current images are kept so they can be disposed only after the new bitmaps
                ' are assigned; disposing them first would leave the controls holding disposed
                ' images.
                Dim _oldButtonImage As System.Drawing.Image = HOME_C02_LAUNCH.Image
                Dim _oldMenuImage As System.Drawing.Image = EXTERNAL_APPS_MENU_CUS02.Image
                HOME_C02_LAUNCH.Visible = True
                HOME_C02_LAUNCH.Enabled = True
                ' ToBitmap is called separately for the button and the menu so each control owns
                ' its own bitmap, and the icon can be disposed once both copies exist.
                HOME_C02_LAUNCH.Image = _icon.ToBitmap
                HOME_C02_LAUNCH.BackgroundImage = Nothing
                HOME_C02_LAUNCH.Text = EXTERNAL_APPS_CUS_02_APPNAME
                EXTERNAL_APPS_MENU_CUS02.Text = EXTERNAL_APPS_CUS_02_APPNAME
                ' The tag records the outcome of this check as text: "Eligible" when the file
                ' exists, "Not Eligible" otherwise.
                EXTERNAL_APPS_MENU_CUS02.Tag = "Eligible"
                EXTERNAL_APPS_MENU_CUS02_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_02_FILEPATH
                EXTERNAL_APPS_MENU_CUS02.Image = _icon.ToBitmap
                _icon.Dispose()
                If _oldButtonImage IsNot Nothing Then _oldButtonImage.Dispose()
                If _oldMenuImage IsNot Nothing Then _oldMenuImage.Dispose()

            Else
                ' Button text and menu text are still set to the app name here, so a renamed slot
                ' shows its new name even while hidden.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                HOME_C02_LAUNCH.Visible = False
                HOME_C02_LAUNCH.Enabled = False
                HOME_C02_LAUNCH.Image = Nothing
                HOME_C02_LAUNCH.BackgroundImage = Nothing
                HOME_C02_LAUNCH.Text = EXTERNAL_APPS_CUS_02_APPNAME
                EXTERNAL_APPS_MENU_CUS02.Text = EXTERNAL_APPS_CUS_02_APPNAME
                EXTERNAL_APPS_MENU_CUS02.Tag = "Not Eligible"
                EXTERNAL_APPS_MENU_CUS02_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_02_FILEPATH
                EXTERNAL_APPS_MENU_CUS02.Image = Nothing
            End If
        Catch exception3 As Exception
            ' Reached only by exceptions from the file test or icon extraction; the message is the
            ' same whatever the cause.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    ''' <summary>
    ''' Checking the menu item succeeds only when the slot's file exists; otherwise it stays
    ''' unchecked and the log names the missing app. A click on a checked item always unchecks it.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_CUSTOM_03_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS03.Click
        If EXTERNAL_APPS_MENU_CUS03.Checked = False Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_03_FILEPATH) Then
                EXTERNAL_APPS_MENU_CUS03.Checked = True
            ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_03_FILEPATH) = False Then
                EXTERNAL_APPS_MENU_CUS03.Checked = False
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & EXTERNAL_APPS_CUS_03_APPNAME & " Not Detected")
            End If
        Else
            If EXTERNAL_APPS_MENU_CUS03.Checked = True Then
                EXTERNAL_APPS_MENU_CUS03.Checked = False
            End If
        End If
    End Sub
    Private Sub EXTERNAL_APPS_BROWSE_CUS_03_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS03_BROWSE.Click
        ' The shared file dialog is emptied first so it does not open with a path from an earlier
        ' use, and its filter is reset afterwards for the same reason.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        ' Cancelling leaves the stored path unchanged and skips the check.
        If FILE_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_CUS_03_FILEPATH = FILE_DIALOG_MAIN.FileName
            EXTERNAL_APPS_CUS_03_CHECK()
        End If
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub
    Public Sub EXTERNAL_APPS_CUS_03_PARAMS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS03_PARAMS.Click
        If EXTERNAL_APPS_CUS_03_PARAM = "" Then
            EXTERNAL_APPS_CUS_03_PARAM = InputBox("Enter a Parameter for Customer App #3", "Custom App #3 Parameter")
        Else
            EXTERNAL_APPS_CUS_03_PARAM = InputBox("Enter a Parameter for Customer App #3", "Custom App #3 Parameter", EXTERNAL_APPS_CUS_03_PARAM)
        End If
        EXTERNAL_APPS_MENU_CUS03_PARAMS.ToolTipText = "Parameters: " & EXTERNAL_APPS_CUS_03_PARAM
        ' The check refreshes the slot's UI after the edit, as for slot 2.
        EXTERNAL_APPS_CUS_03_CHECK()
    End Sub
    Public Sub EXTERNAL_APPS_CUS_03_WORKDIR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS03_WORKDIR.Click
        ' If the folder dialog is cancelled, the typed entry is used instead. Cancelling that too,
        ' or accepting the default "Not Configured" unchanged, keeps the current folder.
        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_CUS_03_WORKDIR = FOLDER_DIALOG_MAIN.SelectedPath
        Else
            Dim NEW_WORKDIR As String = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            ' The folder is taken only when the user typed something other than the default text;
            ' an empty result or the unchanged default keeps the current folder.
            If NEW_WORKDIR <> "" And NEW_WORKDIR <> "Not Configured" Then EXTERNAL_APPS_CUS_03_WORKDIR = NEW_WORKDIR
        End If

        EXTERNAL_APPS_MENU_CUS03_WORKDIR.ToolTipText = "Current Working Directory: " & EXTERNAL_APPS_CUS_03_WORKDIR
    End Sub
    Public Sub EXTERNAL_APPS_CUS_03_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR.Click
        EXTERNAL_APPS_CUS_03_WORKDIR = ""
    End Sub
    Private Sub EXTERNAL_APPS_HOME_C03_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_C03_LAUNCH.Click
        EXTERNAL_APPS_CUS_03_LAUNCH()
    End Sub
    Private Sub EXTERNAL_APPS_CUS_03_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & EXTERNAL_APPS_CUS_03_APPNAME)
        Try
            Dim WORK_DIRECTORY = EXTERNAL_APPS_CUS_03_WORKDIR
            Dim FILEPATH = EXTERNAL_APPS_CUS_03_FILEPATH
            ' As in slot 2, an empty parameter becomes a single space.
            Dim PARAMETER = " " & EXTERNAL_APPS_CUS_03_PARAM
            Dim P As New Process()
            P.StartInfo.UseShellExecute = True
            P.StartInfo.Arguments = PARAMETER
            P.StartInfo.FileName = FILEPATH
            P.StartInfo.WorkingDirectory = WORK_DIRECTORY
            P.Start()
            P.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & EXTERNAL_APPS_CUS_03_APPNAME)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub
    Private Sub EXTERNAL_APPS_Button_RENAME_CUS_03_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS03_RENAME.Click
        ' An empty name is first set to the default so the comparison below takes the default-name
        ' branch.
        If (EXTERNAL_APPS_CUS_03_APPNAME = "") Then
            EXTERNAL_APPS_CUS_03_APPNAME = "Custom App #3"
        End If
        ' A slot still on its default name gets a plain prompt; a renamed slot passes the prompt
        ' result and the current name to PATH_OR_CURRENT to choose the stored value.
        If EXTERNAL_APPS_CUS_03_APPNAME = "Custom App #3" Then
            EXTERNAL_APPS_CUS_03_APPNAME = InputBox("Enter a App Name for Slot #3", "Custom App #3 Name", "Custom App #3")
        Else
            EXTERNAL_APPS_CUS_03_APPNAME = PATH_OR_CURRENT(InputBox("Enter a App Name For Slot #3", "Custom App #3 Name", EXTERNAL_APPS_CUS_03_APPNAME), EXTERNAL_APPS_CUS_03_APPNAME)
        End If
        ' Any empty result, for example Cancel on the default-name prompt, falls back to "Custom
        ' App #3", so the name is never left empty: current "Custom App #3", user cancels,
        ' InputBox gives "", name becomes "Custom App #3" again.
        If (EXTERNAL_APPS_CUS_03_APPNAME = "") Then
            EXTERNAL_APPS_CUS_03_APPNAME = "Custom App #3"
        End If
        ' The check copies the new name onto the launch button and the menu item.
        EXTERNAL_APPS_CUS_03_CHECK()
    End Sub
    Private Sub EXTERNAL_APPS_Button_CLEAR_CUS_03_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS03_CLEAR.Click
        ' The parameter and working folder are kept; only the path is emptied, and the check that
        ' follows hides the launch button and clears the menu icon.
        EXTERNAL_APPS_CUS_03_FILEPATH = ""
        EXTERNAL_APPS_CUS_03_CHECK()
        ' Logged after the check, so this line follows the check's own log lines.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Custom App #3 Cleared")
    End Sub
    Private Sub EXTERNAL_APPS_CUS_03_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #3")
        Try

            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_03_FILEPATH) Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")
                Dim _icon As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_CUS_03_FILEPATH)
                Dim _oldButtonImage As System.Drawing.Image = HOME_C03_LAUNCH.Image
                Dim _oldMenuImage As System.Drawing.Image = EXTERNAL_APPS_MENU_CUS03.Image
                HOME_C03_LAUNCH.Visible = True
                HOME_C03_LAUNCH.Enabled = True
                HOME_C03_LAUNCH.Image = _icon.ToBitmap
                HOME_C03_LAUNCH.BackgroundImage = Nothing
                HOME_C03_LAUNCH.Text = EXTERNAL_APPS_CUS_03_APPNAME
                EXTERNAL_APPS_MENU_CUS03.Text = EXTERNAL_APPS_CUS_03_APPNAME
                EXTERNAL_APPS_MENU_CUS03.Tag = "Eligible"
                EXTERNAL_APPS_MENU_CUS03_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_03_FILEPATH
                EXTERNAL_APPS_MENU_CUS03.Image = _icon.ToBitmap
                _icon.Dispose()
                If _oldButtonImage IsNot Nothing Then _oldButtonImage.Dispose()
                If _oldMenuImage IsNot Nothing Then _oldMenuImage.Dispose()

            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                HOME_C03_LAUNCH.Visible = False
                HOME_C03_LAUNCH.Enabled = False
                HOME_C03_LAUNCH.Image = Nothing
                HOME_C03_LAUNCH.BackgroundImage = Nothing
                HOME_C03_LAUNCH.Text = EXTERNAL_APPS_CUS_03_APPNAME
                EXTERNAL_APPS_MENU_CUS03.Text = EXTERNAL_APPS_CUS_03_APPNAME
                EXTERNAL_APPS_MENU_CUS03.Tag = "Not Eligible"
                EXTERNAL_APPS_MENU_CUS03_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_03_FILEPATH
                EXTERNAL_APPS_MENU_CUS03.Image = Nothing
            End If
        Catch exception3 As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    '####################Custom Application #4 ###############################################
    Private Sub EXTERNAL_APPS_SELECT_CUSTOM_04_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS04.Click
        ' Same rule as slot 3: checking requires the slot's file to exist, and unchecking always
        ' succeeds.
        If EXTERNAL_APPS_MENU_CUS04.Checked = False Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_04_FILEPATH) Then
                EXTERNAL_APPS_MENU_CUS04.Checked = True
            ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_04_FILEPATH) = False Then
                EXTERNAL_APPS_MENU_CUS04.Checked = False
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & EXTERNAL_APPS_CUS_04_APPNAME & " Not Detected")
            End If
        Else
            If EXTERNAL_APPS_MENU_CUS04.Checked = True Then
                EXTERNAL_APPS_MENU_CUS04.Checked = False
            End If
        End If
    End Sub
    Private Sub EXTERNAL_APPS_BROWSE_CUS_04_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS04_BROWSE.Click
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        ' On OK the new path is stored and checked at once, so the launch button shows the chosen
        ' file's icon right away.
        If FILE_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_CUS_04_FILEPATH = FILE_DIALOG_MAIN.FileName
            EXTERNAL_APPS_CUS_04_CHECK()
        End If
        ' The dialog is reset even after a cancel, so its next use starts with no file name and no
        ' filter.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub
    Private Sub EXTERNAL_APPS_CLEAR_CUS_04_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS04_CLEAR.Click
        ' Emptying the path makes the check below hide slot 4's launch button and set its menu
        ' image to Nothing.
        EXTERNAL_APPS_CUS_04_FILEPATH = ""
        EXTERNAL_APPS_CUS_04_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Custom App #4 Cleared")
    End Sub
    Private Sub EXTERNAL_APPS_RENAME_CUS_04_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS04_RENAME.Click
        ' Same naming rule as slot 3: an empty or default name gets the plain prompt, a custom
        ' name goes through PATH_OR_CURRENT, and an empty result falls back to "Custom App #4".
        If (EXTERNAL_APPS_CUS_04_APPNAME = "") Then
            EXTERNAL_APPS_CUS_04_APPNAME = "Custom App #4"
        End If
        If EXTERNAL_APPS_CUS_04_APPNAME = "Custom App #4" Then
            EXTERNAL_APPS_CUS_04_APPNAME = InputBox("Enter a App Name for Slot #4", "Custom App #4 Name", "Custom App #4")
        Else
            EXTERNAL_APPS_CUS_04_APPNAME = PATH_OR_CURRENT(InputBox("Enter a App Name For Slot #4", "Custom App #4 Name", EXTERNAL_APPS_CUS_04_APPNAME), EXTERNAL_APPS_CUS_04_APPNAME)
        End If
        If (EXTERNAL_APPS_CUS_04_APPNAME = "") Then
            EXTERNAL_APPS_CUS_04_APPNAME = "Custom App #4"
        End If
        ' Pushes the final name to the slot 4 button and menu text.
        EXTERNAL_APPS_CUS_04_CHECK()
    End Sub
End Class
