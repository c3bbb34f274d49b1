' Launches the external Oculus Mirror program with command-line arguments built from the form's
' mode and size menus, or with a fixed streaming set, and runs the log menu that opens, saves,
' clears, selects and copies the on-screen log. Launch messages, errors and file actions are added
' to the log box as lines prefixed with the date, time and a category marker. The log box and the
' log file in the user profile folder are linked through LOG_SAVED_TEXT: opening or saving records
' the box text that was written, and the next save appends only what was added after it. Clearing
' the screen empties the box only when the log file exists.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "--- GLOBAL VARIABLE DECLARATIONS ---"
    ''' <summary>
    ''' Holds the box text as of the last write to the log file; it starts empty, so nothing is
    ''' skipped on the first save.
    ''' </summary>
    Private LOG_SAVED_TEXT As String = ""

#End Region

#Region "--- EXTERNAL APPS CONTROL SUBROUTINES ---"

    '************************************************************************************************
    '*                                                                                              *
    '*                     OCULUS MIRROR EXECUTABLE WITH COMMAND LINE ARGS                          *
    '*                                                                                              *
    '************************************************************************************************

    ' *** Oculus Mirror Command Line Examples
    ' * --Size 1920 1080 --SymmetricFov --RightEyeOnly
    ' * --Size 1920 1080 --FovTanAngleMultiplier 1.3 1.3 --SymmetricFov --RightEyeOnly --DisableFovStencil --DisableVSync --DisableTimewarp

    Public Sub LAUNCHOCULUSMIRROR()
        ' The status text is set before any launch is tried and is not changed again here, even
        ' when the launch fails.
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING OCULUS MIRROR"

        ' Maps the menu text to the Mirror flag name, for example "Post Distortion Both Eyes"
        ' gives "PostDistortion"; an empty selection falls back to LeftEyeOnly.
        Dim MIRRORMODE As String = ""
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "Rectilinear Both Eyes" Then
            MIRRORMODE = "RectilinearBothEyes"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "Post Distortion Both Eyes" Then
            MIRRORMODE = "PostDistortion"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "Render Left Eye Only" Then
            MIRRORMODE = "LeftEyeOnly"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "Render Right Eye Only" Then
            MIRRORMODE = "RightEyeOnly"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = "" Then
            MIRRORMODE = "LeftEyeOnly"
        End If

        ' Holds "Size W H" without leading dashes, which are added when the command line is built;
        ' DEFAULT and an empty selection both give 1366 by 768.
        Dim SIZEMODE As String = ""
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "DEFAULT" Then
            SIZEMODE = "Size 1366 768"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "480P" Then
            SIZEMODE = "Size 640 480"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "720P" Then
            SIZEMODE = "Size 1280 720"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "1080P" Then
            SIZEMODE = "Size 1920 1080"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "1440P" Then
            SIZEMODE = "Size 2560 1440"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "2160P" Then
            SIZEMODE = "Size 3840 2160"
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "Custom" Then
            ' Custom takes the two text boxes as typed, so a width of 2000 and a height of 1000
            ' give "Size 2000 1000".
            SIZEMODE = "Size " + EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Text + " " + EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Text
        End If
        If EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = "" Then
            SIZEMODE = "Size 1366 768"
        End If

        Try
            ' Stream mode ignores both menus and always sends a fixed square 1280 by 1280
            ' right-eye command line, with no log line and no balloon.
            If EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked = True Then
                Dim StreamArgs As String = "--Size 1280 1280 --FovTanAngleMultiplier 1.3 1.3 --DisableTimewarp --SymmetricFov --RightEyeOnly --DisableFovStencil --IncludeSystemGui --IncludeNotifications"
                Dim StreamMirror As New Process
                StreamMirror.StartInfo.UseShellExecute = True
                StreamMirror.StartInfo.Arguments = StreamArgs
                StreamMirror.StartInfo.FileName = EXTERNAL_APPS_OCULUSMIRRORPATH & EXTERNAL_APPS_OCULUSMIRROR_LAUNCHER
                StreamMirror.StartInfo.WorkingDirectory = EXTERNAL_APPS_OCULUSMIRRORPATH
                StreamMirror.Start()
                ' Dispose only releases this Process object; the launched program keeps running.
                StreamMirror.Dispose()
            Else
                ' A mode or size selection outside the listed items leaves MIRRORMODE or SIZEMODE
                ' empty, so the notice below is shown instead of a launch.
                If MIRRORMODE <> "" And SIZEMODE <> "" Then
                    Dim REALOCMSIZE As String = SIZEMODE
                    ' For example 1080P with Render Right Eye Only builds "--Size 1920 1080
                    ' --RightEyeOnly --IncludeSystemGui".
                    Dim OCMB As String = "--" + REALOCMSIZE + " --" + MIRRORMODE + " --IncludeSystemGui"
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Oculus Mirror")
                    Dim MirrorWindows As New Process()
                    MirrorWindows.StartInfo.UseShellExecute = True
                    MirrorWindows.StartInfo.Arguments = OCMB
                    MirrorWindows.StartInfo.FileName = EXTERNAL_APPS_OCULUSMIRRORPATH & EXTERNAL_APPS_OCULUSMIRROR_LAUNCHER
                    MirrorWindows.StartInfo.WorkingDirectory = EXTERNAL_APPS_OCULUSMIRRORPATH
                    MirrorWindows.Start()
                    MirrorWindows.Dispose()

                    ' The balloon appears only when the notifications switch is on, and the 500
                    ' passed to ShowBalloonTip is its timeout in milliseconds.
                    If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                        NOTIFY_ICON_MAIN.BalloonTipText = "Launching Oculus Mirror Windows" & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                        NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                    End If
                Else
                    MessageBox.Show("NOTICE" & Environment.NewLine & "A Render Type and Resolution Not Set" & Environment.NewLine & "Please Set Render Type and Resolution in the Settings")
                End If
            End If
        Catch ex As Exception
            ' Any exception raised in the try block, including a failed Start, is reported as a
            ' missing or corrupt executable, and no dialog is shown.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "OculusMirror.EXE is Missing Or Corrupt")
        End Try
    End Sub

#End Region

#Region "--- MAIN HOME SCREEN SUBROUTINES"

    '************************************************************************************************
    '*                                                                                              *
    '*                     MAIN HOME SCREEN CONTROL SUBROUTINES                                     *
    '*                                                                                              *
    '************************************************************************************************
    Private Sub MetroSet_LOG_OPEN_Click(sender As Object, e As EventArgs) Handles LOG_MENU_LOGOPEN.Click
        ' The menu handlers delegate to the file routines below, which share the log path and
        ' LOG_SAVED_TEXT.
        OPEN_LOG_FILE()
    End Sub

    Private Sub MetroSet_LOG_SAVE_Click(sender As Object, e As EventArgs) Handles LOG_MENU_LOGSAVE.Click
        SAVE_LOG_FILE()
    End Sub

    Private Sub MetroSet_LOG_CLEAR_Click(sender As Object, e As EventArgs) Handles LOG_MENU_LOGCLEAR.Click
        CLEAR_LOG_FILE()
    End Sub

    Private Sub MetroSet_LOG_SELECTALL_Click(sender As Object, e As EventArgs) Handles LOG_MENU_SELECTALL.Click
        HOME_LOG_TEXTBOX.SelectAll()
    End Sub

    Private Sub MetroSet_LOG_COPY_Click(sender As Object, e As EventArgs) Handles LOG_MENU_COPYALL.Click
        HOME_LOG_TEXTBOX.Copy()
    End Sub

    Private Sub OPEN_LOG_FILE()
        ' An existing file is opened as it is, without writing the current box to it, so it shows
        ' only what the last save or open wrote.
        If My.Computer.FileSystem.FileExists(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Appending Application Log File")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Application Log File")
            Process.Start(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log")
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Application Log File")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Application Log File")
            ' The two status lines above are appended first, so they are part of the written text;
            ' with append set, WriteAllText creates the missing file.
            My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log", HOME_LOG_TEXTBOX.Text, True)
            ' Recording the written text keeps a later save from writing the same lines again.
            LOG_SAVED_TEXT = HOME_LOG_TEXTBOX.Text
            Process.Start(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log")
        End If
    End Sub

    Private Sub SAVE_LOG_FILE()
        If My.Computer.FileSystem.FileExists(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log") Then
            ' This line is added before the box is read, so it is part of the text appended to the
            ' file.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Appending Application Log File")
            ' Only the text added since the last save is appended to the file. The text saved last
            ' is skipped only while the box still starts with it, so after the box is cleared the
            ' whole box is written.
            Dim LOG_BOX As String = HOME_LOG_TEXTBOX.Text
            ' For example, if the last save recorded "X" and the box now holds "XY", only "Y" is
            ' appended.
            Dim LOG_NEW As String = If(LOG_BOX.StartsWith(LOG_SAVED_TEXT, StringComparison.Ordinal), LOG_BOX.Substring(LOG_SAVED_TEXT.Length), LOG_BOX)
            My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log", LOG_NEW, True)
            ' The whole box is recorded, not just LOG_NEW, so the next comparison starts from
            ' everything now in the file.
            LOG_SAVED_TEXT = LOG_BOX
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Application Log File")
            ' WriteAllText creates the file when it is missing, so the whole box is written here.
            My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log", HOME_LOG_TEXTBOX.Text, True)
            LOG_SAVED_TEXT = HOME_LOG_TEXTBOX.Text
        End If
    End Sub

    Private Sub CLEAR_LOG_FILE()
        ' Clearing depends on the log file existing; without it the box keeps its text and only
        ' gets an error line.
        If My.Computer.FileSystem.FileExists(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Application Log File")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Clearing Application Log Screen")
            HOME_LOG_TEXTBOX.Clear()
            ' The box is left holding a single line that starts with a newline.
            HOME_LOG_TEXTBOX.Text = Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Log Screen Cleared"
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Log File not Found")
        End If
    End Sub

#End Region

End Class
