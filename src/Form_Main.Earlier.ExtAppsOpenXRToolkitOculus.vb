' Finds, sets up and launches three outside VR programs from paths the user picks, and keeps what
' it finds in form-level fields that the launch routines read later. Browse and clear handlers
' store a user path and then run the matching check. The checks shown here test that the file
' exists, split it into folder and file name, and turn the home button and checkbox on or off,
' putting the program's icon on the button. The toolkit launch joins the folder and file name its
' check stored, so that check must run first. Each step writes a timestamped log line, and errors
' are caught and logged, not rethrown.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Folder prefix for the Oculus launch, joined straight onto OCULUSVR_LAUNCHER with no
    ''' separator added, so it must end with one for the joined name to be a valid path.
    ''' </summary>
    Dim OCULUSLAUNCHPATH
    ''' <summary>
    ''' Folder from the browse dialog, or an empty string after clearing, stored before OCULUS_CHECK
    ''' runs.
    ''' </summary>
    Dim OCULUSUSERPATH

    Dim OCULUSVR_LAUNCHER As String

    ''' <summary>
    ''' Set True or False by OPENXR_CHECK, and left as it was if the check throws before reaching
    ''' the assignment.
    ''' </summary>
    Dim OpenXRDETECTED
    Dim OpenXRLAUNCHPATH

    Dim OpenXRTOOLKITDETECTED
    Dim OpenXRTOOLKITLAUNCHPATH
    ''' <summary>
    ''' Full path to the toolkit executable as picked by the user; this is the only path
    ''' OPENXRTOOLKIT_CHECK tests.
    ''' </summary>
    Dim OpenXRTOOLKITUSERPATH

    ''' <summary>
    ''' Folder part of the toolkit path, with its trailing separator, which the launch also uses as
    ''' working directory.
    ''' </summary>
    Dim OPENXRTOOLKIT_PATH
    Dim OPENXRTOOLKIT_LAUNCHER

#Region "VR Toolkit"
    Private Sub OPENXR_CHECK()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Open Composite")

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")

        ' The default name stays in place when the file is missing, since only the found branch
        ' overwrites it.
        OpenXR_LAUNCHER = "OpenComposite.exe"
        Try
            If My.Computer.FileSystem.FileExists(OpenXRUSERPATH) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Open Composite Software Installed")
                OpenXRDETECTED = True
                ' The chosen path is split into folder and file name, so "C:\VR\OpenComposite.exe"
                ' becomes "C:\VR\" plus "OpenComposite.exe", whatever the file is called. Launch
                ' joins them again; the icon is taken from the chosen file itself.
                OpenXR_LAUNCHER = System.IO.Path.GetFileName(OpenXRUSERPATH)
                OpenXR_USERPATH = OpenXRUSERPATH.Substring(0, OpenXRUSERPATH.Length - OpenXR_LAUNCHER.Length)
                CheckBox_OpenComposite.Visible = True
                CheckBox_OpenComposite.Enabled = True
                OpenXRLAUNCHPATH = OpenXRUSERPATH

                ' The icon comes from the full chosen path, so it is the picked executable's own
                ' icon even if it was renamed.
                Dim IconForForm As System.Drawing.Icon = System.Drawing.Icon.ExtractAssociatedIcon(OpenXRUSERPATH)
                Button_HOME_OPENCOMPOSITE_LAUNCH.Enabled = True
                Button_HOME_OPENCOMPOSITE_LAUNCH.BackgroundImage = Nothing
                Button_HOME_OPENCOMPOSITE_LAUNCH.Image = IconForForm.ToBitmap
                Button_HOME_OPENCOMPOSITE_LAUNCH.Text = "Open Composite"
            Else

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Open Composite Software Not Installed")
                OpenXRDETECTED = False

                ' Unchecking the box when the file is gone keeps it from staying selected for a
                ' program that cannot start.
                CheckBox_OpenComposite.Checked = False
                CheckBox_OpenComposite.Enabled = False

                Button_HOME_OPENCOMPOSITE_LAUNCH.Enabled = False
                Button_HOME_OPENCOMPOSITE_LAUNCH.BackgroundImage = Nothing
                Button_HOME_OPENCOMPOSITE_LAUNCH.Image = Nothing
                Button_HOME_OPENCOMPOSITE_LAUNCH.Text = "Open Composite"

            End If
        Catch ex As Exception
            ' A failure after the detected flag is set leaves that flag and any controls already
            ' changed as they were, and only this log line reports it.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")

        End Try
    End Sub

#End Region

#Region "OpenXR"
#End Region

#Region "OpenXR Toolkit"

    Private Sub Button_BROWSE_OPENXR_TOOLKIT_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_OPENXR_TOOLKIT_1.Click
        ' The preset name is a suggested default in the dialog, and the filter limits the choice
        ' to .exe files.
        OpenFileDialog1.FileName = "companion.exe"
        OpenFileDialog1.Filter = "Executable|*.exe"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            OpenXRTOOLKITUSERPATH = OpenFileDialog1.FileName
            OPENXRTOOLKIT_CHECK()
        End If

        ' Resetting the shared dialog keeps the next use of it from inheriting this name and
        ' filter.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    Private Sub Button_CLEAR_OPENXR_TOOLKIT_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_OPENXR_TOOLKIT_1.Click
        ' Rerunning the check right away brings the button and checkbox in line with the emptied
        ' path.
        OpenXRTOOLKITUSERPATH = ""
        OPENXRTOOLKIT_CHECK()
    End Sub
    Private Sub OPENXRTOOLKIT_LAUNCH()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching OpenXR Toolkit")
        Try
            Dim oXRT_Process As New Process()
            ' Starting through the shell lets Windows resolve and open the file as if it had been
            ' opened from Explorer.
            oXRT_Process.StartInfo.UseShellExecute = True
            ' Path and launcher name are set by OPENXRTOOLKIT_CHECK. Clearing the path empties the
            ' folder and disables the launch button.
            oXRT_Process.StartInfo.FileName = OPENXRTOOLKIT_PATH & OPENXRTOOLKIT_LAUNCHER
            ' The working directory is the tool's own folder, so any relative paths the tool uses
            ' resolve there.
            oXRT_Process.StartInfo.WorkingDirectory = OPENXRTOOLKIT_PATH
            oXRT_Process.Start()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch OpenXR Toolkit")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub

    Private Sub OPENXRTOOLKIT_CHECK()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for OpenXR Toolkit")

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")

        OPENXRTOOLKIT_LAUNCHER = "companion.exe"
        Try
            If My.Computer.FileSystem.FileExists(OpenXRTOOLKITUSERPATH) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "OpenXR Toolkit Software Installed")
                OpenXRTOOLKITDETECTED = True
                ' The chosen path is split into folder and file name, so "D:\Tools\companion.exe"
                ' becomes "D:\Tools\" plus "companion.exe", and both launch and icon later join
                ' them again.
                OPENXRTOOLKIT_LAUNCHER = System.IO.Path.GetFileName(OpenXRTOOLKITUSERPATH)
                ' For "D:\Tools\companion.exe", the length is 22 and the file name's length is 13,
                ' so Substring(0, 9) gives "D:\Tools\" with the separator kept.
                OPENXRTOOLKIT_PATH = OpenXRTOOLKITUSERPATH.Substring(0, OpenXRTOOLKITUSERPATH.Length - OPENXRTOOLKIT_LAUNCHER.Length)
                CheckBox_OPENXR_TOOLKIT.Visible = True
                CheckBox_OPENXR_TOOLKIT.Enabled = True
                OpenXRTOOLKITLAUNCHPATH = OpenXRTOOLKITUSERPATH

                Dim IconForForm As System.Drawing.Icon = System.Drawing.Icon.ExtractAssociatedIcon(OPENXRTOOLKIT_PATH & OPENXRTOOLKIT_LAUNCHER)
                Button_HOME_OPENXR_TOOLKIT.Enabled = True
                Button_HOME_OPENXR_TOOLKIT.BackgroundImage = Nothing
                Button_HOME_OPENXR_TOOLKIT.Image = IconForForm.ToBitmap
                Button_HOME_OPENXR_TOOLKIT.Text = "OpenXR Toolkit"
            Else

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "OpenXR Software Not Installed")
                OpenXRTOOLKITDETECTED = False
                ' Blanking the folder keeps a later launch from reusing the folder of an earlier,
                ' valid pick.
                OPENXRTOOLKIT_PATH = ""

                CheckBox_OPENXR_TOOLKIT.Checked = False
                CheckBox_OPENXR_TOOLKIT.Enabled = False

                Button_HOME_OPENXR_TOOLKIT.Enabled = False
                Button_HOME_OPENXR_TOOLKIT.BackgroundImage = Nothing
                Button_HOME_OPENXR_TOOLKIT.Image = Nothing
                Button_HOME_OPENXR_TOOLKIT.Text = "OpenXR Toolkit"

            End If
        Catch ex As Exception
            ' Errors from Substring or icon extraction land here, and the controls keep whatever
            ' state they had reached.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")

        End Try
    End Sub

#End Region

#Region "Oculus"

    Private Sub Button_BROWSE_OCULUSVR_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_OCULUSVR_1.Click
        ' Unlike the toolkit browse, this picks a folder, not a file, so no file name is split off
        ' here.
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            OCULUSUSERPATH = FolderBrowserDialog1.SelectedPath
            OCULUS_CHECK()
        End If
    End Sub
    Private Sub Button_CLEAR_OCULUS_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_OCULUS_1.Click
        OCULUSUSERPATH = ""
        OCULUS_CHECK()
    End Sub
    Private Sub OCULUS_VR_LAUNCH()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching OculusVR")
        Try
            Dim OCVR_Process As New Process()
            OCVR_Process.StartInfo.UseShellExecute = True
            ' If no launcher name or folder is set, the start fails and the catch below logs it,
            ' not the caller.
            OCVR_Process.StartInfo.FileName = OCULUSLAUNCHPATH & OCULUSVR_LAUNCHER
            OCVR_Process.StartInfo.WorkingDirectory = OCULUSLAUNCHPATH
            OCVR_Process.Start()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch OculusVR")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub

#End Region
End Class
