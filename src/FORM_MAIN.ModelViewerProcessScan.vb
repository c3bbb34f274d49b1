' Rebuilds the model viewer processes menu from a live process scan and logs what it finds to the
' home log box. CHECK_SIM_MODELVIEWER_PROCESSES first counts ModelViewer and ModelViewer2
' processes to pick the menu sizing. It then clears and hides every slot item and makes two passes
' over all processes, one for ModelViewer and then one for ModelViewer2. Each pass matches a
' process's main module path against the bin and bin-mt folders under the twelve SLOTn_BUILDPATH
' roots, then labels, shows and gives an icon to the matching slot item. The slot 6 to 10 kill
' handlers call it after their 500 ms pause, so the menu drops viewers they ended. Option Compare
' Text makes every path comparison here ignore case.
Option Compare Text
Imports System.IO
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Security.Permissions
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Check Sim Model Viewer Processes Menu"

#Region "Check For Running Model Viewer Processes Methods"
    ''' <summary>
    ''' Scans the running ModelViewer and ModelViewer2 processes and matches each by full executable
    ''' path to one of twelve build slots, under either the bin or the bin-mt folder. It logs each
    ''' process it finds and rebuilds the processes menu. It sets form controls directly, so it must
    ''' run on the UI thread.
    ''' </summary>
    Private Sub CHECK_SIM_MODELVIEWER_PROCESSES()

        'Adding Each Line From The Log Textbox And The Method Performed

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Model Viewer Processes")

        ' These counts only choose the menu sizing and the log header below. The loops take their
        ' own process snapshot, so a viewer that starts or exits in between can leave the count
        ' and the listed items out of step. Names are given without the .exe extension, as
        ' GetProcessesByName expects.
        Dim MODELVIEWER_PROCESSES = Process.GetProcessesByName("ModelViewer")
        ' GetProcessesByName matches whole names, so this array holds no ModelViewer processes and
        ' the first array holds no ModelViewer2 ones, and the two counts never overlap. With two
        ' ModelViewer and one ModelViewer2 running, the total below is 3.
        Dim MODELVIEWER2_PROCESSES = Process.GetProcessesByName("ModelViewer2")
        ' The total only picks between the two sizing branches below. It includes processes that
        ' match no slot. A lone ModelViewer started from another folder gives 1, so the menu
        ' switches to AutoSize and the header line is logged, yet the first pass lists nothing and
        ' the placeholder item stays visible.
        Dim MODELVIEWER_PROCESS_COUNT As Integer = MODELVIEWER_PROCESSES.Count + MODELVIEWER2_PROCESSES.Count
        ' Only the number of processes is kept, so each Process object from the count is disposed
        ' at once, before the full scans below open their own.
        For Each p As Process In MODELVIEWER_PROCESSES : p.Dispose() : Next
        ' This releases the ModelViewer2 array in the same way. Neither array is read again after
        ' this point.
        For Each p As Process In MODELVIEWER2_PROCESSES : p.Dispose() : Next

        ' A count can't be negative, so on every call exactly one of this branch and the ElseIf
        ' below runs.
        If MODELVIEWER_PROCESS_COUNT = 0 Then

            ' Unless a viewer starts between the count and the passes, this is the only line
            ' logged in the empty case, because the passes below then find nothing to match.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "No Running Model Viewer Processes")

            ' AutoSize goes off first so that the Width and Height set next are kept rather than
            ' recalculated. With nothing running, the menu gets a fixed 300 by 82 size.
            PROCESSES_MDL_MENU.AutoSize = False
            PROCESSES_MDL_MENU.Width = 300
            PROCESSES_MDL_MENU.Height = 82

        ElseIf MODELVIEWER_PROCESS_COUNT > 0 Then
            ' AutoSize lets the menu widen to fit the path text of the listed items, and it drops
            ' the fixed size left by an earlier empty scan.
            PROCESSES_MDL_MENU.AutoSize = True
            ' The header is appended before the passes run, so every MODEL VIEWER RUNNING line
            ' they write follows it. A viewer that matches no slot in the first pass adds no line
            ' under it.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Running Model Viewer Processes:")
        End If

        ''Sets Menu Item Images As Null So They Are reset With Object properties Update

        If PROCESSES_MDL_SLOT1.Image IsNot Nothing Then PROCESSES_MDL_SLOT1.Image.Dispose()
        ' Image is set to Nothing right after Dispose. The IsNot Nothing checks in the match
        ' branches then see no image, so a bitmap disposed here is never disposed a second time.
        PROCESSES_MDL_SLOT1.Image = Nothing
        ' Every item is cleared and hidden before the scan. Otherwise a slot whose viewer has
        ' exited since the last run would keep showing its old icon.
        If PROCESSES_MDL_SLOT2.Image IsNot Nothing Then PROCESSES_MDL_SLOT2.Image.Dispose()
        ' Slots 2 to 12 repeat the slot 1 reset. Each disposes its old bitmap before dropping the
        ' reference, because a match branch below replaces it with a fresh one from ToBitmap.
        PROCESSES_MDL_SLOT2.Image = Nothing
        If PROCESSES_MDL_SLOT3.Image IsNot Nothing Then PROCESSES_MDL_SLOT3.Image.Dispose()
        PROCESSES_MDL_SLOT3.Image = Nothing
        If PROCESSES_MDL_SLOT4.Image IsNot Nothing Then PROCESSES_MDL_SLOT4.Image.Dispose()
        PROCESSES_MDL_SLOT4.Image = Nothing
        If PROCESSES_MDL_SLOT5.Image IsNot Nothing Then PROCESSES_MDL_SLOT5.Image.Dispose()
        PROCESSES_MDL_SLOT5.Image = Nothing
        If PROCESSES_MDL_SLOT6.Image IsNot Nothing Then PROCESSES_MDL_SLOT6.Image.Dispose()
        PROCESSES_MDL_SLOT6.Image = Nothing
        If PROCESSES_MDL_SLOT7.Image IsNot Nothing Then PROCESSES_MDL_SLOT7.Image.Dispose()
        ' Slots 6 to 10 are the items whose Click handlers end viewers. Clearing them here, and
        ' hiding them below, means a slot with no running viewer offers nothing to click until a
        ' pass matches it again.
        PROCESSES_MDL_SLOT7.Image = Nothing
        If PROCESSES_MDL_SLOT8.Image IsNot Nothing Then PROCESSES_MDL_SLOT8.Image.Dispose()
        PROCESSES_MDL_SLOT8.Image = Nothing
        If PROCESSES_MDL_SLOT9.Image IsNot Nothing Then PROCESSES_MDL_SLOT9.Image.Dispose()
        PROCESSES_MDL_SLOT9.Image = Nothing
        If PROCESSES_MDL_SLOT10.Image IsNot Nothing Then PROCESSES_MDL_SLOT10.Image.Dispose()
        PROCESSES_MDL_SLOT10.Image = Nothing
        If PROCESSES_MDL_SLOT11.Image IsNot Nothing Then PROCESSES_MDL_SLOT11.Image.Dispose()
        PROCESSES_MDL_SLOT11.Image = Nothing
        If PROCESSES_MDL_SLOT12.Image IsNot Nothing Then PROCESSES_MDL_SLOT12.Image.Dispose()
        PROCESSES_MDL_SLOT12.Image = Nothing
        ' Unlike the slot items, the external item's image is dropped without Dispose. Neither
        ' pass in this method ever assigns it an image.
        PROCESSES_MDL_EXTSRC.Image = Nothing

        'Sets The Visibility Of All Options Inside Of The Processes Model Viewer Menu To False
        PROCESSES_MDL_SLOT1.Visible = False
        ' Hiding every item first means visibility after the scan reflects only this run. An item
        ' comes back only if a pass below matches a running process to it.
        PROCESSES_MDL_SLOT2.Visible = False
        PROCESSES_MDL_SLOT3.Visible = False
        PROCESSES_MDL_SLOT4.Visible = False
        PROCESSES_MDL_SLOT5.Visible = False
        PROCESSES_MDL_SLOT6.Visible = False
        PROCESSES_MDL_SLOT7.Visible = False
        PROCESSES_MDL_SLOT8.Visible = False
        PROCESSES_MDL_SLOT9.Visible = False
        PROCESSES_MDL_SLOT10.Visible = False
        PROCESSES_MDL_SLOT11.Visible = False
        PROCESSES_MDL_SLOT12.Visible = False
        ' The external item is hidden too. It reappears only when the second pass meets a
        ' ModelViewer2 that matches no slot, and a ModelViewer outside all slots never shows it.
        PROCESSES_MDL_EXTSRC.Visible = False
        ' The placeholder starts visible, and every branch that lists a process hides it. It stays
        ' visible only when neither pass shows an item.
        PROCESSES_MDL_NONE.Visible = True

        ' ProcessName carries no .exe extension, so it is compared with the bare name.
        ' ModelViewer2 does not equal ModelViewer, so those processes are skipped here and handled
        ' by the second pass.
        For Each a In Process.GetProcesses()

            ' Every process on the machine is enumerated and tested by name. Any process that
            ' fails this test goes straight to the Dispose at the end of the loop body.
            If PROC_NAME(a) = "ModelViewer" Then
                ' Declared inside the loop so that each process starts with its own path. The Try
                ' or the Catch always assigns it before it is compared.
                Dim FileNameModelViewer As String
                ' Only Win32Exception is caught here. Any other exception raised while reading the
                ' module leaves the method, and the remaining processes are not scanned.
                Try
                    ' Modules(0) is the main module, which gives the full path of the running exe.
                    ' Reading it throws Win32Exception when this tool can't open the process, for
                    ' instance one running with higher rights. The path then falls back to n/a
                    ' instead of stopping the whole scan.
                    FileNameModelViewer = a.Modules(0).FileName
                Catch e As System.ComponentModel.Win32Exception
                    ' "n/a" can't equal any of the paths built below, since they all end in
                    ' ModelViewer.exe, so an unreadable process matches no branch in this pass.
                    FileNameModelViewer = "n/a"
                End Try

                ' Matching is on the whole module path, so each SLOTn_BUILDPATH must have no
                ' trailing backslash. With D:\Sim the built path is D:\Sim\bin\ModelViewer.exe,
                ' but D:\Sim\ gives D:\Sim\\bin\ModelViewer.exe, which never matches. Slots are
                ' tried in order from 1 to 12 and the first equal path wins, so if two slots share
                ' a build path only the lower slot is shown.
                If FileNameModelViewer = SLOT1_BUILDPATH + "\bin\ModelViewer.exe" Then
                    ' This is the first test in the ElseIf chain, so a path equal to slot 1's bin
                    ' path never reaches any later slot test. The log text is the same for the bin
                    ' and bin-mt matches.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " MODEL VIEWER RUNNING")
                    ' The build name is joined into the format string itself, so a build name
                    ' holding { or } would make String.Format throw. With build name Sim A and
                    ' build path D:\Sim, the text is: Sim A | Process : ModelViewer , Path:
                    ' D:\Sim\bin\ModelViewer.exe.
                    PROCESSES_MDL_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    ' Each slot has one menu item. A second running process from the same path
                    ' overwrites this text and icon, so a slot lists at most one process.
                    PROCESSES_MDL_SLOT1.Visible = True
                    ' Each matching branch hides the placeholder, rather than the loop hiding it
                    ' once at the end. Setting it False again changes nothing, and it stays hidden
                    ' even if later processes match nothing.
                    PROCESSES_MDL_NONE.Visible = False
                    ' The icon path is the same one just compared, so the icon comes from the
                    ' executable file that is running.
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH + "\bin\ModelViewer.exe")
                    ' After the reset above, this Image is Nothing unless slot 1 was already
                    ' filled earlier in this same scan, for instance by a second ModelViewer from
                    ' the same folder. This Dispose therefore only releases a bitmap made during
                    ' this call.
                    If PROCESSES_MDL_SLOT1.Image IsNot Nothing Then PROCESSES_MDL_SLOT1.Image.Dispose()
                    ' ToBitmap creates a new Bitmap from the icon, so the menu item keeps its own
                    ' image and the icon can be disposed on the next line.
                    PROCESSES_MDL_SLOT1.Image = ToolbarIcon.ToBitmap()
                    ' The icon is needed only to produce the bitmap. Disposing it here keeps no
                    ' icon alive for each matched process.
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT1_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    ' The bin-mt branch repeats the bin branch; only the folder in the compared
                    ' path and in the icon path changes. With root D:\Sim it matches
                    ' D:\Sim\bin-mt\ModelViewer.exe.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " MODEL VIEWER RUNNING")
                    ' The label carries the actual module path, so the user can tell from it
                    ' whether the bin or the bin-mt viewer is running. The log line doesn't show
                    ' this.
                    PROCESSES_MDL_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT1.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    ' The icon path is rebuilt from the root, not taken from FileNameModelViewer.
                    ' The two are equal ignoring case here, since the comparison just succeeded.
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT1.Image IsNot Nothing Then PROCESSES_MDL_SLOT1.Image.Dispose()
                    PROCESSES_MDL_SLOT1.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT2_BUILDPATH + "\bin\ModelViewer.exe" Then
                    ' Slot 2 is reached only after both slot 1 tests fail. Each later pair of
                    ' branches keeps the same order, bin then bin-mt, up to slot 12.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " MODEL VIEWER RUNNING")
                    ' The format string begins with SLOT2_BUILDNAME, so the label reads as the
                    ' build name followed by the process name and the path. {0} and {1} are filled
                    ' from the two arguments after it.
                    PROCESSES_MDL_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT2.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT2.Image IsNot Nothing Then PROCESSES_MDL_SLOT2.Image.Dispose()
                    PROCESSES_MDL_SLOT2.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT2_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    ' A bin-mt match writes the same log text as the bin match for slot 2. Only
                    ' the menu label, which holds the path, shows which folder was used.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT2.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT2.Image IsNot Nothing Then PROCESSES_MDL_SLOT2.Image.Dispose()
                    PROCESSES_MDL_SLOT2.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT3_BUILDPATH + "\bin\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " MODEL VIEWER RUNNING")
                    ' With SLOT3_BUILDNAME Sim C and root E:\Builds\C, a viewer at
                    ' E:\Builds\C\bin\ModelViewer.exe is labelled Sim C | Process : ModelViewer ,
                    ' Path: E:\Builds\C\bin\ModelViewer.exe. The process name appears in whatever
                    ' case PROC_NAME returns it.
                    PROCESSES_MDL_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT3.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT3.Image IsNot Nothing Then PROCESSES_MDL_SLOT3.Image.Dispose()
                    PROCESSES_MDL_SLOT3.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT3_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    ' Because Option Compare Text is on, this test also matches a path that
                    ' differs only in case, such as E:\BUILDS\C\BIN-MT\modelviewer.exe.
                    PROCESSES_MDL_SLOT3.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT3.Image IsNot Nothing Then PROCESSES_MDL_SLOT3.Image.Dispose()
                    PROCESSES_MDL_SLOT3.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT4_BUILDPATH + "\bin\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT4.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    ' ExtractAssociatedIcon reads the icon from the file on disk, not from the
                    ' running process, so the icon reflects the executable as it is stored at that
                    ' path.
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT4.Image IsNot Nothing Then PROCESSES_MDL_SLOT4.Image.Dispose()
                    PROCESSES_MDL_SLOT4.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT4_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT4.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT4.Image IsNot Nothing Then PROCESSES_MDL_SLOT4.Image.Dispose()
                    PROCESSES_MDL_SLOT4.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT5_BUILDPATH + "\bin\ModelViewer.exe" Then
                    ' Every match branch runs the same steps in this order: log, label, show, hide
                    ' the placeholder, then set the icon. Anything thrown while getting the icon
                    ' comes after the item is already labelled and visible.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT5.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT5.Image IsNot Nothing Then PROCESSES_MDL_SLOT5.Image.Dispose()
                    PROCESSES_MDL_SLOT5.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT5_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT5.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT5.Image IsNot Nothing Then PROCESSES_MDL_SLOT5.Image.Dispose()
                    PROCESSES_MDL_SLOT5.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT6_BUILDPATH + "\bin\ModelViewer.exe" Then
                    ' PROCESSES_MDL_SLOT6_Click compares against these same two paths. Clicking
                    ' the item this branch shows therefore ends every ModelViewer and ModelViewer2
                    ' started from these folders, not only the one named in the label.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT6.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT6.Image IsNot Nothing Then PROCESSES_MDL_SLOT6.Image.Dispose()
                    PROCESSES_MDL_SLOT6.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT6_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    ' When that handler finishes its kills, it calls this method again. The reset
                    ' above then hides this item unless a slot 6 viewer is still running.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT6.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT6.Image IsNot Nothing Then PROCESSES_MDL_SLOT6.Image.Dispose()
                    PROCESSES_MDL_SLOT6.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT7_BUILDPATH + "\bin\ModelViewer.exe" Then
                    ' Slots 7 to 10 pair with their own Click handlers in the same way as slot 6.
                    ' Each of those handlers also ends by calling this method.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT7.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT7.Image IsNot Nothing Then PROCESSES_MDL_SLOT7.Image.Dispose()
                    PROCESSES_MDL_SLOT7.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT7_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT7.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT7.Image IsNot Nothing Then PROCESSES_MDL_SLOT7.Image.Dispose()
                    PROCESSES_MDL_SLOT7.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT8_BUILDPATH + "\bin\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT8.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT8.Image IsNot Nothing Then PROCESSES_MDL_SLOT8.Image.Dispose()
                    PROCESSES_MDL_SLOT8.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT8_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT8.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT8.Image IsNot Nothing Then PROCESSES_MDL_SLOT8.Image.Dispose()
                    PROCESSES_MDL_SLOT8.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT9_BUILDPATH + "\bin\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT9.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT9.Image IsNot Nothing Then PROCESSES_MDL_SLOT9.Image.Dispose()
                    PROCESSES_MDL_SLOT9.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT9_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT9.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT9.Image IsNot Nothing Then PROCESSES_MDL_SLOT9.Image.Dispose()
                    PROCESSES_MDL_SLOT9.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT10_BUILDPATH + "\bin\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT10.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT10.Image IsNot Nothing Then PROCESSES_MDL_SLOT10.Image.Dispose()
                    PROCESSES_MDL_SLOT10.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT10_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT10.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT10.Image IsNot Nothing Then PROCESSES_MDL_SLOT10.Image.Dispose()
                    PROCESSES_MDL_SLOT10.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT11_BUILDPATH + "\bin\ModelViewer.exe" Then
                    ' Slots 11 and 12 are matched, labelled and shown like the others, but none of
                    ' the PROCESSES_MDL_SLOT6_Click to SLOT10_Click handlers compares against
                    ' their paths.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT11.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT11.Image IsNot Nothing Then PROCESSES_MDL_SLOT11.Image.Dispose()
                    PROCESSES_MDL_SLOT11.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT11_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT11.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT11.Image IsNot Nothing Then PROCESSES_MDL_SLOT11.Image.Dispose()
                    PROCESSES_MDL_SLOT11.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT12_BUILDPATH + "\bin\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT12.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH + "\bin\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT12.Image IsNot Nothing Then PROCESSES_MDL_SLOT12.Image.Dispose()
                    PROCESSES_MDL_SLOT12.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT12_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    ' The slot 12 bin-mt test is the last branch of this pass. A ModelViewer that
                    ' fails it too is neither logged nor shown, and its only trace is the count
                    ' taken at the start.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT12.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH + "\bin-mt\ModelViewer.exe")
                    If PROCESSES_MDL_SLOT12.Image IsNot Nothing Then PROCESSES_MDL_SLOT12.Image.Dispose()
                    PROCESSES_MDL_SLOT12.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                End If

            End If
            ' Each process object is disposed, whether it matched or not. An exception thrown in a
            ' branch above leaves the method before this line, which also ends the scan.
            a.Dispose()

        Next

        ' This second pass runs after the ModelViewer pass. When one installation has both viewers
        ' running, the ModelViewer2 process overwrites that slot's text and icon. Unlike the first
        ' pass, this one has an Else branch, so every ModelViewer2 process that matches no slot is
        ' listed as an external source.
        For Each a In Process.GetProcesses()

            ' This is the name test for the second pass. ModelViewer processes, handled above,
            ' fail it here and go straight to Dispose.
            If PROC_NAME(a) = "ModelViewer2" Then
                Dim FileNameModelViewer As String
                Try
                    ' The path is read again from this pass's own snapshot. The value from the
                    ' first pass isn't reused, since each pass enumerates processes separately.
                    FileNameModelViewer = a.Modules(0).FileName
                Catch e As System.ComponentModel.Win32Exception
                    ' A ModelViewer2 process whose module can't be read never matches a slot,
                    ' because "n/a" can't equal any built path. It falls to the Else branch and
                    ' shows as an external source with Path: n/a.
                    FileNameModelViewer = "n/a"
                End Try

                ' This uses the same matching as the first pass, with ModelViewer2.exe in place of
                ' ModelViewer.exe. The log line doesn't say which viewer was found; only the
                ' process name in the menu text does.
                If FileNameModelViewer = SLOT1_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    ' A ModelViewer2 match logs the same MODEL VIEWER RUNNING text as a
                    ' ModelViewer match. A slot with both viewers running therefore logs two
                    ' identical lines, one from each pass.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " MODEL VIEWER RUNNING")
                    ' With slot 1 root D:\Sim and both viewers running from D:\Sim\bin, the first
                    ' pass labels slot 1 with ModelViewer. This line then replaces that label with
                    ' ModelViewer2 and the path D:\Sim\bin\ModelViewer2.exe.
                    PROCESSES_MDL_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT1.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    ' The icon now comes from ModelViewer2.exe, so after the label is replaced the
                    ' slot also shows that executable's icon.
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH + "\bin\ModelViewer2.exe")
                    ' Here the Image may already hold the bitmap the first pass set for this slot.
                    ' That bitmap is disposed before the ModelViewer2 icon takes its place.
                    If PROCESSES_MDL_SLOT1.Image IsNot Nothing Then PROCESSES_MDL_SLOT1.Image.Dispose()
                    PROCESSES_MDL_SLOT1.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT1_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    ' The bin-mt branch for ModelViewer2 follows the same steps, with bin-mt in
                    ' both the compared path and the icon path.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT1.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT1.Image IsNot Nothing Then PROCESSES_MDL_SLOT1.Image.Dispose()
                    PROCESSES_MDL_SLOT1.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT2_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    ' Slot 2 is tested only after both slot 1 ModelViewer2 paths fail. This is the
                    ' same order as the first pass, so two slots with the same root again resolve
                    ' to the lower one.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT2.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT2.Image IsNot Nothing Then PROCESSES_MDL_SLOT2.Image.Dispose()
                    PROCESSES_MDL_SLOT2.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT2_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT2.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT2.Image IsNot Nothing Then PROCESSES_MDL_SLOT2.Image.Dispose()
                    PROCESSES_MDL_SLOT2.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT3_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    ' A slot that the first pass left hidden can be shown here for the first time,
                    ' when only ModelViewer2 is running from that root.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT3.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT3.Image IsNot Nothing Then PROCESSES_MDL_SLOT3.Image.Dispose()
                    PROCESSES_MDL_SLOT3.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT3_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT3.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT3.Image IsNot Nothing Then PROCESSES_MDL_SLOT3.Image.Dispose()
                    PROCESSES_MDL_SLOT3.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT4_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT4.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT4.Image IsNot Nothing Then PROCESSES_MDL_SLOT4.Image.Dispose()
                    PROCESSES_MDL_SLOT4.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT4_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT4.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT4.Image IsNot Nothing Then PROCESSES_MDL_SLOT4.Image.Dispose()
                    PROCESSES_MDL_SLOT4.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT5_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    ' With slot 5 root F:\Five and a ModelViewer2 at
                    ' F:\Five\bin-mt\ModelViewer2.exe, this bin test fails and the bin-mt test
                    ' that follows matches.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT5.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT5.Image IsNot Nothing Then PROCESSES_MDL_SLOT5.Image.Dispose()
                    PROCESSES_MDL_SLOT5.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT5_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT5.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT5.Image IsNot Nothing Then PROCESSES_MDL_SLOT5.Image.Dispose()
                    PROCESSES_MDL_SLOT5.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT6_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    ' These are the paths that the second loop of PROCESSES_MDL_SLOT6_Click
                    ' compares against. An item filled here is therefore cleared by that handler's
                    ' kills together with any ModelViewer from the same folders.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT6.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT6.Image IsNot Nothing Then PROCESSES_MDL_SLOT6.Image.Dispose()
                    PROCESSES_MDL_SLOT6.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT6_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT6.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT6.Image IsNot Nothing Then PROCESSES_MDL_SLOT6.Image.Dispose()
                    PROCESSES_MDL_SLOT6.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT7_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    ' Slots 7 to 10 follow slot 6: their Click handlers scan for ModelViewer2 in a
                    ' second loop using these same bin and bin-mt paths.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT7.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT7.Image IsNot Nothing Then PROCESSES_MDL_SLOT7.Image.Dispose()
                    PROCESSES_MDL_SLOT7.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT7_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT7.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT7.Image IsNot Nothing Then PROCESSES_MDL_SLOT7.Image.Dispose()
                    PROCESSES_MDL_SLOT7.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT8_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT8.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT8.Image IsNot Nothing Then PROCESSES_MDL_SLOT8.Image.Dispose()
                    PROCESSES_MDL_SLOT8.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT8_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT8.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT8.Image IsNot Nothing Then PROCESSES_MDL_SLOT8.Image.Dispose()
                    PROCESSES_MDL_SLOT8.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT9_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT9.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT9.Image IsNot Nothing Then PROCESSES_MDL_SLOT9.Image.Dispose()
                    PROCESSES_MDL_SLOT9.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT9_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT9.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT9.Image IsNot Nothing Then PROCESSES_MDL_SLOT9.Image.Dispose()
                    PROCESSES_MDL_SLOT9.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT10_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT10.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT10.Image IsNot Nothing Then PROCESSES_MDL_SLOT10.Image.Dispose()
                    PROCESSES_MDL_SLOT10.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT10_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT10.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT10.Image IsNot Nothing Then PROCESSES_MDL_SLOT10.Image.Dispose()
                    PROCESSES_MDL_SLOT10.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT11_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    ' A ModelViewer2 from slot 11 or 12 gets a visible, labelled item, and it
                    ' never reaches the Else branch, so it isn't treated as an external source.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT11.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT11.Image IsNot Nothing Then PROCESSES_MDL_SLOT11.Image.Dispose()
                    PROCESSES_MDL_SLOT11.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT11_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT11.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT11.Image IsNot Nothing Then PROCESSES_MDL_SLOT11.Image.Dispose()
                    PROCESSES_MDL_SLOT11.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT12_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT12.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH + "\bin\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT12.Image IsNot Nothing Then PROCESSES_MDL_SLOT12.Image.Dispose()
                    PROCESSES_MDL_SLOT12.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                ElseIf FileNameModelViewer = SLOT12_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    ' This is the last slot test. A ModelViewer2 path that fails it reaches the
                    ' Else branch below, whereas an unmatched ModelViewer in the first pass is
                    ' simply skipped.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " MODEL VIEWER RUNNING")
                    PROCESSES_MDL_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    PROCESSES_MDL_SLOT12.Visible = True
                    PROCESSES_MDL_NONE.Visible = False
                    Dim ToolbarIcon = System.Drawing.Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH + "\bin-mt\ModelViewer2.exe")
                    If PROCESSES_MDL_SLOT12.Image IsNot Nothing Then PROCESSES_MDL_SLOT12.Image.Dispose()
                    PROCESSES_MDL_SLOT12.Image = ToolbarIcon.ToBitmap()
                    ToolbarIcon.Dispose()

                Else
                    '' Log For GUI
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "EXTERNAL SOURCE MODEL VIEWER RUNNING")
                    '' Set GUI
                    PROCESSES_MDL_EXTSRC.Text = String.Format("EXTERNAL SOURCE | Process : {0} {1}", PROC_NAME(a), ", Path: " + FileNameModelViewer)
                    ' There is only one external item, so with several external viewers only the
                    ' last one in this pass is shown. Its image is never set here, so it stays
                    ' without an icon after the reset above.
                    PROCESSES_MDL_EXTSRC.Visible = True
                    ' One external viewer is enough to hide the placeholder. A scan that finds
                    ' only unmatched ModelViewer2 processes shows just the external item.
                    PROCESSES_MDL_NONE.Visible = False
                    ' This method never clears this field. After a scan with no external viewer it
                    ' still holds the path from an earlier scan. With several external viewers it
                    ' holds the last one seen, and it can hold n/a when the path couldn't be read.
                    EXTERNAL_SRC_MODELVIEWER = FileNameModelViewer

                End If

            End If
            ' Disposed as in the first pass. Once this loop completes, every Process object from
            ' both passes has been released, and what the scan found lives only in the menu items,
            ' the log and EXTERNAL_SRC_MODELVIEWER.
            a.Dispose()

        Next

    End Sub
#End Region

#End Region

End Class
