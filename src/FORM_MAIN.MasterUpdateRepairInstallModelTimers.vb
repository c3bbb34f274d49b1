' Runs one-second timer handlers on the main form that count external updater or model viewer
' processes by name, keep an elapsed clock, and switch the home labels, tray status, log and
' balloon tip between a running and an idle state. The updater, repair, update-all and manual
' install handlers all advance the same sec_upd, min_upd, hr_upd and day_upd fields, so if two of
' those timers ran together each tick would add to one shared clock. The model viewer handler
' keeps its own _mv counters. Each handler stops its own timer and zeroes its counters once its
' end condition holds. The updater handler can pass control on to the repair timer, and the tray
' menu handlers restore the window onto a chosen tab or flip the multithread toggle.
Imports System.Drawing.Drawing2D
Imports MetroSet_UI.Forms
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports System.Management
Imports System.Drawing.Text
Imports System.Reflection
Imports System.Globalization.CultureInfo
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Tracks a plain updater run: it stays in the running state while any updater process exists,
    ''' and on the first tick that finds none it logs, notifies, resets the clock and then either
    ''' scans folders and optionally launches DCS, or starts the repair timer.
    ''' </summary>
    Private Sub MASTER_UPD_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_UPD_TIMER.Tick

        ' The three name lookups are summed into one count, so a mix such as one DCS_Updater and
        ' one ED_Updater reads as 2 processes.
        Dim UPDPROCDCSARRAY() As Process = Process.GetProcessesByName("DCS_Updater")
        Dim UPDPROCEDARRAY() As Process = Process.GetProcessesByName("ED_Updater")
        Dim UPDPROCMACARRAY() As Process = Process.GetProcessesByName("MAC_Updater")
        Dim PROCCOUNT As Integer = UPDPROCDCSARRAY.Count + UPDPROCEDARRAY.Count + UPDPROCMACARRAY.Count
        ' Only the count is needed, so each returned Process is disposed at once to release its
        ' handle instead of holding it until collection.
        For Each p As Process In UPDPROCDCSARRAY : p.Dispose() : Next
        For Each p As Process In UPDPROCEDARRAY : p.Dispose() : Next
        For Each p As Process In UPDPROCMACARRAY : p.Dispose() : Next

        ' Rollover example: at 0 hr 59 min 59 sec a tick gives sec 60, which becomes 0 with min
        ' 60, and that becomes 0 with hr 1. On reaching 24 hr everything returns to zero and only
        ' day_upd, which no label shows, keeps the day.
        sec_upd += 1
        If sec_upd = 60 Then
            sec_upd = 0
            min_upd += 1
        End If
        If min_upd = 60 Then
            min_upd = 0
            hr_upd += 1
        End If
        If hr_upd = 24 Then
            hr_upd = 0
            min_upd = 0
            sec_upd = 0
            day_upd += 1
        End If

        ' Setting the interval on each tick means that after the first tick the timer fires every
        ' second, whatever interval it was started with.
        MASTER_UPD_TIMER.Interval = 1000

        ' Writes the single-process button text first; the count checks at the end of the method
        ' overwrite it when two or more processes are found.
        If PROCCOUNT > 0 Then
            HOME_SIM_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            HOME_APP_STATUS.Text = "APP STATUS: MONITORING UPDATER PROCESS"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            HOME_ELAPSED_SIM_LABEL.Visible = False
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = True
            HOME_ELAPSED_UPDATER_LABEL.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 1 Process"

        Else
            ' No updater process is left, so this tick is the end of the run and the closing steps
            ' below run once, because the timer is stopped further down.
            HOME_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 0 Processes"
            ' The duration is logged before the counters are zeroed, so it shows the final elapsed
            ' time.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "UPDATER Closed")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd))

            If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                NOTIFY_ICON_MAIN.BalloonTipText = "UPDATER" + " has Closed" + System.Environment.NewLine +
                "Selected Build: " + HOME_BUILDS.Text + Environment.NewLine +
                "Selected Preset: " + HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            ' The elapsed label is hidden here and the counters are cleared before the repair
            ' timer may be started below, so a repair run that follows starts its clock from zero.
            MASTER_UPD_TIMER.Stop()
            HOME_ELAPSED_SIM_LABEL.Visible = True
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = False
            sec_upd = 0
            min_upd = 0
            hr_upd = 0

            ' Clearing the module checkboxes is optional and is controlled only by the settings
            ' switch.
            If SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Switched Then
                MODULE_FILTER_UNCHECK_ALL_AFTER_INSTALL()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Un-Checking Module Checkboxes")
            End If

            ' With the clear-cache switch off, the run finishes with a folder scan and an optional
            ' launch. With it on, the method moves on to the repair and clean path instead, and no
            ' launch takes place.
            If ADV_UPD_OPTIONS_ADV_UPDATER_CLEAR_CACHE.Switched = False Then
                FOLDER_SCAN_AND_VERIFY()

                If ADV_UPD_OPTIONS_UPDATER_LAUNCH.Switched Then
                    ' The launch mode is matched against exact item text; any other selection, or
                    ' none, launches nothing.
                    If ADV_UPD_OPTIONS_LAUNCH_MODE.SelectedItem = "Launch DCS with Default Settings" Then
                        LAUNCHDCSMAIN()
                    ElseIf ADV_UPD_OPTIONS_LAUNCH_MODE.SelectedItem = "Launch DCS with VR Enabled" Then
                        LAUNCHDCSVRON()
                    ElseIf ADV_UPD_OPTIONS_LAUNCH_MODE.SelectedItem = "Launch DCS with VR Disabled" Then
                        LAUNCHDCSVROFF()
                    End If
                End If
            Else
                ' RECOMPILE_STATUS must read RUNNING before the repair timer starts. That timer's
                ' tick sees no updater process here and stays in its running state only while this
                ' value holds; without it, its first tick would end the repair at once.
                RECOMPILE_STATUS = "RUNNING"
                MASTER_RPR_TIMER.Start()
                DELETE_ALL_SHADERS()
            End If

            ' Process checking runs after either branch, so it sees the state left by the scan,
            ' launch or shader deletion.
            CHECK_SIM_UPDATER_PROCESSES()
        End If

        ' These checks only refine the button text for two or more processes; for zero or one, the
        ' text set above is kept. Each Return just ends the method, since nothing follows.
        If PROCCOUNT = 2 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 2 Processes"
            Return
        End If
        If PROCCOUNT = 3 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 3 Processes"
            Return
        End If
        If PROCCOUNT = 4 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 4 Processes"
            Return
        End If
        If PROCCOUNT = 5 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 5 Processes"
            Return
        End If
        ' PROCCOUNT is widened to Double for this comparison, so 6 or more matches; 5 has already
        ' been handled by the check above.
        If PROCCOUNT > 5.1 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 5+ Processes"
            Return
        End If

    End Sub

    ''' <summary>
    ''' Tracks the repair and clean phase on the shared clock. It continues while any updater
    ''' process runs or RECOMPILE_STATUS reads RUNNING, and it closes only when neither holds.
    ''' </summary>
    Private Sub MASTER_RPR_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_RPR_TIMER.Tick

        Dim UPDPROCDCSARRAY() As Process = Process.GetProcessesByName("DCS_Updater")
        Dim UPDPROCEDARRAY() As Process = Process.GetProcessesByName("ED_Updater")
        Dim UPDPROCMACARRAY() As Process = Process.GetProcessesByName("MAC_Updater")
        Dim PROCCOUNT As Integer = UPDPROCDCSARRAY.Count + UPDPROCEDARRAY.Count + UPDPROCMACARRAY.Count
        For Each p As Process In UPDPROCDCSARRAY : p.Dispose() : Next
        For Each p As Process In UPDPROCEDARRAY : p.Dispose() : Next
        For Each p As Process In UPDPROCMACARRAY : p.Dispose() : Next

        sec_upd += 1
        If sec_upd = 60 Then
            sec_upd = 0
            min_upd += 1
        End If
        If min_upd = 60 Then
            min_upd = 0
            hr_upd += 1
        End If
        If hr_upd = 24 Then
            hr_upd = 0
            min_upd = 0
            sec_upd = 0
            day_upd += 1
        End If

        MASTER_RPR_TIMER.Interval = 1000

        ' An updater process takes precedence; the same running labels are shown either way, and
        ' only the button text differs between the two running branches.
        If PROCCOUNT > 0 Then
            HOME_SIM_STATUS.Text = "SIM STATUS: REPAIR / CLEAN RUNNING"
            HOME_APP_STATUS.Text = "APP STATUS: REPAIR / CLEAN RUNNING"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: REPAIR / CLEAN RUNNING"
            HOME_ELAPSED_SIM_LABEL.Visible = False
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = True
            HOME_ELAPSED_UPDATER_LABEL.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 1 Process"
        ElseIf RECOMPILE_STATUS = "RUNNING" Then
            HOME_SIM_STATUS.Text = "SIM STATUS: REPAIR / CLEAN RUNNING"
            HOME_APP_STATUS.Text = "APP STATUS: REPAIR / CLEAN RUNNING"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: REPAIR / CLEAN RUNNING"
            HOME_ELAPSED_SIM_LABEL.Visible = False
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = True
            HOME_ELAPSED_UPDATER_LABEL.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 0 Processes"
        Else
            HOME_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 0 Processes"
            ' The log uses the same UPDATER Closed wording as the plain updater run, so the two
            ' kinds of run read the same in the log.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "UPDATER Closed")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd))

            If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                NOTIFY_ICON_MAIN.BalloonTipText = "UPDATER" + " has Closed" + System.Environment.NewLine +
                "Selected Build: " + HOME_BUILDS.Text + Environment.NewLine +
                "Selected Preset: " + HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            ' Stopping the timer first keeps this closing block from repeating on later ticks. The
            ' process check then runs before the labels and counters are reset.
            MASTER_RPR_TIMER.Stop()
            CHECK_SIM_UPDATER_PROCESSES()


            HOME_ELAPSED_SIM_LABEL.Visible = True
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = False
            sec_upd = 0
            min_upd = 0
            hr_upd = 0
        End If

        ' As in the updater handler, this only adjusts the button text for two or more processes.
        If PROCCOUNT = 2 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 2 Processes"
            Return
        End If
        If PROCCOUNT = 3 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 3 Processes"
            Return
        End If
        If PROCCOUNT = 4 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 4 Processes"
            Return
        End If
        If PROCCOUNT = 5 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 5 Processes"
            Return
        End If
        If PROCCOUNT > 5.1 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 5+ Processes"
            Return
        End If

    End Sub

    ''' <summary>
    ''' Times an update of all builds. The run ends on SCHEDULED_UPDATER_ALL_STATUS, not on the
    ''' process count. PROCCOUNT here only changes the button text.
    ''' </summary>
    Private Sub MASTER_UPDATE_ALL_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_UPDATE_ALL_TIMER.Tick

        Dim UPDPROCDCSARRAY() As Process = Process.GetProcessesByName("DCS_Updater")
        Dim UPDPROCEDARRAY() As Process = Process.GetProcessesByName("ED_Updater")
        Dim UPDPROCMACARRAY() As Process = Process.GetProcessesByName("MAC_Updater")
        Dim PROCCOUNT As Integer = UPDPROCDCSARRAY.Count + UPDPROCEDARRAY.Count + UPDPROCMACARRAY.Count
        For Each p As Process In UPDPROCDCSARRAY : p.Dispose() : Next
        For Each p As Process In UPDPROCEDARRAY : p.Dispose() : Next
        For Each p As Process In UPDPROCMACARRAY : p.Dispose() : Next

        sec_upd += 1
        If sec_upd = 60 Then
            sec_upd = 0
            min_upd += 1
        End If
        If min_upd = 60 Then
            min_upd = 0
            hr_upd += 1
        End If
        If hr_upd = 24 Then
            hr_upd = 0
            min_upd = 0
            sec_upd = 0
            day_upd += 1
        End If

        MASTER_UPDATE_ALL_TIMER.Interval = 1000

        ' The run is controlled by the boolean flag alone. HOME_APP_STATUS is left untouched while
        ' running, and the elapsed time is also mirrored into HOME_ELAPSED_APP.
        If SCHEDULED_UPDATER_ALL_STATUS = True Then
            HOME_SIM_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            HOME_ELAPSED_SIM_LABEL.Visible = False
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = True
            HOME_ELAPSED_UPDATER_LABEL.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)
            HOME_ELAPSED_APP.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)
            ' The inline If covers only zero versus some processes; two or more are then corrected
            ' by the checks at the end of the method.
            HOME_PROCESS_UPD_BUTTON.Text = If(PROCCOUNT = 0, "Updater | 0 Processes", "Updater | 1 Process")
        ElseIf SCHEDULED_UPDATER_ALL_STATUS = False Then
            ' The process check runs before the idle labels are written, at the start of the
            ' closing steps.
            CHECK_SIM_UPDATER_PROCESSES()
            HOME_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 0 Processes"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Update All Builds Completed")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd))
            HOME_ELAPSED_SIM_LABEL.Visible = True
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = False
            ' The timer is stopped before the folder scan, and the counters are zeroed only after
            ' it, so the logged duration above is the final value.
            MASTER_UPDATE_ALL_TIMER.Stop()
            FOLDER_SCAN_AND_VERIFY()
            sec_upd = 0
            min_upd = 0
            hr_upd = 0
        End If

        ' This refines the button text by process count, and only that; the count has no effect on
        ' when the run ends.
        If PROCCOUNT = 2 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 2 Processes"
            Return
        End If
        If PROCCOUNT = 3 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 3 Processes"
            Return
        End If
        If PROCCOUNT = 4 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 4 Processes"
            Return
        End If
        If PROCCOUNT = 5 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 5 Processes"
            Return
        End If
        If PROCCOUNT > 5.1 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 5+ Processes"
            Return
        End If

    End Sub

    ''' <summary>
    ''' Tracks a manual updater initialisation on the shared clock. It runs while
    ''' UPDATER_MANUAL_INIT_STATUS is exactly In Progress, and any other value, Nothing included,
    ''' ends it on that tick. Unlike the other updater handlers, it shows no balloon tip and runs no
    ''' folder scan.
    ''' </summary>
    Private Sub MASTER_CUST_INSTALL_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_CUST_INSTALL_TIMER.Tick

        Dim UPDPROCDCSARRAY() As Process = Process.GetProcessesByName("DCS_updater")
        Dim UPDPROCCUSTOMARRAY() As Process = Process.GetProcessesByName("MAC_updater")
        Dim UPDPROCEDARRAY() As Process = Process.GetProcessesByName("ED_updater")
        ' The count here only feeds the button text and has no part in deciding when the run ends.
        Dim PROCCOUNT As Integer = UPDPROCDCSARRAY.Count + UPDPROCCUSTOMARRAY.Count + UPDPROCEDARRAY.Count
        For Each p As Process In UPDPROCDCSARRAY : p.Dispose() : Next
        For Each p As Process In UPDPROCCUSTOMARRAY : p.Dispose() : Next
        For Each p As Process In UPDPROCEDARRAY : p.Dispose() : Next

        sec_upd += 1
        If sec_upd = 60 Then
            sec_upd = 0
            min_upd += 1
        End If
        If min_upd = 60 Then
            min_upd = 0
            hr_upd += 1
        End If
        If hr_upd = 24 Then
            hr_upd = 0
            min_upd = 0
            sec_upd = 0
            day_upd += 1
        End If

        MASTER_CUST_INSTALL_TIMER.Interval = 1000

        If UPDATER_MANUAL_INIT_STATUS = "In Progress" Then
            HOME_SIM_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            HOME_APP_STATUS.Text = "APP STATUS: MANUAL INITILIZATION"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: UPDATER RUNNING"
            HOME_ELAPSED_SIM_LABEL.Visible = False
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = True
            HOME_ELAPSED_UPDATER_LABEL.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd)
            ' A zero or non-zero test decides the base text; counts of two or more are rewritten
            ' at the end of the method.
            HOME_PROCESS_UPD_BUTTON.Text = If(PROCCOUNT = 0, "Updater | 0 Processes", "Updater | 1 Process")
        Else
            HOME_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 0 Processes"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Updater Closed")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_upd, min_upd, sec_upd))
            ' The timer is stopped before the counters are cleared, so the closing log lines
            ' appear once.
            MASTER_CUST_INSTALL_TIMER.Stop()
            sec_upd = 0
            min_upd = 0
            hr_upd = 0
        End If

        If PROCCOUNT = 2 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 2 Processes"
            Return
        End If
        If PROCCOUNT = 3 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 3 Processes"
            Return
        End If
        If PROCCOUNT = 4 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 4 Processes"
            Return
        End If
        If PROCCOUNT = 5 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 5 Processes"
            Return
        End If
        If PROCCOUNT > 5.1 Then
            HOME_PROCESS_UPD_BUTTON.Text = "Updater | 5+ Processes"
            Return
        End If

    End Sub

    ''' <summary>
    ''' Monitors ModelViewer and ModelViewer2 processes with its own sec_mv, min_mv, hr_mv and
    ''' day_mv clock, so it can run beside an updater timer without disturbing that clock.
    ''' </summary>
    Private Sub MASTER_MDL_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_MDL_TIMER.Tick

        Dim MDLPROCARRAY() As Process = Process.GetProcessesByName("ModelViewer")
        Dim MDL2PROCARRAY() As Process = Process.GetProcessesByName("ModelViewer2")
        Dim PROCCOUNT As Integer = MDLPROCARRAY.Count + MDL2PROCARRAY.Count
        For Each p As Process In MDLPROCARRAY : p.Dispose() : Next
        For Each p As Process In MDL2PROCARRAY : p.Dispose() : Next

        sec_mv += 1
        If sec_mv = 60 Then
            sec_mv = 0
            min_mv += 1
        End If
        If min_mv = 60 Then
            min_mv = 0
            hr_mv += 1
        End If
        If hr_mv = 24 Then
            hr_mv = 0
            min_mv = 0
            sec_mv = 0
            day_mv += 1
        End If

        ' As in the other handlers, this forces a one-second period after the first tick.
        MASTER_MDL_TIMER.Interval = 1000

        If PROCCOUNT > 0 Then
            HOME_SIM_STATUS.Text = "SIM STATUS: MODEL VIEWER RUNNING"
            HOME_APP_STATUS.Text = "APP STATUS: MONITORING MODEL VIEWER PROCESS"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: MODEL VIEWER RUNNING"
            HOME_ELAPSED_SIM_LABEL.Visible = False
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = True
            HOME_ELAPSED_UPDATER_LABEL.Visible = False
            HOME_ELAPSED_MODELVIEWER_LABEL.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_mv, min_mv, sec_mv)
            HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 1 Process"
            ' This is an exact text match, so it fires once per run, on the tick where the clock
            ' reads 0 hr, 0 min, 30 sec, and it triggers one extra process scan after launch. It
            ' does not fire again at 1 min 30 sec or later.
            If HOME_ELAPSED_MODELVIEWER_LABEL.Text = "Elapsed Time: 0 hr : 0 min : 30 sec" Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Post Launch Process Scan / Update")
                CHECK_SIM_MODELVIEWER_PROCESSES()
            End If
        Else
            ' The first tick that finds no model viewer process ends the monitoring; the process
            ' scan runs before the idle tray text and the log lines.
            HOME_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            CHECK_SIM_MODELVIEWER_PROCESSES()
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 0 Processes"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "MODEL VIEWER Closed")
            ' The duration is logged from the _mv counters before they are zeroed below.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_mv, min_mv, sec_mv))

            If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                NOTIFY_ICON_MAIN.BalloonTipText = "MODEL VIEWER" + " has Closed" + System.Environment.NewLine +
                "Selected Build: " + HOME_BUILDS.Text + Environment.NewLine +
                "Selected Preset: " + HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            HOME_ELAPSED_SIM_LABEL.Visible = True
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = False
            ' Stopping here keeps the closing log lines and the balloon tip from repeating on
            ' later ticks.
            MASTER_MDL_TIMER.Stop()
            sec_mv = 0
            min_mv = 0
            hr_mv = 0
        End If

        ' These checks write to the model viewer button, not the updater one, and apply only to
        ' two or more processes.
        If PROCCOUNT = 2 Then
            HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 2 Processes"
            Return
        End If
        If PROCCOUNT = 3 Then
            HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 3 Processes"
            Return
        End If
        If PROCCOUNT = 4 Then
            HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 4 Processes"
            Return
        End If
        If PROCCOUNT = 5 Then
            HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 5 Processes"
            Return
        End If
        If PROCCOUNT > 5.1 Then
            HOME_PROCESS_MDL_BUTTON.Text = "Mdl Vwr | 5+ Processes"
            Return
        End If


    End Sub

    ''' <summary>
    ''' Brings the form back from the tray, shows it in the taskbar and focuses it before selecting
    ''' the preset editor tab, so the tab is visible when it is chosen.
    ''' </summary>
    Private Sub SYSTEM_TRAY_PRESET_EDITOR_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_PRESET_EDITOR.Click
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
        Me.Show()
        Me.Focus()

        TAB_CONTROL_MAIN.SelectedTab = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI

    End Sub

    Private Sub SYSTEM_TRAY_MULTITHREAD_MODE_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_MULTITHREAD_MODE.Click

        ' Inverts the home multithread toggle; the two branches cover both states, so each click
        ' flips it exactly once.
        If HOME_MT_MODE_TOGGLE.Checked = False Then
            HOME_MT_MODE_TOGGLE.Checked = True
        ElseIf HOME_MT_MODE_TOGGLE.Checked = True Then
            HOME_MT_MODE_TOGGLE.Checked = False
        End If


    End Sub

    ''' <summary>
    ''' Restores and focuses the form from the tray in the same order as the preset editor item,
    ''' then opens the server settings tab.
    ''' </summary>
    Private Sub SYSTEM_TRAY_DEDICATED_SERVER_SETTINGS_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_DEDICATED_SERVER_SETTINGS.Click
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
        Me.Show()
        Me.Focus()

        TAB_CONTROL_MAIN.SelectedTab = TAB_CONTROL_MAIN_SERVER_SETTINGS
    End Sub

End Class
