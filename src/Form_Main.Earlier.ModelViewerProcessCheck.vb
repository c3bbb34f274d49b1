' Refreshes the form's list of running model viewer processes, which appears in both a context
' menu and a tray menu, each with six build slots and a "none" entry. The method first counts
' processes with either executable name to write a log header and size the context menu. It then
' hides every slot, shows the "none" entries, and walks the full process list twice, once for each
' executable name. Each process's main-module path is compared with each slot's build path plus a
' bin or bin-mt subfolder. A match logs the build, writes one label into both menus and hides the
' "none" entries, and Option Compare Text makes those comparisons ignore letter case.
Option Compare Text
Imports System.ComponentModel
Imports System.IO
Imports Newtonsoft.Json
Imports MetroSet_UI.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports DCS_Updater_GUI_Utility.FileUnblocker
Imports Microsoft.Win32
Imports System.Runtime.CompilerServices

Partial Public Class Form_Main
    Inherits MetroSetForm
    ''' <summary>
    ''' Takes no arguments and returns nothing. Its whole result is the log lines and the text and
    ''' visibility of the twelve slot items and two "none" items. Every slot is hidden before the
    ''' scans, so each call rebuilds both menus from the current processes rather than adding to
    ''' what an earlier call showed.
    ''' </summary>
    Private Sub CHECK_SIM_MODELVIEWER_PROCESSES()

        ' Each log entry starts on a new line and carries the same CUR_DATE, TIME and CAT_CHK
        ' prefix as the other log lines in this method.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Model Viewer Processes")

        'Check for Running Processes
        Dim mvProcs As Process() = Process.GetProcessesByName("ModelViewer") 'DCS World
        Dim q As Process() = Process.GetProcessesByName("ModelViewer2") 'DCS World OpenBeta

        ' Only this count is kept from the two arrays. The later loops take fresh process
        ' snapshots, so a viewer that starts or exits in between can make the header and the
        ' listed slots disagree.
        Dim totalItems As Integer = mvProcs.Count + q.Count
        ' Each Process object holds a handle, so both arrays are disposed as soon as the count is
        ' taken, because none of their entries is used again.
        For Each mp As Process In mvProcs
            mp.Dispose()
        Next
        For Each qp As Process In q
            qp.Dispose()
        Next
        ' A count of zero means neither executable name is running, so no slot can match later and
        ' the "none" entries will stay visible.
        If totalItems = 0 Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "No Running Model Viewer Processes")
            ' With nothing running, auto-sizing is switched off and the menu is pinned to 217 by
            ' 82. The else branch turns AutoSize back on, so this fixed size lasts only until a
            ' later call finds a viewer.
            ContextMenuStrip_MV_PROCESSES.AutoSize = False
            ContextMenuStrip_MV_PROCESSES.Width = 217
            ContextMenuStrip_MV_PROCESSES.Height = 82
        Else
            ' Counts are never negative, so inside the else this test always holds. A process with
            ' a matching name but a path outside every slot still counts here, which can log the
            ' "Running" header with no slot lines below it and "none" still shown.
            If totalItems > 0 Then
                ContextMenuStrip_MV_PROCESSES.AutoSize = True
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Running Model Viewer Processes:")
            End If
        End If

        'Hide Process Menu Items
        PROCESSES_MDL_SLOT1.Visible = False
        PROCESSES_MDL_SLOT2.Visible = False
        PROCESSES_MDL_SLOT3.Visible = False
        PROCESSES_MDL_SLOT4.Visible = False
        PROCESSES_MDL_SLOT5.Visible = False
        PROCESSES_MDL_SLOT6.Visible = False

        ' The tray menu has its own six slot items, and they are reset alongside the context menu
        ' items so the two lists always show the same slots.
        SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Visible = False
        SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Visible = False
        SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Visible = False
        SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Visible = False
        SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Visible = False
        SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Visible = False

        ' The "none" entries start visible and are hidden by the first matching branch in either
        ' loop, so they stay shown only when no slot matches.
        PROCESSES_MDL_NONE.Visible = True
        SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = True

        ' GetProcesses returns every process on the machine, and each one, matching or not, is
        ' disposed at the bottom of this loop.
        For Each P As Process In Process.GetProcesses

            'Title (DCS World)
            If (P.ProcessName = "ModelViewer") Then
                Dim app As String
                ' Modules(0) is the process's main module, and its FileName is the full path to
                ' the executable that was started.
                Try
                    app = P.Modules(0).FileName
                Catch ex As Win32Exception
                    ' Reading another process's modules throws Win32Exception when access is
                    ' denied. The placeholder "n/a" is shorter than any built path ending in
                    ' "\bin\ModelViewer.exe", so it can never match a slot and the process is
                    ' skipped.
                    app = "n/a"
                End Try

                ' The match is on the whole path string, so a slot's build path must be stored
                ' as the process reports it, though letter case may differ. It must also have no
                ' trailing backslash: "D:\Sim\" builds "D:\Sim\\bin\ModelViewer.exe" and never
                ' matches. The first matching branch wins, so if two slots share a build path,
                ' only the lower-numbered slot is listed.
                If (app = SLOT1_BUILDPATH + "\bin\ModelViewer.exe") Then
                    ' Both the bin and bin-mt branches write the same log text, so the log names
                    ' the build but not which subfolder the viewer runs from.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " MODEL VIEWER RUNNING")
                    ' With a build name "Main" and path "D:\Sim\bin\ModelViewer.exe" this yields
                    ' "Main | Process : ModelViewer , Path: D:\Sim\bin\ModelViewer.exe". The space
                    ' before the comma comes from "{0} {1}" with {1} starting with ", Path: ".
                    PROCESSES_MDL_SLOT1.Text = String.Format(SLOT1_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    ' The tray item copies the context menu item's text instead of formatting it
                    ' again, so the two labels stay identical.
                    SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT1.Text
                    SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT1.Visible = True
                    ' Hiding "none" is repeated in every branch because any single match is enough
                    ' to make the lists non-empty.
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT1_BUILDPATH + "\bin-mt\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT1.Text = String.Format(SLOT1_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT1.Text
                    SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT1.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT2_BUILDPATH + "\bin\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT2.Text = String.Format(SLOT2_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT2.Text
                    SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT2.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT2_BUILDPATH + "\bin-mt\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT2.Text = String.Format(SLOT2_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT2.Text
                    SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT2.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT3_BUILDPATH + "\bin\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT3.Text = String.Format(SLOT3_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT3.Text
                    SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT3.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT3_BUILDPATH + "\bin-mt\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT3.Text = String.Format(SLOT3_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT3.Text
                    SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT3.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT4_BUILDPATH + "\bin\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT4.Text = String.Format(SLOT4_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT4.Text
                    SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT4.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT4_BUILDPATH + "\bin-mt\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT4.Text = String.Format(SLOT4_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT4.Text
                    SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT4.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT5_BUILDPATH + "\bin\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT5.Text = String.Format(SLOT5_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT5.Text
                    SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT5.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT5_BUILDPATH + "\bin-mt\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT5.Text = String.Format(SLOT5_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT5.Text
                    SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT5.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT6_BUILDPATH + "\bin\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT6.Text = String.Format(SLOT6_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT6.Text
                    SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT6.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app = SLOT6_BUILDPATH + "\bin-mt\ModelViewer.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT6.Text = String.Format(SLOT6_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app)
                    SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT6.Text
                    SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT6.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                End If

            End If
            ' Disposal happens after the If, so it covers processes of every name, including those
            ' whose module read failed.
            P.Dispose()
        Next

        ' This second pass repeats the first for the "ModelViewer2" executable. It runs after the
        ' first loop, so a slot running both executables ends up labelled with the ModelViewer2
        ' process.
        For Each P As Process In Process.GetProcesses

            'OpenBeta
            If (P.ProcessName = "ModelViewer2") Then
                Dim app2 As String
                Try
                    ' As in the first loop, a denied module read leaves "n/a". That can never
                    ' equal a built path ending in "\bin\ModelViewer2.exe", so the process matches
                    ' no slot.
                    app2 = P.Modules(0).FileName
                Catch ex As Win32Exception
                    app2 = "n/a"
                End Try

                ' Build paths are the same slot settings as in the first loop, and only the
                ' executable name changes. Whichever viewer runs from a slot's folder is listed
                ' under that slot.
                If (app2 = SLOT1_BUILDPATH + "\bin\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " MODEL VIEWER RUNNING")
                    ' The label format is the same as in the first loop, with the process name
                    ' showing ModelViewer2. That name is the only visible sign of which executable
                    ' is running.
                    PROCESSES_MDL_SLOT1.Text = String.Format(SLOT1_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT1.Text
                    SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT1.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT1_BUILDPATH + "\bin-mt\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT1.Text = String.Format(SLOT1_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT1.Text
                    SYSTRAY_MODELVIEWER_SLOT1_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT1.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT2_BUILDPATH + "\bin\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT2.Text = String.Format(SLOT2_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT2.Text
                    SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT2.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT2_BUILDPATH + "\bin-mt\ModelViewer2.exe") Then
                    ' Slot two's bin-mt variant maps to the same menu items as its bin variant, so
                    ' a later match replaces an earlier label for the slot.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT2.Text = String.Format(SLOT2_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT2.Text
                    SYSTRAY_MODELVIEWER_SLOT2_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT2.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT3_BUILDPATH + "\bin\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT3.Text = String.Format(SLOT3_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT3.Text
                    SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT3.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT3_BUILDPATH + "\bin-mt\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT3.Text = String.Format(SLOT3_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT3.Text
                    SYSTRAY_MODELVIEWER_SLOT3_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT3.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT4_BUILDPATH + "\bin\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT4.Text = String.Format(SLOT4_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT4.Text
                    SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT4.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT4_BUILDPATH + "\bin-mt\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT4.Text = String.Format(SLOT4_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT4.Text
                    SYSTRAY_MODELVIEWER_SLOT4_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT4.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT5_BUILDPATH + "\bin\ModelViewer2.exe") Then
                    ' Slot five's branches mirror those of the first loop, with the ModelViewer2
                    ' executable name.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT5.Text = String.Format(SLOT5_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT5.Text
                    SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT5.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT5_BUILDPATH + "\bin-mt\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT5.Text = String.Format(SLOT5_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT5.Text
                    SYSTRAY_MODELVIEWER_SLOT5_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT5.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False


                ElseIf (app2 = SLOT6_BUILDPATH + "\bin\ModelViewer2.exe") Then
                    ' Slot six comes last here too. Unmatched ModelViewer2 processes change
                    ' nothing and are only disposed.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT6.Text = String.Format(SLOT6_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT6.Text
                    SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT6.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False

                ElseIf (app2 = SLOT6_BUILDPATH + "\bin-mt\ModelViewer2.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT6.Text = String.Format(SLOT6_BUILDNAME + " | Process : {0} {1}", P.ProcessName, ", Path: " + app2)
                    SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Text = PROCESSES_MDL_SLOT6.Text
                    SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Visible = True
                    PROCESSES_MDL_SLOT6.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    SYSTRAY_MODELVIEWER_NONE_ToolStripMenuItem.Visible = False


                End If
            End If
            ' As in the first loop, every enumerated process is disposed, whatever its name.
            P.Dispose()
        Next

    End Sub

End Class
