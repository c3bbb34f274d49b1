' Each handler here closes the model viewers that belong to one build slot, six through ten, when
' its button is clicked. It walks the process list twice: first for processes whose name matches
' ModelViewer, then for ModelViewer2. For each match it reads the main executable path and kills
' the process only if that path lies in the slot's bin or bin-mt folder under SLOTn_BUILDPATH,
' adding one line to HOME_LOG_TEXTBOX per kill. After both passes it pauses half a second and then
' calls CHECK_SIM_MODELVIEWER_PROCESSES. Option Compare Text makes every = string test in these
' handlers case-insensitive, for both the name checks and the path checks.
Option Compare Text
Imports System.ComponentModel
Imports System.Management
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports MetroSet_UI
Imports Microsoft.VisualBasic.CallType
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Click handler for slot 6. The five handlers are identical apart from the SLOTn fields they
    ''' read, so any change to matching, logging or timing has to be repeated in each of them.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT6_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT6.Click
        'SLOT 6 MODELVIEWER TERMINATION
        For Each _Process As Process In Process.GetProcesses
            ' The name test uses whatever PROC_NAME returns for the process; with text comparison,
            ' "modelviewer" or "MODELVIEWER" also pass.
            If PROC_NAME(_Process) = "ModelViewer" Then
                Dim modpath As String
                Try
                    ' Modules(0) is the process's main module, so FileName is the full path of the
                    ' executable it was started from. Reading another process's modules throws
                    ' Win32Exception when access is denied, for example across a 32/64-bit
                    ' boundary.
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    ' "n/a" can never equal a path ending in ModelViewer.exe, so a process whose
                    ' path can't be read is skipped rather than killed.
                    modpath = "n/a"
                End Try
                ' Viewers from other installations share the process name, so only one started
                ' from this slot's bin or bin-mt folder is closed. The = comparison ignores case
                ' (Option Compare Text), but the stored root must carry no trailing backslash.
                If modpath = SLOT6_BUILDPATH + "\bin\" + "ModelViewer.exe" Then
                    ' The newline comes first so each entry starts on its own line, followed by
                    ' CUR_DATE, TIME, CAT_CHK, the build name and the message. Two viewers from
                    ' the same slot therefore give two log lines.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT6_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    ' Kill requests termination and returns without waiting for the process to
                    ' exit; the pause at the end of the handler gives it time to disappear.
                    _Process.Kill()
                ElseIf modpath = SLOT6_BUILDPATH + "\bin-mt\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT6_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            ' Dispose runs for every enumerated process, matched or not, and releases what the
            ' Process object holds. It comes after Kill, which still needs the object.
            _Process.Dispose()
        Next

        ' A second, fresh snapshot looks for the ModelViewer2 executable under the same bin and
        ' bin-mt rules, so a slot with both viewers running loses both.
        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer2" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                ' Worked example: with SLOT6_BUILDPATH set to "D:\Sim\Build6", the only paths
                ' accepted are "D:\Sim\Build6\bin\ModelViewer2.exe" and
                ' "D:\Sim\Build6\bin-mt\ModelViewer2.exe". A viewer running from
                ' "D:\Sim\Build6\bin-x64" is left alone.
                If modpath = SLOT6_BUILDPATH + "\bin\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT6_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                ElseIf modpath = SLOT6_BUILDPATH + "\bin-mt\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT6_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next
        ' Sleep blocks the UI thread for 500 ms, so the form doesn't repaint during that time. The
        ' pause happens even when nothing was killed.
        Thread.Sleep(500)
        ' The check runs after the pause so that processes just killed have had time to exit
        ' before it looks.
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub
    ''' <summary>
    ''' Slot 7 handler: the same two passes as slot 6, matching on SLOT7_BUILDPATH and logging
    ''' SLOT7_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT7_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT7.Click
        'SLOT 7 MODELVIEWER TERMINATION
        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                ' The expected path is rebuilt from SLOT7_BUILDPATH on every comparison, so a
                ' value changed elsewhere between clicks takes effect on the next click.
                If modpath = SLOT7_BUILDPATH + "\bin\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT7_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                ElseIf modpath = SLOT7_BUILDPATH + "\bin-mt\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT7_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next

        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer2" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                If modpath = SLOT7_BUILDPATH + "\bin\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT7_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    ' GetProcesses returns an array taken before the loop starts, so killing
                    ' processes inside the loop does not disturb the iteration.
                    _Process.Kill()
                ElseIf modpath = SLOT7_BUILDPATH + "\bin-mt\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT7_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub
    ''' <summary>
    ''' Slot 8 handler, driven by SLOT8_BUILDPATH for matching and SLOT8_BUILDNAME for the log.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT8_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT8.Click
        'SLOT 8 MODELVIEWER TERMINATION
        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                If modpath = SLOT8_BUILDPATH + "\bin\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT8_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                ElseIf modpath = SLOT8_BUILDPATH + "\bin-mt\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT8_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next

        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer2" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                ' The test compares the whole path. A root of "C:\B" therefore does not match a
                ' viewer under "C:\B2\bin", and a copy of the executable elsewhere under the root
                ' does not match either.
                If modpath = SLOT8_BUILDPATH + "\bin\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT8_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                ElseIf modpath = SLOT8_BUILDPATH + "\bin-mt\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT8_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub
    ''' <summary>
    ''' Slot 9 handler, driven by SLOT9_BUILDPATH and SLOT9_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT9_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT9.Click
        'SLOT 9 MODELVIEWER TERMINATION
        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                If modpath = SLOT9_BUILDPATH + "\bin\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT9_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                ElseIf modpath = SLOT9_BUILDPATH + "\bin-mt\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT9_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next

        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer2" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                ' Both branches write the same message, so the log does not show whether the bin
                ' or the bin-mt copy was closed.
                If modpath = SLOT9_BUILDPATH + "\bin\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT9_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                ElseIf modpath = SLOT9_BUILDPATH + "\bin-mt\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT9_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub
    ''' <summary>
    ''' Slot 10 handler, driven by SLOT10_BUILDPATH and SLOT10_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT10_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT10.Click
        'SLOT 10 MODELVIEWER TERMINATION
        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                If modpath = SLOT10_BUILDPATH + "\bin\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT10_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                ElseIf modpath = SLOT10_BUILDPATH + "\bin-mt\" + "ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT10_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next

        ' This pass runs whether or not the first pass killed anything, since the two executables
        ' are matched independently.
        For Each _Process As Process In Process.GetProcesses
            If PROC_NAME(_Process) = "ModelViewer2" Then
                Dim modpath As String
                Try
                    modpath = _Process.Modules(0).FileName
                Catch ex As Win32Exception
                    modpath = "n/a"
                End Try
                If modpath = SLOT10_BUILDPATH + "\bin\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT10_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                ElseIf modpath = SLOT10_BUILDPATH + "\bin-mt\" + "ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & (SLOT10_BUILDNAME) & " TERMINATING MODEL VIEWER")
                    _Process.Kill()
                End If
            End If
            _Process.Dispose()
        Next
        ' The wait is a fixed 500 ms, not a check for exit, so a viewer that takes longer to close
        ' may still be running when the check below runs.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub
End Class
