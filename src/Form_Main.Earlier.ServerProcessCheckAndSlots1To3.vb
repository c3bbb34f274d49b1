' Finds running DCS_server processes and matches each one's main executable path against six
' configured slot build folders, under either a bin or a bin-mt subfolder. Each match is shown as
' an entry in both the server-processes context menu and the tray menu, logged to
' TextBox_LOG_NEWUI, and recorded in that slot's status string. The click handlers for slots 1 to
' 3 kill every process belonging to their slot, then wait and rescan. The rescan handler does the
' same wait and rescan. CHECK_SERVER_PROCESSES must run after any kill so that both menus again
' match the live process list.
Imports System.ComponentModel
Imports System.Threading

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region ">>>>>>>>>>>>>>> EVENT HANDLERS <<<<<<<<<<<<<<<"

    Private Sub CHECK_SERVER_PROCESSES()

        ' Every log line is built the same way: a new line, then the CUR_DATE, TIME and CAT_CHK
        ' prefixes, then the message.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Server Processes")


        Dim pname As String = "DCS_server"
        ' The process name is given without ".exe". This list is used only to choose the log text
        ' and the menu sizing below; the actual slot matching enumerates processes again in the
        ' loop further down.
        Dim prs() As Process = Process.GetProcessesByName(pname)
        ' With no server running, AutoSize is turned off and the menu gets a fixed 217 by 82 size,
        ' presumably enough for the "none" entry and the rescan item. The ElseIf works as a plain
        ' Else, because a count cannot be negative.
        If prs.Count = 0 Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "No Running Server Processes")
            ContextMenuStrip_SERVER_PROCESSES.AutoSize = False
            ContextMenuStrip_SERVER_PROCESSES.Width = 217
            ContextMenuStrip_SERVER_PROCESSES.Height = 82
        ElseIf prs.Count > 0 Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Running Server Processes:")
            ContextMenuStrip_SERVER_PROCESSES.AutoSize = True
        End If

        ' Every slot entry is hidden and the "none" entry is shown before matching. The loop below
        ' only ever turns entries on, so without this reset a server that has exited would stay
        ' listed from the previous scan.
        PROCESSES_SERVER_SLOT1.Visible = False
        PROCESSES_SERVER_SLOT2.Visible = False
        PROCESSES_SERVER_SLOT3.Visible = False
        PROCESSES_SERVER_SLOT4.Visible = False
        PROCESSES_SERVER_SLOT5.Visible = False
        PROCESSES_SERVER_SLOT6.Visible = False
        PROCESSES_SERVER_NONE.Visible = True

        SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Visible = False
        SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Visible = False
        SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Visible = False
        SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Visible = False
        SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Visible = False
        SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Visible = False
        SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = True

        ' This enumeration is separate from prs above. A process that starts or exits between the
        ' two calls can make the sizing branch and the listed slots disagree.
        For Each P As Process In Process.GetProcesses()
            If P.ProcessName = "DCS_server" Then
                Dim ModPath As String
                ' Modules(0) is the process's main module, so FileName is the full path of the
                ' running executable. When the module list cannot be read, Windows raises a
                ' Win32Exception, for example for a process with higher privileges. "n/a" then
                ' matches no slot, and that process is silently skipped.
                Try : ModPath = P.Modules(0).FileName
                Catch Win32Ex As Win32Exception
                    ModPath = "n/a"
                End Try
                ' This is an exact string match against the build path with "\bin\DCS_server.exe"
                ' appended. A build path of C:\Srv\A matches only C:\Srv\A\bin\DCS_server.exe. A
                ' build path stored with a trailing backslash would produce a doubled separator
                ' and never match.
                If ModPath = SLOT1_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")
                    ' With a build name Alpha, this produces "Alpha | Process : DCS_server , Path:
                    ' C:\Srv\A\bin\DCS_server.exe". The space before the comma comes from the
                    ' literal between {0} and {1}.
                    PROCESSES_SERVER_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT1.Visible = True
                    ' The tray item copies the context-menu label, so both menus always show
                    ' identical text for a slot.
                    SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT1.Text
                    SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    ' SLOT1_STATUS is assigned here only when a match is found; this method never
                    ' assigns it any other value.
                    SLOT1_STATUS = "Server Running"
                    ' Each process stops at its first matching branch, so slots are tested in
                    ' order 1 to 6. If two slots share one build path, only the lower-numbered
                    ' slot lights up. A second process for the same slot overwrites the label but
                    ' is still logged.
                    Continue For
                ElseIf ModPath = SLOT1_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT1.Visible = True
                    SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT1.Text
                    SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT1_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT2_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT2.Visible = True
                    SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT2.Text
                    SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT2_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT2_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT2.Visible = True
                    SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT2.Text
                    SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT2_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT3_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT3.Visible = True
                    ' Setting Visible before Text here has no visible effect, since both are set
                    ' before the form repaints.
                    SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Visible = True
                    SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT3.Text
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT3_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT3_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT3.Visible = True
                    SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT3.Text
                    SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT3_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT4_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT4.Visible = True
                    SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Visible = True
                    SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT4.Text
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT4_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT4_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT4.Visible = True
                    SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Visible = True
                    SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT4.Text
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT4_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT5_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT5.Visible = True
                    SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Visible = True
                    SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT5.Text
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT5_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT5_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT5.Visible = True
                    SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Visible = True
                    SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT5.Text
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT5_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT6_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT6.Visible = True
                    SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Visible = True
                    SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT6.Text
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT6_STATUS = "Server Running"
                    Continue For
                ElseIf ModPath = SLOT6_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", P.ProcessName, ", Path: " & ModPath)
                    PROCESSES_SERVER_SLOT6.Visible = True
                    SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Visible = True
                    SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Text = PROCESSES_SERVER_SLOT6.Text
                    PROCESSES_SERVER_NONE.Visible = False
                    SYSTRAY_SERVER_NONE_ToolStripMenuItem.Visible = False
                    SLOT6_STATUS = "Server Running"
                    Continue For
                End If
            End If
        Next

    End Sub

    Private Sub PROCESSES_SERVER_RESCAN_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_RESCAN.Click
        ' The 500 ms sleep runs on the UI thread, so the form freezes briefly before the rescan.
        Thread.Sleep(500)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' One handler serves both the context-menu entry and the tray entry for slot 1. It kills every
    ''' DCS_server process whose executable is slot 1's bin or bin-mt build, not just the first one
    ''' found. Kill ends the process at once, with no graceful shutdown.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT1_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT1.Click, SYSTRAY_SERVER_SLOT1_ToolStripMenuItem.Click
        For Each P As Process In Process.GetProcesses()
            If P.ProcessName = "DCS_server" Then
                Dim ModPath As String
                ' An unreadable module gives "n/a", which matches neither path, so such a process
                ' is never killed here.
                Try : ModPath = P.Modules(0).FileName
                Catch Win32Ex As Win32Exception
                    ModPath = "n/a"
                End Try
                If ModPath = SLOT1_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SERVER")
                    P.Kill()
                    Continue For
                ElseIf ModPath = SLOT1_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING SERVER")
                    P.Kill()
                    Continue For
                End If
            End If
        Next
        ' Process.Kill returns before the process has necessarily exited. The pause gives the
        ' killed servers time to disappear so the rescan does not list them again.
        Thread.Sleep(500)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' This handler does the same for slot 2, using SLOT2_BUILDPATH for matching and
    ''' SLOT2_BUILDNAME for the log.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT2_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT2.Click, SYSTRAY_SERVER_SLOT2_ToolStripMenuItem.Click
        For Each P As Process In Process.GetProcesses()
            If P.ProcessName = "DCS_server" Then
                Dim ModPath As String
                Try : ModPath = P.Modules(0).FileName
                Catch Win32Ex As Win32Exception
                    ModPath = "n/a"
                End Try
                ' Processes belonging to other slots fall through both tests and are left running.
                If ModPath = SLOT2_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SERVER")
                    P.Kill()
                    Continue For
                ElseIf ModPath = SLOT2_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING SERVER")
                    P.Kill()
                    Continue For
                End If
            End If
        Next
        ' This wait and rescan refresh both menus and the slot status after the kill.
        Thread.Sleep(500)
        CHECK_SERVER_PROCESSES()
    End Sub

    ''' <summary>
    ''' This handler does the same for slot 3, killing only processes started from SLOT3_BUILDPATH's
    ''' bin or bin-mt folder.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT3_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT3.Click, SYSTRAY_SERVER_SLOT3_ToolStripMenuItem.Click
        For Each P As Process In Process.GetProcesses()
            If P.ProcessName = "DCS_server" Then
                Dim ModPath As String
                Try : ModPath = P.Modules(0).FileName
                Catch Win32Ex As Win32Exception
                    ModPath = "n/a"
                End Try
                If ModPath = SLOT3_BUILDPATH & "\bin\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SERVER")
                    P.Kill()
                    Continue For
                ElseIf ModPath = SLOT3_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING SERVER")
                    P.Kill()
                    Continue For
                End If
            End If
        Next
        ' As in the other handlers, the rescan hides slot 3's entries only if its servers have
        ' exited within the 500 ms wait.
        Thread.Sleep(500)
        CHECK_SERVER_PROCESSES()
    End Sub

#End Region ''<<<<<<<<<<<<<<<<<<< EVENT HANDLERS >>>>>>>>>>>>>>>>>>>

End Class
