' Configures and launches the fourth and fifth user-defined external programs, sets a custom user
' profile folder, and saves the app's settings, all as partial members of the main form. Each slot
' keeps its program path, display name, parameter and working folder in form-level fields. The
' menu handlers edit those fields and then call the slot's CHECK routine, which tests whether the
' file exists and shows or hides the home launch button and menu icon to match. LAUNCH reads the
' same fields at click time and starts the program through the shell. Most steps append a line to
' the home log box, built from the shared date, time and category prefixes.
Imports System.IO
Imports System.Linq.Expressions
Imports System.Management
Imports System.IO.Compression
Imports System.ServiceProcess
Imports MetroSet_UI.Extensions
Imports Newtonsoft.Json


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "External Apps Module"

#Region "Custom App #4 Options"

    ''' <summary>
    ''' InputBox returns an empty string on cancel, so cancelling either prompt clears the
    ''' parameter. The first prompt opens blank, and the second is prefilled with the current value
    ''' so it can be edited.
    ''' </summary>
    Sub EXTERNAL_APPS_CUS_04_PARAMS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS04_PARAMS.Click
        If EXTERNAL_APPS_CUS_04_PARAM = "" Then
            EXTERNAL_APPS_CUS_04_PARAM = InputBox("Enter a Parameter for Custom App #4", "Custom App #4 Parameter")
        Else
            EXTERNAL_APPS_CUS_04_PARAM = InputBox("Enter a Parameter for Custom App #4", "Custom App #4 Parameter", EXTERNAL_APPS_CUS_04_PARAM)
        End If
        ' The tooltip is rebuilt from whatever came back, so an empty parameter shows as
        ' "Parameters: " with nothing after it.
        EXTERNAL_APPS_MENU_CUS04_PARAMS.ToolTipText = "Parameters: " & EXTERNAL_APPS_CUS_04_PARAM

        ' The parameter plays no part in the check. The call only refreshes the slot's button,
        ' menu text, icon and Tag.
        EXTERNAL_APPS_CUS_04_CHECK()
    End Sub

    Sub EXTERNAL_APPS_Button_CUS_04_WORKDIR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS04_WORKDIR.Click
        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_CUS_04_WORKDIR = FOLDER_DIALOG_MAIN.SelectedPath
        Else
            ' If the folder dialog is cancelled, a text prompt prefilled with "Not Configured"
            ' opens instead. Cancelling that prompt, or accepting it unchanged, keeps the working
            ' folder.
            Dim NEW_WORKDIR As String = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            If NEW_WORKDIR <> "" And NEW_WORKDIR <> "Not Configured" Then EXTERNAL_APPS_CUS_04_WORKDIR = NEW_WORKDIR
        End If
        ' This runs on every path through the handler, so the tooltip also shows the unchanged
        ' folder when both prompts were dismissed.
        EXTERNAL_APPS_MENU_CUS04_WORKDIR.ToolTipText = "Current Working Directory: " & EXTERNAL_APPS_CUS_04_WORKDIR
    End Sub
    ''' <summary>
    ''' An empty working folder is passed straight to the process start info at launch.
    ''' </summary>
    Sub EXTERNAL_APPS_Button_CUS_04_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS04_WORKDIR_CLEAR.Click
        EXTERNAL_APPS_CUS_04_WORKDIR = ""
    End Sub
    Private Sub Button_HOME_C04_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_C04_LAUNCH.Click
        EXTERNAL_APPS_CUS_04_LAUNCH()
    End Sub

    ''' <summary>
    ''' The fields are read when the launch happens, and the file's existence is not rechecked here.
    ''' A missing file or invalid folder makes Start throw, and the catch turns that into an error
    ''' line plus a warning line in the log.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CUS_04_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & EXTERNAL_APPS_CUS_04_APPNAME)

        Try
            Dim WORKDIR = EXTERNAL_APPS_CUS_04_WORKDIR
            Dim APP = EXTERNAL_APPS_CUS_04_FILEPATH
            ' A leading space is always added. For example, the parameter "-fps 60" becomes " -fps
            ' 60", and an empty parameter becomes a single space.
            Dim ARG = " " & EXTERNAL_APPS_CUS_04_PARAM
            Dim xProcess As New Process
            With xProcess
                ' Shell execution lets FileName be a batch file or any document opened through its
                ' file association, not only an executable.
                .StartInfo.UseShellExecute = True
                .StartInfo.Arguments = ARG
                .StartInfo.FileName = APP
                .StartInfo.WorkingDirectory = WORKDIR
                .Start()
                ' Disposing releases only this Process object. The started program keeps running.
                .Dispose()
            End With
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & EXTERNAL_APPS_CUS_04_APPNAME)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub

    ''' <summary>
    ''' Two log lines are written before the test, so each refresh of the slot leaves a trace in the
    ''' log even when nothing changed.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CUS_04_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #4")
        Try
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_04_FILEPATH) Then

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")

                ' The icon is extracted and the current images are captured before anything is
                ' replaced, so the old bitmaps can be disposed once the controls hold the new
                ' ones.
                Dim NEW_APP_ICON_RAW As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_CUS_04_FILEPATH)
                Dim OLD_BUTTON_IMAGE As System.Drawing.Image = HOME_C04_LAUNCH.Image
                Dim OLD_MENU_IMAGE As System.Drawing.Image = EXTERNAL_APPS_MENU_CUS04.Image

                HOME_C04_LAUNCH.Visible = True
                HOME_C04_LAUNCH.Enabled = True
                ' ToBitmap is called separately for the button and the menu. Each control
                ' therefore gets its own bitmap, and disposing one image later does not affect the
                ' other.
                HOME_C04_LAUNCH.Image = NEW_APP_ICON_RAW.ToBitmap
                HOME_C04_LAUNCH.BackgroundImage = Nothing
                HOME_C04_LAUNCH.Text = EXTERNAL_APPS_CUS_04_APPNAME
                EXTERNAL_APPS_MENU_CUS04.Text = EXTERNAL_APPS_CUS_04_APPNAME
                ' The Tag records the result of this check as text, "Eligible" here and "Not
                ' Eligible" in the other branch.
                EXTERNAL_APPS_MENU_CUS04.Tag = "Eligible"
                EXTERNAL_APPS_MENU_CUS04_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_04_FILEPATH
                EXTERNAL_APPS_MENU_CUS04.Image = NEW_APP_ICON_RAW.ToBitmap
                ' The source icon is disposed only after both bitmaps have been made from it.
                NEW_APP_ICON_RAW.Dispose()
                ' The old images are disposed only after the controls stop referencing them, so no
                ' control is left pointing at a disposed image.
                If OLD_BUTTON_IMAGE IsNot Nothing Then OLD_BUTTON_IMAGE.Dispose()
                If OLD_MENU_IMAGE IsNot Nothing Then OLD_MENU_IMAGE.Dispose()

            Else

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                HOME_C04_LAUNCH.Visible = False
                HOME_C04_LAUNCH.Enabled = False
                HOME_C04_LAUNCH.Image = Nothing
                HOME_C04_LAUNCH.BackgroundImage = Nothing
                ' The name is still written when the file is missing, so a renamed slot shows its
                ' new name even while its button is hidden.
                HOME_C04_LAUNCH.Text = EXTERNAL_APPS_CUS_04_APPNAME
                EXTERNAL_APPS_MENU_CUS04.Text = EXTERNAL_APPS_CUS_04_APPNAME
                EXTERNAL_APPS_MENU_CUS04.Tag = "Not Eligible"
                EXTERNAL_APPS_MENU_CUS04_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_04_FILEPATH
                EXTERNAL_APPS_MENU_CUS04.Image = Nothing

            End If
        Catch ex As Exception
            ' Any exception, for example from icon extraction, is logged as a single line.
            ' Controls already changed before the failure keep their new values.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try

    End Sub
#End Region

#Region "Custom App #5 Options"

    ''' <summary>
    ''' Checking the slot is allowed only when its file exists. If the file is missing, the item
    ''' stays unchecked and a "Not Detected" line is logged. Clicking an item that is already
    ''' checked simply unchecks it.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_CUSTOM_05_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS05.Click
        If EXTERNAL_APPS_MENU_CUS05.Checked = False Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_05_FILEPATH) Then
                EXTERNAL_APPS_MENU_CUS05.Checked = True
            ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_05_FILEPATH) = False Then
                EXTERNAL_APPS_MENU_CUS05.Checked = False
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & EXTERNAL_APPS_CUS_05_APPNAME & " Not Detected")
            End If
        ElseIf EXTERNAL_APPS_MENU_CUS05.Checked = True Then
            EXTERNAL_APPS_MENU_CUS05.Checked = False
        End If
    End Sub
    Private Sub EXTERNAL_APPS_BROWSE_CUS_05_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS05_BROWSE.Click
        ' The shared file dialog is cleared and given this filter only for the duration of the
        ' call. Both are reset afterwards so other users of the dialog do not inherit them.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        ' On cancel, the path is left as it was and no check runs.
        If FILE_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_CUS_05_FILEPATH = FILE_DIALOG_MAIN.FileName
            EXTERNAL_APPS_CUS_05_CHECK()
        End If
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub
    Private Sub EXTERNAL_APPS_RENAME_CUS_05_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS05_RENAME.Click

        ' An empty name is treated as the default so that it takes the first branch below.
        If EXTERNAL_APPS_CUS_05_APPNAME = "" Then
            EXTERNAL_APPS_CUS_05_APPNAME = "Custom App #5"
        End If

        ' Example: with the default name, the user types "Editor" and the name becomes "Editor".
        ' The next rename then takes the other branch, with "Editor" prefilled in the prompt.
        If EXTERNAL_APPS_CUS_05_APPNAME = "Custom App #5" Then
            EXTERNAL_APPS_CUS_05_APPNAME = InputBox("Enter a App Name for Slot #5", "Custom App #5 Name", "Custom App #5")
        Else
            EXTERNAL_APPS_CUS_05_APPNAME = PATH_OR_CURRENT(InputBox("Enter a App Name For Slot #5", "Custom App #5 Name", EXTERNAL_APPS_CUS_05_APPNAME), EXTERNAL_APPS_CUS_05_APPNAME)
        End If

        ' Cancelling the prompt for the default name returns an empty string, which falls back to
        ' "Custom App #5" here; a name of the user's own is kept above.
        If EXTERNAL_APPS_CUS_05_APPNAME = "" Then
            EXTERNAL_APPS_CUS_05_APPNAME = "Custom App #5"
        End If

        EXTERNAL_APPS_CUS_05_CHECK()
    End Sub
    ''' <summary>
    ''' Only the path is cleared. The name, parameter and working folder stay as they are. The check
    ''' that follows then moves the slot to its not-installed state.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CLEAR_CUS_05_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS05_CLEAR.Click
        EXTERNAL_APPS_CUS_05_FILEPATH = ""
        EXTERNAL_APPS_CUS_05_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Custom App #5 Cleared")
    End Sub
    ''' <summary>
    ''' This behaves like the slot #4 handler, so cancelling either prompt empties the parameter.
    ''' </summary>
    Sub EXTERNAL_APPS_CUS_05_PARAMS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS05_PARAMS.Click
        If EXTERNAL_APPS_CUS_05_PARAM = "" Then
            EXTERNAL_APPS_CUS_05_PARAM = InputBox("Enter a Parameter for Custom App #5", "Custom App #5 Parameter")
        Else
            EXTERNAL_APPS_CUS_05_PARAM = InputBox("Enter a Parameter for Custom App #5", "Custom App #5 Parameter", EXTERNAL_APPS_CUS_05_PARAM)
        End If
        EXTERNAL_APPS_MENU_CUS05_PARAMS.ToolTipText = "Parameters: " & EXTERNAL_APPS_CUS_05_PARAM

        EXTERNAL_APPS_CUS_05_CHECK()
    End Sub

    ''' <summary>
    ''' A chosen folder wins. Otherwise the same prefilled text prompt as slot #4 is shown, with the
    ''' same values ignored.
    ''' </summary>
    Sub EXTERNAL_APPS_CUS_05_WORKDIR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS05_WORKDIR.Click
        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_CUS_05_WORKDIR = FOLDER_DIALOG_MAIN.SelectedPath
        Else
            Dim NEW_WORKDIR As String = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            If NEW_WORKDIR <> "" And NEW_WORKDIR <> "Not Configured" Then EXTERNAL_APPS_CUS_05_WORKDIR = NEW_WORKDIR
        End If
        EXTERNAL_APPS_MENU_CUS05_WORKDIR.ToolTipText = "Current Working Directory: " & EXTERNAL_APPS_CUS_05_WORKDIR
    End Sub
    Sub EXTERNAL_APPS_CUS_05_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS05_WORKDIR_CLEAR.Click
        EXTERNAL_APPS_CUS_05_WORKDIR = ""
    End Sub
    Private Sub Button_HOME_C05_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_C05_LAUNCH.Click
        EXTERNAL_APPS_CUS_05_LAUNCH()
    End Sub

    ''' <summary>
    ''' Like slot #4, this launches through the shell with a space-prefixed argument string and
    ''' reports any start failure as two log lines.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CUS_05_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & EXTERNAL_APPS_CUS_05_APPNAME)

        Try
            Dim WORKDIR = EXTERNAL_APPS_CUS_05_WORKDIR
            Dim APP = EXTERNAL_APPS_CUS_05_FILEPATH
            Dim ARG = " " & EXTERNAL_APPS_CUS_05_PARAM
            Dim xProcess As New Process
            With xProcess
                .StartInfo.UseShellExecute = True
                .StartInfo.Arguments = ARG
                .StartInfo.FileName = APP
                .StartInfo.WorkingDirectory = WORKDIR
                .Start()
                .Dispose()
            End With
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & EXTERNAL_APPS_CUS_05_APPNAME)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub

    ''' <summary>
    ''' This mirrors the slot #4 check: the icon is copied into two separate bitmaps, and the old
    ''' images are disposed only after they are replaced.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CUS_05_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #5")
        Try
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_05_FILEPATH) Then

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")

                Dim NEW_APP_ICON_RAW As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_CUS_05_FILEPATH)
                Dim OLD_BUTTON_IMAGE As System.Drawing.Image = HOME_C05_LAUNCH.Image
                Dim OLD_MENU_IMAGE As System.Drawing.Image = EXTERNAL_APPS_MENU_CUS05.Image

                HOME_C05_LAUNCH.Visible = True
                HOME_C05_LAUNCH.Enabled = True
                HOME_C05_LAUNCH.Image = NEW_APP_ICON_RAW.ToBitmap
                HOME_C05_LAUNCH.BackgroundImage = Nothing
                HOME_C05_LAUNCH.Text = EXTERNAL_APPS_CUS_05_APPNAME
                EXTERNAL_APPS_MENU_CUS05.Text = EXTERNAL_APPS_CUS_05_APPNAME
                EXTERNAL_APPS_MENU_CUS05.Tag = "Eligible"
                EXTERNAL_APPS_MENU_CUS05_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_05_FILEPATH
                EXTERNAL_APPS_MENU_CUS05.Image = NEW_APP_ICON_RAW.ToBitmap
                NEW_APP_ICON_RAW.Dispose()
                If OLD_BUTTON_IMAGE IsNot Nothing Then OLD_BUTTON_IMAGE.Dispose()
                If OLD_MENU_IMAGE IsNot Nothing Then OLD_MENU_IMAGE.Dispose()
            Else

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                HOME_C05_LAUNCH.Visible = False
                HOME_C05_LAUNCH.Enabled = False
                HOME_C05_LAUNCH.Image = Nothing
                HOME_C05_LAUNCH.BackgroundImage = Nothing
                HOME_C05_LAUNCH.Text = EXTERNAL_APPS_CUS_05_APPNAME
                EXTERNAL_APPS_MENU_CUS05.Text = EXTERNAL_APPS_CUS_05_APPNAME
                EXTERNAL_APPS_MENU_CUS05.Tag = "Not Eligible"
                EXTERNAL_APPS_MENU_CUS05_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_05_FILEPATH
                EXTERNAL_APPS_MENU_CUS05.Image = Nothing

            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try

    End Sub
#End Region


#End Region


#Region "Profile Configuration"

    ''' <summary>
    ''' The handler uses MouseDown rather than Click so the left and right buttons can do different
    ''' things. Left opens the folder dialog, and right opens a text prompt.
    ''' </summary>
    Private Sub Button_UserP_CUST_FOLDER_BUTTON_MouseDown(sender As Object, e As MouseEventArgs) Handles SETTINGS_UserP_CUST_FOLDER_BUTTON.MouseDown
        If e.Button = MouseButtons.Left Then
            If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
                USER_PROFILE_CUSTOM_PATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.UserP_CUSTOM = USER_PROFILE_CUSTOM_PATH
                ' The chosen folder is written to the settings store right away, without waiting
                ' for the Save button.
                My.Settings.Save()
                SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: " & USER_PROFILE_CUSTOM_PATH
                CUS_PROFILE_CHECK()
            End If
        ElseIf e.Button = MouseButtons.Right Then

            If USER_PROFILE_CUSTOM_PATH = "" Then
                ' Cancelling either prompt returns an empty string, which leaves the custom
                ' profile path disabled.
                USER_PROFILE_CUSTOM_PATH = InputBox("Enter a Custom User Path For the Sim", "Custom User Path Alternate Entry")
            Else
                USER_PROFILE_CUSTOM_PATH = InputBox("Enter a Custom User Path For the Sim", "Custom User Path: ", USER_PROFILE_CUSTOM_PATH)
            End If


            ' Typing "Not Configured" is treated the same as leaving the path empty.
            If USER_PROFILE_CUSTOM_PATH = "Not Configured" Then
                USER_PROFILE_CUSTOM_PATH = ""
            End If
            ' The value is saved even when empty, so the disabled state is stored as well.
            My.Settings.UserP_CUSTOM = USER_PROFILE_CUSTOM_PATH
            My.Settings.Save()
            If USER_PROFILE_CUSTOM_PATH = "" Then
                SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
            Else
                SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: " & USER_PROFILE_CUSTOM_PATH
            End If
            CUS_PROFILE_CHECK()
        End If
    End Sub

    ''' <summary>
    ''' This clears only the field and the label, then lets CUS_PROFILE_CHECK react to the empty
    ''' path.
    ''' </summary>
    Private Sub SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON_Click(sender As Object, e As EventArgs) Handles SETTINGS_UserP_CUST_CLR_FOLDER_BUTTON.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Clearing Custom Profile Folder")
        USER_PROFILE_CUSTOM_PATH = ""
        SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
        CUS_PROFILE_CHECK()
    End Sub

#End Region

#Region "App Settings Save Module"

    Private Sub USER_SETTINGS_MANAGEMENT_SAVE_Click(sender As Object, e As EventArgs) Handles USER_SETTINGS_MANAGEMENT_SAVE.Click

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving App Settings File")
        ' SAVING_SETTINGS runs before Save, so any values it places in My.Settings are included in
        ' what gets written.
        SAVING_SETTINGS()
        My.Settings.Save()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Save Complete")

    End Sub

#End Region


End Class
