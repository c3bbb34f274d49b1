' Scans the running processes for simulator executables and shows what it finds in the main form's
' log, its process context menu, its tray menu and the six slot buttons. CHECK_SIM_PROCESSES first
' counts processes named DCS or MAC to size the context menu. It then resets every slot to Idle,
' hides the slot menu entries and shows the NONE entries. Two passes over the process list, one
' for DCS and one for MAC, compare each process's executable path with the six slot build paths
' and set the matching slot to Running. The button captions are rebuilt last so they pick up the
' statuses set by those passes, and the ComponentModel import supplies the Win32Exception caught
' when a process's module list cannot be read.
Imports System.ComponentModel

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' Every call rebuilds the slot statuses and menu entries from scratch, so repeated calls give
    ''' the same result for the same process list and slot settings. It reads SLOTn_BUILDPATH and
    ''' SLOTn_BUILDNAME and writes SLOTn_STATUS, so the paths and names must already be loaded for
    ''' any slot to be matched.
    ''' </summary>
    Private Sub CHECK_SIM_PROCESSES()

        ' Each log entry starts on a new line, prefixed by CUR_DATE, TIME and CAT_CHK in that
        ' order, and is appended to the shared log text box.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Simulator Processes")


        ' GetProcessesByName takes the name without the .exe extension and returns an array, so
        ' Count is the number of matching processes. This count only sizes the menu and picks the
        ' log heading; the slot matching below rescans every process.
        Dim DCS_RUNNING = Process.GetProcessesByName("DCS").Count
        ' MAC is counted the same way; the two counts are only summed, never used apart.
        Dim MAC_RUNNING = Process.GetProcessesByName("MAC").Count

        ' Example: two DCS processes and no MAC give 2, which takes the ElseIf branch.
        Dim ALLPROCESSES = MAC_RUNNING + DCS_RUNNING

        ' A count cannot be negative, so exactly one of the two branches runs.
        If ALLPROCESSES = 0 Then

            ' This message is logged only in the zero case; the nonzero case logs a heading, and
            ' the per-slot RUNNING lines below follow it.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "No Running Simulator Processes")
            ' With nothing running, the menu shows only the NONE entry, so AutoSize is turned off
            ' and the menu is pinned at 217 by 82 pixels instead of shrinking to fit.
            ContextMenuStrip_SIM_PROCESSES.AutoSize = False
            ContextMenuStrip_SIM_PROCESSES.Width = 217
            ContextMenuStrip_SIM_PROCESSES.Height = 82

        ElseIf ALLPROCESSES > 0 Then

            ' When any DCS or MAC process exists, AutoSize lets the menu grow to fit the slot
            ' entries shown below. It stays on even if none of those processes matches a slot, and
            ' then only the NONE entry ends up visible.
            ContextMenuStrip_SIM_PROCESSES.AutoSize = True
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Running Simulator Processes:")

        End If

        ' Every slot starts as Idle on each call, and only a path match in the loops below sets
        ' Running. A slot whose simulator has exited therefore goes back to Idle on the next call.
        SLOT1_STATUS = "Idle"
        SLOT2_STATUS = "Idle"
        SLOT3_STATUS = "Idle"
        SLOT4_STATUS = "Idle"
        SLOT5_STATUS = "Idle"
        SLOT6_STATUS = "Idle"


        ' All slot entries are hidden and the NONE entry is shown as the default. Any matching
        ' branch below hides NONE again, so NONE stays visible only when no process matches any
        ' slot.
        PROCESSES_SIM_SLOT1.Visible = False
        PROCESSES_SIM_SLOT2.Visible = False
        PROCESSES_SIM_SLOT3.Visible = False
        PROCESSES_SIM_SLOT4.Visible = False
        PROCESSES_SIM_SLOT5.Visible = False
        PROCESSES_SIM_SLOT6.Visible = False
        PROCESSES_SIM_NONE.Visible = True

        ' The tray menu gets the same reset, so it mirrors the process context menu.
        SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Visible = False
        SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Visible = False
        SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Visible = False
        SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Visible = False
        SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Visible = False
        SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Visible = False
        SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = True

        ' This is assigned in either the Try or the Catch before every comparison, so it never
        ' carries a value from a previous process into a check.
        Dim SIMFILEPATH As String


        ' First pass: DCS executables. The loop variable name is reused in the MAC pass and holds
        ' whichever process is current, whatever slot it later matches.
        For Each PROCESSES_SLOT1 As Process In Process.GetProcesses

            ' ProcessName has no extension and is compared as a whole string, so only processes
            ' named DCS reach the path checks.
            If PROCESSES_SLOT1.ProcessName = "DCS" Then

                Try

                    ' Modules(0) is the process's main module, so FileName is the full path of the
                    ' running executable.
                    SIMFILEPATH = PROCESSES_SLOT1.Modules(0).FileName

                Catch ex As Win32Exception

                    ' Reading another process's modules raises Win32Exception when access is
                    ' refused or when the process's bitness differs from this application's. The
                    ' value n/a then matches no slot path, so that process is skipped without
                    ' stopping the scan.
                    SIMFILEPATH = "n/a"

                End Try

                ' The If/ElseIf chain checks slots 1 to 6, each with a bin and a bin-mt
                ' executable, and stops at the first equal path. If two slots share one build
                ' path, only the lower-numbered slot is marked. The build path must not end in a
                ' backslash: C:\Sim\ gives C:\Sim\\bin\DCS.exe, which does not equal
                ' C:\Sim\bin\DCS.exe.
                If SIMFILEPATH = SLOT1_BUILDPATH & "\bin\DCS.exe" Then

                    ' The log names the slot's build, not the process, so each matched process
                    ' adds one RUNNING line; two processes on one slot log it twice.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")

                    ' The format's {1} already begins with a comma. For example, a build named
                    ' Alpha at C:\Sim gives: Alpha | Process : DCS , Path: C:\Sim\bin\DCS.exe. If
                    ' several processes match one slot, the last one enumerated sets the text.
                    PROCESSES_SIM_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    ' The tray entry copies the context-menu text, so this line must follow the
                    ' line that builds that text.
                    SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT1.Text
                    SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT1.Visible = True
                    ' Hiding NONE again on each match does no harm; once hidden, it stays hidden
                    ' for the rest of the call.
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    ' This status feeds the button caption built at the end of the method.
                    SLOT1_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT1_BUILDPATH & "\bin-mt\DCS.exe" Then

                    ' The bin-mt branch does exactly what the bin branch does; only the expected
                    ' path differs.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT1.Text
                    SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT1.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT1_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT2_BUILDPATH & "\bin\DCS.exe" Then

                    ' Slots 2 to 6 repeat the slot 1 pattern with their own build path, name, menu
                    ' entries and status. A change to one branch has to be made in all twelve
                    ' branches of this pass and all twelve of the MAC pass.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT2.Text
                    SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT2.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT2_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT2_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT2.Text
                    SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT2.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT2_STATUS = "Running"


                ElseIf SIMFILEPATH = SLOT3_BUILDPATH & "\bin\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT3.Text
                    SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT3.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT3_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT3_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT3.Text
                    SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT3.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT3_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT4_BUILDPATH & "\bin\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT4.Text
                    SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT4.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT4_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT4_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT4.Text
                    SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT4.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT4_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT5_BUILDPATH & "\bin\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT5.Text
                    SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT5.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT5_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT5_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT5.Text
                    SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT5.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT5_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT6_BUILDPATH & "\bin\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT6.Text
                    SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT6.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT6_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT6_BUILDPATH & "\bin-mt\DCS.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT6.Text
                    SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_SLOT6.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT6_STATUS = "Running"

                End If

            End If

        Next


        ' Second pass: MAC executables, matched the same way against the same six build paths. It
        ' runs after the DCS pass, so when a slot has both a DCS and a MAC process running, the
        ' slot's menu text ends up showing the MAC one. The Running status is the same either way.
        For Each PROCESSES_SLOT1 As Process In Process.GetProcesses

            ' This is the same exact name check as in the first pass; DCS processes are ignored
            ' here.
            If PROCESSES_SLOT1.ProcessName = "MAC" Then

                Try

                    ' This is the same main-module lookup as the DCS pass, with the same n/a
                    ' fallback when Win32Exception is raised.
                    SIMFILEPATH = PROCESSES_SLOT1.Modules(0).FileName

                Catch ex As Win32Exception

                    SIMFILEPATH = "n/a"

                End Try

                ' The same first-match-wins order runs over slots 1 to 6, now expecting MAC.exe
                ' under bin or bin-mt of each build path.
                If SIMFILEPATH = SLOT1_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")

                    ' Here the entry is shown before the tray text is copied. The order has no
                    ' effect, because both happen before the method returns and the menu is
                    ' redrawn.
                    PROCESSES_SIM_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT1.Visible = True
                    SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT1.Text
                    SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    ' A slot already set to Running by the DCS pass is simply set to Running
                    ' again.
                    SLOT1_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT1_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT1.Visible = True
                    SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT1.Text
                    SYSTRAY_SIM_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT1_STATUS = "Running"


                ElseIf SIMFILEPATH = SLOT2_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT2.Visible = True
                    SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT2.Text
                    SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT2_STATUS = "Running"



                ElseIf SIMFILEPATH = SLOT2_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT2.Text
                    PROCESSES_SIM_SLOT2.Visible = True
                    SYSTRAY_SIM_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False

                    SLOT2_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT3_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT3.Visible = True
                    SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT3.Text
                    SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT3_STATUS = "Running"


                ElseIf SIMFILEPATH = SLOT3_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT3.Visible = True
                    SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT3.Text
                    SYSTRAY_SIM_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT3_STATUS = "Running"


                ElseIf SIMFILEPATH = SLOT4_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT4.Visible = True
                    SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT4.Text
                    SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT4_STATUS = "Running"


                ElseIf SIMFILEPATH = SLOT4_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT4.Visible = True
                    SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT4.Text
                    SYSTRAY_SIM_SLOT4_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT4_STATUS = "Running"


                ElseIf SIMFILEPATH = SLOT5_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT5.Visible = True
                    SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT5.Text
                    SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT5_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT5_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT5.Visible = True
                    SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT5.Text
                    SYSTRAY_SIM_SLOT5_ToolStripMenuItem.Visible = True
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT5_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT6_BUILDPATH & "\bin\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT6.Visible = True
                    SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Visible = True
                    SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT6.Text
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT6_STATUS = "Running"

                ElseIf SIMFILEPATH = SLOT6_BUILDPATH & "\bin-mt\MAC.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")

                    PROCESSES_SIM_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROCESSES_SLOT1.ProcessName, ", Path: " & SIMFILEPATH)
                    PROCESSES_SIM_SLOT6.Visible = True
                    SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Visible = True
                    SYSTRAY_SIM_SLOT6_ToolStripMenuItem.Text = PROCESSES_SIM_SLOT6.Text
                    PROCESSES_SIM_NONE.Visible = False
                    SYSTRAY_SIM_NONE_ToolStripMenuItem.Visible = False
                    SLOT6_STATUS = "Running"

                End If

            End If

        Next


        'SET BUTTONS TEXT

        Button_SLOT1.Text = "   " & SLOT1_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT1_STATUS & ", Updater Status: " & SLOT1_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT1_PLATFORM & ", Branch: " & SLOT1_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT1_BUILDVERSION & ", Updater Version : " & SLOT1_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT1_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT1_SGPATH
        ' Captions for slots 2 to 6 follow the slot 1 layout: six lines, each indented by three
        ' spaces. The lines hold the build name; the sim status from this scan and the updater
        ' status; the platform and branch; the sim and updater versions; the sim path; and the SG
        ' path. Only the sim status is set by this method; the other values are used as they
        ' stand.
        Button_SLOT2.Text = "   " & SLOT2_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT2_STATUS & ", Updater Status: " & SLOT2_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT2_PLATFORM & ", Branch: " & SLOT2_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT2_BUILDVERSION & ", Updater Version : " & SLOT2_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT2_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT2_SGPATH
        Button_SLOT3.Text = "   " & SLOT3_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT3_STATUS & ", Updater Status: " & SLOT3_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT3_PLATFORM & ", Branch: " & SLOT3_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT3_BUILDVERSION & ", Updater Version : " & SLOT3_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT3_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT3_SGPATH
        Button_SLOT4.Text = "   " & SLOT4_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT4_STATUS & ", Updater Status: " & SLOT4_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT4_PLATFORM & ", Branch: " & SLOT4_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT4_BUILDVERSION & ", Updater Version : " & SLOT4_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT4_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT4_SGPATH
        Button_SLOT5.Text = "   " & SLOT5_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT5_STATUS & ", Updater Status: " & SLOT5_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT5_PLATFORM & ", Branch: " & SLOT5_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT5_BUILDVERSION & ", Updater Version : " & SLOT5_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT5_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT5_SGPATH
        ' Example: with slot 6 Idle, the second line of its caption reads Sim Status: Idle,
        ' Updater Status: followed by whatever SLOT6_UPDATER_STATUS holds.
        Button_SLOT6.Text = "   " & SLOT6_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT6_STATUS & ", Updater Status: " & SLOT6_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT6_PLATFORM & ", Branch: " & SLOT6_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT6_BUILDVERSION & ", Updater Version : " & SLOT6_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT6_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT6_SGPATH


    End Sub

End Class
