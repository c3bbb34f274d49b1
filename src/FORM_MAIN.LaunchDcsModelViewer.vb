' Launches the model viewer for the selected build after making sure a Qt platform plugin sits in
' the build's bin\platforms folder, logging every step to HOME_LOG_TEXTBOX. The platforms copy of
' qwindows.dll is created from the bin-level file when missing, and refreshed when the bin-level
' file reports a higher version. The launch mode comes from the multi-thread toggle and a version
' chart entry compared with the build version. After the process starts, the viewer processes are
' checked once, then MASTER_MDL_TIMER starts so monitoring continues, and the form may minimize
' and show a tray balloon.
Imports System.Threading
Imports Microsoft.Win32


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'Initialize Global Variables
    Public SELECTED_MODELVIEWER

    ''' <summary>
    ''' Started after each successful launch; WithEvents lets Tick handlers be attached with a
    ''' Handles clause on this field.
    ''' </summary>
    Friend WithEvents MASTER_MDL_TIMER As System.Windows.Forms.Timer

#Region "Launch ModelViewer"

    ''' <summary>
    ''' Reads SELECTED_MODELVIEWER, SELECTED_BUILDPATH, BUILD and the form's toggles, returns
    ''' nothing and reports every outcome in the log box. It stops without launching when the viewer
    ''' file is absent or when the platforms copy of qwindows.dll still does not exist after the
    ''' copy attempt.
    ''' </summary>
    Sub LAUNCHDCSMODELVIEWER()

        ' Parsed before any check and outside any Try, so a BUILD string that Version cannot parse
        ' throws to the caller before anything is logged or launched.
        Dim DCSVERSION As New Version(BUILD)

        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING MODELVIEWER"
        ' LAUNCH MODEL VIEWER
        If My.Computer.FileSystem.FileExists(SELECTED_MODELVIEWER) Then

            ' Only the file named by SELECTED_MODELVIEWER is checked here; the MT executables
            ' chosen later get no separate existence check, so a missing one surfaces through the
            ' launch Catch.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "ModelViewer Detected")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Check Qt Platform")

            'Install Missing Qt Platform From Bundled Version
            If Not My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Qt Platform Folder Missing")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Creating Qt Platform Folder")
                ' The folder is created only when absent, so a build that already has the folder
                ' but lacks the DLL goes straight to the copy.
                If Not My.Computer.FileSystem.DirectoryExists(SELECTED_BUILDPATH & "\bin\platforms") Then MkDir(SELECTED_BUILDPATH & "\bin\platforms")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Moving Qt Platform to Folder")
                ' If \bin\qwindows.dll is absent, the copy fails and the move is reported as
                ' failed below.
                Try
                    FileCopy(SELECTED_BUILDPATH & "\bin\qwindows.dll", SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll")
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Copy Qt Platform")
                End Try
            End If

            'Check if Qt Platform exists in subfolder - Update Qt Platform If older version is installed
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll") Then
                Try

                    ' A is read from the bin-level file and B from the platforms copy; a read
                    ' failure sets "0.0.0", which still parses as a Version, so two failed reads
                    ' compare equal and trigger no update.
                    QtPLATVersionA = GetFileVersionInfo(SELECTED_BUILDPATH & "\bin\qwindows.dll").ToString
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Installed Version: " & QtPLATVersionA)
                Catch ex As Exception
                    QtPLATVersionA = "0.0.0"
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Installed Qt Platform Version")
                End Try
                Try

                    QtPLATVersionB = GetFileVersionInfo(SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll").ToString
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Bundled Version: " & QtPLATVersionB)
                Catch ex As Exception
                    QtPLATVersionB = "0.0.0"
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Bundled Qt Platform Version")
                End Try

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Qt Platform Detected")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Version: " & QtPLATVersionB)
                Dim QtVerA As Version = Nothing
                Dim QtVerB As Version = Nothing
                If If(Version.TryParse(QtPLATVersionA, QtVerA) And Version.TryParse(QtPLATVersionB, QtVerB), QtVerA > QtVerB, QtPLATVersionA > QtPLATVersionB) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Updating Qt Platform to Folder")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Current Version: " & QtPLATVersionB)
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Updated Version: " & QtPLATVersionA)
                    ' This copy and the version reread are outside any Try, so a failure here
                    ' propagates out of the method before the launch step.
                    FileCopy(SELECTED_BUILDPATH & "\bin\qwindows.dll", SELECTED_BUILDPATH & "\bin\platforms\qwindows.dll")
                    QtPLATVersionB = GetFileVersionInfo(SELECTED_BUILDPATH & "\Bin\platforms\qwindows.dll").ToString
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Updated to Version: " & QtPLATVersionB)
                End If

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch ModelViewer")
                SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: MODEL VIEWER RUNNING"
                ' Any exception while reading the chart version or starting the process lands in
                ' the Catch below, which skips the process check, the timer start, minimizing and
                ' the balloon.
                Try

                    ' MT is considered only when the toggle is checked and its Tag is
                    ' "MT_ENABLED"; every other case takes the single-thread path.
                    If HOME_MT_MODE_TOGGLE.Checked = True = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED" Then
                        Dim MODELVIEWERVERSION As New Version(VERSIONS_CHART_SIM_MDLVWR_MT)
                        ' A result of zero or less means the build is at or above the chart's
                        ' version, e.g. chart 2.5.6 against build 2.7.0 gives a negative value and
                        ' chooses MT; an older build falls back to ST.
                        If MODELVIEWERVERSION.CompareTo(DCSVERSION) <= 0 Then
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ModelViewer in MT Mode")

                            Dim MODELVIEWER As New Process
                            MODELVIEWER.StartInfo.UseShellExecute = True
                            ' With the flag set the MT executable is taken from bin, otherwise
                            ' from the separate bin-mt folder, and the working directory follows
                            ' the folder used.
                            If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                                MODELVIEWER.StartInfo.FileName = SELECTED_BUILDPATH & "\bin\ModelViewer2.exe"
                                MODELVIEWER.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                            Else
                                MODELVIEWER.StartInfo.FileName = SELECTED_BUILDPATH & "\bin-mt\ModelViewer2.exe"
                                MODELVIEWER.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                            End If
                            MODELVIEWER.Start()
                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ModelViewer in ST Mode")
                            Dim MODELVIEWER As New Process
                            MODELVIEWER.StartInfo.UseShellExecute = True
                            ' ST mode starts the file checked at the top, always with bin as its
                            ' working directory.
                            MODELVIEWER.StartInfo.FileName = SELECTED_MODELVIEWER
                            MODELVIEWER.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                            MODELVIEWER.Start()
                        End If
                    Else

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ModelViewer in ST Mode")
                        Dim MODELVIEWER As New Process
                        MODELVIEWER.StartInfo.UseShellExecute = True
                        MODELVIEWER.StartInfo.FileName = SELECTED_MODELVIEWER
                        MODELVIEWER.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                        MODELVIEWER.Start()

                    End If

                    'Pause the Current Thread for 500ms, Check Sim Status, then start the timer.
                    Thread.Sleep(500)

                    'Check SIM Status
                    Call CHECK_SIM_MODELVIEWER_PROCESSES()

                    'Start Timer to Monitor SIM Status
                    MASTER_MDL_TIMER.Start()
                    If SETTINGS_RESTORE_SWITCH.Switched Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                        Me.WindowState = FormWindowState.Minimized
                    End If

                    'Show Notifications If Enabled
                    If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                        NOTIFY_ICON_MAIN.BalloonTipText = "Launching ModelViewer" & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                        ' 500 is the requested balloon timeout in milliseconds.
                        NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                    End If

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ModelViewer EXE is Missing Or Corrupt")
                End Try

            Else

                ' Reached when the platforms copy is still absent, which happens when the earlier
                ' copy from bin failed.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Qt Platform Move Failed")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ModelViewer Will Not Launch")
                Exit Sub

            End If

        Else

            ' Without the viewer file no Qt check or launch happens and the timer is left
            ' untouched.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ModelViewer Not Detected")

        End If

    End Sub

#End Region

End Class
