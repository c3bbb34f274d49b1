' Handles the main form's file buttons, About-page links and its one-second timers. The save and
' backup buttons write or copy the custom scripts batch file and autoexec.cfg, logging a start
' line to TextBox_LOG_NEWUI followed by ", Done" or an error line. Timer_CLOCK refreshes the
' shared TIME text used in every log prefix and starts the scheduled update-all when its second
' comes round. Timer_SIM and Timer_SERVER poll processes by name each second and count elapsed
' time while any match; on the first tick with none they log the duration, reset their counters,
' re-enable editors and stop themselves. Timer_SCAN keeps a separate counter shown in
' Label_APP_ELAPSED.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Security
Imports Newtonsoft.Json
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    Private Sub Button_SCRIPTS_BACKUP_Click(sender As Object, e As EventArgs) Handles Button_SCRIPTS_BACKUP.Click
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Backing up Scripts File")
            Dim COPY_TO As String = "DCS Updater Custom Scripts.bat"
            ' The backup name is the source name with an underscore and a month, day, four-digit
            ' year, underscore, 24-hour hour-minute-second stamp inserted before ".bat", so each
            ' copy sits beside the original under a distinct, time-ordered name.
            COPY_TO = COPY_TO.Replace(".bat", "_" & Date.Now.ToString("MMddyyyy_HHmmss") & ".bat")
            FileCopy(APP_UserP & "\DCS Updater Custom Scripts.bat", APP_UserP & "\" & COPY_TO)
            TextBox_LOG_NEWUI.AppendText(", Done")
        Catch ex As Exception
            ' Any failure, such as a missing source file or an unset APP_UserP, ends here; the
            ' exception text is dropped and the ", Done" append is skipped.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Backup Scripts File, Check Path/File")
        End Try
    End Sub

    Private Sub Button_AUTOEXEC_SAVE_Click(sender As Object, e As EventArgs) Handles Button_AUTOEXEC_SAVE.Click
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving/Updating Autoexec.cfg")
            ' Append is False, so the whole file is replaced by the textbox text; ASCII encoding
            ' turns any non-ASCII character into a question mark.
            My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\Config\autoexec.cfg", TextBox_LAUNCH_AUTOEXEC.Text, False, System.Text.Encoding.ASCII)
            TextBox_LOG_NEWUI.AppendText(", Done")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save/Update autoexe.cfg")
        End Try
    End Sub

    Private Sub Button_AUTOEXEC_BACKUP_Click(sender As Object, e As EventArgs) Handles Button_AUTOEXEC_BACKUP.Click
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Backing up autoexec.cfg")
            Dim COPY_TO As String = "autoexec.cfg"
            COPY_TO = COPY_TO.Replace(".cfg", "_" & Date.Now.ToString("MMddyyyy_HHmmss") & ".cfg")
            ' Same stamping scheme as the scripts backup, with the copy placed in the same Config
            ' folder as the live file.
            FileCopy(SELECTED_SAVEGPATH & "\Config\autoexec.cfg", SELECTED_SAVEGPATH & "\Config" & "\" & COPY_TO)
            TextBox_LOG_NEWUI.AppendText(", Done")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Backup Autoexec.cfg")
        End Try
    End Sub

    Private Sub Button_ABOUT_DONATE_Click(sender As Object, e As EventArgs) Handles Button_ABOUT_DONATE.Click
        ' Each About link hands its fixed address to Process.Start; nothing is logged for these
        ' buttons.
        Process.Start("https://www.paypal.com/donate/?business=YOUR_PAYPAL_BUSINESS_ID&no_recurring=1&item_name=Supporting+the+DCS+Updater+Utility+App&currency_code=USD")
    End Sub

    Private Sub Button_FACEBOOK_Click(Sender As Object, e As EventArgs) Handles Button_ABOUT_FACEBOOK.Click
        Process.Start("https://www.facebook.com/ExampleAppAuthorPage")
    End Sub
    Private Sub Button_EDFORUMS_Click(Sender As Object, e As EventArgs) Handles Button_ABOUT_EDFORUMS.Click
        Process.Start("https://forum.dcs.world/topic/134493-the-dcs-updater-launcher-gui-utility-version-20-2023/")
    End Sub
    '==========================================================================================================================================================================
    '==========================================================================================================================================================================
    'TIMERS/TIMING EVENTS
    '==========================================================================================================================================================================
    '==========================================================================================================================================================================
    Private Sub Timer_CLOCK_Tick(sender As Object, e As EventArgs) Handles Timer_CLOCK.Tick
        ' Forces one-second ticks after the first, whatever interval the timer started with.
        Timer_CLOCK.Interval = 1000
        Dim Current_TIME As String
        Current_TIME = TimeOfDay.ToString("hh:mm:ss tt")
        ' TIME is the shared time text that every log line in this class prefixes after CUR_DATE.
        TIME = Current_TIME
        ' Static keeps LastSec between ticks; -1 marks that no tick has run yet.
        Static LastSec As Integer = -1
        ' Whole seconds since midnight, so NowSec runs from 0 to 86399.
        Dim NowSec As Integer = CInt(Math.Floor(Date.Now.TimeOfDay.TotalSeconds))
        If MetroSetSwitch_SCHEDULED_UPDATE_ALL.Switched Then
            ' UserSetTime must use the same "hh:mm:ss tt" text as TIME, down to the second. The
            ' first tick at or after that second starts the scheduled update.
            Dim SetAt As Date
            If Date.TryParseExact(UserSetTime, "hh:mm:ss tt", System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.None, SetAt) Then
                Dim SetSec As Integer = CInt(Math.Floor(SetAt.TimeOfDay.TotalSeconds))
                Dim Due As Boolean
                If LastSec < 0 Then
                    ' On the very first tick there is no previous second, so only an exact match
                    ' fires.
                    Due = (SetSec = NowSec)
                ElseIf LastSec <= NowSec Then
                    ' Fires for any set second in the window after the last tick up to now, so a
                    ' late tick is not missed; e.g. LastSec 100, NowSec 102 and SetSec 101 gives
                    ' Due, while SetSec 100 does not fire twice.
                    Due = (SetSec > LastSec AndAlso SetSec <= NowSec)
                Else
                    ' NowSec went below LastSec because midnight passed; e.g. LastSec 86398,
                    ' NowSec 1 fires for SetSec 86399, 0 or 1.
                    Due = (SetSec > LastSec OrElse SetSec <= NowSec)
                End If
                If Due Then
                    CHECK_AND_UPDATE_ALL_SCHEDULED()
                End If
            End If
        End If
        ' Updated even while the switch is off, so turning it on later does not fire for a time
        ' that has already passed.
        LastSec = NowSec
    End Sub

    Private Sub TimerEnable(enable As Boolean)
        ' Starts or stops the elapsed counter shown in Label_APP_ELAPSED.
        Timer_SCAN.Enabled = enable
    End Sub

    Private Sub Timer_SCAN_Tick(sender As Object, e As EventArgs) Handles Timer_SCAN.Tick
        ' day_scan is counted but never shown in the label, which only displays hours, minutes and
        ' seconds.
        sec_scan = sec_scan + 1
        If sec_scan = 60 Then
            sec_scan = 0
            min_scan = min_scan + 1
        ElseIf min_scan = 60 Then
            min_scan = 0
            hr_scan = hr_scan + 1
        ElseIf hr_scan = 24 Then
            hr_scan = 0
            min_scan = 0
            sec_scan = 0
            day_scan = day_scan + 1
        End If
        Timer_SCAN.Interval = 1000
        Label_APP_ELAPSED.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan)
    End Sub
    Private Sub Timer_SCAN_RESET()
        ' Zeroes all four counters and redraws the label at once instead of waiting for the next
        ' tick.
        hr_scan = 0
        min_scan = 0
        sec_scan = 0
        day_scan = 0
        Label_APP_ELAPSED.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan)
    End Sub
    'CHECKING FOR ED SIM PROCESS ACTIVITY
    Private Sub Timer_DCS_Tick(sender As Object, e As EventArgs) Handles Timer_SIM.Tick
        Dim ProcessCount As Integer
        ' Names are matched without the ".exe" extension; an empty array means no such process.
        Dim processDCS() As Process = Process.GetProcessesByName("DCS")
        Dim processMAC() As Process = Process.GetProcessesByName("MAC")
        ProcessCount = processDCS.Count + processMAC.Count
        ' The three Ifs are separate, so one tick can cascade; at 0 hr 59 min 59 sec the next tick
        ' gives 1 hr 0 min 0 sec.
        sec = sec + 1
        If sec = 60 Then
            sec = 0
            min = min + 1
        End If
        If min = 60 Then
            min = 0
            hr = hr + 1
        End If
        If hr = 24 Then
            hr = 0
            min = 0
            sec = 0
            day = day + 1
        End If

        ' The client names are checked in order, so when both run the status label shows the
        ' first; the combined button text is set later.
        If ProcessCount > 0 Then
            Label_APP_STATUS.Text = "APP STATUS: MONITORING ED SIM PROCESS"
            Label_ELAPSED.Visible = True
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = False
            Label_ELAPSED.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", hr, min, sec)
            ' Keeps the preset editor locked while a sim runs; the Else branch unlocks it.
            PRESET_EDITOR_DISABLE()
            If processDCS.Count > 0 Then
                Label_STATUS.Text = "SIM STATUS: DCS WORLD RUNNING"
                Form_Mini.Label_STATUS.Text = "STATUS: DCS WORLD RUNNING"
                SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: DCS WORLD RUNNING"
                Button_PROCESS_DCS.Image = My.Resources.DCS_ICON
                Button_PROCESS_DCS.Text = "D.C.S. | 1 Process"
            ElseIf processMAC.Count > 0 Then
                Form_Mini.Label_STATUS.Text = "STATUS: MAC RUNNING"
                Label_STATUS.Text = "SIM STATUS: MODERN AIR COMBAT RUNNING"
                SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: MODERN AIR COMBAT RUNNING"
                Button_PROCESS_DCS.Text = "M.A.C. | 1 Process"
            End If
            Timer_SIM.Interval = 1000
        Else
            ' Runs on the first tick with no client process; Timer_SIM.Stop below means this
            ' branch runs once per session.
            PRESET_OFF()
            PRESET_EDITOR_ENABLE()
            CHECK_SIM_PROCESSES()
            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            Label_STATUS.Text = "SIM STATUS: IDLE"
            Form_Mini.Label_STATUS.Text = "STATUS: IDLE"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATIS: IDLE"
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Closed")
            ' The duration is logged before the counters are zeroed a few lines down.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr, min, sec))
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                NotifyIcon1.BalloonTipText = "ED Sim Has Closed" + Environment.NewLine + "Selected Build: " + Button_BUILDS.Text + Environment.NewLine + "Selected Preset: " + Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If

            Timer_SIM.Stop()
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = False
            sec = 0
            min = 0
            hr = 0
            ' Restoring sets the window to Normal, shows and focuses it, then moves it to the
            ' top-left corner.
            If MetroSetSwitch_RESTORE.Switched = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Restoring App Window")
                Me.WindowState = FormWindowState.Normal
                Me.Show()
                Me.Focus()
                Me.Location = New Point(10, 10)
            End If

            Button_PRESETS.Enabled = True
            Button_PROCESS_DCS.Image = My.Resources.DCS_ICON
            Button_PROCESS_DCS.Text = "ED SIM | 0 Processes"
            BUILD_SELECT()
        End If


        ' These overwrite the single-process text set above; with zero processes none match, so
        ' the "0 Processes" text stays.
        If processDCS.Count = 2 Then
            Label_STATUS.Text = "SIM STATUS: DCS WORLD RUNNING - MULTIPLE INSTANCES"
            Button_PROCESS_DCS.Text = "D.C.S. | 2 Processes"
        ElseIf processDCS.Count = 3 Then
            Button_PROCESS_DCS.Text = "D.C.S. | 3 Processes"
        ElseIf processDCS.Count = 4 Then
            Button_PROCESS_DCS.Text = "D.C.S. | 4 Processes"
        ElseIf processDCS.Count = 5 Then
            Button_PROCESS_DCS.Text = "D.C.S. | 5 Processes"
        ElseIf processDCS.Count > 5 Then
            Button_PROCESS_DCS.Text = "D.C.S. | 5+ Processes"
        End If

        If processMAC.Count = 2 Then
            Label_STATUS.Text = "SIM STATUS: MODERN AIR COMBAT RUNNING - MULTIPLE INSTANCES"
            Button_PROCESS_DCS.Text = "M.A.C. | 2 Processes"
        ElseIf processMAC.Count = 3 Then
            Button_PROCESS_DCS.Text = "M.A.C. | 3 Processes"
        ElseIf processMAC.Count = 4 Then
            Button_PROCESS_DCS.Text = "M.A.C. | 4 Processes"
        ElseIf processMAC.Count = 5 Then
            Button_PROCESS_DCS.Text = "M.A.C. | 5 Processes"
        ElseIf processMAC.Count > 5.1 Then
            Button_PROCESS_DCS.Text = "M.A.C. | 5+ Processes"
        End If
        ' Placed last so that when both names are running the combined text wins over either
        ' count.
        If processDCS.Count > 0 And processMAC.Count > 0 Then
            Button_PROCESS_DCS.Text = "D.C.S. And M.A.C. | 2+"
        End If
    End Sub
    '============
    'SEVER TIMER
    '============
    Private Sub Timer_SERVER_Tick(sender As Object, e As EventArgs) Handles Timer_SERVER.Tick
        Dim ProcessCount As Integer
        Dim processDCS() As Process = Process.GetProcessesByName("DCS")
        Dim processMAC() As Process = Process.GetProcessesByName("MAC")
        ' The server process is listed separately from the two client names.
        Dim processSERVER() As Process = Process.GetProcessesByName("DCS_server")
        ' ProcessCount counts only client processes and decides whether the server is running
        ' alone or beside a client.
        ProcessCount = processDCS.Count + processMAC.Count
        ' Counter kept apart from Timer_SIM's, so a client session and a server session are timed
        ' independently.
        serv_sec = serv_sec + 1
        If serv_sec = 60 Then
            serv_sec = 0
            serv_min = serv_min + 1
        ElseIf serv_min = 60 Then
            serv_min = 0
            serv_hr = serv_hr + 1
        ElseIf serv_hr = 24 Then
            serv_hr = 0
            serv_min = 0
            serv_sec = 0
            serv_day = serv_day + 1
        End If
        If processSERVER.Count > 0 Then
            PRESET_EDITOR_DISABLE()
            SERVER_EDITOR_DISABLE()
            If ProcessCount = 0 Then
                ' Only the server-only case shows the server elapsed time; alongside a client,
                ' Timer_SIM writes its own time to Label_ELAPSED.
                Form_Mini.Label_STATUS.Text = "STATUS: DED. SERV. RUNNING"
                Button_PROCESS_DCS_SERVER.Text = "SERVER | 1 Process"
                Label_STATUS.Text = "SIM STATUS: DED. SERVER RUNNING"
                Label_ELAPSED.Visible = True
                Label_ELAPSED_MV.Visible = False
                Label_ELAPSED_UPD.Visible = False
                Label_ELAPSED.Text = "Elapsed Time: " + String.Format("{0} hr : {1} min : {2} sec", serv_hr, serv_min, serv_sec)


            ElseIf ProcessCount > 0 Then
                Button_PROCESS_DCS_SERVER.Text = "SERVER | 1 Process"
                If processDCS.Count > 0 Then
                    ' Timer_SIM also writes Label_STATUS each second, so whichever timer ticks
                    ' last shows its text.
                    Label_STATUS.Text = "SIM STATUS: DCS WORLD / SERVER RUNNING"
                    Form_Mini.Label_STATUS.Text = "STATUS: DCS WORLD / SERVER RUNNING"
                    SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: DCS WORLD / SERVER RUNNING"

                ElseIf processMAC.Count > 0 Then
                    Form_Mini.Label_STATUS.Text = "STATUS: MAC / SERVER RUNNING"
                    Label_STATUS.Text = "SIM STATUS: MODERN AIR COMBAT / SERVER RUNNING"
                    SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: MODERN AIR COMBAT / SERVER RUNNING"

                End If
            End If
            Timer_SERVER.Interval = 1000
        Else
            ' Runs on the first tick with no server process, unlocking both editors before the
            ' timer stops itself below.
            PRESET_EDITOR_ENABLE()
            SERVER_EDITOR_ENABLE()
            CHECK_SERVER_PROCESSES()
            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            Label_STATUS.Text = "SIM STATUS: IDLE"
            Form_Mini.Label_STATUS.Text = "STATUS: IDLE"
            SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATIS: IDLE"
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Server Closed")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", serv_hr, serv_min, serv_sec))
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Restoring App Window")

            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                NotifyIcon1.BalloonTipText = "ED Server Has Closed" + Environment.NewLine + "Selected Build: " + Button_BUILDS.Text + Environment.NewLine + "Selected Preset: " + Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If

            Timer_SERVER.Stop()
            Label_ELAPSED_MV.Visible = False
            Label_ELAPSED_UPD.Visible = False
            ' All four server counters are reset here, including the day counter, so the next
            ' session starts from zero.
            serv_sec = 0
            serv_min = 0
            serv_hr = 0
            serv_day = 0

            If MetroSetSwitch_RESTORE.Switched = True Then
                Me.WindowState = FormWindowState.Normal
                Me.Show()
                Me.Focus()
                Me.Location = New Point(10, 10)
            End If
            Button_PRESETS.Enabled = True
            Button_PROCESS_DCS_SERVER.Text = "SERVER | 0 Processes"
            BUILD_SELECT()
        End If
        ' As with the client counts, these overwrite the "1 Process" text, and none match when the
        ' server has stopped.
        If processSERVER.Count = 2 Then
            Button_PROCESS_DCS_SERVER.Text = "SERVER | 2 Processes"

        ElseIf processSERVER.Count = 3 Then
            Button_PROCESS_DCS_SERVER.Text = "SERVER | 3 Processes"

        ElseIf processSERVER.Count = 4 Then
            Button_PROCESS_DCS_SERVER.Text = "SERVER | 4 Processes"

        ElseIf processSERVER.Count = 5 Then
            Button_PROCESS_DCS_SERVER.Text = "SERVER | 5 Processes"

        ElseIf processSERVER.Count > 5 Then
            Button_PROCESS_DCS_SERVER.Text = "SERVER | 5+ Processes"
            Exit Sub
        End If
    End Sub


End Class
