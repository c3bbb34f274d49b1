' Lets the user terminate the simulator processes that belong to one of five build slots, and
' rescan the process list afterwards. Each slot button walks the process list twice, first for
' processes PROC_NAME reports as "DCS" and then for "MAC". For each one it reads the main module
' path and kills the process when that path is the slot's build folder plus "\bin\" or "\bin-mt\"
' and the executable name. Each kill is logged to HOME_LOG_TEXTBOX with the slot's build name, and
' the handler then pauses before calling CHECK_SIM_PROCESSES. Option Compare Text makes every =
' string comparison here case-insensitive, so both the name and path checks ignore case.
Option Compare Text
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'CATCH VARIABLES 

    'PUB VARS
    'BUILD VARIABLES
    Public SLOT1_BUILDPATH As String
    ''' <summary>
    ''' Each SLOTn_BUILDPATH holds a build root folder that the slot handlers join directly with
    ''' "\bin\..." or "\bin-mt\...". A value ending in a backslash would produce a doubled separator
    ''' and then never match a running process's path.
    ''' </summary>
    Public SLOT2_BUILDPATH As String
    Public SLOT3_BUILDPATH As String
    Public SLOT4_BUILDPATH As String
    Public SLOT5_BUILDPATH As String

    ''' <summary>
    ''' Runs CHECK_DCS_RUNNING and then CHECK_SIM_PROCESSES with a half-second pause between them on
    ''' the UI thread. The two calls stay in this order.
    ''' </summary>
    Private Sub PROCESSES_SIM_RESCAN_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_RESCAN.Click
        CHECK_DCS_RUNNING()
        Threading.Thread.Sleep(500)
        CHECK_SIM_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 1 handler; the slot 2 to 5 handlers repeat this logic exactly, differing only in which
    ''' SLOTn_BUILDPATH and SLOTn_BUILDNAME they read, so a change here must be copied to all five.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT1_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT1.Click
        ' Every process on the machine is enumerated, and each Process object is disposed at the
        ' end of its iteration whether or not it matched.
        For Each p1 As Process In Process.GetProcesses()
            ' The name check runs first so that the module list, which is costlier to read and may
            ' be refused, is read only for candidate processes.
            If PROC_NAME(p1) = "DCS" Then
                Dim buildPath As String
                ' Modules(0) is the process's main executable, so FileName is the full path of the
                ' running exe.
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    ' Reading modules throws Win32Exception when access to the process is refused,
                    ' for example when it runs at a higher privilege or different bitness. "n/a"
                    ' can never equal a path ending in "\bin\DCS.exe" or "\bin-mt\DCS.exe", so
                    ' such a process is simply skipped.
                    buildPath = "n/a"
                End Try
                ' The match is exact apart from case. With SLOT1_BUILDPATH = "C:\Sims\A", both
                ' "C:\Sims\A\bin\DCS.exe" and "c:\sims\a\BIN-MT\dcs.exe" match, while
                ' "C:\Sims\AB\bin\DCS.exe" does not. This keeps other slots' copies of the same
                ' executable running.
                If buildPath = SLOT1_BUILDPATH + "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT1_BUILDPATH + "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            ' Releases the handle held by this Process instance; Dispose does not stop the
            ' process.
            p1.Dispose()
        Next
        ' A second, separate enumeration handles the "MAC" processes with the same path rules,
        ' after all matching DCS processes have been sent a kill.
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "MAC" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                ' Same exact, case-insensitive comparison as the DCS pass, against MAC.exe under
                ' either bin folder of slot 1.
                If buildPath = SLOT1_BUILDPATH + "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT1_BUILDPATH + "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        ' Kill only requests termination and returns without waiting for exit. The pause gives the
        ' killed processes time to disappear before the list is checked again, and it blocks the
        ' UI for that half second.
        Threading.Thread.Sleep(500)
        ' Refreshes the process view after the kills. It runs even when nothing matched, so a
        ' click with no matching process still rescans.
        CHECK_SIM_PROCESSES()
    End Sub
    ''' <summary>
    ''' Same as slot 1, using SLOT2_BUILDPATH and SLOT2_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT2_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT2.Click
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "DCS" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                If buildPath = SLOT2_BUILDPATH + "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT2_BUILDPATH + "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "MAC" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                If buildPath = SLOT2_BUILDPATH + "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT2_BUILDPATH + "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        Threading.Thread.Sleep(500)
        CHECK_SIM_PROCESSES()
    End Sub
    ''' <summary>
    ''' Same as slot 1, using SLOT3_BUILDPATH and SLOT3_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT3_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT3.Click
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "DCS" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                If buildPath = SLOT3_BUILDPATH + "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT3_BUILDPATH + "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "MAC" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                If buildPath = SLOT3_BUILDPATH + "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT3_BUILDPATH + "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        Threading.Thread.Sleep(500)
        CHECK_SIM_PROCESSES()
    End Sub
    ''' <summary>
    ''' Same as slot 1, using SLOT4_BUILDPATH and SLOT4_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT4_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT4.Click
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "DCS" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                If buildPath = SLOT4_BUILDPATH + "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT4_BUILDPATH + "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "MAC" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                If buildPath = SLOT4_BUILDPATH + "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT4_BUILDPATH + "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        Threading.Thread.Sleep(500)
        CHECK_SIM_PROCESSES()
    End Sub
    ''' <summary>
    ''' Same as slot 1, using SLOT5_BUILDPATH and SLOT5_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT5_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT5.Click
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "DCS" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                If buildPath = SLOT5_BUILDPATH + "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT5_BUILDPATH + "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        For Each p1 As Process In Process.GetProcesses()
            If PROC_NAME(p1) = "MAC" Then
                Dim buildPath As String
                Try
                    buildPath = p1.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    buildPath = "n/a"
                End Try
                If buildPath = SLOT5_BUILDPATH + "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                ElseIf buildPath = SLOT5_BUILDPATH + "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SIM")
                    p1.Kill()
                End If
            End If
            p1.Dispose()
        Next
        ' As in the other slots, the half-second wait lets the terminations settle before the
        ' rescan.
        Threading.Thread.Sleep(500)
        CHECK_SIM_PROCESSES()
    End Sub
End Class
