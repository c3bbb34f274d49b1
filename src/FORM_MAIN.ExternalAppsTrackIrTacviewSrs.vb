' Detects whether TrackIR and Tacview are installed, trying a fixed default location first and a
' user-chosen location second, and records the result in form-wide fields: detected flag, folder
' path, launcher file name, launch path and a menu Tag of "Eligible" or "Not Eligible". The same
' checks also update the home launch buttons and the menu icons. The browse and clear handlers
' only write a user path and then rerun the matching check, so the check is where the fields
' actually get set. The menu toggles and the Tacview launcher read the path and launcher name that
' a check left behind.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Child
Imports System.Management
Imports System.Drawing
Imports System.IO
Imports MetroSet_UI.Extensions

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Both TrackIR locations are full paths to the executable, not folders, so each is tested with
    ''' FileExists and the folder is got by cutting the file name off the path. If the default file
    ''' exists, the user path is never looked at.
    ''' </summary>
    Private Sub EXTERNAL_APPS_TRACKIR_CHECK()
        Dim EXTERNAL_APPS_TRACKIRDEFAULT_PATH As String = "C:\Program Files (x86)\NaturalPoint\TrackIR5\TrackIR5.exe"
        ' Setting the launcher name here, before any test, means the default branch can strip it
        ' from the default path. It also leaves a known name in place when neither location is
        ' found.
        EXTERNAL_APPS_TRACKIR_LAUNCHER = "TrackIR5.exe"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for TrackIR Software")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")
        Try
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TRACKIRDEFAULT_PATH) Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TrackIR Software Installed")
                EXTERNAL_APPS_TRACKIRDETECTED = True
                ' Replace removes the launcher name to leave the folder with its trailing
                ' backslash. For example, "C:\Program Files
                ' (x86)\NaturalPoint\TrackIR5\TrackIR5.exe" becomes "C:\Program Files
                ' (x86)\NaturalPoint\TrackIR5\". Joining the folder and launcher name again gives
                ' back the full path.
                EXTERNAL_APPS_TRACKIR_PATH = EXTERNAL_APPS_TRACKIRDEFAULT_PATH.Replace(EXTERNAL_APPS_TRACKIR_LAUNCHER, "")
                EXTERNAL_APPS_MENU_TRACKIR.Tag = "Eligible"
                EXTERNAL_APPS_TRACKIRLAUNCHPATH = EXTERNAL_APPS_TRACKIRDEFAULT_PATH
                EXTERNAL_APPS_TRACKIR_LAUNCHER = "TrackIR5.exe"
                ' ToBitmap makes a new bitmap, so the button and the menu each get their own
                ' image, and the icon can be disposed once both are set.
                Dim MENU_ICON As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_TRACKIR_PATH & EXTERNAL_APPS_TRACKIR_LAUNCHER)
                HOME_TIR_LAUNCH.Enabled = True
                HOME_TIR_LAUNCH.Visible = True
                HOME_TIR_LAUNCH.BackgroundImage = Nothing
                HOME_TIR_LAUNCH.Image = MENU_ICON.ToBitmap
                HOME_TIR_LAUNCH.Text = "Track IR"
                EXTERNAL_APPS_MENU_TRACKIR_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_TRACKIR_PATH & EXTERNAL_APPS_TRACKIR_LAUNCHER
                EXTERNAL_APPS_MENU_TRACKIR.Image = MENU_ICON.ToBitmap
                MENU_ICON.Dispose()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TRACKIRUSERPATH) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TrackIR Software Installed")
                    EXTERNAL_APPS_TRACKIRDETECTED = True
                    ' The user path may name any executable, so the launcher name is read from the
                    ' path rather than assumed. For "D:\Tools\TrackIR5.exe", the launcher becomes
                    ' "TrackIR5.exe" and the folder on the next line becomes "D:\Tools\".
                    EXTERNAL_APPS_TRACKIR_LAUNCHER = Path.GetFileName(EXTERNAL_APPS_TRACKIRUSERPATH)
                    EXTERNAL_APPS_TRACKIR_PATH = EXTERNAL_APPS_TRACKIRUSERPATH.Replace(EXTERNAL_APPS_TRACKIR_LAUNCHER, "")
                    EXTERNAL_APPS_MENU_TRACKIR.Tag = "Eligible"
                    EXTERNAL_APPS_TRACKIRLAUNCHPATH = EXTERNAL_APPS_TRACKIRUSERPATH
                    Dim MENU_ICON As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_TRACKIR_PATH & EXTERNAL_APPS_TRACKIR_LAUNCHER)
                    HOME_TIR_LAUNCH.Enabled = True
                    HOME_TIR_LAUNCH.Visible = True
                    HOME_TIR_LAUNCH.BackgroundImage = Nothing
                    HOME_TIR_LAUNCH.Image = MENU_ICON.ToBitmap
                    EXTERNAL_APPS_MENU_TRACKIR_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_TRACKIR_PATH & EXTERNAL_APPS_TRACKIR_LAUNCHER
                    EXTERNAL_APPS_MENU_TRACKIR.Image = MENU_ICON.ToBitmap
                    MENU_ICON.Dispose()
                Else
                    ' This branch hides the launch button and removes the icons, so an earlier
                    ' successful check does not leave a usable button behind. The path and
                    ' launcher fields are not touched here.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TrackIR Software Not Installed")
                    EXTERNAL_APPS_TRACKIRDETECTED = False
                    EXTERNAL_APPS_MENU_TRACKIR.Tag = "Not Eligible"
                    HOME_TIR_LAUNCH.Visible = False
                    HOME_TIR_LAUNCH.Enabled = False
                    HOME_TIR_LAUNCH.BackgroundImage = Nothing
                    HOME_TIR_LAUNCH.Image = Nothing
                    EXTERNAL_APPS_MENU_TRACKIR_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                    EXTERNAL_APPS_MENU_TRACKIR.Image = Nothing
                End If
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub
    ''' <summary>
    ''' A check can only be turned on when the folder path plus launcher name points to an existing
    ''' file; otherwise the item stays unchecked and the miss is logged. Turning the check off needs
    ''' no test.
    ''' </summary>
    Private Sub EXTERNAL_APPS_MENU_TACVIEW_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_TACVIEW.Click
        If EXTERNAL_APPS_MENU_TACVIEW.Checked = False Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TACVIEW_PATH & EXTERNAL_APPS_TACVIEW_LAUNCHER) Then
                EXTERNAL_APPS_MENU_TACVIEW.Checked = True
            Else
                If Not My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TACVIEW_PATH & EXTERNAL_APPS_TACVIEW_LAUNCHER) Then
                    EXTERNAL_APPS_MENU_TACVIEW.Checked = False
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Not Detected")
                End If
            End If
        ElseIf EXTERNAL_APPS_MENU_TACVIEW.Checked = True
            EXTERNAL_APPS_MENU_TACVIEW.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The folder dialog returns a path with no trailing separator, so one is added. The check
    ''' joins file names straight onto this path, so "D:\Tacview" becomes
    ''' "D:\Tacview\Tacview64.exe".
    ''' </summary>
    Private Sub EXTERNAL_APPS_BROWSE_TACVIEW_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_TACVIEW_BROWSE.Click
        If FOLDER_DIALOG_MAIN.ShowDialog = Windows.Forms.DialogResult.OK Then
            EXTERNAL_APPS_TACVIEWUSERPATH = FOLDER_DIALOG_MAIN.SelectedPath & "\"
            Call EXTERNAL_APPS_TACVIEW_CHECK()
        End If
    End Sub
    ''' <summary>
    ''' After the user path is emptied, the check is rerun so that detection, icons and the tooltip
    ''' reflect only the default location.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CLEAR_TACVIEW_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_TACVIEW_CLEAR.Click
        EXTERNAL_APPS_TACVIEWUSERPATH = ""
        Call EXTERNAL_APPS_TACVIEW_CHECK()
        ' This line is logged after the check returns, so the check's own log lines come first.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Tacview Folder Cleared")
    End Sub
    ''' <summary>
    ''' The executable is chosen again from the 32-bit option on every launch, so changing that
    ''' option takes effect without rerunning the check. The folder still comes from the last check.
    ''' </summary>
    Private Sub EXTERNAL_APPS_TACVIEW_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Tacview")
        Try
            If EXTERNAL_APPS_MENU_TACVIEW_32BIT.Checked Then
                EXTERNAL_APPS_TACVIEW_LAUNCHER = "Tacview.exe"
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Using Tacview 32 Bit Executable")
            Else
                EXTERNAL_APPS_TACVIEW_LAUNCHER = "Tacview64.exe"
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Using Tacview 64 Bit Executable")
            End If
            ' With shell execute and the working directory set to the Tacview folder, Tacview
            ' starts from its own folder instead of this program's folder. If the file is missing,
            ' Start throws and the handler below logs it.
            Dim PROCESS_NAME As Process = New Process() With {
                .StartInfo = New ProcessStartInfo() With {
                    .UseShellExecute = True,
                    .FileName = EXTERNAL_APPS_TACVIEW_PATH & EXTERNAL_APPS_TACVIEW_LAUNCHER,
                    .WorkingDirectory = EXTERNAL_APPS_TACVIEW_PATH
                }
            }
            PROCESS_NAME.Start()
            ' Disposing releases this Process object only; the started Tacview keeps running.
            PROCESS_NAME.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch Tacview")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub
    ''' <summary>
    ''' Tacview is found by folder, not by file: the default folder wins over the user folder
    ''' whenever the default folder exists. The two executable tests only add log lines. The
    ''' launcher name is taken from the 32-bit option alone, not from which executable was found.
    ''' </summary>
    Private Sub EXTERNAL_APPS_TACVIEW_CHECK()
        Dim EXTERNAL_APPS_TACVIEWDEFAULT_PATH As String = "C:\Program Files (x86)\Tacview\"
        Try
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Tacview Software")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")
        If My.Computer.FileSystem.DirectoryExists(EXTERNAL_APPS_TACVIEWDEFAULT_PATH) Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TACVIEWDEFAULT_PATH & "Tacview.exe") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Software Installed (Default - 32 Bit EXE)")
            End If
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TACVIEWDEFAULT_PATH & "Tacview64.exe") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Software Installed (Default - 64 Bit EXE)")
            End If
            If EXTERNAL_APPS_MENU_TACVIEW_32BIT.Checked Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Using Default - 32 Bit EXE")
                EXTERNAL_APPS_TACVIEW_LAUNCHER = "Tacview.exe"
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Using Default - 64 Bit EXE")
                EXTERNAL_APPS_TACVIEW_LAUNCHER = "Tacview64.exe"
            End If
            ' Unlike TrackIR, whose launch path holds the full executable path, Tacview's launch
            ' path holds only the folder, the same value as its path field.
            EXTERNAL_APPS_TACVIEWDETECTED = True
            EXTERNAL_APPS_TACVIEW_PATH = EXTERNAL_APPS_TACVIEWDEFAULT_PATH
            EXTERNAL_APPS_MENU_TACVIEW.Tag = "Eligible"
            EXTERNAL_APPS_TACVIEWLAUNCHPATH = EXTERNAL_APPS_TACVIEWDEFAULT_PATH
            ' As in the TrackIR check, a failure here is caught and logged by the handler at the
            ' end of this method.
            Dim MENU_ICON As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_TACVIEW_PATH & EXTERNAL_APPS_TACVIEW_LAUNCHER)
            HOME_TV_LAUNCH.Enabled = True
            HOME_TV_LAUNCH.Visible = True
            HOME_TV_LAUNCH.BackgroundImage = Nothing
            HOME_TV_LAUNCH.Image = MENU_ICON.ToBitmap
            HOME_TV_LAUNCH.Text = "Tacview"
            EXTERNAL_APPS_MENU_TACVIEW_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_TACVIEW_PATH & EXTERNAL_APPS_TACVIEW_LAUNCHER
            EXTERNAL_APPS_MENU_TACVIEW.Image = MENU_ICON.ToBitmap
            MENU_ICON.Dispose()
        Else
            ' The user folder comes from the browse handler and already ends with a separator, so
            ' file names are joined onto it directly.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
            If My.Computer.FileSystem.DirectoryExists(EXTERNAL_APPS_TACVIEWUSERPATH) Then
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TACVIEWUSERPATH & "Tacview.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Software Installed (User Path - 32 Bit EXE)")
                End If
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TACVIEWUSERPATH & "Tacview64.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Software Installed (User Path - 64 Bit EXE)")
                End If
                If EXTERNAL_APPS_MENU_TACVIEW_32BIT.Checked Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Using User - 32 Bit EXE")
                    EXTERNAL_APPS_TACVIEW_LAUNCHER = "Tacview.exe"
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Using User - 64 Bit EXE")
                    EXTERNAL_APPS_TACVIEW_LAUNCHER = "Tacview64.exe"
                End If
                EXTERNAL_APPS_TACVIEWDETECTED = True
                EXTERNAL_APPS_TACVIEW_PATH = EXTERNAL_APPS_TACVIEWUSERPATH
                EXTERNAL_APPS_MENU_TACVIEW.Tag = "Eligible"
                ' The user folder is copied into both the path and the launch path, so the
                ' launcher and the menu toggle both read it from here on.
                EXTERNAL_APPS_TACVIEWLAUNCHPATH = EXTERNAL_APPS_TACVIEW_PATH
                Dim MENU_ICON As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_TACVIEW_PATH & EXTERNAL_APPS_TACVIEW_LAUNCHER)
                HOME_TV_LAUNCH.Enabled = True
                HOME_TV_LAUNCH.Visible = True
                HOME_TV_LAUNCH.BackgroundImage = Nothing
                HOME_TV_LAUNCH.Image = MENU_ICON.ToBitmap
                HOME_TV_LAUNCH.Text = "Tacview"
                EXTERNAL_APPS_MENU_TACVIEW_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_TACVIEW_PATH & EXTERNAL_APPS_TACVIEW_LAUNCHER
                EXTERNAL_APPS_MENU_TACVIEW.Image = MENU_ICON.ToBitmap
                MENU_ICON.Dispose()
            Else
                ' If neither folder exists, Tacview is marked not eligible and its launch button
                ' is hidden. The button text is still set so it reads correctly if the button is
                ' shown again.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Software Not Installed")
                EXTERNAL_APPS_TACVIEWDETECTED = False
                EXTERNAL_APPS_MENU_TACVIEW.Tag = "Not Eligible"
                HOME_TV_LAUNCH.Enabled = False
                HOME_TV_LAUNCH.Visible = False
                HOME_TV_LAUNCH.BackgroundImage = Nothing
                HOME_TV_LAUNCH.Image = Nothing
                HOME_TV_LAUNCH.Text = "Tacview"
                EXTERNAL_APPS_MENU_TACVIEW_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                EXTERNAL_APPS_MENU_TACVIEW.Image = Nothing
            End If
        End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub
    ''' <summary>
    ''' This follows the same rule as the Tacview toggle: it can only be turned on when the SRS
    ''' folder path plus launcher name points to an existing file.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_SRS_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_SRS.Click
        If EXTERNAL_APPS_MENU_SRS.Checked = False Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_SRS_PATH & EXTERNAL_APPS_SRS_LAUNCHER) Then
                EXTERNAL_APPS_MENU_SRS.Checked = True
            Else
                If Not My.Computer.FileSystem.FileExists(EXTERNAL_APPS_SRS_PATH & EXTERNAL_APPS_SRS_LAUNCHER) Then
                    EXTERNAL_APPS_MENU_SRS.Checked = False
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "S.R.S. Not Detected")
                End If
            End If
        ElseIf EXTERNAL_APPS_MENU_SRS.Checked = True
            EXTERNAL_APPS_MENU_SRS.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Unlike Tacview, SRS is picked as a file, so the stored user path is a full executable path.
    ''' The dialog starts with a suggested file name and an .exe filter.
    ''' </summary>
    Private Sub EXTERNAL_APPS_BROWSE_SRS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_SRS_BROWSE.Click
        FILE_DIALOG_MAIN.FileName = "SR-ClientRadio.exe"
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe"
        If FILE_DIALOG_MAIN.ShowDialog = Windows.Forms.DialogResult.OK Then
            EXTERNAL_APPS_SRSUSERPATH = FILE_DIALOG_MAIN.FileName
            Call EXTERNAL_APPS_SRS_CHECK()
        End If
        ' FILE_DIALOG_MAIN is shared, so its name and filter are reset whether or not the user
        ' confirmed, to keep them from showing up in later uses.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub
    ''' <summary>
    ''' After the user path is emptied, the SRS check is rerun so its state is rebuilt without the
    ''' user path; the log line follows the check's own output.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CLEAR_SRS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_SRS_CLEAR.Click
        EXTERNAL_APPS_SRSUSERPATH = ""
        Call EXTERNAL_APPS_SRS_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User SRS Folder Cleared")
    End Sub
End Class
