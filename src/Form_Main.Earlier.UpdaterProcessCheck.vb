' Finds which of six configured sim slots currently have an updater running and shows that on the
' form, the tray menu and the six slot buttons. It first counts processes named DCS_updater and
' ED_updater to size the updater context menu. Then it resets every slot to "Idle" and hides all
' slot menu items. Two passes over the process list match each updater's executable path against
' each slot's build path; a match marks that slot "Updating" and shows its items in both menus.
' The SLOTn_UPDATER_STATUS fields set here are read at the end, where every slot button caption is
' rebuilt, so the reset must come before both passes and the captions after them.
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI.Components
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.StartPanel
Imports System.Security.AccessControl
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Threading.Thread
Imports Microsoft.Win32
Imports System.Security.Principal
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Takes no arguments and returns nothing; all results go to form controls, the shared
    ''' SLOTn_UPDATER_STATUS fields and the log box. It can be called repeatedly, because each call
    ''' starts from a full reset rather than from the previous result.
    ''' </summary>
    Private Sub CHECK_SIM_UPDATER_PROCESSES()
        ' Each log line is the concatenation of CUR_DATE, TIME and a category field, CAT_CHK for
        ' checks and CAT_ERR for failures, followed by the message.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Updater Processes")
        ' GetProcessesByName takes the name without the ".exe" extension. These two lookups only
        ' feed the count below, which includes updaters that belong to no slot.
        Dim DCS_UPDATER_PROCESSES = System.Diagnostics.Process.GetProcessesByName("DCS_updater")
        Dim ED_UPDATER_PROCESSES = System.Diagnostics.Process.GetProcessesByName("ED_updater")
        ' The total is stored before the arrays are disposed, so the count stays valid after the
        ' Process objects are released.
        Dim RUNNING_UPDATER_PROCESSES_COUNT As Integer = DCS_UPDATER_PROCESSES.Count + ED_UPDATER_PROCESSES.Count
        ' Only the count is needed from these arrays, so their Process handles are released at
        ' once; the path matching below takes a fresh snapshot of its own.
        For Each p As Process In DCS_UPDATER_PROCESSES : p.Dispose() : Next
        For Each p As Process In ED_UPDATER_PROCESSES : p.Dispose() : Next
        ' With nothing running, the menu gets a fixed size with AutoSize off. With one or more,
        ' AutoSize lets the menu grow to fit the slot items shown below. A count cannot be
        ' negative, so the two branches cover every case.
        If RUNNING_UPDATER_PROCESSES_COUNT = 0 Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "No Running Updater Processes")
            ContextMenuStrip_UPDATER_PROCESSES.AutoSize = False
            ContextMenuStrip_UPDATER_PROCESSES.Width = 217
            ContextMenuStrip_UPDATER_PROCESSES.Height = 82
        ElseIf RUNNING_UPDATER_PROCESSES_COUNT > 0 Then
            ContextMenuStrip_UPDATER_PROCESSES.AutoSize = True
            ' The "UPDATING" lines logged by the matching passes follow this header. If every
            ' running updater belongs to no slot, the header is logged with nothing under it.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Running Updater Processes:")
        End If
        ' Every status goes back to "Idle" first, so a slot whose updater has exited since the
        ' last call is no longer shown as updating. Only the two passes below can set "Updating"
        ' again.
        SLOT1_UPDATER_STATUS = "Idle"
        SLOT2_UPDATER_STATUS = "Idle"
        SLOT3_UPDATER_STATUS = "Idle"
        SLOT4_UPDATER_STATUS = "Idle"
        SLOT5_UPDATER_STATUS = "Idle"
        SLOT6_UPDATER_STATUS = "Idle"
        ' Each slot has a pair of items, one in the updater context menu and one in the tray menu.
        ' All pairs are hidden and the NONE pair shown; the first slot that matches hides the NONE
        ' pair again.
        PROCESSES_UPD_SLOT1.Visible = False
        SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Visible = False
        PROCESSES_UPD_SLOT2.Visible = False
        SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Visible = False
        PROCESSES_UPD_SLOT3.Visible = False
        SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Visible = False
        PROCESSES_UPD_SLOT4.Visible = False
        SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Visible = False
        PROCESSES_UPD_SLOT5.Visible = False
        SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Visible = False
        PROCESSES_UPD_SLOT6.Visible = False
        SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Visible = False
        PROCESSES_UPD_NONE.Visible = True
        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = True
        ' An exception other than the per-process Win32Exception ends this pass early and logs one
        ' error line. The ED_updater pass has its own Try, so it still runs.
        Try
            ' The whole process list is walked and filtered by ProcessName. Each Process in the
            ' array is disposed at the end of its iteration, whether or not it matched.
            Dim ps() As Process = System.Diagnostics.Process.GetProcesses
            For Each p As Process In ps
                If p.ProcessName = "DCS_updater" Then
                    Dim path As String
                    Try
                        ' Modules(0) is the process's main module, so FileName is the full path of
                        ' the running executable. Reading another process's modules can raise
                        ' Win32Exception, for example when access is denied. The path then becomes
                        ' "n/a", which cannot equal any slot path because those all end in ".exe",
                        ' so the process is counted but shown under no slot.
                        path = p.Modules(0).FileName
                    Catch ex As System.ComponentModel.Win32Exception
                        path = "n/a"
                    End Try
                    ' This is a whole-string comparison of the full path. For example, with
                    ' SLOT1_BUILDPATH = "D:\Sims\Build1" only "D:\Sims\Build1\bin\DCS_updater.exe"
                    ' matches. A build path stored with a trailing backslash would yield "\\bin"
                    ' and never match. In the ElseIf chain the first slot that matches wins, so if
                    ' two slots share a build path only the lower-numbered one is marked.
                    If path = SLOT1_BUILDPATH & "\bin\DCS_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " UPDATING")
                        ' The text reads "<build name> | Process : DCS_updater , Path: <full
                        ' path>". The space before the comma comes from the format string's "{0}
                        ' {1}" together with the ", Path: " prefix passed as argument {1}.
                        PROCESSES_UPD_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        ' The tray item copies the context menu text, so the two menus always show
                        ' identical entries for a slot.
                        SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT1.Text
                        PROCESSES_UPD_SLOT1.Visible = True
                        SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        ' This status appears in Button_SLOT1's caption when the captions are
                        ' rebuilt at the end.
                        SLOT1_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT2_BUILDPATH & "\bin\DCS_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT2.Text
                        PROCESSES_UPD_SLOT2.Visible = True
                        SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT2_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT3_BUILDPATH & "\bin\DCS_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT3.Text
                        PROCESSES_UPD_SLOT3.Visible = True
                        SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT3_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT4_BUILDPATH & "\bin\DCS_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT4.Text
                        PROCESSES_UPD_SLOT4.Visible = True
                        SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT4_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT5_BUILDPATH & "\bin\DCS_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT5.Text
                        PROCESSES_UPD_SLOT5.Visible = True
                        SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT5_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT6_BUILDPATH & "\bin\DCS_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT6.Text
                        PROCESSES_UPD_SLOT6.Visible = True
                        SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT6_UPDATER_STATUS = "Updating"
                    End If
                End If
                ' The Process is disposed whether or not its name or path matched, so no handles
                ' from this snapshot stay open after the loop.
                p.Dispose()
            Next p
        Catch ex As Exception
            ' The message names DCS_updater.exe even when the failure came from another process in
            ' the list, since the whole loop shares this single handler.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO READ DCS_updater.exe")
        End Try
        ' The second pass takes a new snapshot, so a process that started or exited between the
        ' passes can appear in only one of them. ED_updater is accepted either in the build's bin
        ' folder or in the build root. Both forms are tried per slot, bin first, before moving to
        ' the next slot.
        Try
            Dim ps() As Process = System.Diagnostics.Process.GetProcesses
            For Each p As Process In ps
                If p.ProcessName = "ED_updater" Then
                    Dim path As String
                    Try
                        ' Same main-module lookup as the first pass; a path that cannot be read
                        ' becomes "n/a" and matches no slot.
                        path = p.Modules(0).FileName
                    Catch ex As System.ComponentModel.Win32Exception
                        path = "n/a"
                    End Try
                    ' Example: with SLOT1_BUILDPATH = "D:\Sims\Build1", this branch matches
                    ' "D:\Sims\Build1\bin\ED_updater.exe" and the next one matches
                    ' "D:\Sims\Build1\ED_updater.exe".
                    If path = SLOT1_BUILDPATH & "\bin\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " UPDATING")
                        ' If the first pass already matched a DCS_updater for this slot, this
                        ' overwrites the item text with the ED_updater entry. The status is
                        ' "Updating" either way, so only the shown process name and path change.
                        PROCESSES_UPD_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT1.Text
                        PROCESSES_UPD_SLOT1.Visible = True
                        SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT1_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT1_BUILDPATH & "\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT1.Text
                        PROCESSES_UPD_SLOT1.Visible = True
                        SYSTRAY_UPDATER_SLOT1_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT1_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT2_BUILDPATH & "\bin\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT2.Text
                        PROCESSES_UPD_SLOT2.Visible = True
                        SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT2_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT2_BUILDPATH & "\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT2.Text
                        PROCESSES_UPD_SLOT2.Visible = True
                        SYSTRAY_UPDATER_SLOT2_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT2_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT3_BUILDPATH & "\bin\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT3.Text
                        PROCESSES_UPD_SLOT3.Visible = True
                        SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT3_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT3_BUILDPATH & "\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT3.Text
                        PROCESSES_UPD_SLOT3.Visible = True
                        SYSTRAY_UPDATER_SLOT3_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT3_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT4_BUILDPATH & "\bin\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT4.Text
                        PROCESSES_UPD_SLOT4.Visible = True
                        SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT4_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT4_BUILDPATH & "\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT4.Text
                        PROCESSES_UPD_SLOT4.Visible = True
                        SYSTRAY_UPDATER_SLOT4_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT4_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT5_BUILDPATH & "\bin\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT5.Text
                        PROCESSES_UPD_SLOT5.Visible = True
                        SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT5_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT5_BUILDPATH & "\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT5.Text
                        PROCESSES_UPD_SLOT5.Visible = True
                        SYSTRAY_UPDATER_SLOT5_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT5_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT6_BUILDPATH & "\bin\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT6.Text
                        PROCESSES_UPD_SLOT6.Visible = True
                        SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT6_UPDATER_STATUS = "Updating"
                    ElseIf path = SLOT6_BUILDPATH & "\ED_updater.exe" Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " UPDATING")
                        PROCESSES_UPD_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", p.ProcessName, ", Path: " & path)
                        SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Text = PROCESSES_UPD_SLOT6.Text
                        PROCESSES_UPD_SLOT6.Visible = True
                        SYSTRAY_UPDATER_SLOT6_ToolStripMenuItem.Visible = True
                        PROCESSES_UPD_NONE.Visible = False
                        SYSTRAY_UPDATER_NONE_ToolStripMenuItem.Visible = False
                        SLOT6_UPDATER_STATUS = "Updating"
                    End If
                End If
                ' Every Process from the second snapshot is disposed here, matched or not.
                p.Dispose()
            Next p
        Catch ex As Exception
            ' Logged once per failed pass. The slot buttons below are still rebuilt from whatever
            ' statuses were set before the failure.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO READ ED_updater.exe")
        End Try

        ' Each caption is five indented lines, built from the slot's fields: the name, sim and
        ' updater status, platform and branch, sim and updater versions, sim path and SG path.
        ' Only the updater status is computed in this method; the other fields are read as they
        ' stand.
        Button_SLOT1.Text = "   " & SLOT1_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT1_STATUS & ", Updater Status: " & SLOT1_UPDATER_STATUS & Environment.NewLine &
            "   Platform: " & SLOT1_PLATFORM & ", Branch: " & SLOT1_BRANCH & Environment.NewLine &
            "   Sim Version : " & SLOT1_BUILDVERSION & ", Updater Version : " & SLOT1_UPDATERVERSION & Environment.NewLine &
            "   Sim Path: " & SLOT1_BUILDPATH & Environment.NewLine &
            "   SG Path: " & SLOT1_SGPATH
        ' Slot 2's caption uses the same layout, so all six buttons stay aligned when shown
        ' together.
        Button_SLOT2.Text = "   " & SLOT2_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT2_STATUS & ", Updater Status: " & SLOT2_UPDATER_STATUS & Environment.NewLine &
            "   Platform: " & SLOT2_PLATFORM & ", Branch: " & SLOT2_BRANCH & Environment.NewLine &
            "   Sim Version : " & SLOT2_BUILDVERSION & ", Updater Version : " & SLOT2_UPDATERVERSION & Environment.NewLine &
            "   Sim Path: " & SLOT2_BUILDPATH & Environment.NewLine &
            "   SG Path: " & SLOT2_SGPATH
        ' Slot 3's caption is rebuilt the same way from the SLOT3 fields.
        Button_SLOT3.Text = "   " & SLOT3_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT3_STATUS & ", Updater Status: " & SLOT3_UPDATER_STATUS & Environment.NewLine &
            "   Platform: " & SLOT3_PLATFORM & ", Branch: " & SLOT3_BRANCH & Environment.NewLine &
            "   Sim Version : " & SLOT3_BUILDVERSION & ", Updater Version : " & SLOT3_UPDATERVERSION & Environment.NewLine &
            "   Sim Path: " & SLOT3_BUILDPATH & Environment.NewLine &
            "   SG Path: " & SLOT3_SGPATH
        ' Slot 4's caption is rebuilt the same way; its updater status is "Idle" unless a pass
        ' above matched its build path.
        Button_SLOT4.Text = "   " & SLOT4_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT4_STATUS & ", Updater Status: " & SLOT4_UPDATER_STATUS & Environment.NewLine &
            "   Platform: " & SLOT4_PLATFORM & ", Branch: " & SLOT4_BRANCH & Environment.NewLine &
            "   Sim Version : " & SLOT4_BUILDVERSION & ", Updater Version : " & SLOT4_UPDATERVERSION & Environment.NewLine &
            "   Sim Path: " & SLOT4_BUILDPATH & Environment.NewLine &
            "   SG Path: " & SLOT4_SGPATH
        ' Slot 5's caption is rebuilt the same way from the SLOT5 fields.
        Button_SLOT5.Text = "   " & SLOT5_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT5_STATUS & ", Updater Status: " & SLOT5_UPDATER_STATUS & Environment.NewLine &
            "   Platform: " & SLOT5_PLATFORM & ", Branch: " & SLOT5_BRANCH & Environment.NewLine &
            "   Sim Version : " & SLOT5_BUILDVERSION & ", Updater Version : " & SLOT5_UPDATERVERSION & Environment.NewLine &
            "   Sim Path: " & SLOT5_BUILDPATH & Environment.NewLine &
            "   SG Path: " & SLOT5_SGPATH
        ' Slot 6 is the last button. Every caption is rewritten on each call, even for slots whose
        ' status did not change.
        Button_SLOT6.Text = "   " & SLOT6_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT6_STATUS & ", Updater Status: " & SLOT6_UPDATER_STATUS & Environment.NewLine &
            "   Platform: " & SLOT6_PLATFORM & ", Branch: " & SLOT6_BRANCH & Environment.NewLine &
            "   Sim Version : " & SLOT6_BUILDVERSION & ", Updater Version : " & SLOT6_UPDATERVERSION & Environment.NewLine &
            "   Sim Path: " & SLOT6_BUILDPATH & Environment.NewLine &
            "   SG Path: " & SLOT6_SGPATH
    End Sub

End Class
