' Launches three external tools for the selected build: the server's web page, the model viewer
' and the mirror program. Each step is logged to TextBox_LOG_NEWUI with date, time and category
' prefixes. Before launching the model viewer, the code makes sure the Qt plugin qwindows.dll is
' in bin\platforms. It copies the plugin there from bin when the folder is missing, or when the
' bin copy has the higher version, and refuses to launch if the plugin is still absent. After a
' launch, switches decide whether the form minimizes and whether a tray balloon is shown. The log
' menu handlers at the end act on the same text box.
Imports System.IO
Imports Newtonsoft.Json.Linq
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports System.Management
Partial Public Class Form_Main
    Inherits MetroSetForm
    ''' <summary>
    ''' File name of the mirror executable, joined directly onto OCULUSMIRRORPATH to form the full
    ''' path.
    ''' </summary>
    Dim OCULUSMIRROR_LAUNCHER As String
    ''' <summary>
    ''' Declared without a type, so it holds an Object. It must end with a path separator, because
    ''' the launcher name is appended with no separator between them.
    ''' </summary>
    Private OCULUSMIRRORPATH

    Private Sub Button_LAUNCH_WEBGUI_LAUNCH_WEBGUI_Click(sender As Object, e As EventArgs) Handles Button_LAUNCH_WEBGUI.Click
        LAUNCHWEBGUI()
    End Sub

    ''' <summary>
    ''' Opens the WebGUI page of the selected build. A failure is only logged, not raised.
    ''' </summary>
    Sub LAUNCHWEBGUI()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch ED Dedicated Server WebGUI")
        Try
            ' The page is handed to whatever program the system associates with .html files. If
            ' the file is absent the start throws and the catch below logs it.
            Process.Start(SELECTED_BUILDPATH & "\WebGUI\index.html")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "WebGUI is Missing Or Corrupt")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is launched unless SELECTED_MODELVIEWER exists and the plugin check below ends with
    ''' the platform copy present.
    ''' </summary>
    Sub LAUNCHDCSMODELVIEWER()
        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING ED MODELVIEWER"
        'CHECK FILE EXISTS
        If My.Computer.FileSystem.FileExists(SELECTED_MODELVIEWER) = True Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "ModelViewer Detected")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Check Qt Platform")
            'CHECK QT PLATFORM FOLDER
            If My.Computer.FileSystem.DirectoryExists(SELECTED_BUILDPATH & "\bin\platforms") = False Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Qt Platform Folder Missing")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Creating Qt Platform Folder")
                Try
                    ' If creating the folder throws, the copy is skipped. The existence check that
                    ' follows then fails, and the method logs that the move failed and exits.
                    MkDir(SELECTED_BUILDPATH & "\bin\platforms")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Moving Qt Platform to Folder")
                    FileCopy(SELECTED_BUILDPATH & "\bin\qwindows.dll", SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll")
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                End Try
            End If
            'CHECK QT PLATFORM VERSION
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll") = True Then
                'GET QT PLATFORM VERSIONS
                Dim QT_CURRENT
                Try
                    ' This reads the copy in bin, the source used for refreshes. Any failure falls
                    ' back to "0.0.0", so the comparison below still gets a parsable version.
                    QT_CURRENT = GetFileVersionInfo(SELECTED_BUILDPATH & "\bin\qwindows.dll").ToString
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Installed Version: " & QT_CURRENT)
                Catch ex As Exception
                    QT_CURRENT = "0.0.0"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Installed Qt Platform Version")
                End Try
                Dim QT_INSTALLED
                Try
                    ' This reads the copy already in bin\platforms, the one the viewer loads.
                    QT_INSTALLED = GetFileVersionInfo(SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll").ToString
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Bundled Version: " & QT_INSTALLED)
                Catch ex As Exception
                    QT_INSTALLED = "0.0.0"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Bundled Qt Platform Version")
                End Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Qt Platform Detected")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Version: " & QT_INSTALLED)
                'COMPARE STORED VS NEW AND VERSIONS
                If QtVersionIsNewer(QT_CURRENT, QT_INSTALLED) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Updating Qt Platform to Folder")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Current Version: " & QT_INSTALLED)
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Updated Version: " & QT_CURRENT)
                    ' This copy and the version re-read that follows sit outside any Try. A
                    ' failure here leaves the method with the exception instead of logging it.
                    FileCopy(SELECTED_BUILDPATH & "\bin\qwindows.dll", SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll")
                    QT_INSTALLED = GetFileVersionInfo(SELECTED_BUILDPATH & "\Bin\platforms\qwindows.dll").ToString
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Updated to Version: " & QT_INSTALLED)
                End If
                'LAUNCH MODELVIEWER
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch ModelViewer")
                SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: MODELVIEWER RUNNING"
                Try
                    'MULITPLE MONITOR LAUNCH
                    If CheckBox_MT_MODE_ENABLE.Checked And Me.Visible = True Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ModelViewer in ST Mode")
                        Dim ModelViewer = New Process
                        ModelViewer.StartInfo.UseShellExecute = True
                        ModelViewer.StartInfo.FileName = SELECTED_MODELVIEWER
                        ' Working directory is bin, where the platforms folder prepared above
                        ' lives.
                        ModelViewer.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                        ModelViewer.Start()
                        CHECK_SIM_MODELVIEWER_PROCESSES()
                    Else
                        'SINGLE MONITOR LAUNCH
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ModelViewer in ST Mode")
                        Dim ModelViewer = New Process
                        ModelViewer.StartInfo.UseShellExecute = True
                        ModelViewer.StartInfo.FileName = SELECTED_MODELVIEWER
                        ModelViewer.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                        ModelViewer.Start()
                    End If
                    'SLEEP THREAD TO GIVE IT TIME TO PREP LAUNCH
                    System.Threading.Thread.Sleep(500)
                    'START THE GAME TIMER
                    Timer_MODELVIEWER2.Start()
                    ' Minimizes the form after launch when the switch is on.
                    If MetroSetSwitch_RESTORE.Switched = True Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                        Me.WindowState = FormWindowState.Minimized
                    End If
                    'MINIMIZE TASKBAR NOTIFICATIONS
                    If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                        NotifyIcon1.BalloonTipText = "Launching ModelViewer" + Environment.NewLine + "Selected Build: " + Button_BUILDS.Text + Environment.NewLine + "Selected Preset: " + Button_PRESETS.Text
                        NotifyIcon1.ShowBalloonTip(500)
                    End If
                Catch ex As Exception
                    ' A launch failure jumps here, so the minimize and the balloon steps are
                    ' skipped.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ModelViewer EXE is Missing Or Corrupt")
                    Exit Sub
                End Try
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Qt Platform Move Failed")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ModelViewer Will Not Launch")
                Exit Sub
            End If
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ModelViewer Not Detected")
        End If
    End Sub

    ''' <summary>
    ''' Builds the command line for the mirror program from the render mode and size selections, or
    ''' from a fixed preset when the stream switch is on.
    ''' </summary>
    Sub LAUNCHOCULUSMIRROR()
        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING OCULUS MIRROR"
        'RENDER MODE
        Dim RENDER_TYPE = ""
        ' Each If compares the selected text. A selection that matches none of these leaves
        ' RENDER_TYPE empty, which leads to the notice further down.
        If MetroSetComboBox_RENDER_MODE.SelectedItem = "Rectilinear Both Eyes" Then
            RENDER_TYPE = "RectilinearBothEyes"
        End If
        If MetroSetComboBox_RENDER_MODE.SelectedItem = "Post Distortion Both Eyes" Then
            RENDER_TYPE = "PostDistortion"
        End If
        If MetroSetComboBox_RENDER_MODE.SelectedItem = "Render Left Eye Only" Then
            RENDER_TYPE = "LeftEyeOnly"
        End If
        If MetroSetComboBox_RENDER_MODE.SelectedItem = "Render Right Eye Only" Then
            RENDER_TYPE = "RightEyeOnly"
        End If
        ' When the selection compares equal to an empty string, the mode falls back to left eye
        ' only.
        If MetroSetComboBox_RENDER_MODE.SelectedItem = "" Then
            RENDER_TYPE = "LeftEyeOnly"
        End If
        'SET RENDER OUTPUT SIZE BY CONDITION
        Dim RENDER_SIZE = ""
        ' Values are written without leading dashes because the argument line adds "--" in front
        ' of each. For example, "720P" with the right-eye mode gives "--Size 1280 720
        ' --RightEyeOnly --IncludeSystemGui".
        If MetroSetComboBox_RENDER_SIZE.SelectedItem = "DEFAULT" Then
            RENDER_SIZE = "Size 1366 768"
        End If
        If MetroSetComboBox_RENDER_SIZE.SelectedItem = "480P" Then
            RENDER_SIZE = "Size 640 480"
        End If
        If MetroSetComboBox_RENDER_SIZE.SelectedItem = "720P" Then
            RENDER_SIZE = "Size 1280 720"
        End If
        If MetroSetComboBox_RENDER_SIZE.SelectedItem = "1080P" Then
            RENDER_SIZE = "Size 1920 1080"
        End If
        If MetroSetComboBox_RENDER_SIZE.SelectedItem = "1440P" Then
            RENDER_SIZE = "Size 2560 1440"
        End If
        If MetroSetComboBox_RENDER_SIZE.SelectedItem = "2160P" Then
            RENDER_SIZE = "Size 3840 2160"
        End If
        ' When the size selection compares equal to an empty string, it falls back to the same
        ' 1366 by 768 as DEFAULT.
        If MetroSetComboBox_RENDER_SIZE.SelectedItem = "" Then
            RENDER_SIZE = "Size 1366 768"
        End If
        Try
            'LAUNCH OCULUS MIRROR
            If MetroSetSwitch_MIRRORSTREAMOPT.Switched = True Then
                Dim OCULUSMIRROR_OPTIONS = "--Size 1280 1280" + " " + "--FovTanAngleMultiplier 1.3 1.3" + " " + "--DisableTimewarp --SymmetricFov --RightEyeOnly --DisableFovStencil --IncludeSystemGui --IncludeNotifications"
                Dim OculusMirror = New Process
                OculusMirror.StartInfo.UseShellExecute = True
                OculusMirror.StartInfo.Arguments = OCULUSMIRROR_OPTIONS
                OculusMirror.StartInfo.FileName = OCULUSMIRRORPATH & OCULUSMIRROR_LAUNCHER
                OculusMirror.StartInfo.WorkingDirectory = OCULUSMIRRORPATH
                OculusMirror.Start()
            Else
                ' Both values must have been mapped. An unmatched combo text stops the launch with
                ' a message box instead of starting the program with incomplete arguments.
                If RENDER_TYPE <> "" And RENDER_SIZE <> "" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Oculus Mirror")
                    Dim OCULUSMIRROR As New System.Diagnostics.Process()
                    OCULUSMIRROR.StartInfo.UseShellExecute = True
                    OCULUSMIRROR.StartInfo.Arguments = "--" + RENDER_SIZE + " --" + RENDER_TYPE + " --IncludeSystemGui"
                    OCULUSMIRROR.StartInfo.FileName = OCULUSMIRRORPATH & OCULUSMIRROR_LAUNCHER
                    OCULUSMIRROR.StartInfo.WorkingDirectory = OCULUSMIRRORPATH
                    OCULUSMIRROR.Start()
                    'MINIMIZE TASKBAR NOTIFICATIONS
                    If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                        NotifyIcon1.BalloonTipText = "Launching Oculus Mirror Windows" + Environment.NewLine + "Selected Build: " + Button_BUILDS.Text + Environment.NewLine + "Selected Preset: " + Button_PRESETS.Text
                        NotifyIcon1.ShowBalloonTip(500)
                    End If
                Else
                    MessageBox.Show("NOTICE" + Environment.NewLine + "A Render Type and Resolution Not Set" + Environment.NewLine + "Please Set Render Type and Resolution in the Settings")
                End If
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "OculusMirror.EXE is Missing Or Corrupt")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The open, save and clear entries forward to the log routines. Select all and copy act on the
    ''' log text box directly.
    ''' </summary>
    Private Sub MetroSet_LOG_OPEN_Click(sender As Object, e As EventArgs) Handles LOG_MENU_LOGOPEN.Click
        OPEN_LOG_FILE()
    End Sub
    Private Sub MetroSet_LOG_SAVE_Click(sender As Object, e As EventArgs) Handles LOG_MENU_LOGSAVE.Click
        SAVE_LOG_FILE()
    End Sub
    Private Sub MetroSet_LOG_CLEAR_Click(sender As Object, e As EventArgs) Handles LOG_MENU_LOGCLEAR.Click
        CLEAR_LOG_FILE()
    End Sub
    Private Sub MetroSet_LOG_SELECTALL_Click(sender As Object, e As EventArgs) Handles LOG_MENU_SELECTALL.Click
        TextBox_LOG_NEWUI.SelectAll()
    End Sub
    Private Sub MetroSet_LOG_COPY_Click(sender As Object, e As EventArgs) Handles LOG_MENU_COPYALL.Click
        ' Copies only the current selection, so with nothing selected nothing reaches the
        ' clipboard. Select all first to copy the whole log.
        TextBox_LOG_NEWUI.Copy()
    End Sub

    ''' <summary>
    ''' Returns True when current is higher than installed. Both strings are first parsed as
    ''' System.Version, so each numeric part is compared as a number.
    ''' </summary>
    Private Function QtVersionIsNewer(current As String, installed As String) As Boolean
        Dim currentVersion As Version = Nothing
        Dim installedVersion As Version = Nothing
        If Version.TryParse(current, currentVersion) AndAlso Version.TryParse(installed, installedVersion) Then
            Return currentVersion > installedVersion
        End If
        ' Used only when either string fails to parse. The plain string comparison works character
        ' by character, so "5.15.2" ranks below "5.9.0" here, unlike the Version comparison above.
        Return current > installed
    End Function

End Class
