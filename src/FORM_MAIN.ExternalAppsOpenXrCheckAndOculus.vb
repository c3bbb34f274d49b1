' Detects the OpenXR Toolkit from a user-chosen executable path and handles the Oculus menu items:
' enabling Oculus, browsing for or clearing its folder, toggling mirror streaming, logging the
' mirror mode and size, and launching Oculus. The fields hold state shared across these handlers.
' The Oculus folder and launcher name are joined by plain concatenation wherever a file is tested
' or started. The browse and clear handlers change the user folder first and then call
' EXTERNAL_APPS_OCULUS_CHECK so the new value is applied.
Imports System.IO
Imports System.IO.Compression
Imports System.ServiceProcess
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json.Linq
Imports MetroSet_UI
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Private EXTERNAL_APPS_OCULUSLAUNCHPATH As Object
    Private EXTERNAL_APPS_OCULUSUSERPATH As Object
    Private EXTERNAL_APPS_OCULUSVR_LAUNCHER As String
    Private EXTERNAL_APPS_OpenXRTOOLKITDETECTED As Object
    ''' <summary>
    ''' Full path of the detected toolkit executable, copied from the user path when the file
    ''' exists.
    ''' </summary>
    Private EXTERNAL_APPS_OpenXRTOOLKITLAUNCHPATH As Object
    ''' <summary>
    ''' User-supplied path that must name the executable file itself, because the check tests it
    ''' with FileExists.
    ''' </summary>
    Private EXTERNAL_APPS_OpenXRTOOLKITUSERPATH As Object
    ''' <summary>
    ''' Folder part of the user path with its trailing separator kept, so appending the launcher
    ''' name rebuilds the full path; set to empty when the toolkit is not found.
    ''' </summary>
    Private EXTERNAL_APPS_OPENXRTOOLKIT_PATH As Object
    Private EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER As Object

    ''' <summary>
    ''' The browse handler stores this dialog's SelectedPath as the Oculus user folder.
    ''' </summary>
    Friend WithEvents FOLDER_DIALOG_MAIN As FolderBrowserDialog


    ''' <summary>
    ''' Tests the stored user path for a file and switches the home launch button, the menu icon and
    ''' the browse tooltip between the installed and not-installed states. Each step is written to
    ''' the log.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OPENXRTOOLKIT_CHECK()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for OpenXR Toolkit")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
        ' Set before the check; when the file is found, the browsed file's own name replaces it,
        ' because the folder derivation and the icon path below both depend on that name.
        EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER = "companion.exe"
        Try
            ' Returns False for an empty or missing path, which leads to the not-installed branch
            ' instead of an exception.
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OpenXRTOOLKITUSERPATH) = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "OpenXR Toolkit Software Installed")
                EXTERNAL_APPS_OpenXRTOOLKITDETECTED = True
                EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER = Path.GetFileName(EXTERNAL_APPS_OpenXRTOOLKITUSERPATH)
                ' Removes the file name to leave the folder, for example "C:\Tools\companion.exe"
                ' minus "companion.exe" gives "C:\Tools\".
                EXTERNAL_APPS_OPENXRTOOLKIT_PATH = EXTERNAL_APPS_OpenXRTOOLKITUSERPATH.Replace(EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER, "")
                ' The menu Tag is set to "Eligible" in both branches, so detection does not change
                ' it.
                EXTERNAL_APPS_MENU_OPENXR.Tag = "Eligible"
                EXTERNAL_APPS_OpenXRTOOLKITLAUNCHPATH = EXTERNAL_APPS_OpenXRTOOLKITUSERPATH
                Dim ICON_00 As Icon
                ' Folder plus launcher rebuilds the user path, and the icon taken from that file
                ' is used on both the button and the menu.
                ICON_00 = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_OPENXRTOOLKIT_PATH & EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER)
                HOME_OPENXR_TOOLKIT_LAUNCH.Enabled = True
                HOME_OPENXR_TOOLKIT_LAUNCH.Visible = True
                HOME_OPENXR_TOOLKIT_LAUNCH.BackgroundImage = Nothing
                ' Each ToBitmap call returns a separate bitmap, so the icon can be disposed below
                ' after both controls have their images.
                HOME_OPENXR_TOOLKIT_LAUNCH.Image = ICON_00.ToBitmap
                HOME_OPENXR_TOOLKIT_LAUNCH.Text = "OpenXR Toolkit"
                EXTERNAL_APPS_MENU_OPENXR_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_OPENXRTOOLKIT_PATH & EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCHER
                EXTERNAL_APPS_MENU_OPENXR.Image = ICON_00.ToBitmap
                ICON_00.Dispose()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "OpenXR Software Not Installed")
                EXTERNAL_APPS_OpenXRTOOLKITDETECTED = False
                ' The button is hidden and disabled rather than left pointing at a stale
                ' executable.
                EXTERNAL_APPS_OPENXRTOOLKIT_PATH = ""
                EXTERNAL_APPS_MENU_OPENXR.Tag = "Eligible"
                HOME_OPENXR_TOOLKIT_LAUNCH.Visible = False
                HOME_OPENXR_TOOLKIT_LAUNCH.Enabled = False
                HOME_OPENXR_TOOLKIT_LAUNCH.BackgroundImage = Nothing
                HOME_OPENXR_TOOLKIT_LAUNCH.Image = Nothing
                HOME_OPENXR_TOOLKIT_LAUNCH.Text = "OpenXR Toolkit"
                EXTERNAL_APPS_MENU_OPENXR_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                EXTERNAL_APPS_MENU_OPENXR.Image = Nothing
            End If
        Catch ex As Exception
            ' Any failure inside the Try, such as icon extraction, only adds this log line, and UI
            ' changes made before the failure stay in place.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    ''' <summary>
    ''' The item can be checked only when the folder plus launcher name exists. For example,
    ''' "C:\Oculus\" joined with the launcher gives a full file path, so the folder needs a trailing
    ''' separator. Unchecking is always allowed.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_OCULUSVR_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OCULUS.Click
        If EXTERNAL_APPS_MENU_OCULUS.Checked = False Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OCULUSLAUNCHPATH & EXTERNAL_APPS_OCULUSVR_LAUNCHER) = True Then
                EXTERNAL_APPS_MENU_OCULUS.Checked = True
            ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OCULUSLAUNCHPATH & EXTERNAL_APPS_OCULUSVR_LAUNCHER) = False Then
                EXTERNAL_APPS_MENU_OCULUS.Checked = False
                ' A failed check leaves the item unchecked and records the reason in the log.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus VR Not Detected")
            End If
        ElseIf EXTERNAL_APPS_MENU_OCULUS.Checked = True Then
            EXTERNAL_APPS_MENU_OCULUS.Checked = False
        End If
    End Sub

    Private Sub EXTERNAL_APPS_BROWSE_OCULUSVR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OCULUS_BROWSE.Click
        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            ' The selected folder replaces the user path, and the Oculus check then runs again
            ' against it.
            EXTERNAL_APPS_OCULUSUSERPATH = FOLDER_DIALOG_MAIN.SelectedPath
            EXTERNAL_APPS_OCULUS_CHECK()
        End If
    End Sub


    Private Sub EXTERNAL_APPS_CLEAR_OCULUS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OCULUS_CLEAR.Click
        ' The empty path goes through the same check, so the UI returns to its not-found state
        ' before the log entry.
        EXTERNAL_APPS_OCULUSUSERPATH = ""
        EXTERNAL_APPS_OCULUS_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User OculusVR Folder Cleared")
    End Sub

    ''' <summary>
    ''' Flips Checked by hand. The CheckedChanged handler below then writes one log line for each
    ''' click.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OCULUS_STREAM_MODE_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Click
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked = True Then
            EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked = False
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked = False Then
            EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Also runs when Checked is changed from code, so any programmatic toggle is logged too.
    ''' </summary>
    Private Sub OCULUS_STREAM_MODE_CheckedChanged(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.CheckedChanged
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Streaming Settings Enabled")
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Streaming Settings Disabled")
        End If
    End Sub
    ''' <summary>
    ''' Compares the selected item with fixed strings. Items that match none of them log nothing.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OCULUS_RENDER_MODE_SelectedItemChanged(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedIndexChanged
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Mode : Not Set")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "Rectilinear Both Eyes" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Mode : Rectilinear Both Eyes")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "Post Distortion Both Eyes" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Mode : Post Distortion Both Eyes")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "Render Left Eye Only" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Mode : Render Left Eye Only")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "Render Right Eye Only" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Mode : Render Right Eye Only")
        End If
    End Sub

    Private Sub EXTERNAL_APPS_OCULUS_RENDER_SIZE_SelectedItemChanged(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedIndexChanged
        ' Hides the custom width and height controls first, so every size except "Custom" leaves
        ' them hidden. Only the Custom branch shows them again.
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00.Visible = False
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL.Visible = False
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Visible = False
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL.Visible = False
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Visible = False
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Size : Not Set")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "Default" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Size : Default Size")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "480P" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Size : 480P")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "720P" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Size : 720P")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "1080P" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Size : 1080P")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "1440P" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Size : 1440P")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "2160P" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Size : 2160P")
        ElseIf EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "Custom" Then
            EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_SEPARATOR_00.Visible = True
            EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_LABEL.Visible = True
            EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Visible = True
            EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_LABEL.Visible = True
            EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Visible = True
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Oculus Mirror Rendering Size : Custom")
        End If
    End Sub

    ''' <summary>
    ''' Starts the Oculus launcher through the shell, using its own folder as the working directory
    ''' so that paths relative to the program resolve there.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OCULUS_VR_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching OculusVR")
        Try
            Dim PROCESS_Out001 As New Process
            PROCESS_Out001.StartInfo.UseShellExecute = True
            ' Concatenates folder and launcher, the same pair that the menu toggle tests.
            PROCESS_Out001.StartInfo.FileName = EXTERNAL_APPS_OCULUSLAUNCHPATH & EXTERNAL_APPS_OCULUSVR_LAUNCHER
            PROCESS_Out001.StartInfo.WorkingDirectory = EXTERNAL_APPS_OCULUSLAUNCHPATH
            PROCESS_Out001.Start()
            ' Disposing releases only this Process object. The started program keeps running.
            PROCESS_Out001.Dispose()
        Catch ex As Exception
            ' Any start failure, such as a missing file or folder, produces an error line followed
            ' by a warning that lists the likely causes.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch OculusVR")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub
End Class
