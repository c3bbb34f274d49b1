' Event handlers for the model viewer menu entries. Slots 1 to 5 each stop only the ModelViewer
' and ModelViewer2 processes launched from that slot's build folder, then wait briefly and call
' CHECK_SIM_MODELVIEWER_PROCESSES. Each slot handler runs for both a form button and a matching
' system tray menu item. A process is matched by the full path of its main module, so viewers with
' the same name from other builds keep running. All the handlers block the form's thread for 500
' ms before the check.
Imports IO = System.IO
Imports System.Diagnostics
Imports System.Threading
Imports System.ComponentModel
Imports Microsoft.Win32

Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Management
Imports MetroSet_UI.Forms

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Funtions/Sub"

#End Region

    ''' <summary>
    ''' Calls the same check as the slot handlers do after stopping processes; the 500 ms pause
    ''' blocks the form's thread.
    ''' </summary>
    Private Sub PROCESSES_MDL_RESCAN_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_RESCAN.Click
        ' Process.Kill returns before the target has fully exited, so the pause gives any process
        ' stopped just before time to leave the process list.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Each slot handler makes two passes over a fresh process list: one for ModelViewer, one for
    ''' ModelViewer2. Within each pass, a process is killed if its executable path equals the slot's
    ''' build path plus either "\bin" or "\bin-mt".
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT1_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT1.Click, SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Click
        ' ProcessName has no ".exe" extension, so "ModelViewer" matches ModelViewer.exe but not
        ' ModelViewer2.exe, which the second loop handles.
        For Each PROC As Process In Process.GetProcesses()
            If PROC.ProcessName = "ModelViewer" Then
                Dim PROC_PATH As String
                ' Reading another process's modules can raise Win32Exception, for example when
                ' access is denied or the process bitness differs. The fallback "n/a" can never
                ' equal a path ending in "\ModelViewer.exe", so such processes are skipped rather
                ' than stopping the loop.
                Try
                    ' Modules(0) is the main executable, so FileName is the full path of the
                    ' launched exe.
                    PROC_PATH = PROC.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC_PATH = "n/a"
                End Try
                ' Exact string match: with SLOT1_BUILDPATH = "C:\Sim" only
                ' "C:\Sim\bin\ModelViewer.exe" or "C:\Sim\bin-mt\ModelViewer.exe" match. A build
                ' path ending in "\" would produce "C:\Sim\\bin\..." and match nothing.
                If PROC_PATH = SLOT1_BUILDPATH & "\bin\ModelViewer.exe" Then
                    ' The log line is written before Kill, so it appears even if the kill itself
                    ' then fails.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                ElseIf PROC_PATH = SLOT1_BUILDPATH & "\bin-mt\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                End If
            End If
        Next
        ' Second pass over a newly taken process list, using the same path rules for the
        ' ModelViewer2 executable.
        For Each PROC2 As Process In Process.GetProcesses()
            If PROC2.ProcessName = "ModelViewer2" Then
                Dim PROC2_PATH As String
                Try
                    PROC2_PATH = PROC2.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC2_PATH = "n/a"
                End Try
                ' Same two folder variants as above, but with ModelViewer2.exe as the file name.
                If PROC2_PATH = SLOT1_BUILDPATH & "\bin\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                ElseIf PROC2_PATH = SLOT1_BUILDPATH & "\bin-mt\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                End If
            End If
        Next
        ' Waits after both passes so processes killed in either loop have time to exit before the
        ' check runs.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Same two-pass kill as slot 1, matching against SLOT2_BUILDPATH and logging SLOT2_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT2_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT2.Click, SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Click
        For Each PROC As Process In Process.GetProcesses()
            If PROC.ProcessName = "ModelViewer" Then
                Dim PROC_PATH As String
                Try
                    PROC_PATH = PROC.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC_PATH = "n/a"
                End Try
                ' Only processes under this slot's "\bin" or "\bin-mt" folder are stopped; viewers
                ' from other slots keep running.
                If PROC_PATH = SLOT2_BUILDPATH & "\bin\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                ElseIf PROC_PATH = SLOT2_BUILDPATH & "\bin-mt\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                End If
            End If
        Next
        ' ModelViewer2 pass for slot 2, with the same fallback when module access fails.
        For Each PROC2 As Process In Process.GetProcesses()
            If PROC2.ProcessName = "ModelViewer2" Then
                Dim PROC2_PATH As String
                Try
                    PROC2_PATH = PROC2.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC2_PATH = "n/a"
                End Try
                If PROC2_PATH = SLOT2_BUILDPATH & "\bin\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                ElseIf PROC2_PATH = SLOT2_BUILDPATH & "\bin-mt\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                End If
            End If
        Next
        ' Pause before the check, as in the other slot handlers.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 3 variant: same steps, with SLOT3_BUILDPATH and SLOT3_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT3_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT3.Click, SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Click
        For Each PROC As Process In Process.GetProcesses()
            If PROC.ProcessName = "ModelViewer" Then
                Dim PROC_PATH As String
                Try
                    ' May throw Win32Exception for processes this program cannot inspect; those
                    ' get "n/a" and are never killed.
                    PROC_PATH = PROC.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC_PATH = "n/a"
                End Try
                If PROC_PATH = SLOT3_BUILDPATH & "\bin\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                ElseIf PROC_PATH = SLOT3_BUILDPATH & "\bin-mt\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                End If
            End If
        Next
        ' ModelViewer2 pass for slot 3.
        For Each PROC2 As Process In Process.GetProcesses()
            If PROC2.ProcessName = "ModelViewer2" Then
                Dim PROC2_PATH As String
                Try
                    PROC2_PATH = PROC2.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC2_PATH = "n/a"
                End Try
                If PROC2_PATH = SLOT3_BUILDPATH & "\bin\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                ElseIf PROC2_PATH = SLOT3_BUILDPATH & "\bin-mt\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                End If
            End If
        Next
        ' Blocks the form's thread for half a second so the check sees the viewers after they
        ' exit.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 4 variant: same steps, with SLOT4_BUILDPATH and SLOT4_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT4_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT4.Click, SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Click
        For Each PROC As Process In Process.GetProcesses()
            If PROC.ProcessName = "ModelViewer" Then
                Dim PROC_PATH As String
                Try
                    PROC_PATH = PROC.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC_PATH = "n/a"
                End Try
                ' Two separate comparisons cover the two output folders, so a viewer from either
                ' "\bin" or "\bin-mt" of this build is stopped.
                If PROC_PATH = SLOT4_BUILDPATH & "\bin\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                ElseIf PROC_PATH = SLOT4_BUILDPATH & "\bin-mt\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                End If
            End If
        Next
        ' ModelViewer2 pass for slot 4.
        For Each PROC2 As Process In Process.GetProcesses()
            If PROC2.ProcessName = "ModelViewer2" Then
                Dim PROC2_PATH As String
                Try
                    PROC2_PATH = PROC2.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC2_PATH = "n/a"
                End Try
                If PROC2_PATH = SLOT4_BUILDPATH & "\bin\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                ElseIf PROC2_PATH = SLOT4_BUILDPATH & "\bin-mt\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                End If
            End If
        Next
        ' Same pause and check as the other slots.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 5 variant: same steps, with SLOT5_BUILDPATH and SLOT5_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT5_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT5.Click, SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Click
        For Each PROC As Process In Process.GetProcesses()
            If PROC.ProcessName = "ModelViewer" Then
                Dim PROC_PATH As String
                Try
                    PROC_PATH = PROC.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC_PATH = "n/a"
                End Try
                ' Exact path comparison; a viewer started from a copy of the build elsewhere is
                ' not matched.
                If PROC_PATH = SLOT5_BUILDPATH & "\bin\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                ElseIf PROC_PATH = SLOT5_BUILDPATH & "\bin-mt\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC.Kill()
                End If
            End If
        Next
        ' ModelViewer2 pass for slot 5.
        For Each PROC2 As Process In Process.GetProcesses()
            If PROC2.ProcessName = "ModelViewer2" Then
                Dim PROC2_PATH As String
                Try
                    PROC2_PATH = PROC2.Modules(0).FileName
                Catch ex As Win32Exception
                    PROC2_PATH = "n/a"
                End Try
                If PROC2_PATH = SLOT5_BUILDPATH & "\bin\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                ElseIf PROC2_PATH = SLOT5_BUILDPATH & "\bin-mt\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING MODEL VIEWER")
                    PROC2.Kill()
                End If
            End If
        Next
        ' Final pause, then the check, so the caller sees the result after the kills.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub

End Class
