' Detects, enables and launches the external programs SRS, OpenComposite and OpenXR Toolkit from
' the main form. The SRS and OpenComposite check routines test a stored path on disk, set a
' detected flag and an "Eligible" or "Not Eligible" menu tag, and show the home launch button with
' the program's icon or hide it. The browse and clear menu handlers change the stored path and
' then rerun a check, so the buttons follow the latest path. Launch routines join a folder and an
' exe name and start the result through the shell, using that folder as the working directory.
' Failures are written to the home log textbox instead of being raised.
Imports System.Windows
Imports System.IO
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' One dialog is shared by the browse handlers, which set its FileName and Filter before
    ''' showing it and blank them afterwards.
    ''' </summary>
    Friend WithEvents FILE_DIALOG_MAIN As OpenFileDialog

    'EXTERNAL APPS
    Dim EXTERNAL_APPS_SRSDETECTED
    ''' <summary>
    ''' Starts SRS from the folder and launcher name that EXTERNAL_APPS_SRS_CHECK derived, so that
    ''' check must run first or the path is incomplete.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SRS_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SRS For DCS")
        Try
            Dim SRS As New Process()
            SRS.StartInfo.UseShellExecute = True
            ' The folder keeps its trailing separator, so plain concatenation gives the full path,
            ' for example "C:\SRS\" & "SR-ClientRadio.exe".
            SRS.StartInfo.FileName = EXTERNAL_APPS_SRS_PATH & EXTERNAL_APPS_SRS_LAUNCHER
            SRS.StartInfo.WorkingDirectory = EXTERNAL_APPS_SRS_PATH
            SRS.Start()
            ' Dispose releases only this Process object; the started program keeps running.
            SRS.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch SRS For DCS")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub
    Dim EXTERNAL_APPS_SRSLAUNCHPATH
    ''' <summary>
    ''' Holds the full path of the exe, not a folder; the check splits it into folder and file name.
    ''' </summary>
    Dim EXTERNAL_APPS_SRSUSERPATH
    Dim EXTERNAL_APPS_SRS_PATH As String
    Dim EXTERNAL_APPS_SRS_LAUNCHER As String
    ''' <summary>
    ''' Checks whether the user's SRS exe exists and updates the detected flag, the menu tag and
    ''' image, the browse tooltip and the home launch button to match.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SRS_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for SRS Software")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
        ' Default name, replaced below by the actual file name whenever the user path exists.
        EXTERNAL_APPS_SRS_LAUNCHER = "SR-ClientRadio.exe"
        Try
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_SRSUSERPATH) = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SRS Software Installed")
                EXTERNAL_APPS_SRSDETECTED = True
                EXTERNAL_APPS_SRS_LAUNCHER = Path.GetFileName(EXTERNAL_APPS_SRSUSERPATH)
                ' Removes the file name to leave the folder, for example
                ' "C:\SRS\SR-ClientRadio.exe" becomes "C:\SRS\".
                EXTERNAL_APPS_SRS_PATH = EXTERNAL_APPS_SRSUSERPATH.Replace(EXTERNAL_APPS_SRS_LAUNCHER, "")
                EXTERNAL_APPS_MENU_SRS.Tag = "Eligible"
                EXTERNAL_APPS_SRSLAUNCHPATH = EXTERNAL_APPS_SRSUSERPATH
                ' An exception here lands in the Catch after the flag, tag and folder above are
                ' already set, leaving the button unchanged.
                Dim SRS_ICON As Icon = Drawing.Icon.ExtractAssociatedIcon(EXTERNAL_APPS_SRS_PATH & EXTERNAL_APPS_SRS_LAUNCHER)
                HOME_SRS_LAUNCH.Enabled = True
                HOME_SRS_LAUNCH.Visible = True
                HOME_SRS_LAUNCH.BackgroundImage = Nothing
                HOME_SRS_LAUNCH.Image = SRS_ICON.ToBitmap
                HOME_SRS_LAUNCH.Text = "S.R.S."
                EXTERNAL_APPS_MENU_SRS_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_SRS_PATH & EXTERNAL_APPS_SRS_LAUNCHER
                EXTERNAL_APPS_MENU_SRS.Image = SRS_ICON.ToBitmap
                ' ToBitmap returns a separate bitmap on each call, so disposing the icon leaves
                ' the button and menu images intact.
                SRS_ICON.Dispose()

            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SRS Software Not Installed")
                ' Only the flags and UI are reset here; EXTERNAL_APPS_SRS_PATH keeps whatever
                ' value it had.
                EXTERNAL_APPS_SRSDETECTED = False
                EXTERNAL_APPS_MENU_SRS.Tag = "Not Eligible"
                HOME_SRS_LAUNCH.Visible = False
                HOME_SRS_LAUNCH.Enabled = False
                HOME_SRS_LAUNCH.BackgroundImage = Nothing
                HOME_SRS_LAUNCH.Image = Nothing
                HOME_SRS_LAUNCH.Text = "S.R.S."
                EXTERNAL_APPS_MENU_SRS_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                EXTERNAL_APPS_MENU_SRS.Image = Nothing

            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub
    'OPEN COMPOSITE

    Private Sub EXTERNAL_APPS_SELECT_OPENCOMPOSITE_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OPENCOMPOSITE.Click
        ' The item can be checked only if the exe exists under the stored folder; if the check has
        ' never run, the launcher name is Nothing, which & treats as empty, so only the folder
        ' itself is tested and FileExists returns False.
        If EXTERNAL_APPS_MENU_OPENCOMPOSITE.Checked = False Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OpenComposite_USERPATH & EXTERNAL_APPS_OpenComposite_LAUNCHER) Then
                EXTERNAL_APPS_MENU_OPENCOMPOSITE.Checked = True
            Else
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OpenComposite_USERPATH & EXTERNAL_APPS_OpenComposite_LAUNCHER) = False Then
                    EXTERNAL_APPS_MENU_OPENCOMPOSITE.Checked = False
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Open Composite Not Detected")

                End If
            End If
        Else
            ' Unchecking needs no file test.
            If EXTERNAL_APPS_MENU_OPENCOMPOSITE.Checked = True Then
                EXTERNAL_APPS_MENU_OPENCOMPOSITE.Checked = False
            End If
        End If
    End Sub

    Private Sub EXTERNAL_APPS_BROWSE_OPENCOMPOSITE_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE.Click
        ' Pre-fills the expected exe name and limits the list to executables.
        FILE_DIALOG_MAIN.FileName = "OpenComposite.exe"
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe"
        If FILE_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_OpenComposite_USERPATH = FILE_DIALOG_MAIN.FileName
            ' Keeps only the folder and its trailing separator, so the check and launch can append
            ' the launcher name. For example, "D:\OC\OpenComposite.exe" becomes "D:\OC\", whatever the
            ' letter case of the chosen file's name.
            EXTERNAL_APPS_OpenComposite_USERPATH = Path.GetDirectoryName(EXTERNAL_APPS_OpenComposite_USERPATH) & "\"
            ' Rerunning the check refreshes the button, icon and tooltip for the new folder.
            EXTERNAL_APPS_OPENCOMPOSITE_CHECK()
        End If
        ' Blanks the shared dialog so the next browse handler starts without these values.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub


    ''' <summary>
    ''' Empties the stored folder and reruns the check, so the button is hidden and the tooltip
    ''' reads "Not Set".
    ''' </summary>
    Private Sub EXTERNAL_APPS_CLEAR_OPENCOMPOSITE_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OPENCOMPOSITE_CLEAR.Click
        EXTERNAL_APPS_OpenComposite_USERPATH = ""
        EXTERNAL_APPS_OPENCOMPOSITE_CHECK()
        ' Logged after the check, so the check's own log lines appear first.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Open Composite Folder Cleared")
    End Sub
    ''' <summary>
    ''' Starts OpenComposite from the stored folder, which needs its trailing separator for the
    ''' concatenation below to form a valid path.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching OpenComposite")
        Try
            Dim OPENCOMPOSITE As New Process()
            OPENCOMPOSITE.StartInfo.UseShellExecute = True
            OPENCOMPOSITE.StartInfo.FileName = EXTERNAL_APPS_OpenComposite_USERPATH & EXTERNAL_APPS_OpenComposite_LAUNCHER
            OPENCOMPOSITE.StartInfo.WorkingDirectory = EXTERNAL_APPS_OpenComposite_USERPATH
            OPENCOMPOSITE.Start()
            OPENCOMPOSITE.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch OpenComposite")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the SRS launch path, the OpenComposite launch path holds the folder only, not the exe
    ''' path.
    ''' </summary>
    Dim EXTERNAL_APPS_OpenComposite_DETECTED
    Dim EXTERNAL_APPS_OpenComposite_LAUNCHPATH
    Dim EXTERNAL_APPS_OpenComposite_LAUNCHER As String
    Dim EXTERNAL_APPS_OpenComposite_USERPATH As String
    ''' <summary>
    ''' Checks whether OpenComposite.exe exists in the stored folder and sets the detected flag,
    ''' tag, tooltip and home button to match.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OPENCOMPOSITE_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Open Composite")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
        ' Set on every call, so the select and launch routines use the right name once any check
        ' has run.
        EXTERNAL_APPS_OpenComposite_LAUNCHER = "OpenComposite.exe"

        Try
            ' The folder and the exe inside it must both exist for this branch. An empty path, as
            ' set by Clear, gives False and hides the button. A failure in the icon extraction
            ' below goes to the Catch.
            If My.Computer.FileSystem.DirectoryExists(EXTERNAL_APPS_OpenComposite_USERPATH) = True AndAlso My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OpenComposite_USERPATH & EXTERNAL_APPS_OpenComposite_LAUNCHER) = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Open Composite Software Installed")
                EXTERNAL_APPS_OpenComposite_DETECTED = True
                EXTERNAL_APPS_MENU_OPENCOMPOSITE.Tag = "Eligible"
                EXTERNAL_APPS_OpenComposite_LAUNCHPATH = EXTERNAL_APPS_OpenComposite_USERPATH
                Dim OPENCOMPOSITE_ICON As Icon = Drawing.Icon.ExtractAssociatedIcon(EXTERNAL_APPS_OpenComposite_USERPATH & EXTERNAL_APPS_OpenComposite_LAUNCHER)
                HOME_OPENCOMPOSITE_LAUNCH.Enabled = True
                HOME_OPENCOMPOSITE_LAUNCH.Visible = True
                HOME_OPENCOMPOSITE_LAUNCH.BackgroundImage = Nothing
                HOME_OPENCOMPOSITE_LAUNCH.Image = OPENCOMPOSITE_ICON.ToBitmap
                HOME_OPENCOMPOSITE_LAUNCH.Text = "Open Composite"
                EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_OpenComposite_USERPATH & EXTERNAL_APPS_OpenComposite_LAUNCHER
                EXTERNAL_APPS_MENU_OPENCOMPOSITE.Image = OPENCOMPOSITE_ICON.ToBitmap
                ' Safe to dispose here because both images above are separate bitmaps from
                ' ToBitmap.
                OPENCOMPOSITE_ICON.Dispose()

            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Open Composite Software Not Installed")
                EXTERNAL_APPS_OpenComposite_DETECTED = False
                EXTERNAL_APPS_MENU_OPENCOMPOSITE.Tag = "Not Eligible"
                HOME_OPENCOMPOSITE_LAUNCH.Visible = False
                HOME_OPENCOMPOSITE_LAUNCH.Enabled = False
                HOME_OPENCOMPOSITE_LAUNCH.BackgroundImage = Nothing
                HOME_OPENCOMPOSITE_LAUNCH.Image = Nothing
                HOME_OPENCOMPOSITE_LAUNCH.Text = "Open Composite"
                EXTERNAL_APPS_MENU_OPENCOMPOSITE_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                EXTERNAL_APPS_MENU_OPENCOMPOSITE.Image = Nothing
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same rule as the OpenComposite item: checking needs the toolkit exe to exist,
    ''' and unchecking always succeeds.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_OPENXR_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OPENXR.Click
        If EXTERNAL_APPS_MENU_OPENXR.Checked = False Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OPENXRTOOLKIT_PATH & EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER) Then
                EXTERNAL_APPS_MENU_OPENXR.Checked = True
            Else

                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OPENXRTOOLKIT_PATH & EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER) = False Then
                    EXTERNAL_APPS_MENU_OPENXR.Checked = False
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Open XR Not Detected")
                End If
            End If
        Else
            If EXTERNAL_APPS_MENU_OPENXR.Checked = True Then
                EXTERNAL_APPS_MENU_OPENXR.Checked = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Unlike the OpenComposite browse, this stores the full selected file path, not just its
    ''' folder.
    ''' </summary>
    Private Sub EXTERNAL_APPS_BROWSE_OPENXR_TOOLKIT_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OPENXR_BROWSE.Click
        FILE_DIALOG_MAIN.FileName = "companion.exe"
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe"
        If FILE_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_OpenXRTOOLKITUSERPATH = FILE_DIALOG_MAIN.FileName
            EXTERNAL_APPS_OPENXRTOOLKIT_CHECK()
        End If
        ' Resets the shared dialog for the next browse.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""

    End Sub

    ''' <summary>
    ''' Clears the stored toolkit path and reruns the toolkit check so the UI shows that no path is
    ''' set.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CLEAR_OPENXR_TOOLKIT_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OPENXR_CLEAR.Click
        EXTERNAL_APPS_OpenXRTOOLKITUSERPATH = ""
        EXTERNAL_APPS_OPENXRTOOLKIT_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User OpenXR Toolkit Folder Cleared")

    End Sub
    ''' <summary>
    ''' Starts the toolkit through the shell from its own folder; a missing or wrong path is logged
    ''' as a warning instead of raised.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching OpenXR Toolkit")
        Try
            Dim XRTOOLKIT As New Process()
            XRTOOLKIT.StartInfo.UseShellExecute = True
            XRTOOLKIT.StartInfo.FileName = EXTERNAL_APPS_OPENXRTOOLKIT_PATH & EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER
            XRTOOLKIT.StartInfo.WorkingDirectory = EXTERNAL_APPS_OPENXRTOOLKIT_PATH
            XRTOOLKIT.Start()
            XRTOOLKIT.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch OpenXR Toolkit")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub

End Class
