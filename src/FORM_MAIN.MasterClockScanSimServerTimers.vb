' Tracks elapsed time and watches the simulator and dedicated-server processes, refreshing the
' main form's status texts and log on each one-second timer tick. The clock timer refreshes the
' shared TIME and CUR_DATE log prefixes and fires the scheduled update-all check. The scan timer
' counts time while TimerEnable has it running, and Timer_SCAN_RESET zeroes it. The sim and server
' timers each keep their own hr/min/sec counters, stop themselves once their processes are gone,
' and then reset their counters and restore idle texts. The remaining handlers back up the config
' file and open the donation and social links.
Imports System.Net.NetworkInformation
Imports System.Threading
Imports MetroSet_UI
Imports Microsoft.Win32

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Sim-session counters, advanced only by MASTER_SIM_TIMER_Tick; hr, min and sec are zeroed
    ''' when the sim closes, while day only ever increments and never appears in any label.
    ''' </summary>
    Public day As Integer
    Public hr As Integer
    Public min As Integer
    Public sec As Integer
    ''' <summary>
    ''' Scan counters, advanced by MASTER_SCAN_TIMER_Tick and zeroed by Timer_SCAN_RESET.
    ''' </summary>
    Public day_scan As Integer
    Public hr_scan As Integer
    Public min_scan As Integer
    Public sec_scan As Integer
    ''' <summary>
    ''' Server-session counters, advanced by MASTER_SRV_TIMER_Tick and all four zeroed when the
    ''' server process is gone.
    ''' </summary>
    Public serv_day As Integer
    Public serv_hr As Integer
    Public serv_min As Integer
    Public serv_sec As Integer
    ''' <summary>
    ''' Scheduled update time, compared with TIME by MASTER_CLOCK_TIMER_Tick.
    ''' </summary>
    Public UserSetTime As String
    ''' <summary>
    ''' Time of the previous clock tick; it stays DateTime.MinValue until the first tick, which is
    ''' how the tick handler spots that first tick.
    ''' </summary>
    Private LastClockTick As DateTime

    Friend WithEvents MASTER_SIM_TIMER As System.Windows.Forms.Timer
    Friend WithEvents MASTER_CLOCK_TIMER As System.Windows.Forms.Timer
    Friend WithEvents NOTIFY_ICON_MAIN As NotifyIcon
    Friend WithEvents HOME_ELAPSED_APP As Label
    Friend WithEvents MASTER_SCAN_TIMER As System.Windows.Forms.Timer

    Private Sub ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON_Click(sender As Object, e As EventArgs) _
        Handles ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON.Click
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Backing up autoexec.cfg")
            Dim AutoexecFilename As String
            AutoexecFilename = "autoexec.cfg"
            ' Puts a timestamp in front of the extension, giving a name of the form
            ' autoexec_MMddyyyy_HHmmss.cfg, so backups made in different seconds do not share a
            ' name.
            AutoexecFilename = AutoexecFilename.Replace(".cfg", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".cfg")
            ' Source and copy both sit in the Config folder under SELECTED_SAVEGPATH. A missing
            ' file or folder lands in the Catch, so ", Done" is never appended and the error shows
            ' on its own log line.
            FileCopy(SELECTED_SAVEGPATH & "\Config\autoexec.cfg",
                     SELECTED_SAVEGPATH & "\Config" & "\" & AutoexecFilename)
            HOME_LOG_TEXTBOX.AppendText(", Done")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR &
                                        "Unable to Backup Autoexec.cfg")
        End Try
    End Sub

    Private Sub ABOUT_DONATE_MENU_Click(sender As Object, e As EventArgs) Handles ABOUT_DONATE_LINKS.Click
        ' Only the last Show leaves the menu open, placed at offset (10,10) from the link control.
        DONATE_LINKS_MENU.Show()
        DONATE_LINKS_MENU.Hide()
        DONATE_LINKS_MENU.Show(ABOUT_DONATE_LINKS, New Point(10, 10))
    End Sub

    ''' <summary>
    ''' This handler and the ones below pass a fixed address to Process.Start, which opens it in
    ''' whatever the shell has registered for it.
    ''' </summary>
    Private Sub ABOUT_DONATE_CASHAPP_Click(sender As Object, e As EventArgs) Handles DONATE_LINKS_MENU_CASHAPP.Click
        System.Diagnostics.Process.Start("https://cash.app/$TellaToSims")
    End Sub

    Private Sub ABOUT_DONATE_PAYPAL_Click(sender As Object, e As EventArgs) Handles DONATE_LINKS_MENU_PAYPAL.Click
        System.Diagnostics.Process.Start(
            "https://www.paypal.com/donate/?business=YOUR_PAYPAL_BUSINESS_ID&no_recurring=1&item_name=Supporting+the+DCS+Updater+Utility+App&currency_code=USD")
    End Sub

    Private Sub ABOUT_DONATE_FACEBOOK_Click(Sender As Object, e As EventArgs) Handles _
        DONATE_LINKS_MENU_FACEBOOK.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/TellaToGraphics")
    End Sub

    Private Sub ABOUT_DONATE_YOUTUBE_Click(Sender As Object, e As EventArgs) Handles DONATE_LINKS_MENU_YOUTUBE.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/@TellaToSimulations")
    End Sub

    Private Sub ABOUT_DONATE_EDFORUMS_Click(Sender As Object, e As EventArgs) Handles _
        DONATE_LINKS_MENU_EDTHREAD.Click
        System.Diagnostics.Process.Start(
            "https://forum.dcs.world/topic/134493-the-dcs-updater-launcher-gui-utility-version-20-2023/")
    End Sub

    Private Sub ABOUT_DONATE_EDEFILES_Click(Sender As Object, e As EventArgs) Handles DONATE_LINKS_MENU_EFILES.Click
        System.Diagnostics.Process.Start(
            "https://www.digitalcombatsimulator.com/en/files/filter/user-is-TellaTo/apply/")
    End Sub

    ''' <summary>
    ''' Runs once a second and refreshes the TIME and CUR_DATE prefixes used by every log line.
    ''' Then, if scheduling is switched on, it calls CHECK_AND_UPDATE_ALL_SCHEDULED when the user's
    ''' set time has passed since the last tick.
    ''' </summary>
    Private Sub MASTER_CLOCK_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_CLOCK_TIMER.Tick
        ' The first tick comes at whatever interval the timer started with; from then on it ticks
        ' every second.
        MASTER_CLOCK_TIMER.Interval = 1000
        TIME = TimeOfDay.ToString("hh:mm:ss tt")
        CUR_DATE = Format(Now, "MM/dd/yyy") & " | "
        Dim ClockNow As DateTime = DateTime.Now
        Dim PrevTick As DateTime = LastClockTick
        ' Saving this tick's time now gives the next call a window running from PrevTick to
        ' ClockNow, so a late tick does not skip the set time.
        LastClockTick = ClockNow

        If ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL.Switched Then
            ' UserSetTime must be in the same "hh:mm:ss tt" text as TIME, for example "07:30:00
            ' PM", or it never matches. The check fires when the set time falls between the
            ' previous tick and this one.
            Dim SetTime As DateTime
            ' On the first tick there is no window yet, so only an exact text match triggers.
            If PrevTick = DateTime.MinValue Then
                If TIME = UserSetTime Then
                    CHECK_AND_UPDATE_ALL_SCHEDULED()
                End If
            ElseIf DateTime.TryParseExact(UserSetTime, "hh:mm:ss tt", Nothing,
                                          System.Globalization.DateTimeStyles.None, SetTime) Then
                ' The second test covers midnight. With a set time of "11:59:59 PM", a PrevTick at
                ' yesterday 23:59:58.9 and a ClockNow at today 00:00:00.1, the parsed time is
                ' tonight 23:59:59 and misses the window, but one day earlier falls inside it, so
                ' the check fires once.
                If (SetTime > PrevTick AndAlso SetTime <= ClockNow) OrElse
                   (SetTime.AddDays(-1) > PrevTick AndAlso SetTime.AddDays(-1) <= ClockNow) Then
                    CHECK_AND_UPDATE_ALL_SCHEDULED()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts or stops the elapsed-time count; the counters keep their values unless
    ''' Timer_SCAN_RESET is called.
    ''' </summary>
    Private Sub TimerEnable(enable As Boolean)
        MASTER_SCAN_TIMER.Enabled = enable
    End Sub


    ''' <summary>
    ''' Adds one second per tick, carrying into minutes and hours on the same tick. At 23:59:59 the
    ''' next tick wraps to 0:0:0 and raises day_scan, which the label does not show.
    ''' </summary>
    Private Sub MASTER_SCAN_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_SCAN_TIMER.Tick
        sec_scan += 1
        If sec_scan = 60 Then
            sec_scan = 0
            min_scan += 1
        End If
        If min_scan = 60 Then
            min_scan = 0
            hr_scan += 1
        End If
        If hr_scan = 24 Then
            hr_scan = 0
            min_scan = 0
            sec_scan = 0
            day_scan += 1
        End If

        MASTER_SCAN_TIMER.Interval = 1000
        HOME_ELAPSED_APP.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan,
                                                                 sec_scan)
    End Sub

    ''' <summary>
    ''' Zeroes all four scan counters and shows "0 hr : 0 min : 0 sec" at once, without waiting for
    ''' a tick.
    ''' </summary>
    Private Sub Timer_SCAN_RESET()
        hr_scan = 0
        min_scan = 0
        sec_scan = 0
        day_scan = 0
        HOME_ELAPSED_APP.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan,
                                                                 sec_scan)
    End Sub

    ''' <summary>
    ''' Polls the two watched sim process names each second. While either is running it counts
    ''' session time and shows the status; once neither is running it logs the duration, restores
    ''' the idle state, resets the counters and stops itself.
    ''' </summary>
    Private Sub MASTER_SIM_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_SIM_TIMER.Tick
        Dim dSimRunning = Process.GetProcessesByName("DCS")
        Dim macSimRunning = Process.GetProcessesByName("MAC")
        Dim SimsRunning As Integer
        SimsRunning = dSimRunning.Count + macSimRunning.Count
        ' Only the handles are released; the arrays keep their length, so the count checks further
        ' down still read the right numbers.
        For Each p As Process In dSimRunning : p.Dispose() : Next
        For Each p As Process In macSimRunning : p.Dispose() : Next

        ' A carry runs on through minutes, hours and days on the same tick, so the count never
        ' shows 60 minutes or 24 hours.
        sec += 1
        If sec = 60 Then
            sec = 0
            min += 1
        End If
        If min = 60 Then
            min = 0
            hr += 1
        End If
        If hr = 24 Then
            hr = 0
            min = 0
            sec = 0
            day += 1
        End If
        ' A count above zero from either name counts as running, but the status text names the
        ' first kind only when it is found; otherwise the second.
        If SimsRunning > 0 Then

            HOME_APP_STATUS.Text = "APP STATUS: MONITORING ED SIM PROCESS"
            HOME_ELAPSED_SIM_LABEL.Visible = True
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = False
            HOME_ELAPSED_SIM_LABEL.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec", hr, min, sec)
            ' The label reads this text only on the first counted second of a session, so the
            ' preset editor is disabled once and not on every tick.
            If HOME_ELAPSED_SIM_LABEL.Text = "Elapsed Time: 0 hr : 0 min : 1 sec" Then
                PRESET_EDITOR_DISABLE()
            End If
            If dSimRunning.Count > 0 Then
                HOME_SIM_STATUS.Text = "SIM STATUS: DCS WORLD RUNNING"
                SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: DCS WORLD RUNNING"
                HOME_PROCESS_DCS_BUTTON.Text = "D.C.S. | 1 Process"
            ElseIf macSimRunning.Count > 0 Then
                HOME_SIM_STATUS.Text = "SIM STATUS: MODERN AIR COMBAT RUNNING"
                SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: MODERN AIR COMBAT RUNNING"
                HOME_PROCESS_DCS_BUTTON.Text = "M.A.C. | 1 Process"
            End If

            MASTER_SIM_TIMER.Interval = 1000 'One Second

            ' Matches once, at the 30th counted second, to run a single post-launch scan.
            If HOME_ELAPSED_SIM_LABEL.Text = "Elapsed Time: 0 hr : 0 min : 30 sec" Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO &
                                            "Post Launch Process Scan / Update")
                CHECK_SIM_PROCESSES()
            End If
        Else
            ' Runs on the first tick that finds no sim process. Because the timer stops a few
            ' lines below, this block runs once per session.
            PRESET_OFF()
            PRESET_EDITOR_ENABLE()
            CHECK_SIM_PROCESSES()
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            HOME_SIM_STATUS.Text = "SIM STATUS: IDLE"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Closed")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " &
                                        String.Format("{0} hr : {1} min : {2} sec", hr, min, sec))
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                NOTIFY_ICON_MAIN.BalloonTipText = "ED Sim Has Closed" & Environment.NewLine & "Selected Build: " &
                                                  HOME_BUILDS.Text &
                                                  Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If
            MASTER_SIM_TIMER.Stop()
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = False
            ' day is not reset here, so it carries over into the next session.
            sec = 0
            min = 0
            hr = 0
            If SETTINGS_RESTORE_SWITCH.Switched Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Restoring App Window")
                Me.WindowState = FormWindowState.Normal
                Show()
                Focus()
                Location = New Point(10, 10)
            End If

            ' Presets are re-enabled and BUILD_SELECT runs last, after the counters and window
            ' state are back to idle.
            HOME_PRESETS.Enabled = True
            HOME_PROCESS_DCS_BUTTON.Text = "ED SIM | 0 Processes"
            BUILD_SELECT()
        End If

        ' These count checks run after the main If, so they overwrite the "1 Process" text. A
        ' count of 2 or more changes the status line.
        If dSimRunning.Count >= 2 Then
            HOME_SIM_STATUS.Text = "SIM STATUS: DCS WORLD RUNNING - MULTIPLE INSTANCES"
        End If
        ' Counts from 2 to 5 get exact text and anything above 5 shows "5+". A count of 0 or 1
        ' leaves the text set earlier in this tick.
        If dSimRunning.Count = 2 Then
            HOME_PROCESS_DCS_BUTTON.Text = "D.C.S. | 2 Processes"
        ElseIf dSimRunning.Count = 3 Then
            HOME_PROCESS_DCS_BUTTON.Text = "D.C.S. | 3 Processes"
        ElseIf dSimRunning.Count = 4 Then
            HOME_PROCESS_DCS_BUTTON.Text = "D.C.S. | 4 Processes"
        ElseIf dSimRunning.Count = 5 Then
            HOME_PROCESS_DCS_BUTTON.Text = "D.C.S. | 5 Processes"
        ElseIf dSimRunning.Count > 5 Then
            HOME_PROCESS_DCS_BUTTON.Text = "D.C.S. | 5+ Processes"
        End If

        If macSimRunning.Count >= 2 Then
            HOME_SIM_STATUS.Text = "SIM STATUS: MODERN AIR COMBAT RUNNING - MULTIPLE INSTANCES"
        End If
        If macSimRunning.Count = 2 Then
            HOME_PROCESS_DCS_BUTTON.Text = "M.A.C. | 2 Processes"
        ElseIf macSimRunning.Count = 3 Then
            HOME_PROCESS_DCS_BUTTON.Text = "M.A.C. | 3 Processes"
        ElseIf macSimRunning.Count = 4 Then
            HOME_PROCESS_DCS_BUTTON.Text = "M.A.C. | 4 Processes"
        ElseIf macSimRunning.Count = 5 Then
            HOME_PROCESS_DCS_BUTTON.Text = "M.A.C. | 5 Processes"
        ElseIf macSimRunning.Count > 5.1 Then
            HOME_PROCESS_DCS_BUTTON.Text = "M.A.C. | 5+ Processes"
        End If

        ' When both kinds run at once this text wins, because it is written last.
        If dSimRunning.Count > 0 And macSimRunning.Count > 0 Then
            HOME_PROCESS_DCS_BUTTON.Text = "D.C.S. And M.A.C. | 2+"
        End If
    End Sub

    ''' <summary>
    ''' Same polling pattern as the sim timer, for the dedicated-server process name. It shows
    ''' server time in the shared elapsed label only when no sim is running, and it also re-checks
    ''' the sim processes so it never re-enables the preset editor while a sim is still up.
    ''' </summary>
    Private Sub MASTER_SRV_TIMER_Tick(sender As Object, e As EventArgs) Handles MASTER_SRV_TIMER.Tick
        Dim dSimRunning = Process.GetProcessesByName("DCS")
        Dim macSimRunning = Process.GetProcessesByName("MAC")
        Dim dSrvRunning = Process.GetProcessesByName("DCS_server")
        Dim SimsRunning As Integer
        SimsRunning = dSimRunning.Count + macSimRunning.Count
        For Each p As Process In dSimRunning : p.Dispose() : Next
        For Each p As Process In macSimRunning : p.Dispose() : Next
        For Each p As Process In dSrvRunning : p.Dispose() : Next

        serv_sec += 1
        If serv_sec = 60 Then
            serv_sec = 0
            serv_min += 1
        End If
        If serv_min = 60 Then
            serv_min = 0
            serv_hr += 1
        End If
        If serv_hr = 24 Then
            serv_hr = 0
            serv_min = 0
            serv_sec = 0
            serv_day += 1
        End If

        ' The preset and server-option editors are disabled on every tick for as long as a server
        ' process exists.
        If dSrvRunning.Count > 0 Then
            PRESET_EDITOR_DISABLE()
            SERVER_OPTIONS_EDITOR_DISABLE()
            ' With a sim also running, the elapsed label is left to the sim timer and only the
            ' status lines change.
            If SimsRunning = 0 Then
                HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 1 Process"
                HOME_SIM_STATUS.Text = "SIM STATUS: DED. SERVER RUNNING"
                HOME_ELAPSED_SIM_LABEL.Visible = True
                HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
                HOME_ELAPSED_UPDATER_LABEL.Visible = False
                HOME_ELAPSED_SIM_LABEL.Text = "Elapsed Time: " & String.Format("{0} hr : {1} min : {2} sec",
                                                                              serv_hr, serv_min, serv_sec)
            ElseIf SimsRunning > 0 Then
                HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 1 Process"
                If dSimRunning.Count > 0 Then
                    HOME_SIM_STATUS.Text = "SIM STATUS: DCS WORLD / SERVER RUNNING"
                    SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: DCS WORLD / SERVER RUNNING"
                ElseIf macSimRunning.Count > 0 Then
                    HOME_SIM_STATUS.Text = "SIM STATUS: MODERN AIR COMBAT / SERVER RUNNING"
                    SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: MODERN AIR COMBAT / SERVER RUNNING"
                End If
            End If

            MASTER_SRV_TIMER.Interval = 1000 'One Second
            ' When a sim is running this label holds the sim's time, not the server's, so the
            ' 30-second scan follows whichever counter last wrote the label.
            If HOME_ELAPSED_SIM_LABEL.Text = "Elapsed Time: 0 hr : 0 min : 30 sec" Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO &
                                            "Post Launch Process Scan / Update")
                CHECK_SERVER_PROCESSES()
            End If
        Else
            ' The preset editor stays locked while a sim is still running after the server closes.
            If SimsRunning = 0 Then
                PRESET_EDITOR_ENABLE()
            End If
            SERVER_OPTIONS_EDITOR_ENABLE()
            CHECK_SERVER_PROCESSES()
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            HOME_SIM_STATUS.Text = "SIM STATUS: IDLE"
            SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: IDLE"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Server Closed")

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " &
                                        String.Format("{0} hr : {1} min : {2} sec", serv_hr, serv_min, serv_sec))
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Restoring App Window")
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                NOTIFY_ICON_MAIN.BalloonTipText = "ED Server Has Closed" & Environment.NewLine & "Selected Build: " &
                                                  HOME_BUILDS.Text &
                                                  Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If
            ' Stopping here means this close-down block runs once; the timer must be started again
            ' elsewhere for the next server session.
            MASTER_SRV_TIMER.Stop()
            HOME_ELAPSED_MODELVIEWER_LABEL.Visible = False
            HOME_ELAPSED_UPDATER_LABEL.Visible = False
            serv_sec = 0
            serv_min = 0
            serv_hr = 0
            serv_day = 0
            If SETTINGS_RESTORE_SWITCH.Switched Then
                Me.WindowState = FormWindowState.Normal
                Show()
                Focus()
                Location = New Point(10, 10)
            End If
            HOME_PRESETS.Enabled = True
            HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 0 Processes"
            BUILD_SELECT()
        End If

        ' Overwrites the "1 Process" text for 2 or more servers, with the same 2 to 5 and "5+"
        ' steps as the sim counts; 0 or 1 keeps the earlier text.
        If dSrvRunning.Count = 2 Then
            HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 2 Processes"
        ElseIf dSrvRunning.Count = 3 Then
            HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 3 Processes"
        ElseIf dSrvRunning.Count = 4 Then
            HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 4 Processes"
        ElseIf dSrvRunning.Count = 5 Then
            HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 5 Processes"
        ElseIf dSrvRunning.Count > 5 Then
            HOME_PROCESS_DCS_SERVER_BUTTON.Text = "SERVER | 5+ Processes"
        End If
    End Sub

End Class
