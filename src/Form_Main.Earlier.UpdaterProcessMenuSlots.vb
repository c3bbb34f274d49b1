' Lets the user end updater processes that belong to one of six configured build slots, from
' either a panel button or a system-tray menu item, and refresh the updater process view
' afterwards. Each slot handler takes two snapshots of the running processes, one for
' "DCS_updater" and one for "ED_Updater". It identifies a process as belonging to the slot by
' comparing its main module's full path with paths built from that slot's SLOTn_BUILDPATH. Every
' match is logged to TextBox_LOG_NEWUI and killed. Each handler then waits half a second on the
' calling thread and calls CHECK_SIM_UPDATER_PROCESSES, the same routine the rescan button uses.
Imports System.ComponentModel
Imports System.Threading
Imports MetroSet_UI.Forms
Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Manual refresh. It blocks the calling thread for 500 ms, then reruns the same scan the slot
    ''' handlers run after killing processes.
    ''' </summary>
    Private Sub PROCESSES_UPD_RESCAN_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_RESCAN.Click
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Wired to both the panel button and the tray menu item for slot 1, so both entry points
    ''' behave the same. The slot 2 to 6 handlers below repeat this body and differ only in the
    ''' SLOTn_BUILDPATH and SLOTn_BUILDNAME fields they read.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT1_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT1.Click, SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Click

        ' First pass covers only processes whose name is exactly "DCS_updater". ProcessName
        ' carries no ".exe" extension, so the literal has none either.
        Dim AllProcesses_UPD1() As Process = Process.GetProcesses
        For Each itm1 As Process In AllProcesses_UPD1
            If itm1.ProcessName = "DCS_updater" Then
                Dim FileName2 As String
                ' Modules(0) is the process's main module, so its FileName is the full path of the
                ' running executable. Reading it can raise Win32Exception, for example when access
                ' to the process is denied. The path then becomes "n/a", which can never equal a
                ' path ending in "\DCS_updater.exe", so such a process is skipped rather than
                ' killed.
                Try
                    FileName2 = itm1.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                ' Matching on the full path rather than the name alone leaves updaters from other
                ' slots running. For example, if SLOT1_BUILDPATH is "C:\Builds\A", only
                ' "C:\Builds\A\bin\DCS_updater.exe" is killed. A copy running from
                ' "C:\Builds\B\bin" is left alone.
                If FileName2 = SLOT1_BUILDPATH & "\bin\DCS_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING UPDATER")
                    itm1.Kill()
                End If
            End If
            ' Every Process object from the snapshot is disposed, matched or not, to release the
            ' handle GetProcesses opened for it.
            itm1.Dispose()
        Next

        ' A new snapshot is taken for the second pass, so it reflects the process list after the
        ' first pass's kills instead of reusing the earlier array.
        Dim AllProcesses_UPD2() As Process = Process.GetProcesses
        For Each itm2 As Process In AllProcesses_UPD2
            If itm2.ProcessName = "ED_Updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm2.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                ' An "ED_Updater" process is accepted from two locations under the slot path, the
                ' bin subfolder or the slot root. With SLOT1_BUILDPATH "C:\Builds\A", the matching
                ' paths are "C:\Builds\A\bin\ED_updater.exe" and "C:\Builds\A\ED_updater.exe". Any
                ' other path falls through both branches.
                If FileName2 = SLOT1_BUILDPATH & "\bin\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                ElseIf FileName2 = SLOT1_BUILDPATH & "\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                End If
            End If
            itm2.Dispose()
        Next

        ' Kill only requests termination. The half-second pause runs on the calling thread, so the
        ' form does not respond during it. Only after the pause does CHECK_SIM_UPDATER_PROCESSES
        ' rebuild the updater view. Kill sits outside the Try blocks, so an exception from it
        ' leaves the handler before this rescan runs.
        Thread.Sleep(CInt(500))
        CHECK_SIM_UPDATER_PROCESSES()

    End Sub

    ''' <summary>
    ''' Slot 2 counterpart, for the slot 2 panel button and tray item. The paths come from
    ''' SLOT2_BUILDPATH and the log text uses SLOT2_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT2_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT2.Click, SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Click

        Dim AllProcesses_UPD1() As Process = Process.GetProcesses
        For Each itm1 As Process In AllProcesses_UPD1
            If itm1.ProcessName = "DCS_updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm1.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                ' The path is compared in full, so only a "DCS_updater" running from
                ' SLOT2_BUILDPATH's bin folder is terminated.
                If FileName2 = SLOT2_BUILDPATH & "\bin\DCS_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING UPDATER")
                    itm1.Kill()
                End If
            End If
            itm1.Dispose()
        Next

        Dim AllProcesses_UPD2() As Process = Process.GetProcesses
        For Each itm2 As Process In AllProcesses_UPD2
            If itm2.ProcessName = "ED_Updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm2.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                ' As for slot 1, both the bin-folder and root-folder locations of "ED_updater.exe"
                ' count as belonging to this slot.
                If FileName2 = SLOT2_BUILDPATH & "\bin\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                ElseIf FileName2 = SLOT2_BUILDPATH & "\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                End If
            End If
            itm2.Dispose()
        Next

        Thread.Sleep(CInt(500))
        CHECK_SIM_UPDATER_PROCESSES()

    End Sub

    ''' <summary>
    ''' Slot 3 counterpart, reading SLOT3_BUILDPATH and SLOT3_BUILDNAME. The two snapshots, the path
    ''' tests and the final pause and rescan are unchanged.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT3_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT3.Click, SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Click

        Dim AllProcesses_UPD1() As Process = Process.GetProcesses
        For Each itm1 As Process In AllProcesses_UPD1
            If itm1.ProcessName = "DCS_updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm1.Modules(0).FileName
                Catch ex As Win32Exception
                    ' As in the other handlers, a process whose module path cannot be read gets
                    ' "n/a" and is never killed by this slot.
                    FileName2 = "n/a"
                End Try
                If FileName2 = SLOT3_BUILDPATH & "\bin\DCS_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING UPDATER")
                    itm1.Kill()
                End If
            End If
            itm1.Dispose()
        Next

        Dim AllProcesses_UPD2() As Process = Process.GetProcesses
        For Each itm2 As Process In AllProcesses_UPD2
            If itm2.ProcessName = "ED_Updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm2.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                If FileName2 = SLOT3_BUILDPATH & "\bin\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                ElseIf FileName2 = SLOT3_BUILDPATH & "\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                End If
            End If
            itm2.Dispose()
        Next

        Thread.Sleep(CInt(500))
        CHECK_SIM_UPDATER_PROCESSES()

    End Sub

    ''' <summary>
    ''' Slot 4 counterpart, reading SLOT4_BUILDPATH and SLOT4_BUILDNAME for the path tests and the
    ''' log text.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT4_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT4.Click, SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Click

        Dim AllProcesses_UPD1() As Process = Process.GetProcesses
        For Each itm1 As Process In AllProcesses_UPD1
            If itm1.ProcessName = "DCS_updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm1.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                If FileName2 = SLOT4_BUILDPATH & "\bin\DCS_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING UPDATER")
                    itm1.Kill()
                End If
            End If
            itm1.Dispose()
        Next

        ' The second snapshot is taken only after the first loop has finished and disposed its
        ' processes.
        Dim AllProcesses_UPD2() As Process = Process.GetProcesses
        For Each itm2 As Process In AllProcesses_UPD2
            If itm2.ProcessName = "ED_Updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm2.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                If FileName2 = SLOT4_BUILDPATH & "\bin\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                ElseIf FileName2 = SLOT4_BUILDPATH & "\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                End If
            End If
            itm2.Dispose()
        Next

        Thread.Sleep(CInt(500))
        CHECK_SIM_UPDATER_PROCESSES()

    End Sub

    ''' <summary>
    ''' Slot 5 counterpart, reading SLOT5_BUILDPATH and SLOT5_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT5_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT5.Click, SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Click

        Dim AllProcesses_UPD1() As Process = Process.GetProcesses
        For Each itm1 As Process In AllProcesses_UPD1
            If itm1.ProcessName = "DCS_updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm1.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                If FileName2 = SLOT5_BUILDPATH & "\bin\DCS_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING UPDATER")
                    itm1.Kill()
                End If
            End If
            itm1.Dispose()
        Next

        Dim AllProcesses_UPD2() As Process = Process.GetProcesses
        For Each itm2 As Process In AllProcesses_UPD2
            If itm2.ProcessName = "ED_Updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm2.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                ' An updater is killed only when its path matches one of these two locations under
                ' SLOT5_BUILDPATH. Same-named processes from other folders survive.
                If FileName2 = SLOT5_BUILDPATH & "\bin\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                ElseIf FileName2 = SLOT5_BUILDPATH & "\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                End If
            End If
            itm2.Dispose()
        Next

        Thread.Sleep(CInt(500))
        CHECK_SIM_UPDATER_PROCESSES()

    End Sub

    ''' <summary>
    ''' Slot 6 counterpart, reading SLOT6_BUILDPATH and SLOT6_BUILDNAME. It ends with the same pause
    ''' and rescan.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT6_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT6.Click, SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Click

        Dim AllProcesses_UPD1() As Process = Process.GetProcesses
        For Each itm1 As Process In AllProcesses_UPD1
            If itm1.ProcessName = "DCS_updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm1.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                If FileName2 = SLOT6_BUILDPATH & "\bin\DCS_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING UPDATER")
                    itm1.Kill()
                End If
            End If
            itm1.Dispose()
        Next

        Dim AllProcesses_UPD2() As Process = Process.GetProcesses
        For Each itm2 As Process In AllProcesses_UPD2
            If itm2.ProcessName = "ED_Updater" Then
                Dim FileName2 As String
                Try
                    FileName2 = itm2.Modules(0).FileName
                Catch ex As Win32Exception
                    FileName2 = "n/a"
                End Try
                If FileName2 = SLOT6_BUILDPATH & "\bin\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                ElseIf FileName2 = SLOT6_BUILDPATH & "\ED_updater.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING UPDATER")
                    itm2.Kill()
                End If
            End If
            ' Disposal happens for every process in this snapshot, including ones just killed,
            ' before moving on.
            itm2.Dispose()
        Next

        ' Same half-second wait before CHECK_SIM_UPDATER_PROCESSES rescans, so the refreshed view
        ' is built after the kills were requested.
        Thread.Sleep(CInt(500))
        CHECK_SIM_UPDATER_PROCESSES()

    End Sub

End Class
