' Handles the server-process buttons on the main form: one button rescans, and each of the eleven
' slot buttons terminates the DCS_server processes started from that slot's build folder. A slot
' handler walks every running process and keeps those whose PROC_NAME result equals "DCS_server".
' It then reads each one's main-module path and kills the process only if that path is exactly the
' slot's SLOTn_BUILDPATH plus "\bin\DCS_server.exe" or "\bin-mt\DCS_server.exe", logging to
' HOME_LOG_TEXTBOX first. Every handler ends by blocking for half a second and then calling
' CHECK_SERVER_PROCESSES, so the check runs after the kill requests. Option Compare Text here
' makes every string = in this file case-insensitive, for both the process name and the full path.
Option Compare Text
Imports System.ComponentModel
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Threading
Imports MetroSet_UI.Forms
Imports System.Runtime.InteropServices

Partial Public Class FORM_MAIN : Inherits MetroSetForm

    ''' <summary>
    ''' This handler waits and checks but kills nothing; it is the same pause-then-check step that
    ''' every slot button ends with.
    ''' </summary>
    Private Sub PROCESSES_SERVER_RESCAN_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_RESCAN.Click
        ' The % suffix types 500 as an Integer number of milliseconds, and the sleep runs on the
        ' UI thread, so the form stops responding for that half second.
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 1 kill button. Slots 2 to 11 below repeat this body line for line and differ only in
    ''' the SLOTn_BUILDPATH and SLOTn_BUILDNAME they read, so any change to the matching rules must
    ''' be copied into all eleven handlers.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT1_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT1.Click
        ' The loop does not stop at the first match, so if two servers were launched from the same
        ' slot folder, both are logged and killed.
        For Each proc In Process.GetProcesses()
            ' Because of Option Compare Text, this name test ignores case, so a name of
            ' "dcs_server" also passes.
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    ' Modules(0) is the main module, so FileName is the full path of the running
                    ' executable. Reading another process's modules can raise Win32Exception, for
                    ' example when access is denied or the bitness differs.
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    ' "n/a" can never equal either candidate path, since both end in
                    ' "\DCS_server.exe", so a process whose path cannot be read is left running.
                    DCSSERVER = "n/a"
                End Try
                ' This is a whole-path match, not a prefix test. With SLOT1_BUILDPATH =
                ' "D:\Builds\A", the path "d:\builds\a\BIN\DCS_server.exe" matches because case is
                ' ignored, but "D:\Builds\A\bin\x64\DCS_server.exe" does not. The built path
                ' assumes SLOT1_BUILDPATH has no trailing backslash.
                If DCSSERVER = SLOT1_BUILDPATH & "\bin\DCS_server.exe" Then
                    ' The log line is appended before Kill, with Environment.NewLine in front, so
                    ' each entry starts on its own line after the box's existing text.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SERVER")
                    ' Kill requests termination and returns without waiting for the exit; the
                    ' pause after the loop gives the process time to go before the check.
                    proc.Kill()
                ElseIf DCSSERVER = SLOT1_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    ' Same log and kill for the bin-mt folder, so a slot's server is stopped
                    ' whichever of its two binary folders it was launched from.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            ' This runs for every process in the snapshot, killed or not, and releases the handle
            ' each Process object holds.
            proc.Dispose()
        Next
        ' This pause comes after the whole loop, so it costs half a second once per click rather
        ' than once per killed process.
        Thread.Sleep(500%)
        ' It is called whether or not anything matched, so the check also runs when no process was
        ' killed.
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 2: same steps as slot 1, reading SLOT2_BUILDPATH and SLOT2_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT2_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT2.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                ' When no DCS_server process has a path under this slot's folder, nothing is
                ' killed or logged, and only the pause and check follow.
                If DCSSERVER = SLOT2_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT2_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 3: same steps, reading SLOT3_BUILDPATH and SLOT3_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT3_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT3.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                ' Only the path decides, so if two slots hold the same build path, clicking either
                ' one kills the servers of both.
                If DCSSERVER = SLOT3_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT3_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 4: same steps, reading SLOT4_BUILDPATH and SLOT4_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT4_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT4.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                If DCSSERVER = SLOT4_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT4_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 5: same steps, reading SLOT5_BUILDPATH and SLOT5_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT5_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT5.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                If DCSSERVER = SLOT5_BUILDPATH & "\bin\DCS_server.exe" Then
                    ' The log names SLOT5_BUILDNAME while the match uses SLOT5_BUILDPATH, and this
                    ' code reads the two separately.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT5_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 6: same steps, reading SLOT6_BUILDPATH and SLOT6_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT6_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT6.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                If DCSSERVER = SLOT6_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT6_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 7: same steps, reading SLOT7_BUILDPATH and SLOT7_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT7_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT7.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                If DCSSERVER = SLOT7_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT7_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 8: same steps, reading SLOT8_BUILDPATH and SLOT8_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT8_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT8.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                If DCSSERVER = SLOT8_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT8_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 9: same steps, reading SLOT9_BUILDPATH and SLOT9_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT9_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT9.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                If DCSSERVER = SLOT9_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT9_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 10: same steps, reading SLOT10_BUILDPATH and SLOT10_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT10_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT10.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                If DCSSERVER = SLOT10_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT10_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            proc.Dispose()
        Next
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 11, the last: same steps, reading SLOT11_BUILDPATH and SLOT11_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT11_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT11.Click
        For Each proc In Process.GetProcesses()
            If PROC_NAME(proc) = "DCS_server" Then
                Dim DCSSERVER As String
                Try
                    DCSSERVER = proc.Modules(0).FileName
                Catch exception As Win32Exception
                    DCSSERVER = "n/a"
                End Try
                ' Same case-insensitive whole-path test as the other slots; a server launched from
                ' any other folder is not touched.
                If DCSSERVER = SLOT11_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                ElseIf DCSSERVER = SLOT11_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING SERVER")
                    proc.Kill()
                End If
            End If
            ' As in every handler, each Process from the snapshot is disposed whether or not it
            ' was killed.
            proc.Dispose()
        Next
        ' This is the same closing half-second pause and check as every other handler in this
        ' file.
        Thread.Sleep(500%)
        CHECK_SERVER_PROCESSES()
    End Sub

End Class
