' Polls for running helper processes about once a second to track an updater, repair/clean,
' scheduled update-all, manual install or model viewer session, and handles the system-tray menu
' commands. The four updater-style timers share the sec_upd, min_upd and hr_upd counters, while
' the model viewer timer keeps its own sec_mv set, so two updater-style timers running together
' would add to the same count. While its condition holds, a timer writes the running state to the
' labels on this form, on Form_Mini and in the tray menu, and shows the elapsed time. When the
' condition ends, the timer logs the duration, may show a balloon tip, stops itself, zeroes its
' counters and calls follow-up routines; Timer_UPDATER can hand over to Timer_REPAIR_CLEAN when
' cache clearing is switched on. The tray menu handlers only forward to the form's launch,
' force-close and notification settings.
Imports System.Management
Imports System.Media
Imports System.Reflection
Imports DCS_Updater_GUI_Utility.WebRequestMethods
Imports Microsoft.Win32
Imports DCS_Updater_GUI_Utility.Forms
Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json.Linq
Imports MetroSet_UI.Enums
Imports System.Security.Cryptography
Imports MetroSet_UI.Native
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports MetroSet_UI.Animates


Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Tracks a normal updater run: it stays in the running state while any of the three updater
    ''' process names exist, and the first tick that finds none ends the session.
    ''' </summary>
    Private Sub Timer_UPDATER_Tick(sender As Object, e As EventArgs) Handles Timer_UPDATER.Tick

        Dim PROC_LIST_UPD1 As Process() = Process.GetProcessesByName("DCS_Updater")
        Dim PROC_LIST_UPD2 As Process() = Process.GetProcessesByName("ED_Updater")
        Dim PROC_LIST_UPD3 As Process() = Process.GetProcessesByName("MAC_Updater")

        ' Counts are summed across all three names, so one DCS_Updater and one ED_Updater give cnt
        ' = 2, and the label chain at the end of the method shows "2 Processes".
        Dim cnt = PROC_LIST_UPD1.Count + PROC_LIST_UPD2.Count + PROC_LIST_UPD3.Count

        ' Each tick counts as one second. A rollover is handled one step per tick: from 0 hr 59
        ' min 59 sec, the next tick gives sec 0, min 60, and the tick after that turns min 60 into
        ' min 0, hr 1 while sec becomes 1.
        sec_upd += 1
        If sec_upd = 60 Then
            sec_upd = 0
            min_upd += 1
        ElseIf min_upd = 60 Then
            min_upd = 0
            hr_upd += 1
        ElseIf hr_upd = 24 Then
            hr_upd = 0
            min_upd = 0
            sec_upd = 0
            day_upd += 1
        End If

        ' Reset on every tick so that, whatever interval the timer was started with, later ticks
        ' come one second apart and match the seconds counter.
        Timer_UPDATER.Interval = 1000
        ' Running branch: only status text and the elapsed label change here, and no follow-up
        ' work is started.
        If cnt > 0 Then
            Form_Mini.Label_STATUS.Text = "STATUS: UPDATER RUNNING"
            Label_STATUS.Text = "SIM STATUS: UPDATER RUNNING"

            Label_APP_STATUS.Text = "APP STATUS: MONITORING UPDATER PROCESS"

            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: UPDATER RUNNING"

            Label_ELAPSED.Visible = False
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = True
            Label_ELAPSED_UPD.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)

            ' The single-process text is a default; the cnt chain at the end of the method
            ' replaces it when two or more processes are found.
            Button_PROCESS_UPD.Text = "ED Updater | 1 Process"

        Else
            ' Reached on the first tick with no updater process, so everything below runs once per
            ' session.
            Form_Mini.Label_STATUS.Text = "STATUS: IDLE"
            Label_STATUS.Text = "SIM STATUS: IDLE"
            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: IDLE"
            Button_PROCESS_UPD.Text = "ED Updater | 0 Processes"

            ' Log lines take their prefix from the form's date, time and category fields, and the
            ' duration is read before the counters are zeroed further down.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "UPDATER Closed")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd))

            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                NotifyIcon1.BalloonTipText = "UPDATER has Closed" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If

            ' Stopping here keeps later ticks from logging the close again or repeating the
            ' follow-up launch and cleanup below.
            Timer_UPDATER.Stop()

            Label_ELAPSED.Visible = True
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = False

            ' Only seconds, minutes and hours are zeroed, and day_upd keeps its value. Zeroing
            ' happens before Timer_REPAIR_CLEAN may be started below, so that timer counts its own
            ' session from zero on the same shared fields.
            sec_upd = 0
            min_upd = 0
            hr_upd = 0

            ' When the uncheck-after-install switch is on, the module checkboxes are cleared after
            ' an update session ends.
            If MetroSetSwitch_UNCHECK_AFTER_INSTALL.Switched = True Then
                MODULE_FILTER_UNCHECK_ALL_AFTER_INSTALL()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Un-Checking Module Checkboxes")
            End If

            ' With cache clearing off, the install folders are rescanned, and the sim may then be
            ' relaunched in the chosen mode.
            If MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = False Then
                FOLDER_SCAN_AND_VERIFY()

                If MetroSetSwitch_UPDATER_LAUNCH.Switched = True Then

                    ' The selected item is matched against three fixed strings; if nothing is
                    ' selected or the text differs, no launch happens.
                    If MetroSetComboBox_LAUNCH_MODE.SelectedItem = "Launch DCS with Default Settings" Then
                        LAUNCHDCSMAIN()
                    ElseIf MetroSetComboBox_LAUNCH_MODE.SelectedItem = "Launch DCS with VR Enabled" Then
                        LAUNCHDCSVRON()
                    ElseIf MetroSetComboBox_LAUNCH_MODE.SelectedItem = "Launch DCS with VR Disabled" Then
                        LAUNCHDCSVROFF()
                    End If

                End If

            Else

                ' Set before the timer starts so that Timer_REPAIR_CLEAN stays in its running
                ' state even though no updater process remains; it goes idle only after
                ' RECOMPILE_STATUS changes and no updater process is found.
                RECOMPILE_STATUS = "RUNNING"
                Timer_REPAIR_CLEAN.Start()
                ' refer to the Timer_REPAIR_CLEAN for what it acutally waits on to begin and end.
                ' Just because we we want to delete stale files right after another operation
                ' that might have been a repair or an update operation

                DELETE_ALL_SHADERS()

            End If

            ' Runs in both cache-clearing paths after the updater has closed.
            CHECK_SIM_UPDATER_PROCESSES()

        End If


        ' A count of 1 keeps the earlier "1 Process" text, and 0 keeps the idle text. Because cnt
        ' is an integer, the test against 5.1 is true only for 6 or more.
        If cnt = 2 Then
            Button_PROCESS_UPD.Text = "ED Updater | 2 Processes"
        ElseIf cnt = 3 Then
            Button_PROCESS_UPD.Text = "ED Updater | 3 Processes"
        ElseIf cnt = 4 Then
            Button_PROCESS_UPD.Text = "ED Updater | 4 Processes"
        ElseIf cnt = 5 Then
            Button_PROCESS_UPD.Text = "ED Updater | 5 Processes"
        ElseIf cnt > 5.1 Then
            Button_PROCESS_UPD.Text = "ED Updater | 5+ Processes"
        End If

    End Sub

    ''' <summary>
    ''' Tracks a repair or clean, or the cleanup after an update. It shows a running state while an
    ''' updater process exists or RECOMPILE_STATUS is "RUNNING", and it goes idle only when both are
    ''' false.
    ''' </summary>
    Private Sub Timer_REPAIR_CLEAN_Tick(sender As Object, e As EventArgs) Handles Timer_REPAIR_CLEAN.Tick

        Dim PROC_LIST_UPD1 As Process() = Process.GetProcessesByName("DCS_Updater")
        Dim PROC_LIST_UPD2 As Process() = Process.GetProcessesByName("ED_Updater")
        Dim PROC_LIST_UPD3 As Process() = Process.GetProcessesByName("MAC_Updater")

        ' The same three process names as Timer_UPDATER, summed the same way.
        Dim cnt = PROC_LIST_UPD1.Count + PROC_LIST_UPD2.Count + PROC_LIST_UPD3.Count

        ' Shares its counters with the other updater timers, using the same rollover steps as
        ' Timer_UPDATER.
        sec_upd += 1
        If sec_upd = 60 Then
            sec_upd = 0
            min_upd += 1
        ElseIf min_upd = 60 Then
            min_upd = 0
            hr_upd += 1
        ElseIf hr_upd = 24 Then
            hr_upd = 0
            min_upd = 0
            sec_upd = 0
            day_upd += 1
        End If

        Timer_REPAIR_CLEAN.Interval = 1000

        If cnt > 0 Then
            Form_Mini.Label_STATUS.Text = "STATUS: REPAIR / CLEAN RUNNING"
            Label_STATUS.Text = "SIM STATUS: REPAIR / CLEAN RUNNING"
            Label_APP_STATUS.Text = "APP STATUS: REPAIR / CLEAN RUNNING"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: REPAIR / CLEAN RUNNING"

            Label_ELAPSED.Visible = False
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = True

            Label_ELAPSED_UPD.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)

            Button_PROCESS_UPD.Text = "ED Updater | 1 Process"

        ElseIf RECOMPILE_STATUS = "RUNNING" Then

            ' No updater process remains but the cleanup is still marked as running, so the status
            ' stays on repair/clean and the elapsed time keeps going.
            Form_Mini.Label_STATUS.Text = "STATUS: REPAIR / CLEAN RUNNING"
            Label_STATUS.Text = "SIM STATUS: REPAIR / CLEAN RUNNING"
            Label_APP_STATUS.Text = "APP STATUS: REPAIR / CLEAN RUNNING"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: REPAIR / CLEAN RUNNING"

            Label_ELAPSED.Visible = False
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = True

            Label_ELAPSED_UPD.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)

            ' Zero processes are shown here because cnt is 0 in this branch.
            Button_PROCESS_UPD.Text = "ED Updater | 0 Processes"

        Else

            Form_Mini.Label_STATUS.Text = "STATUS: IDLE"
            Label_STATUS.Text = "SIM STATUS: IDLE"
            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: IDLE"
            Button_PROCESS_UPD.Text = "ED Updater | 0 Processes"

            ' The closing log and balloon text are the same as for a plain updater run.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "UPDATER Closed")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd))

            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                NotifyIcon1.BalloonTipText = "UPDATER has Closed" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If

            ' Stopping first means that the later process check and counter reset happen only once
            ' per session.
            Timer_REPAIR_CLEAN.Stop()
            CHECK_SIM_UPDATER_PROCESSES()

            Label_ELAPSED.Visible = True
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = False

            sec_upd = 0
            min_upd = 0
            hr_upd = 0
        End If

        If cnt = 2 Then
            Button_PROCESS_UPD.Text = "ED Updater | 2 Processes"
        ElseIf cnt = 3 Then
            Button_PROCESS_UPD.Text = "ED Updater | 3 Processes"
        ElseIf cnt = 4 Then
            Button_PROCESS_UPD.Text = "ED Updater | 4 Processes"
        ElseIf cnt = 5 Then
            Button_PROCESS_UPD.Text = "ED Updater | 5 Processes"
        ElseIf cnt > 5.1 Then
            Button_PROCESS_UPD.Text = "ED Updater | 5+ Processes"
        End If

    End Sub

    ''' <summary>
    ''' Tracks a scheduled update of all builds. Running or finished is decided by
    ''' SCHEDULED_UPDATER_ALL_STATUS alone, and the process count only changes the button text.
    ''' </summary>
    Private Sub Timer_SCHEDULED_UPDATE_ALL_Tick(sender As Object, e As EventArgs) Handles Timer_SCHEDULED_UPDATE_ALL.Tick

        Dim PROC_LIST_UPD1 As Process() = Process.GetProcessesByName("DCS_Updater")
        Dim PROC_LIST_UPD2 As Process() = Process.GetProcessesByName("ED_Updater")
        Dim PROC_LIST_UPD3 As Process() = Process.GetProcessesByName("MAC_Updater")

        Dim cnt = PROC_LIST_UPD1.Count + PROC_LIST_UPD2.Count + PROC_LIST_UPD3.Count

        sec_upd += 1
        If sec_upd = 60 Then
            sec_upd = 0
            min_upd += 1
        ElseIf min_upd = 60 Then
            min_upd = 0
            hr_upd += 1
        ElseIf hr_upd = 24 Then
            hr_upd = 0
            min_upd = 0
            sec_upd = 0
            day_upd += 1
        End If

        Timer_SCHEDULED_UPDATE_ALL.Interval = 1000

        ' Unlike the other updater timers, a tick with no updater process still counts as running
        ' while the flag is True, for example in the gap between two builds.
        If SCHEDULED_UPDATER_ALL_STATUS = True Then

            Form_Mini.Label_STATUS.Text = "STATUS: UPDATER RUNNING"
            Label_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: UPDATER RUNNING"

            Label_ELAPSED.Visible = False
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = True
            Label_ELAPSED_UPD.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)

            ' Only this timer writes the elapsed time to Label_APP_ELAPSED as well.
            ' Label_APP_STATUS is not touched in this branch.
            Label_APP_ELAPSED.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)

            ' Gives the 0 or 1 text here, and the chain at the end of the method replaces it when
            ' two or more processes are found.
            Button_PROCESS_UPD.Text = If(cnt = 0, "ED Updater | 0 Processes", "ED Updater | 1 Process")

        ElseIf SCHEDULED_UPDATER_ALL_STATUS = False Then

            ' Runs at the start of the finished branch, before the labels are set to idle.
            CHECK_SIM_UPDATER_PROCESSES()

            Form_Mini.Label_STATUS.Text = "STATUS: IDLE"
            Label_STATUS.Text = "SIM STATUS: IDLE"

            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: IDLE"
            Button_PROCESS_UPD.Text = "ED Updater | 0 Processes"

            ' This session is logged as a completed update of all builds rather than as an updater
            ' close, and no balloon tip is shown.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Update All Builds Completed")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd))

            Label_ELAPSED.Visible = True
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = False

            Timer_SCHEDULED_UPDATE_ALL.Stop()

            ' The install folders are rescanned once after all builds are done, with no launch and
            ' no cache clearing.
            FOLDER_SCAN_AND_VERIFY()

            sec_upd = 0
            min_upd = 0
            hr_upd = 0

        End If

        ' May replace the "0 Processes" text set in the finished branch if updater processes are
        ' still found on that tick.
        If cnt = 2 Then
            Button_PROCESS_UPD.Text = "ED Updater | 2 Processes"
        ElseIf cnt = 3 Then
            Button_PROCESS_UPD.Text = "ED Updater | 3 Processes"
        ElseIf cnt = 4 Then
            Button_PROCESS_UPD.Text = "ED Updater | 4 Processes"
        ElseIf cnt = 5 Then
            Button_PROCESS_UPD.Text = "ED Updater | 5 Processes"
        ElseIf cnt > 5.1 Then
            Button_PROCESS_UPD.Text = "ED Updater | 5+ Processes"
        End If

    End Sub

    ''' <summary>
    ''' Tracks a manual install started from this form. The session stays open while
    ''' UPDATER_MANUAL_INIT_STATUS is exactly "In Progress", and any other value ends it on the next
    ''' tick.
    ''' </summary>
    Private Sub Timer_CUST_INST_Tick(sender As Object, e As EventArgs) Handles Timer_CUST_INST.Tick

        ' Lowercase names in a different order from the other timers; since the counts are summed,
        ' the order does not change cnt.
        Dim PROC_LIST_UPD1 As Process() = Process.GetProcessesByName("DCS_updater")
        Dim PROC_LIST_UPD2 As Process() = Process.GetProcessesByName("MAC_updater")
        Dim PROC_LIST_UPD3 As Process() = Process.GetProcessesByName("ED_updater")
        Dim cnt = PROC_LIST_UPD1.Count + PROC_LIST_UPD2.Count + PROC_LIST_UPD3.Count

        sec_upd += 1
        If sec_upd = 60 Then
            sec_upd = 0
            min_upd += 1
        ElseIf min_upd = 60 Then
            min_upd = 0
            hr_upd += 1
        ElseIf hr_upd = 24 Then
            hr_upd = 0
            min_upd = 0
            sec_upd = 0
            day_upd += 1
        End If

        Timer_CUST_INST.Interval = 1000

        ' The process count does not affect whether the session continues; only this status string
        ' does.
        If UPDATER_MANUAL_INIT_STATUS = "In Progress" Then
            Form_Mini.Label_STATUS.Text = "STATUS: UPDATER RUNNING"
            Label_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            Label_APP_STATUS.Text = "APP STATUS: MANUAL INITILIZATION"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: UPDATER RUNNING"

            Label_ELAPSED.Visible = False
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = True
            Label_ELAPSED_UPD.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)
            Button_PROCESS_UPD.Text = "ED Updater | 1 Process"

        Else
            ' Ending a manual install only logs and resets the counters, with no notification,
            ' folder scan or launch.
            Form_Mini.Label_STATUS.Text = "STATUS: IDLE"
            Label_STATUS.Text = "SIM STATUS: IDLE"
            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: IDLE"
            Button_PROCESS_UPD.Text = "ED Updater | 0 Processes"

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Updater Closed")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd))

            Timer_CUST_INST.Stop()

            sec_upd = 0
            min_upd = 0
            hr_upd = 0
        End If


        ' Changes only the button text, so a manual install with three updater processes shows "3
        ' Processes" while the status labels still say running.
        If cnt = 2 Then
            Button_PROCESS_UPD.Text = "ED Updater | 2 Processes"
        ElseIf cnt = 3 Then
            Button_PROCESS_UPD.Text = "ED Updater | 3 Processes"
        ElseIf cnt = 4 Then
            Button_PROCESS_UPD.Text = "ED Updater | 4 Processes"
        ElseIf cnt = 5 Then
            Button_PROCESS_UPD.Text = "ED Updater | 5 Processes"
        ElseIf cnt > 5.1 Then
            Button_PROCESS_UPD.Text = "ED Updater | 5+ Processes"
        End If

    End Sub

    ''' <summary>
    ''' Tracks the model viewer the same way Timer_UPDATER tracks the updater, but with either of
    ''' two process names and with its own sec_mv, min_mv and hr_mv counters, so it can run
    ''' alongside an updater timer without mixing the elapsed times.
    ''' </summary>
    Private Sub Timer_MODELVIEWER2_Tick(sender As Object, e As EventArgs) Handles Timer_MODELVIEWER2.Tick

        Dim PROC_LIST_MV1 As Process() = Process.GetProcessesByName("ModelViewer")
        Dim PROC_LIST_MV2 As Process() = Process.GetProcessesByName("ModelViewer2")
        Dim cnt = PROC_LIST_MV1.Count + PROC_LIST_MV2.Count

        ' Same one-step-per-tick rollover as the updater counters, applied to the model viewer
        ' fields.
        sec_mv += 1
        If sec_mv = 60 Then
            sec_mv = 0
            min_mv += 1
        ElseIf min_mv = 60 Then
            min_mv = 0
            hr_mv += 1
        ElseIf hr_mv = 24 Then
            hr_mv = 0
            min_mv = 0
            sec_mv = 0
            day_mv += 1
        End If

        Timer_MODELVIEWER2.Interval = 1000

        If cnt > 0 Then
            Form_Mini.Label_STATUS.Text = "STATUS: M.VIEWER RUNNING"
            Label_STATUS.Text = "SIM STATUS: MODEL VIEWER RUNNING"
            Label_APP_STATUS.Text = "APP STATUS: MONITORING MODEL VIEWER PROCESS"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: MODEL VIEWER RUNNING"

            Label_ELAPSED.Visible = False
            ' Only the model viewer elapsed label is shown, which hides an updater elapsed label
            ' if one was visible.
            Label_ELAPSED_MV.Visible = True
            Label_ELAPSED_UPD.Visible = False

            Label_ELAPSED_MV.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_mv, min_mv, sec_mv)

            Button_PROCESS_MDL.Text = "Model Viewer | 1 Process"

        Else
            Form_Mini.Label_STATUS.Text = "STATUS: IDLE"
            Label_STATUS.Text = "SIM STATUS: IDLE"
            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            ' Checked on the tick that first finds no model viewer process, before the tray text
            ' is set to idle.
            CHECK_SIM_MODELVIEWER_PROCESSES()
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: IDLE"
            Button_PROCESS_MDL.Text = "Model Viewer | 0 Processes"

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "MODEL VIEWER Closed")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_mv, min_mv, sec_mv))

            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                NotifyIcon1.BalloonTipText = "MODEL VIEWER has Closed" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If

            Label_ELAPSED.Visible = True
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = False
            ' Stopped before the counters are zeroed, so the logged duration above is the one from
            ' the finished session.
            Timer_MODELVIEWER2.Stop()

            ' day_mv is not zeroed here.
            sec_mv = 0
            min_mv = 0
            hr_mv = 0

        End If

        ' Same text rule as the updater chain: 1 keeps "1 Process" and only 6 or more gives "5+".
        If cnt = 2 Then
            Button_PROCESS_MDL.Text = "Model Viewer | 2 Processes"
        ElseIf cnt = 3 Then
            Button_PROCESS_MDL.Text = "Model Viewer | 3 Processes"
        ElseIf cnt = 4 Then
            Button_PROCESS_MDL.Text = "Model Viewer | 4 Processes"
        ElseIf cnt = 5 Then
            Button_PROCESS_MDL.Text = "Model Viewer | 5 Processes"
        ElseIf cnt > 5.1 Then
            Button_PROCESS_MDL.Text = "Model Viewer | 5+ Processes"
        End If

    End Sub

    ''' <summary>
    ''' Tray menu launch items call the same launch routines that Timer_UPDATER uses for its
    ''' relaunch after an update.
    ''' </summary>
    Private Sub LaunchEDSimToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_LaunchEDSimToolStripMenuItem.Click
        LAUNCHDCSMAIN()
    End Sub

    Private Sub LaunchEDSimWVROnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_LaunchEDSimWVROnToolStripMenuItem.Click
        LAUNCHDCSVRON()
    End Sub

    Private Sub LaunchEDSimWVROffToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_LaunchEDSimWVROffToolStripMenuItem.Click
        LAUNCHDCSVROFF()
    End Sub

    Private Sub LaunchEDDedicatedServerModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_LaunchEDDedicatedServerModeToolStripMenuItem.Click
        LAUNCHDEDSERV()
    End Sub

    Private Sub LAunchDEDSERVGUIDE_Click(sender As Object, e As EventArgs) Handles SYSTRAY_DedicatedServerGUIToolStripMenuItem.Click
        LAUNCHWEBGUI()
    End Sub

    Private Sub LaunchEDModelViewerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_LaunchEDModelViewerToolStripMenuItem.Click
        LAUNCHDCSMODELVIEWER()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_UpdateToolStripMenuItem.Click
        LAUNCHDCSUPDATE()
    End Sub

    Private Sub RepairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_RepairToolStripMenuItem.Click
        LAUNCHDCSREPAIR()
    End Sub

    Private Sub CleanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_CleanToolStripMenuItem.Click
        LAUNCHDCSCLEAN()
    End Sub

    Private Sub UpdaterSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_EDUpdaterSettingsToolStripMenuItem.Click
        LAUNCHUPDATERSETTINGS()
    End Sub

    Private Sub CloseDCSWorldToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseDCSWorldToolStripMenuItem.Click
        FORCE_CLOSE_DCSW()
    End Sub

    ''' <summary>
    ''' Calls the same FORCE_CLOSE_DCSW routine as the DCS World close item.
    ''' </summary>
    Private Sub CloseModernAirCombatToolStripMenuItem_Click(sender As Object, e As EventArgs)
        FORCE_CLOSE_DCSW()
    End Sub

    Private Sub CloseEDModelViewerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseEDModelViewerToolStripMenuItem.Click
        FORCE_CLOSE_DCSW_MODELVIEWER2()
    End Sub

    Private Sub CloseEDUpdaterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseEDUpdaterToolStripMenuItem.Click
        FORCE_CLOSE_DCSW_UPDATER()
    End Sub

    ''' <summary>
    ''' Flips the tray check mark and sets MetroSetSwitch_NOTIFICATIONS to match, so the timers'
    ''' balloon tips follow the tray setting and the switch on the form shows the same state.
    ''' </summary>
    Private Sub EnableSystemTrayNotificationsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_AppNotificationsToolStripMenuItem.Click
        If SYSTRAY_AppNotificationsToolStripMenuItem.Checked = True Then
            SYSTRAY_AppNotificationsToolStripMenuItem.Checked = False
            MetroSetSwitch_NOTIFICATIONS.Switched = False
        Else
            SYSTRAY_AppNotificationsToolStripMenuItem.Checked = True
            MetroSetSwitch_NOTIFICATIONS.Switched = True
        End If

    End Sub


End Class
