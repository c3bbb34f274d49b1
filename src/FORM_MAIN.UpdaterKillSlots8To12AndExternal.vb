' Option Compare Text makes every = string test in this file case-insensitive, which the updater
' path matching relies on. Each click handler ends updater processes that belong to one slot's
' install folder, or to an externally configured updater path. It takes two passes over the
' running processes: the first looks for DCS_updater and the second for ED_Updater. It reads each
' candidate's executable path from its first module and compares it with paths built from that
' slot's SLOT*_BUILDPATH. On a match it writes a line to HOME_LOG_TEXTBOX and kills the process.
' After a 500 ms pause the handler calls CHECK_SIM_UPDATER_PROCESSES.
Option Compare Text
Imports System.ComponentModel
Imports System.Management
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Declared without a type, so it holds an Object and the = test against it is late-bound. To
    ''' match, it must hold the updater's full executable path, not a folder.
    ''' </summary>
    Public EXTERNAL_SRC_UPDATER

    ''' <summary>
    ''' Slot 8 handler. Slots 9 to 12 repeat it exactly, changing only the SLOT*_BUILDPATH and
    ''' SLOT*_BUILDNAME pair, so an edit here must be copied to all four.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT8_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT8.Click

        ' Process.GetProcesses returns a fresh snapshot on each call, so the two passes may see
        ' slightly different process lists.
        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "DCS_updater" Then
                Dim currentProcessPath As String

                ' Reading the module list of a process this program can't open, such as one
                ' running elevated or under another account, raises Win32Exception.
                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    ' This marker is never a full path under a build folder, so an unreadable
                    ' process is skipped rather than killed.
                    currentProcessPath = "n/a"
                End Try


                ' The match compares the full executable path, ignoring case.
                ' SLOT8_BUILDPATH must be the install root with no trailing backslash: "D:\DCS"
                ' gives "D:\DCS\bin\DCS_updater.exe", while "D:\DCS\" gives
                ' "D:\DCS\\bin\DCS_updater.exe" and matches nothing.
                If currentProcessPath = SLOT8_BUILDPATH & "\bin\DCS_updater.exe" Then
                    ' The log line is built from the date, time and category prefix values, then
                    ' the slot's build name.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()


                End If
            End If
            ' Every enumerated process is disposed here, matched or not, to release the handle
            ' GetProcesses opened for it.
            p.Dispose()
        Next

        ' ED_Updater gets its own pass because, unlike DCS_updater, it is accepted in two
        ' locations.
        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "ED_Updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try

                ' With SLOT8_BUILDPATH "D:\ED", a process at "D:\ED\bin\ED_Updater.exe" matches
                ' this branch and one at "D:\ED\ED_Updater.exe" matches the ElseIf. A copy in any
                ' other folder survives.
                If currentProcessPath = SLOT8_BUILDPATH & "\bin\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()

                ElseIf currentProcessPath = SLOT8_BUILDPATH & "\ED_Updater.exe" Then
                    ' Same log text as the bin branch, so the log does not show which of the two
                    ' locations was matched.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()

                End If
            End If
            p.Dispose()
        Next

        ' Kill asks the system to end the process but does not wait for it. The half-second pause
        ' lets the processes exit before the recheck, and it blocks the UI thread for that time.
        System.Threading.Thread.Sleep(500)
        ' Runs after both passes so the refreshed state reflects every kill this click made.
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 9 copy of the slot 8 handler, keyed on SLOT9_BUILDPATH and SLOT9_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT9_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT9.Click

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "DCS_updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try


                If currentProcessPath = SLOT9_BUILDPATH & "\bin\DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()


                End If
            End If
            p.Dispose()
        Next

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "ED_Updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try


                ' Same two accepted ED_Updater locations as slot 8: the bin subfolder or the build
                ' root itself.
                If currentProcessPath = SLOT9_BUILDPATH & "\bin\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()

                ElseIf currentProcessPath = SLOT9_BUILDPATH & "\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()
                End If
            End If
            p.Dispose()
        Next

        System.Threading.Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 10 copy of the slot 8 handler, keyed on SLOT10_BUILDPATH and SLOT10_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT10_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT10.Click

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "DCS_updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try


                If currentProcessPath = SLOT10_BUILDPATH & "\bin\DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()


                End If
            End If
            p.Dispose()
        Next

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "ED_Updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try


                If currentProcessPath = SLOT10_BUILDPATH & "\bin\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()

                ElseIf currentProcessPath = SLOT10_BUILDPATH & "\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()
                End If
            End If
            p.Dispose()
        Next

        System.Threading.Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 11 copy of the slot 8 handler, keyed on SLOT11_BUILDPATH and SLOT11_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT11_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT11.Click

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "DCS_updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try


                If currentProcessPath = SLOT11_BUILDPATH & "\bin\DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()


                End If
            End If
            p.Dispose()
        Next

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "ED_Updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try


                If currentProcessPath = SLOT11_BUILDPATH & "\bin\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()

                ElseIf currentProcessPath = SLOT11_BUILDPATH & "\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()

                End If
            End If
            p.Dispose()
        Next

        System.Threading.Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 12 copy of the slot 8 handler, keyed on SLOT12_BUILDPATH and SLOT12_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT12_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT12.Click

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "DCS_updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try


                If currentProcessPath = SLOT12_BUILDPATH & "\bin\DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()


                End If
            End If
            p.Dispose()
        Next

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "ED_Updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try


                If currentProcessPath = SLOT12_BUILDPATH & "\bin\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()

                ElseIf currentProcessPath = SLOT12_BUILDPATH & "\ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING UPDATER")
                    p.Kill()
                End If
            End If
            p.Dispose()
        Next

        System.Threading.Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' External-source handler. It makes only the DCS_updater pass, so an ED_Updater process is
    ''' never ended here, whatever path it runs from.
    ''' </summary>
    Private Sub PROCESSES_UPD_EXTSRC_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_EXTSRC.Click

        For Each p As Process In Process.GetProcesses()
            If PROC_NAME(p) = "DCS_updater" Then
                Dim currentProcessPath As String

                Try
                    currentProcessPath = p.Modules(0).FileName
                Catch ex As Win32Exception
                    currentProcessPath = "n/a"
                End Try

                ' Compares against the whole stored path with no bin or file name appended. As
                ' with the slots, the match ignores case.
                If currentProcessPath = EXTERNAL_SRC_UPDATER Then
                    ' A fixed label stands in for the slot build name, since there is no build
                    ' name for the external source.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine() & CUR_DATE & TIME & CAT_CHK & "EXTERNAL SOURCE" & " TERMINATING UPDATER")
                    p.Kill()

                End If
            End If
            p.Dispose()
        Next

        System.Threading.Thread.Sleep(500)
        ' Same pause-then-recheck order as the slot handlers, so the process state is refreshed
        ' only after the kill has had time to complete.
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub


End Class
