' Closes the model viewer processes that belong to slots 1 to 5, and reruns the process check on
' demand. Each slot handler takes two process snapshots, one filtered to ModelViewer and one to
' ModelViewer2. For each match it reads the main module path and kills the process when that path
' equals the slot's SLOTn_BUILDPATH plus \bin or \bin-mt and the exe name. Each kill is logged in
' HOME_LOG_TEXTBOX with the slot's build name. Every handler, the rescan included, ends with a
' half-second pause and then CHECK_SIM_MODELVIEWER_PROCESSES, so the check always runs after any
' kills.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Kills nothing. It only reruns the same check that every slot handler ends with, so the
    ''' process list can be refreshed without closing any viewer.
    ''' </summary>
    Private Sub PROCESSES_MDL_RESCAN_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_RESCAN.Click
        ' This is the same pause used after a kill, applied before a manual rescan.
        Threading.Thread.Sleep(500)
        ' The call is on the UI thread after the sleep, so the form does not respond until both
        ' have finished.
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Closes the viewers started from slot 1's build, logs each closure, then rescans. The slot 2
    ''' to 5 handlers repeat this logic word for word with their own fields. Any change here must be
    ''' copied to all five.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT1_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT1.Click
        ' ProcessName has no ".exe" suffix. Filtering on it first means modules are read only for
        ' viewer processes. Every matching instance of this build is closed, not just the first.
        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer" Then
                ' Declared inside the loop, so each process gets its own value. The Try below
                ' assigns it on both paths before the comparison reads it.
                Dim fileName As String
                Try
                    ' Reading the main module of a process that this tool may not inspect throws
                    ' Win32Exception. The "n/a" fallback can never equal a path ending in
                    ' ModelViewer.exe, so such a process is skipped instead of aborting the whole
                    ' scan.
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                ' The match is a case-insensitive string comparison with no path normalization. The slot path
                ' must be the build root with no trailing backslash, or the joined path gains a
                ' doubled separator and never matches.
                If String.Equals(fileName, SLOT1_BUILDPATH & "\bin\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    ' The log line is written before Kill, so it still appears if Kill throws.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING MODEL VIEWER")
                    ' An exception from Kill is not caught here. It would leave the handler before
                    ' the ModelViewer2 pass and before the rescan.
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT1_BUILDPATH & "\bin-mt\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    ' This branch differs from the bin branch only in the folder name. Both log
                    ' the same text, so the log does not show which folder the viewer ran from.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            ' Dispose runs for every listed process, matched or not, and releases the handle that
            ' each Process object holds. A process that was just killed is disposed here too.
            proc.Dispose()
        Next

        ' ModelViewer2 runs under its own process name, so it needs a separate pass with a fresh
        ' process list. Both passes log the same "TERMINATING MODEL VIEWER" text.
        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer2" Then
                Dim fileName As String
                Try
                    ' Modules(0) is the main module, so FileName is the full executable path. That
                    ' path, not the process name, ties a process to this slot.
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                ' Example: with SLOT1_BUILDPATH set to "D:\Sim", a viewer at
                ' "d:\sim\BIN\ModelViewer2.exe" matches because case is ignored. A copy at
                ' "D:\Sim\tools\ModelViewer2.exe" does not match, because only bin and bin-mt are
                ' tried.
                If String.Equals(fileName, SLOT1_BUILDPATH & "\bin\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT1_BUILDPATH & "\bin-mt\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        ' Kill only requests termination and returns without waiting. The pause gives the killed
        ' viewers time to exit so the rescan does not list them again. It blocks the UI thread for
        ' half a second.
        Threading.Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 2 handler. It runs the same two passes as slot 1, keyed on SLOT2_BUILDPATH and logged
    ''' with SLOT2_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT2_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT2.Click
        ' GetProcesses returns a snapshot. A ModelViewer started after this call is not closed by
        ' this click, because the second pass takes its own snapshot and looks only at
        ' ModelViewer2.
        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer" Then
                Dim fileName As String
                Try
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                ' Each handler checks only its own slot's path. If two slots hold the same build
                ' path, clicking either one closes the same viewers.
                If String.Equals(fileName, SLOT2_BUILDPATH & "\bin\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT2_BUILDPATH & "\bin-mt\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        ' This fresh snapshot may still list the processes killed in the first pass. Their name is
        ' ModelViewer, so this pass ignores them.
        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer2" Then
                Dim fileName As String
                Try
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                If String.Equals(fileName, SLOT2_BUILDPATH & "\bin\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT2_BUILDPATH & "\bin-mt\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        ' Clicks made during this pause and the check are queued, and they run only after this
        ' handler returns.
        Threading.Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 3 handler. It differs from slot 2 only in reading SLOT3_BUILDPATH and SLOT3_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT3_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT3.Click
        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer" Then
                Dim fileName As String
                Try
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                ' Both branches run the same two statements, so either folder gives the same
                ' result. The ElseIf only skips the second comparison once bin has matched.
                If String.Equals(fileName, SLOT3_BUILDPATH & "\bin\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT3_BUILDPATH & "\bin-mt\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer2" Then
                Dim fileName As String
                Try
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                If String.Equals(fileName, SLOT3_BUILDPATH & "\bin\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT3_BUILDPATH & "\bin-mt\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        Threading.Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 4 handler, reading SLOT4_BUILDPATH and SLOT4_BUILDNAME. Whatever those fields hold at
    ''' click time is used, so a slot changed earlier in the session is matched against its new
    ''' path.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT4_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT4.Click
        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer" Then
                Dim fileName As String
                Try
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                If String.Equals(fileName, SLOT4_BUILDPATH & "\bin\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING MODEL VIEWER")
                    ' Kill ends the viewer at once, without asking it to close normally, so the
                    ' viewer gets no chance to save anything.
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT4_BUILDPATH & "\bin-mt\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer2" Then
                Dim fileName As String
                Try
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                If String.Equals(fileName, SLOT4_BUILDPATH & "\bin\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT4_BUILDPATH & "\bin-mt\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        Threading.Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 5 handler, reading SLOT5_BUILDPATH and SLOT5_BUILDNAME. As in the other four handlers,
    ''' a process whose module cannot be read is left running.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT5_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT5.Click
        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer" Then
                Dim fileName As String
                Try
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                ' The comparison is ordinal and ignores case, so a path written with different
                ' letter case still matches. A path given in short or relative form does not.
                If String.Equals(fileName, SLOT5_BUILDPATH & "\bin\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT5_BUILDPATH & "\bin-mt\ModelViewer.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        For Each proc In Process.GetProcesses
            If PROC_NAME(proc) = "ModelViewer2" Then
                Dim fileName As String
                Try
                    fileName = proc.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    fileName = "n/a"
                End Try

                If String.Equals(fileName, SLOT5_BUILDPATH & "\bin\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                ElseIf String.Equals(fileName, SLOT5_BUILDPATH & "\bin-mt\ModelViewer2.exe", StringComparison.OrdinalIgnoreCase) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING MODEL VIEWER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next

        Threading.Thread.Sleep(500)
        ' This is taken after only half a second. A viewer that needs longer to exit may still be
        ' listed until the rescan handler above is clicked.
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

End Class
