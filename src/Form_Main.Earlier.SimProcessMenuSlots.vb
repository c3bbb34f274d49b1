' Handles the menu and tray commands that terminate the simulator processes of one of six build
' slots, plus a command that only refreshes their status. Each slot handler walks the running
' process list twice, first for processes named DCS and then for MAC. For each match it reads the
' full path of the process's main module and kills the process only when that path is inside the
' slot's bin or bin-mt folder. Every handler, including the rescan, then pauses half a second and
' calls CHECK_SIM_PROCESSES. The slot handlers share the log box and the CUR_DATE, TIME and
' CAT_CHK prefixes, and differ only in which SLOTn_BUILDPATH and SLOTn_BUILDNAME fields they read.
Imports System.ComponentModel

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Re-runs the process check on demand without killing anything, using the same half-second
    ''' delay as the slot handlers.
    ''' </summary>
    Private Sub PROCESSES_SIM_RESCAN_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_RESCAN.Click

        ' Blocks the UI thread for 500 ms, so the form neither repaints nor responds during the
        ' wait.
        Threading.Thread.Sleep(500)

        CHECK_SIM_PROCESSES()

    End Sub

    ''' <summary>
    ''' Bound to both the process menu entry and the tray menu entry for slot 1, so either click
    ''' runs the same termination pass. Simulators from different slots share process names and are
    ''' told apart only by their executable path.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT1_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT1.Click, SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Click

        ' DCS
        For Each process_DCS_SLOT1 As Process In Process.GetProcesses()

            ' ProcessName carries no extension or folder, so "DCS" matches a DCS.exe started from
            ' any location; the path comparison below narrows it to this slot.
            If process_DCS_SLOT1.ProcessName = "DCS" Then

                Dim fileNameDCS As String

                Try
                    ' Modules(0) is the main module, and its FileName is the full executable path.
                    ' Reading another process's modules can raise Win32Exception, for example when
                    ' access is denied or its bitness differs from this process.
                    fileNameDCS = process_DCS_SLOT1.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    ' This placeholder can never equal either slot path, so an unreadable process
                    ' is skipped and left running instead of stopping the loop.
                    fileNameDCS = "n/a"
                End Try

                ' The expected path is built by plain concatenation, so SLOT1_BUILDPATH must not
                ' end with a separator. With a value such as C:\Builds\One\ the expected path
                ' becomes C:\Builds\One\\bin\DCS.exe, and a running simulator at
                ' C:\Builds\One\bin\DCS.exe would not match.
                If fileNameDCS = SLOT1_BUILDPATH & "\bin\DCS.exe" Then

                    ' The log entry is written before Kill, so it appears even if termination then
                    ' fails.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SIM")
                    ' Kill ends the process at once without letting it shut down itself, and
                    ' returns without waiting for the exit.
                    process_DCS_SLOT1.Kill()

                ElseIf fileNameDCS = SLOT1_BUILDPATH & "\bin-mt\DCS.exe" Then

                    ' The bin-mt layout is handled exactly like bin, so either executable of the
                    ' slot's build is terminated.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT1.Kill()

                End If

            End If

        Next

        ' MAC
        For Each process_MAC_SLOT1 As Process In Process.GetProcesses()

            ' The MAC pass runs after every matching DCS instance has been sent a kill, over a
            ' fresh snapshot of the process list.
            If process_MAC_SLOT1.ProcessName = "MAC" Then

                Dim fileNameMAC As String

                Try
                    fileNameMAC = process_MAC_SLOT1.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    fileNameMAC = "n/a"
                End Try

                If fileNameMAC = SLOT1_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT1.Kill()

                ElseIf fileNameMAC = SLOT1_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT1.Kill()

                End If

            End If

        Next

        ' Gives the killed processes time to exit before their status is read again; without the
        ' pause CHECK_SIM_PROCESSES could still see them running.
        Threading.Thread.Sleep(500)

        ' Runs even when no process matched, so the status is refreshed after every click.
        CHECK_SIM_PROCESSES()

    End Sub

    ''' <summary>
    ''' Same logic as slot 1 but reads SLOT2_BUILDPATH and SLOT2_BUILDNAME; any change to the
    ''' matching rules must be repeated in all six slot handlers.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT2_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT2.Click, SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Click

        ' DCS
        For Each process_DCS_SLOT2 As Process In Process.GetProcesses()

            If process_DCS_SLOT2.ProcessName = "DCS" Then

                Dim fileNameDCS As String

                Try
                    fileNameDCS = process_DCS_SLOT2.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    fileNameDCS = "n/a"
                End Try

                If fileNameDCS = SLOT2_BUILDPATH & "\bin\DCS.exe" Then

                    ' When a slot has both a DCS and a MAC process running, two identical log
                    ' lines are written, one for each process killed.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT2.Kill()

                ElseIf fileNameDCS = SLOT2_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT2.Kill()

                End If

            End If

        Next

        ' MAC
        For Each process_MAC_SLOT2 As Process In Process.GetProcesses()

            If process_MAC_SLOT2.ProcessName = "MAC" Then

                Dim fileNameMAC As String

                Try
                    fileNameMAC = process_MAC_SLOT2.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    ' As in the DCS pass, an unreadable MAC process is left alone.
                    fileNameMAC = "n/a"
                End Try

                If fileNameMAC = SLOT2_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT2.Kill()

                ElseIf fileNameMAC = SLOT2_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT2.Kill()

                End If

            End If

        Next

        ' Same 500 ms pause before the re-check as in the other slot handlers.
        Threading.Thread.Sleep(500)

        CHECK_SIM_PROCESSES()

    End Sub

    ''' <summary>
    ''' Slot 3 uses differently named locals (FileName_DCS, FileName_MAC) but follows the same steps
    ''' as the other slots.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT3_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT3.Click, SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Click

        ' DCS
        For Each process_DCS_SLOT3 As Process In Process.GetProcesses()

            If process_DCS_SLOT3.ProcessName = "DCS" Then

                Dim FileName_DCS As String

                Try
                    FileName_DCS = process_DCS_SLOT3.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    FileName_DCS = "n/a"
                End Try

                ' Only these two exact locations match; a DCS.exe in any other subfolder of
                ' SLOT3_BUILDPATH is not terminated.
                If FileName_DCS = SLOT3_BUILDPATH & "\bin\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT3.Kill()

                ElseIf FileName_DCS = SLOT3_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT3.Kill()

                End If

            End If

        Next

        ' MAC
        For Each process_MAC_SLOT3 As Process In Process.GetProcesses()

            If process_MAC_SLOT3.ProcessName = "MAC" Then

                Dim FileName_MAC As String

                Try
                    FileName_MAC = process_MAC_SLOT3.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    FileName_MAC = "n/a"
                End Try

                ' Like the DCS check, this depends on SLOT3_BUILDPATH being stored without a
                ' trailing backslash.
                If FileName_MAC = SLOT3_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT3.Kill()

                ElseIf FileName_MAC = SLOT3_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT3.Kill()

                End If

            End If

        Next

        Threading.Thread.Sleep(500)

        CHECK_SIM_PROCESSES()

    End Sub

    ''' <summary>
    ''' Slot 4 handler, driven by SLOT4_BUILDPATH and SLOT4_BUILDNAME and attached to the matching
    ''' menu and tray entries.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT4_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT4.Click, SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Click

        ' DCS
        For Each process_DCS_SLOT4 As Process In Process.GetProcesses()

            If process_DCS_SLOT4.ProcessName = "DCS" Then

                Dim fileNameDCS As String

                Try
                    fileNameDCS = process_DCS_SLOT4.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    fileNameDCS = "n/a"
                End Try

                If fileNameDCS = SLOT4_BUILDPATH & "\bin\DCS.exe" Then

                    ' The log line names the slot's build through SLOT4_BUILDNAME, not the killed
                    ' executable, so DCS and MAC kills read the same.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT4.Kill()

                ElseIf fileNameDCS = SLOT4_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT4.Kill()

                End If

            End If

        Next

        ' MAC
        For Each process_MAC_SLOT4 As Process In Process.GetProcesses()

            If process_MAC_SLOT4.ProcessName = "MAC" Then

                Dim fileNameMAC As String

                Try
                    fileNameMAC = process_MAC_SLOT4.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    fileNameMAC = "n/a"
                End Try

                If fileNameMAC = SLOT4_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT4.Kill()

                ElseIf fileNameMAC = SLOT4_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT4.Kill()

                End If

            End If

        Next

        ' The pause blocks the UI thread, as in the rescan handler.
        Threading.Thread.Sleep(500)

        CHECK_SIM_PROCESSES()

    End Sub

    ''' <summary>
    ''' For example, with SLOT5_BUILDPATH set to C:\Builds\Five, a DCS process whose main module is
    ''' C:\Builds\Five\bin-mt\DCS.exe is killed, while one at C:\Builds\Four\bin\DCS.exe is skipped.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT5_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT5.Click, SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Click

        ' DCS
        For Each process_DCS_SLOT5 As Process In Process.GetProcesses()

            If process_DCS_SLOT5.ProcessName = "DCS" Then

                Dim fileNameDCS As String

                Try
                    fileNameDCS = process_DCS_SLOT5.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    fileNameDCS = "n/a"
                End Try

                If fileNameDCS = SLOT5_BUILDPATH & "\bin\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT5.Kill()

                ElseIf fileNameDCS = SLOT5_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT5.Kill()

                End If

            End If

        Next

        ' MAC
        For Each process_MAC_SLOT5 As Process In Process.GetProcesses()

            If process_MAC_SLOT5.ProcessName = "MAC" Then

                Dim fileNameMAC As String

                Try
                    ' Fails with Win32Exception for processes whose modules cannot be read; the
                    ' catch below turns that into the non-matching placeholder.
                    fileNameMAC = process_MAC_SLOT5.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    fileNameMAC = "n/a"
                End Try

                If fileNameMAC = SLOT5_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT5.Kill()

                ElseIf fileNameMAC = SLOT5_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT5.Kill()

                End If

            End If

        Next

        Threading.Thread.Sleep(500)

        CHECK_SIM_PROCESSES()

    End Sub

    ''' <summary>
    ''' Slot 6 handler, the last of the six identical passes, driven by SLOT6_BUILDPATH and
    ''' SLOT6_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT6_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT6.Click, SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Click

        ' DCS
        For Each process_DCS_SLOT6 As Process In Process.GetProcesses()

            If process_DCS_SLOT6.ProcessName = "DCS" Then

                Dim fileNameDCS As String

                Try
                    fileNameDCS = process_DCS_SLOT6.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    fileNameDCS = "n/a"
                End Try

                If fileNameDCS = SLOT6_BUILDPATH & "\bin\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT6.Kill()

                ElseIf fileNameDCS = SLOT6_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SIM")
                    process_DCS_SLOT6.Kill()

                End If

            End If

        Next

        ' MAC
        For Each process_MAC_SLOT6 As Process In Process.GetProcesses()

            If process_MAC_SLOT6.ProcessName = "MAC" Then

                Dim fileNameMAC As String

                Try
                    fileNameMAC = process_MAC_SLOT6.Modules.Item(0).FileName
                Catch ex As Win32Exception
                    fileNameMAC = "n/a"
                End Try

                ' A MAC process from another slot's build folder fails both comparisons and keeps
                ' running.
                If fileNameMAC = SLOT6_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT6.Kill()

                ElseIf fileNameMAC = SLOT6_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SIM")
                    process_MAC_SLOT6.Kill()

                End If

            End If

        Next

        ' Lets the terminated processes exit before the final status check.
        Threading.Thread.Sleep(500)

        ' Updates the displayed simulator state once both the DCS and MAC passes have finished.
        CHECK_SIM_PROCESSES()

    End Sub

End Class
