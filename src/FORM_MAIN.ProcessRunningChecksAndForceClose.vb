' Checks whether the simulator's dedicated server, updater and model viewer are running by looking
' up their processes by name. Each check logs the result, updates the status labels and starts the
' matching monitor timer when a process is found. The force-close routines kill the first process
' found under each name, optionally show a tray balloon, and then rerun a check so the labels
' match the new state. A thread report logs, for each worker thread object, whether IsAlive is
' true. Every method writes to the same home log box, each line starting with the shared date,
' time and category prefixes.
Imports System.Threading

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "DCS SERVER"
    Private Sub CHECK_SERVER_RUNNING()
        HOME_APP_STATUS.Text = "APP STATUS: CHECKING ED SERVER PROCESSES"
        ' Process names are given without the .exe extension. The array is a snapshot taken before
        ' CHECK_SERVER_PROCESSES runs, and that snapshot alone decides the branch below.
        Dim SERVER_PROCESS = Process.GetProcessesByName("DCS_server")
        CHECK_SERVER_PROCESSES()

        If SERVER_PROCESS.Count > 0 Then

            ' When the server is running, MASTER_SRV_TIMER takes over ongoing tracking. Nothing is
            ' started when no server process is found.
            MASTER_SRV_TIMER.Start()
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "ED Server Running")
            HOME_APP_STATUS.Text = "APP STATUS: MONITORING SERVER PROCESS"

        Else

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "ED Server Not Running")
            ' Only the not-running branch sets the button caption here, and it sets it to zero
            ' processes.
            HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 0 Processes"

        End If
        ' Each Process object from GetProcessesByName holds an operating-system handle, so the
        ' array is disposed once its count has been used. None of these objects may be used after
        ' this loop.
        For Each p As Process In SERVER_PROCESS : p.Dispose() : Next

        HOME_APP_STATUS.Text = "APP STATUS: IDLE"

    End Sub
#End Region

#Region "ED UPDATER"
    Private Sub CHECK_UPDATER_RUNNING()
        HOME_APP_STATUS.Text = "APP STATUS: CHECKING ED UPDATER PROCESSES"
        Dim UPDATER_DCS = Process.GetProcessesByName("DCS_Updater")
        Dim UPDATER_ED = Process.GetProcessesByName("ED_Updater")
        Dim UPDATER_MAC = Process.GetProcessesByName("MAC_Updater")
        CHECK_SIM_UPDATER_PROCESSES()

        ' Comparison binds tighter than Or, so this reads UPDATER_DCS.Count Or UPDATER_ED.Count Or
        ' (UPDATER_MAC.Count > 0). For counts 0, 2 and 0 it gives 0 Or 2 Or False, which is 2, and
        ' the If treats 2 as true. Any non-zero count therefore takes this branch.
        If UPDATER_DCS.Count Or UPDATER_ED.Count Or UPDATER_MAC.Count > 0 Then

            ' The updater timer starts if any one of the three updater names is running.
            MASTER_UPD_TIMER.Start()
            HOME_SIM_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Updater Running")
            HOME_APP_STATUS.Text = "APP STATUS: MONITORING UPDATER PROCESS"

        Else

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "ED Updater Not Running")
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 0 Processes"

        End If
        ' All three arrays are disposed whichever branch ran; an empty array just skips its loop.
        For Each p As Process In UPDATER_DCS : p.Dispose() : Next
        For Each p As Process In UPDATER_ED : p.Dispose() : Next
        For Each p As Process In UPDATER_MAC : p.Dispose() : Next

        HOME_APP_STATUS.Text = "APP STATUS: IDLE"

    End Sub
#End Region

#Region "ED MODLEVIEWER"
    Private Sub CHECK_MDL_VWR_RUNNING()
        HOME_APP_STATUS.Text = "APP STATUS: CHECKING ED MODELVIEWER PROCESSES"
        Dim MODVWR_ED_1 = Process.GetProcessesByName("ModelViewer1")
        Dim MODVWR_ED_2 = Process.GetProcessesByName("ModelViewer2")
        CHECK_SIM_MODELVIEWER_PROCESSES()

        ' As with the updater check, this reads MODVWR_ED_1.Count Or (MODVWR_ED_2.Count > 0). For
        ' counts 1 and 0 it gives 1 Or False, which is 1, and the If treats that as true.
        If MODVWR_ED_1.Count Or MODVWR_ED_2.Count > 0 Then

            MASTER_MDL_TIMER.Start()
            HOME_SIM_STATUS.Text = "SIM STATUS: MODEL VIEWER RUNNING"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: MODEL VIEWER RUNNING"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MODEL VIEWER Running")
            HOME_APP_STATUS.Text = "APP STATUS: MONITORING MODEL VIEWER PROCESS"

        Else

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Model Viewer Not Running")
            HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 0 Processes"

        End If
        For Each p As Process In MODVWR_ED_1 : p.Dispose() : Next
        For Each p As Process In MODVWR_ED_2 : p.Dispose() : Next

        HOME_APP_STATUS.Text = "APP STATUS: IDLE"

    End Sub
#End Region

#Region "APP THREADS"
    Private Sub CHECK_APP_THREADS()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking App Memory Address Threads")

        'APP MEMORY ADDRESS THREADS
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 00: Main UI Thread: Active") '0
        ' Each one-line If/Else stores Active or Idle in the matching ThreadNN field according to
        ' IsAlive, and the next line logs that word. The field keeps the value after this method
        ' returns.
        If T1.IsAlive Then : Thread01 = "Active" : Else : Thread01 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 01: Module Scan Engine: " & Thread01) '1
        If T2.IsAlive Then : Thread02 = "Active" : Else : Thread02 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 02: Sim Scan Engine: " & Thread02) '2
        If T3.IsAlive Then : Thread03 = "Active" : Else : Thread03 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 03: Build Details Engine: " & Thread03) '3
        If T4.IsAlive Then : Thread04 = "Active" : Else : Thread04 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 04: User Details Engine: " & Thread04) '4
        If T5.IsAlive Then : Thread05 = "Active" : Else : Thread05 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 05: User Profile Backup Engine: " & Thread05) '5
        If T6.IsAlive Then : Thread06 = "Active" : Else : Thread06 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 06: User Profile Delete Engine: " & Thread06) '6
        If T7.IsAlive Then : Thread07 = "Active" : Else : Thread07 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 07: Device Driver Details Engine: " & Thread07) '7
        If T8.IsAlive Then : Thread08 = "Active" : Else : Thread08 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 08: Sim Initializer Engine: " & Thread08) '8
        If T9.IsAlive Then : Thread09 = "Active" : Else : Thread09 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 09: Preset Hardware Engine: " & Thread09) '9
        If T10.IsAlive Then : Thread10 = "Active" : Else : Thread10 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 10: Shaders Purge Engine: " & Thread10) '10
        If T11.IsAlive Then : Thread11 = "Active" : Else : Thread11 = "Idle" : End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 11: App Update All Engine: " & Thread11) '11
        ' Thread12 gets no IsAlive check in this method, so it is logged with whatever text it
        ' already holds.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 12: App Update UI and Controls Engine: " & Thread12) '12

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Memory Address Thread Check Complete")

    End Sub
#End Region

#Region "FORCE CLOSE PROCESSES"

    Private Sub FORCE_CLOSE_DCS()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating ED Sim Processes")

        Try
            ' Indexing (0) on an empty array throws when no DCS process exists, and control goes
            ' to the Catch. Only the first matching process is killed, and the success log line
            ' runs only if Kill returns. The Catch takes every exception, so a Kill that fails for
            ' any other reason is also logged as not running.
            Process.GetProcessesByName("DCS")(0).Kill() 'TERMINATE DCS PROCESS
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating DCS World Process")
            ' In a single-line If, every statement joined by a colon belongs to the Then part. So
            ' the balloon text and ShowBalloonTip(500) both happen only when the notifications
            ' switch is on.
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then NOTIFY_ICON_MAIN.BalloonTipText = "Force Terminating DCS Process" & Environment.NewLine &
            "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine &
            "Selected Preset: " & HOME_PRESETS.Text : NOTIFY_ICON_MAIN.ShowBalloonTip(500)
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "DCS World Process Is Not Running")
        End Try

        ' A separate Try block means a missing DCS process does not stop the MAC kill attempt.
        Try
            Process.GetProcessesByName("MAC")(0).Kill() 'TERMINATE MAC PROCESS
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating Modern Air Combat Process")
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then NOTIFY_ICON_MAIN.BalloonTipText = "Force Terminating DCS Process" & Environment.NewLine &
            "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine &
            "Selected Preset: " & HOME_PRESETS.Text : NOTIFY_ICON_MAIN.ShowBalloonTip(500)
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Modern Air Combat Process Is Not Running")
        End Try

        ' Runs after both kill attempts, whether or not they succeeded.
        CHECK_DCS_RUNNING() 'CHECK FOR PROCESSES

    End Sub

    Private Sub FORCE_CLOSE_DCS_SERVER()

        Try
            ' Same pattern as the DCS kill: no server process means an index exception, and the
            ' Catch logs instead.
            Process.GetProcessesByName("DCS_server")(0).Kill() 'TERMINATE DCS SERVER PROCESS
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating DCS Dedicated Server Process")
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then NOTIFY_ICON_MAIN.BalloonTipText = "Force Terminating DCS Ded. Server Process" & Environment.NewLine &
            "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine &
            "Selected Preset: " & HOME_PRESETS.Text : NOTIFY_ICON_MAIN.ShowBalloonTip(500)
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "DCS World Process Is Not Running")
        End Try

        ' Rerunning the server check refreshes the log, the button caption and the timer after the
        ' kill attempt.
        CHECK_SERVER_RUNNING() 'CHECK FOR PROCESSES

    End Sub

    Private Sub FORCE_CLOSE_DCS_UPDATER()

        Try
            ' Here the log line and the balloon come before Kill, so they appear even when no
            ' DCS_Updater process exists. In that case the Catch then adds the not-running error
            ' after them.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating DCS Updater Process")
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then NOTIFY_ICON_MAIN.BalloonTipText = "Force Terminating ED Updater Process" & Environment.NewLine &
        "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine &
        "Selected Preset: " & HOME_PRESETS.Text : NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            Process.GetProcessesByName("DCS_Updater")(0).Kill() 'TERMINATE DCS UPDATER PROCESS
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "DCS Updater Process Not Running")
        End Try

        ' A separate Try block means a missing DCS_Updater does not stop the ED_Updater attempt.
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating ED Updater Process")
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then NOTIFY_ICON_MAIN.BalloonTipText = "Force Terminating ED Updater Process" & Environment.NewLine &
        "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine &
        "Selected Preset: " & HOME_PRESETS.Text : NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            Process.GetProcessesByName("ED_Updater")(0).Kill() 'TERMINATE ED UPDATER PROCESS
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Process Not Running")
        End Try

        ' The updater check runs last, so its status labels, timer and log lines reflect the state
        ' after both kill attempts.
        CHECK_UPDATER_RUNNING() 'CHECK FOR PROCESSES

    End Sub
#End Region

End Class
