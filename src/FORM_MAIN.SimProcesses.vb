' Two routines of the main form work with the simulator processes, logging to HOME_LOG_TEXTBOX and
' updating status labels as they go. CHECK_DCS_RUNNING takes a by-name snapshot of DCS and MAC
' processes and calls CHECK_SIM_PROCESSES to refresh the slot rows. It then uses its own snapshot
' to either start MASTER_SIM_TIMER or report that nothing is running. LAUNCHDCSMODELVIEWER_NOW
' makes sure bin\platforms\qwindows.dll exists and is no older than bin\qwindows.dll. It then
' picks the single-thread or MT viewer executable from two version thresholds, starts it, rescans
' with CHECK_SIM_MODELVIEWER_PROCESSES and starts MASTER_MDL_TIMER.
Imports System.Threading

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "ED SIM"
    ''' <summary>
    ''' Same pattern as CHECK_SERVER_RUNNING, for the DCS and MAC processes.
    ''' </summary>
    Private Sub CHECK_DCS_RUNNING()
        ' Both branches below end at the idle reset, so this label names the check only for the
        ' length of this call.
        HOME_APP_STATUS.Text = "APP STATUS: CHECKING ED SIM PROCESSES"
        ' The process lists are captured before CHECK_SIM_PROCESSES runs, so the branch below
        ' uses this snapshot.
        Dim DCS_PROCESS = Process.GetProcessesByName("DCS")
        Dim MAC_PROCESS = Process.GetProcessesByName("MAC")
        ' CHECK_SIM_PROCESSES takes its own process lists, so its slot rows and the count tested
        ' below come from slightly different moments; a process that starts or exits in between
        ' can appear in one and not the other.
        CHECK_SIM_PROCESSES()

        ' For example, one DCS and no MAC give 1 + 0 = 1, so the running branch is taken; only 0 +
        ' 0 reaches the Else.
        If DCS_PROCESS.Count + MAC_PROCESS.Count > 0 Then

            ' The sim timer is started only on this branch; the Else leaves it as it was.
            MASTER_SIM_TIMER.Start()
            HOME_SIM_STATUS.Text = "SIM STATUS: SIM RUNNING"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: SIM RUNNING"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "ED Sim Running")
            HOME_APP_STATUS.Text = "APP STATUS: MONITORING SIM PROCESS"

        Else

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "ED Sim Not Running")
            ' The process button text is written only when nothing was found; the running branch
            ' does not change it here.
            HOME_PROCESS_DCS_BUTTON.Text = "ED SIM | 0 Processes"

        End If
        ' The snapshot arrays are released only after the branch, because their Count is read
        ' above.
        For Each p As Process In DCS_PROCESS : p.Dispose() : Next
        For Each p As Process In MAC_PROCESS : p.Dispose() : Next

        HOME_APP_STATUS.Text = "APP STATUS: IDLE"

    End Sub
#End Region

#Region "Launch ModelViewer - Build Menu"

    ''' <summary>
    ''' LAUNCHDCSMODELVIEWER for the slot of the build menu: the slot button's MouseDown has set
    ''' SELECTED_MODELVIEWER_NOW (relative), SELECTED_BUILDVERSION_NOW and
    ''' SELECTED_SIM_LAUNCHER_MT_MODE, and the menu item SELECTED_BUILDPATH_NOW. MT mode follows
    ''' the slot's own MT choice ("Enabled" or "Not Set"), not the home toggle, which belongs to
    ''' the selected build. Builds at or past VERSIONS_CHART_SIM_MT_DISC keep the MT viewer in bin.
    ''' </summary>
    Sub LAUNCHDCSMODELVIEWER_NOW()

        ' New Version throws for "Not Detected"; the menu item's Catch logs it.
        Dim DCSVERSION As New Version(SELECTED_BUILDVERSION_NOW)
        ' No separator is inserted, so SELECTED_MODELVIEWER_NOW has to begin with a backslash, as
        ' in "C:\Sims\Build" & "\bin\ModelViewer.exe".
        Dim MODELVIEWER_PATH As String = SELECTED_BUILDPATH_NOW & SELECTED_MODELVIEWER_NOW

        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING MODELVIEWER"
        ' Existence is tested on this path only, although the MT branch below starts
        ' ModelViewer2.exe from bin or bin-mt instead.
        If My.Computer.FileSystem.FileExists(MODELVIEWER_PATH) Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "ModelViewer Detected")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Check Qt Platform")

            If Not My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\platforms\qwindows.dll") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Qt Platform Folder Missing")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Creating Qt Platform Folder")
                ' The DirectoryExists guard keeps MkDir from being called on a folder that is
                ' already there.
                If Not My.Computer.FileSystem.DirectoryExists(SELECTED_BUILDPATH_NOW & "\bin\platforms") Then MkDir(SELECTED_BUILDPATH_NOW & "\bin\platforms")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Moving Qt Platform to Folder")
                Try
                    FileCopy(SELECTED_BUILDPATH_NOW & "\bin\qwindows.dll", SELECTED_BUILDPATH_NOW & "\bin\platforms\qwindows.dll")
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Copy Qt Platform")
                End Try
            End If

            ' This second test sends a copy that did not land to the Else at the end, which logs
            ' the move failure and launches nothing.
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\platforms\qwindows.dll") Then
                Try
                    ' A is the copy in bin and B the copy in bin\platforms. A read failure falls
                    ' back to "0.0.0", so the comparison below always has two values.
                    QtPLATVersionA = GetFileVersionInfo(SELECTED_BUILDPATH_NOW & "\bin\qwindows.dll").ToString
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Installed Version: " & QtPLATVersionA)
                Catch ex As Exception
                    QtPLATVersionA = "0.0.0"
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Installed Qt Platform Version")
                End Try
                Try
                    QtPLATVersionB = GetFileVersionInfo(SELECTED_BUILDPATH_NOW & "\bin\platforms\qwindows.dll").ToString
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
                    ' This copy and the version reread after it sit outside any Try, so an error
                    ' here leaves the method before the launch.
                    FileCopy(SELECTED_BUILDPATH_NOW & "\bin\qwindows.dll", SELECTED_BUILDPATH_NOW & "\bin\platforms\qwindows.dll")
                    QtPLATVersionB = GetFileVersionInfo(SELECTED_BUILDPATH_NOW & "\bin\platforms\qwindows.dll").ToString
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Updated to Version: " & QtPLATVersionB)
                End If

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch ModelViewer")
                ' The tray text is set before Start, so it stays even when the launch throws
                ' below.
                SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: MODEL VIEWER RUNNING"
                Try

                    Dim MODELVIEWER As New Process
                    MODELVIEWER.StartInfo.UseShellExecute = True
                    ' CompareTo returns 0 or less when the chart version is at or below the build.
                    ' For example, chart 2.7.0 against build 2.8.1 is negative, so with MT Enabled
                    ' or Not Set the MT viewer is used. A chart string that New Version cannot
                    ' parse throws into the Catch below and is logged as a missing or corrupt EXE.
                    If (SELECTED_SIM_LAUNCHER_MT_MODE = "Enabled" Or SELECTED_SIM_LAUNCHER_MT_MODE = "Not Set") And New Version(VERSIONS_CHART_SIM_MDLVWR_MT).CompareTo(DCSVERSION) <= 0 Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ModelViewer in MT Mode")
                        ' With the disc threshold at 2.9.0, build 2.9.3 runs bin\ModelViewer2.exe,
                        ' while build 2.8.5 compares positive and runs the bin-mt copy.
                        If New Version(VERSIONS_CHART_SIM_MT_DISC).CompareTo(DCSVERSION) <= 0 Then
                            MODELVIEWER.StartInfo.FileName = SELECTED_BUILDPATH_NOW & "\bin\ModelViewer2.exe"
                            MODELVIEWER.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
                        Else
                            MODELVIEWER.StartInfo.FileName = SELECTED_BUILDPATH_NOW & "\bin-mt\ModelViewer2.exe"
                            MODELVIEWER.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin-mt\"
                        End If
                    Else
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ModelViewer in ST Mode")
                        MODELVIEWER.StartInfo.FileName = MODELVIEWER_PATH
                        MODELVIEWER.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
                    End If
                    MODELVIEWER.Start()

                    ' Start can return before the viewer shows in the process list. This pause,
                    ' taken on the UI thread, gives it time to appear before the rescan.
                    Thread.Sleep(500)
                    Call CHECK_SIM_MODELVIEWER_PROCESSES()
                    MASTER_MDL_TIMER.Start()
                    If SETTINGS_RESTORE_SWITCH.Switched Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                        Me.WindowState = FormWindowState.Minimized
                    End If
                    If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                        NOTIFY_ICON_MAIN.BalloonTipText = "Launching ModelViewer" & Environment.NewLine & "Selected Build: " & MASTER_BUILD_SELECTION_NAME
                        NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                    End If

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ModelViewer EXE is Missing Or Corrupt")
                End Try

            Else

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Qt Platform Move Failed")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ModelViewer Will Not Launch")

            End If

        Else

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ModelViewer Not Detected")

        End If

    End Sub

#End Region

End Class
