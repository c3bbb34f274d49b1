' Finds the running DCS_updater and ED_updater processes and ties each one to one of twelve
' install slots by comparing its full executable path with that slot's build path. The results go
' to the updater menu, the log and the twelve home buttons. CHECK_SIM_UPDATER_PROCESSES keeps a
' fixed order: log and count, size the menu, reset every status, icon and item, scan for
' DCS_updater, scan for ED_updater, and only then rebuild the buttons. The SLOTn_UPDATER_STATUS
' fields, the menu items and EXTERNAL_SRC_UPDATER are shared with the kill handlers, which call
' this method again after killing so the menu and buttons follow. Option Compare Text makes every
' string "=" here ignore case, and both the name tests and the path tests rely on that.
Option Compare Text
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports System.Management
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TaskbarClock
Imports System.Net.Security

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Rebuilds the updater-process menu and every slot's status button from the processes running
    ''' right now. Each call starts from a clean state, with all slots Idle and all menu items
    ''' hidden, so it can be called again and again and a slot whose updater has exited falls back
    ''' to Idle.
    ''' </summary>
    Private Sub CHECK_SIM_UPDATER_PROCESSES()
        ' This line is written before any count or scan, so in the log it always comes before the
        ' "No Running Updater Processes" or "Running Updater Processes:" line and before every
        ' per-slot "UPDATING" line from the same call.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Updater Processes")

        ' These two counts only set the menu size and choose the opening log line. The scans below
        ' read the process list again, so a process that starts or exits in between can make the
        ' count and the listed items disagree.
        Dim DCS_UPDATER_PROCESSES = Process.GetProcessesByName("DCS_updater")
        ' When no process has this name the array is empty, so its Count adds 0 to the total and
        ' its Dispose loop below does nothing.
        Dim ED_UPDATER_PROCESSES = Process.GetProcessesByName("ED_updater")

        ' For example, two DCS_updater processes and one ED_updater process give total = 3.
        Dim total = DCS_UPDATER_PROCESSES.Count + ED_UPDATER_PROCESSES.Count
        ' Only the two counts are used after this point, so each Process object in both arrays is
        ' disposed right away. The scans below take their own objects from GetProcesses and never
        ' look at these arrays again.
        For Each p As Process In DCS_UPDATER_PROCESSES : p.Dispose() : Next
        For Each p As Process In ED_UPDATER_PROCESSES : p.Dispose() : Next

        ' With nothing to list, the menu gets a fixed size for the lone "none" item. Otherwise it
        ' grows to fit the item texts, which hold full paths. A count can't be negative, so the
        ' ElseIf works as a plain Else.
        If total = 0 Then
            ' This message depends only on the counts. If an updater starts between the count and
            ' the scans, the scans can still list it, and the menu then keeps the fixed size set
            ' here for that call.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "No Running Updater Processes")
            ' AutoSize is switched off before Width and Height are set, because with AutoSize on
            ' the menu computes its own size and the fixed 300 by 82 would not hold.
            PROCESSES_UPD_MENU.AutoSize = False
            PROCESSES_UPD_MENU.Width = 300
            PROCESSES_UPD_MENU.Height = 82
        ElseIf total > 0 Then
            ' Turning AutoSize back on undoes the fixed size that an earlier call may have set
            ' when nothing was running, so the menu grows to fit the longest visible item text.
            PROCESSES_UPD_MENU.AutoSize = True
            ' The colon makes this a header. The "UPDATING" lines written during the two scans
            ' follow it as the list. An ED_updater that matches no slot is counted in total but
            ' writes no line, so the header can be followed by fewer lines than the count.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Running Updater Processes:")

        End If

        ' This reset has to come before both scans. The scans only ever set a status to "Updating"
        ' and never back, so without it a finished updater would keep its slot marked as updating.
        SLOT1_UPDATER_STATUS = "Idle"
        SLOT2_UPDATER_STATUS = "Idle"
        SLOT3_UPDATER_STATUS = "Idle"
        SLOT4_UPDATER_STATUS = "Idle"
        SLOT5_UPDATER_STATUS = "Idle"
        SLOT6_UPDATER_STATUS = "Idle"
        SLOT7_UPDATER_STATUS = "Idle"
        SLOT8_UPDATER_STATUS = "Idle"
        SLOT9_UPDATER_STATUS = "Idle"
        SLOT10_UPDATER_STATUS = "Idle"
        SLOT11_UPDATER_STATUS = "Idle"
        SLOT12_UPDATER_STATUS = "Idle"

        ' Icons are cleared so an item reused later doesn't show the icon from a previous call.
        If PROCESSES_UPD_SLOT1.Image IsNot Nothing Then PROCESSES_UPD_SLOT1.Image.Dispose()
        ' Image.Dispose runs before the reference is dropped, so the bitmap's GDI resources are
        ' freed at once instead of waiting for finalization. The same Dispose-then-clear pair
        ' repeats for every slot item below.
        PROCESSES_UPD_SLOT1.Image = Nothing
        If PROCESSES_UPD_SLOT2.Image IsNot Nothing Then PROCESSES_UPD_SLOT2.Image.Dispose()
        PROCESSES_UPD_SLOT2.Image = Nothing
        If PROCESSES_UPD_SLOT3.Image IsNot Nothing Then PROCESSES_UPD_SLOT3.Image.Dispose()
        PROCESSES_UPD_SLOT3.Image = Nothing
        If PROCESSES_UPD_SLOT4.Image IsNot Nothing Then PROCESSES_UPD_SLOT4.Image.Dispose()
        PROCESSES_UPD_SLOT4.Image = Nothing
        If PROCESSES_UPD_SLOT5.Image IsNot Nothing Then PROCESSES_UPD_SLOT5.Image.Dispose()
        PROCESSES_UPD_SLOT5.Image = Nothing
        If PROCESSES_UPD_SLOT6.Image IsNot Nothing Then PROCESSES_UPD_SLOT6.Image.Dispose()
        PROCESSES_UPD_SLOT6.Image = Nothing
        If PROCESSES_UPD_SLOT7.Image IsNot Nothing Then PROCESSES_UPD_SLOT7.Image.Dispose()
        PROCESSES_UPD_SLOT7.Image = Nothing
        If PROCESSES_UPD_SLOT8.Image IsNot Nothing Then PROCESSES_UPD_SLOT8.Image.Dispose()
        PROCESSES_UPD_SLOT8.Image = Nothing
        If PROCESSES_UPD_SLOT9.Image IsNot Nothing Then PROCESSES_UPD_SLOT9.Image.Dispose()
        PROCESSES_UPD_SLOT9.Image = Nothing
        If PROCESSES_UPD_SLOT10.Image IsNot Nothing Then PROCESSES_UPD_SLOT10.Image.Dispose()
        PROCESSES_UPD_SLOT10.Image = Nothing
        If PROCESSES_UPD_SLOT11.Image IsNot Nothing Then PROCESSES_UPD_SLOT11.Image.Dispose()
        PROCESSES_UPD_SLOT11.Image = Nothing
        If PROCESSES_UPD_SLOT12.Image IsNot Nothing Then PROCESSES_UPD_SLOT12.Image.Dispose()
        PROCESSES_UPD_SLOT12.Image = Nothing
        ' The external item is never given an icon in this method, so only its reference is
        ' cleared here, with no Dispose.
        PROCESSES_UPD_EXTSRC.Image = Nothing

        ' Items become visible again only through a match below, so entries for processes that are
        ' gone stay hidden.
        PROCESSES_UPD_SLOT1.Visible = False
        PROCESSES_UPD_SLOT2.Visible = False
        PROCESSES_UPD_SLOT3.Visible = False
        PROCESSES_UPD_SLOT4.Visible = False
        PROCESSES_UPD_SLOT5.Visible = False
        PROCESSES_UPD_SLOT6.Visible = False
        PROCESSES_UPD_SLOT7.Visible = False
        PROCESSES_UPD_SLOT8.Visible = False
        PROCESSES_UPD_SLOT9.Visible = False
        PROCESSES_UPD_SLOT10.Visible = False
        PROCESSES_UPD_SLOT11.Visible = False
        PROCESSES_UPD_SLOT12.Visible = False
        ' While the external item is hidden, its click handler, which kills by the path in
        ' EXTERNAL_SRC_UPDATER, cannot be reached from the menu. That path is not reset between
        ' calls. Hiding the item here keeps a path from an earlier call out of reach until this
        ' call finds a new unmatched DCS_updater.
        PROCESSES_UPD_EXTSRC.Visible = False

        ' Shown by default. Any listed match hides it again, including an external DCS_updater. An
        ' ED_updater whose path matches no slot is not listed and leaves it visible.
        PROCESSES_UPD_NONE.Visible = True

        ' Inside both scan loops the name Process is the loop variable, which hides the Process
        ' type in the loop body. Calls such as Process.Modules and Process.Dispose act on the
        ' current process object, not on the class.
        Try
            ' This walks the full process list again rather than the arrays counted above, so this
            ' loop and the count are separate snapshots.
            For Each Process As Process In Process.GetProcesses()

                ' ProcessName carries no ".exe" extension, so it is compared with the bare name.
                If PROC_NAME(Process) = "DCS_updater" Then

                    ' STRPATH is assigned in both the Try and the Catch, so it always holds a
                    ' value before the slot comparisons run.
                    Dim STRPATH As String
                    ' Only Win32Exception is handled here. Any other exception from reading the
                    ' path goes to the outer Catch and ends the whole DCS_updater pass, not just
                    ' this one process.
                    Try
                        ' Modules(0) is the main executable, so this gives the updater's full
                        ' path. Reading another process's modules throws Win32Exception when
                        ' access is denied, for example for an elevated updater or across a
                        ' 32-bit/64-bit mismatch. The path then falls back to "n/a".
                        STRPATH = Process.Modules(0).FileName

                    Catch Win32err As Win32Exception
                        ' "n/a" can never equal a slot path, because those always end in the
                        ' executable name. An unreadable DCS_updater is therefore reported as an
                        ' external source.
                        STRPATH = "n/a"


                    End Try

                    ' This is plain string equality on the full path. The configured build path
                    ' must be spelled as the system reports it (case aside), with no trailing
                    ' backslash, or the process counts as external. For example, SLOT1_BUILDPATH
                    ' "D:\Sims\Stable" matches only "D:\Sims\Stable\bin\DCS_updater.exe". Slots
                    ' are tried from 1 to 12 and the first equal path wins, so if two slots share
                    ' a build path only the lower-numbered one is marked.
                    If STRPATH = SLOT1_BUILDPATH & "\bin\DCS_updater.exe" Then

                        ' The log names the slot by SLOTn_BUILDNAME, while the match itself used
                        ' only SLOTn_BUILDPATH. Two slots with the same build name but different
                        ' paths therefore write identical log lines.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " UPDATING")

                        ' The item text comes out as, for example, "Stable | Process : DCS_updater
                        ' , Path: D:\Sims\Stable\bin\DCS_updater.exe". The build name is part of
                        ' the format string itself, so any brace in it is read as a format
                        ' placeholder.
                        PROCESSES_UPD_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        ' Apart from the ED_updater pass, a slot item becomes visible only here.
                        ' With AutoSize on, the menu widens to fit this text, which includes the
                        ' full executable path.
                        PROCESSES_UPD_SLOT1.Visible = True

                        ' Any slot match hides the "none" item.
                        PROCESSES_UPD_NONE.Visible = False

                        ' The slot's status button reads this value at the end of this method.
                        SLOT1_UPDATER_STATUS = "Updating"

                        ' The icon is taken from the same path that was just matched, which exists
                        ' because the process runs from it. Any exception here leaves the outer
                        ' Try and stops the rest of this scan.
                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\bin\DCS_updater.exe")
                        ' After the reset near the top, this Image is normally Nothing here. It is
                        ' set only when this slot was already matched earlier in the same call,
                        ' for example by a second DCS_updater running from the same path. The
                        ' older bitmap is then disposed before it is replaced.
                        If PROCESSES_UPD_SLOT1.Image IsNot Nothing Then PROCESSES_UPD_SLOT1.Image.Dispose()
                        PROCESSES_UPD_SLOT1.Image = ICONFILE.ToBitmap
                        ' ToBitmap produces a new Bitmap that does not depend on the Icon, so the
                        ' Icon is disposed straight away and only the bitmap lives on in the menu
                        ' item.
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT2_BUILDPATH & "\bin\DCS_updater.exe" Then

                        ' Slots 2 to 12 repeat the slot 1 block with their own fields. A change to
                        ' one block needs the same change in all twelve, and again in the
                        ' ED_updater pass below.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " UPDATING")

                        ' {1} receives ", Path: " already joined to the path, and the format
                        ' string puts a space before it, so the text shows a space before the
                        ' comma. For SLOT2_BUILDPATH "E:\Beta" the path part reads ", Path:
                        ' E:\Beta\bin\DCS_updater.exe".
                        PROCESSES_UPD_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT2.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT2_UPDATER_STATUS = "Updating"

                        ' The icon path is rebuilt from SLOT2_BUILDPATH rather than taken from
                        ' STRPATH. Under Option Compare Text the two only had to be equal apart
                        ' from letter case, and on the case-insensitive Windows file system both
                        ' spellings name the same file.
                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT2.Image IsNot Nothing Then PROCESSES_UPD_SLOT2.Image.Dispose()
                        PROCESSES_UPD_SLOT2.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT3_BUILDPATH & "\bin\DCS_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT3.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT3_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT3.Image IsNot Nothing Then PROCESSES_UPD_SLOT3.Image.Dispose()
                        PROCESSES_UPD_SLOT3.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT4_BUILDPATH & "\bin\DCS_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT4.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT4_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT4.Image IsNot Nothing Then PROCESSES_UPD_SLOT4.Image.Dispose()
                        PROCESSES_UPD_SLOT4.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT5_BUILDPATH & "\bin\DCS_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT5.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT5_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT5.Image IsNot Nothing Then PROCESSES_UPD_SLOT5.Image.Dispose()
                        PROCESSES_UPD_SLOT5.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT6_BUILDPATH & "\bin\DCS_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT6.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT6_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT6.Image IsNot Nothing Then PROCESSES_UPD_SLOT6.Image.Dispose()
                        PROCESSES_UPD_SLOT6.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT7_BUILDPATH & "\bin\DCS_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT7.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT7_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT7.Image IsNot Nothing Then PROCESSES_UPD_SLOT7.Image.Dispose()
                        PROCESSES_UPD_SLOT7.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT8_BUILDPATH & "\bin\DCS_updater.exe" Then

                        ' Slots 8 to 12 each have a click handler that kills their updater. Those
                        ' handlers search a fresh process list with the same path test, so the
                        ' menu item keeps no link to the process object listed here.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT8.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT8_UPDATER_STATUS = "Updating"

                        ' The slot 8 kill handler compares against the same "\bin\DCS_updater.exe"
                        ' path. A process shown under this item is one that handler would also
                        ' match, as long as SLOT8_BUILDPATH does not change between this scan and
                        ' the click.
                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT8.Image IsNot Nothing Then PROCESSES_UPD_SLOT8.Image.Dispose()
                        PROCESSES_UPD_SLOT8.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT9_BUILDPATH & "\bin\DCS_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT9.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT9_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT9.Image IsNot Nothing Then PROCESSES_UPD_SLOT9.Image.Dispose()
                        PROCESSES_UPD_SLOT9.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT10_BUILDPATH & "\bin\DCS_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT10.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT10_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT10.Image IsNot Nothing Then PROCESSES_UPD_SLOT10.Image.Dispose()
                        PROCESSES_UPD_SLOT10.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT11_BUILDPATH & "\bin\DCS_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT11.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT11_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT11.Image IsNot Nothing Then PROCESSES_UPD_SLOT11.Image.Dispose()
                        PROCESSES_UPD_SLOT11.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT12_BUILDPATH & "\bin\DCS_updater.exe" Then

                        ' Slot 12 is the last slot test. A DCS_updater whose path passes all
                        ' twelve tests falls to the Else and is listed as an external source, and
                        ' so is one whose path could not be read and became "n/a".
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT12.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT12_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\bin\DCS_updater.exe")
                        If PROCESSES_UPD_SLOT12.Image IsNot Nothing Then PROCESSES_UPD_SLOT12.Image.Dispose()
                        PROCESSES_UPD_SLOT12.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    Else

                        ' Every unmatched DCS_updater shares this one item. When there are
                        ' several, the last one seen sets the text.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "EXTERNAL SOURCE UPDATING")


                        ' Unlike the slot items, the external item gets no icon. Its format string
                        ' is a literal, so no brace from a build name reaches String.Format here.
                        PROCESSES_UPD_EXTSRC.Text = String.Format("EXTERNAL SOURCE | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_EXTSRC.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        ' This holds only the path of the last unmatched DCS_updater. It is not
                        ' reset at the start of this method, so it keeps its earlier value when no
                        ' external updater is found.
                        EXTERNAL_SRC_UPDATER = STRPATH
                    End If
                End If
                ' Each process from GetProcesses is disposed at the end of its iteration, matched
                ' or not. Only the strings and the icon bitmap taken from it are kept.
                Process.Dispose()
            Next
        Catch er As Exception
            ' Any exception ends the DCS_updater scan early. Matches already made stay in place,
            ' and the ED_updater scan below still runs because it has its own Try.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO READ DCS_updater.exe")

        End Try


        ' This is the second pass, for ED_updater. It runs after the DCS_updater pass and writes
        ' to the same slot items, so if both updaters of one slot are running, the ED_updater text
        ' and icon replace the DCS_updater ones.
        Try
            ' A new process list is taken for this pass. An updater that started after the first
            ' pass can still be found here, and one that exited since then may be missing.
            For Each Process As Process In Process.GetProcesses()

                ' Under Option Compare Text this test ignores case, so a process whose name is
                ' spelled "ED_Updater", as the kill handlers spell it, passes too. The paths below
                ' are compared the same way.
                If PROC_NAME(Process) = "ED_updater" Then

                    Dim STRPATH As String
                    Try
                        ' This is the same fallback as in the first pass. Here, though, "n/a"
                        ' matches no branch and there is no external branch, so an unreadable
                        ' ED_updater is neither listed nor logged.
                        STRPATH = Process.Modules(0).FileName

                    Catch Win32err As Win32Exception
                        STRPATH = "n/a"


                    End Try

                    ' For each slot, ED_updater is accepted in two places: under bin, tried first,
                    ' and then directly in the build root. Both mark the same slot.
                    If STRPATH = SLOT1_BUILDPATH & "\bin\ED_updater.exe" Then

                        ' If this slot was already marked in the DCS_updater pass, this writes a
                        ' second "UPDATING" line for the same slot. The status simply stays
                        ' "Updating".
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT1.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT1_UPDATER_STATUS = "Updating"

                        ' The icon is read from the bin path that just matched, using the
                        ' configured spelling of the build path rather than the spelling the
                        ' process reported.
                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT1.Image IsNot Nothing Then PROCESSES_UPD_SLOT1.Image.Dispose()
                        PROCESSES_UPD_SLOT1.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT1_BUILDPATH & "\ED_updater.exe" Then

                        ' In this build-root case the output is the same as in the bin case. Only
                        ' the expected path and the icon source differ.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT1.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT1_UPDATER_STATUS = "Updating"


                        ' The icon comes from the build root, matching the path that was compared
                        ' just above.
                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\ED_updater.exe")
                        ' The previous image may be the DCS_updater icon set for this slot in the
                        ' first pass. It is disposed here before the ED_updater icon replaces it.
                        If PROCESSES_UPD_SLOT1.Image IsNot Nothing Then PROCESSES_UPD_SLOT1.Image.Dispose()
                        PROCESSES_UPD_SLOT1.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT2_BUILDPATH & "\bin\ED_updater.exe" Then

                        ' Slots 2 to 12 each have the same pair of branches as slot 1, bin first
                        ' and build root second. A change to one branch needs the same change in
                        ' all 24, and in the matching tests of the slot 8 to 12 kill handlers.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT2.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT2_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT2.Image IsNot Nothing Then PROCESSES_UPD_SLOT2.Image.Dispose()
                        PROCESSES_UPD_SLOT2.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT2_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT2.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT2_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT2.Image IsNot Nothing Then PROCESSES_UPD_SLOT2.Image.Dispose()
                        PROCESSES_UPD_SLOT2.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT3_BUILDPATH & "\bin\ED_updater.exe" Then

                        ' For SLOT3_BUILDPATH "F:\Sim" this branch expects
                        ' "F:\Sim\bin\ED_updater.exe" and the next one "F:\Sim\ED_updater.exe". A
                        ' copy in any other subfolder matches neither and is not listed.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT3.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT3_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT3.Image IsNot Nothing Then PROCESSES_UPD_SLOT3.Image.Dispose()
                        PROCESSES_UPD_SLOT3.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT3_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT3.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT3_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT3.Image IsNot Nothing Then PROCESSES_UPD_SLOT3.Image.Dispose()
                        PROCESSES_UPD_SLOT3.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT4_BUILDPATH & "\bin\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT4.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT4_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT4.Image IsNot Nothing Then PROCESSES_UPD_SLOT4.Image.Dispose()
                        PROCESSES_UPD_SLOT4.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT4_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT4.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT4_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT4.Image IsNot Nothing Then PROCESSES_UPD_SLOT4.Image.Dispose()
                        PROCESSES_UPD_SLOT4.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT5_BUILDPATH & "\bin\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT5.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT5_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT5.Image IsNot Nothing Then PROCESSES_UPD_SLOT5.Image.Dispose()
                        PROCESSES_UPD_SLOT5.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT5_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT5.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT5_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT5.Image IsNot Nothing Then PROCESSES_UPD_SLOT5.Image.Dispose()
                        PROCESSES_UPD_SLOT5.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT6_BUILDPATH & "\bin\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT6.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT6_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT6.Image IsNot Nothing Then PROCESSES_UPD_SLOT6.Image.Dispose()
                        PROCESSES_UPD_SLOT6.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT6_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT6.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT6_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT6.Image IsNot Nothing Then PROCESSES_UPD_SLOT6.Image.Dispose()
                        PROCESSES_UPD_SLOT6.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT7_BUILDPATH & "\bin\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT7.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT7_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT7.Image IsNot Nothing Then PROCESSES_UPD_SLOT7.Image.Dispose()
                        PROCESSES_UPD_SLOT7.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT7_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT7.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT7_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT7.Image IsNot Nothing Then PROCESSES_UPD_SLOT7.Image.Dispose()
                        PROCESSES_UPD_SLOT7.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT8_BUILDPATH & "\bin\ED_updater.exe" Then

                        ' The slot 8 kill handler accepts ED_Updater in these same two places, bin
                        ' and build root. An updater listed under this item is therefore one that
                        ' handler would try to kill.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT8.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT8_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT8.Image IsNot Nothing Then PROCESSES_UPD_SLOT8.Image.Dispose()
                        PROCESSES_UPD_SLOT8.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT8_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT8.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT8_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT8.Image IsNot Nothing Then PROCESSES_UPD_SLOT8.Image.Dispose()
                        PROCESSES_UPD_SLOT8.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT9_BUILDPATH & "\bin\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT9.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT9_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT9.Image IsNot Nothing Then PROCESSES_UPD_SLOT9.Image.Dispose()
                        PROCESSES_UPD_SLOT9.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT9_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " UPDATING")


                        PROCESSES_UPD_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT9.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT9_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT9.Image IsNot Nothing Then PROCESSES_UPD_SLOT9.Image.Dispose()
                        PROCESSES_UPD_SLOT9.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT10_BUILDPATH & "\bin\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT10.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT10_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT10.Image IsNot Nothing Then PROCESSES_UPD_SLOT10.Image.Dispose()
                        PROCESSES_UPD_SLOT10.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT10_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " UPDATING")


                        PROCESSES_UPD_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT10.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT10_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT10.Image IsNot Nothing Then PROCESSES_UPD_SLOT10.Image.Dispose()
                        PROCESSES_UPD_SLOT10.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT11_BUILDPATH & "\bin\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT11.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT11_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT11.Image IsNot Nothing Then PROCESSES_UPD_SLOT11.Image.Dispose()
                        PROCESSES_UPD_SLOT11.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()


                    ElseIf STRPATH = SLOT11_BUILDPATH & "\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " UPDATING")


                        PROCESSES_UPD_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT11.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT11_UPDATER_STATUS = "Updating"

                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT11.Image IsNot Nothing Then PROCESSES_UPD_SLOT11.Image.Dispose()
                        PROCESSES_UPD_SLOT11.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT12_BUILDPATH & "\bin\ED_updater.exe" Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT12.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT12_UPDATER_STATUS = "Updating"


                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\bin\ED_updater.exe")
                        If PROCESSES_UPD_SLOT12.Image IsNot Nothing Then PROCESSES_UPD_SLOT12.Image.Dispose()
                        PROCESSES_UPD_SLOT12.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()

                    ElseIf STRPATH = SLOT12_BUILDPATH & "\ED_updater.exe" Then

                        ' This is the last branch, and there is no Else. An ED_updater at any
                        ' other readable path gets no log line, no item and no status change,
                        ' although it was counted in total.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " UPDATING")

                        PROCESSES_UPD_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(Process), ", Path: " & STRPATH)
                        PROCESSES_UPD_SLOT12.Visible = True

                        PROCESSES_UPD_NONE.Visible = False

                        SLOT12_UPDATER_STATUS = "Updating"


                        Dim ICONFILE = System.Drawing.Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\ED_updater.exe")
                        If PROCESSES_UPD_SLOT12.Image IsNot Nothing Then PROCESSES_UPD_SLOT12.Image.Dispose()
                        PROCESSES_UPD_SLOT12.Image = ICONFILE.ToBitmap
                        ICONFILE.Dispose()
                    End If
                End If
                ' As in the first pass, each process is disposed at the end of its iteration,
                ' whether or not it matched.
                Process.Dispose()
            Next
        Catch er As Exception
            ' As in the first pass, an exception here stops only the ED_updater scan. The status
            ' buttons below are still rebuilt.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO READ ED_updater.exe")

        End Try

        ' Buttons are rebuilt only after both scans, so they show the final UPDATER_STATUS of this
        ' call. Each button text has six lines: the name, sim and updater status, platform and
        ' branch, both versions, the sim path and the SG path. The leading spaces indent the
        ' detail lines under the name.
        HOME_SLOT1_BUTTON.Text = "   " & SLOT1_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT1_STATUS & ", Updater Status: " & SLOT1_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT1_PLATFORM & ", Branch: " & SLOT1_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT1_BUILDVERSION & ", Updater Version : " & SLOT1_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT1_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT1_SGPATH

        ' Of each button's text, only the UPDATER_STATUS part is computed in this method.
        ' SLOTn_STATUS, platform, branch, versions and paths are read as they stand when the
        ' method reaches this point.
        HOME_SLOT2_BUTTON.Text = "   " & SLOT2_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT2_STATUS & ", Updater Status: " & SLOT2_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT2_PLATFORM & ", Branch: " & SLOT2_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT2_BUILDVERSION & ", Updater Version : " & SLOT2_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT2_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT2_SGPATH

        HOME_SLOT3_BUTTON.Text = "   " & SLOT3_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT3_STATUS & ", Updater Status: " & SLOT3_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT3_PLATFORM & ", Branch: " & SLOT3_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT3_BUILDVERSION & ", Updater Version : " & SLOT3_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT3_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT3_SGPATH

        HOME_SLOT4_BUTTON.Text = "   " & SLOT4_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT4_STATUS & ", Updater Status: " & SLOT4_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT4_PLATFORM & ", Branch: " & SLOT4_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT4_BUILDVERSION & ", Updater Version : " & SLOT4_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT4_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT4_SGPATH

        HOME_SLOT5_BUTTON.Text = "   " & SLOT5_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT5_STATUS & ", Updater Status: " & SLOT5_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT5_PLATFORM & ", Branch: " & SLOT5_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT5_BUILDVERSION & ", Updater Version : " & SLOT5_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT5_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT5_SGPATH

        HOME_SLOT6_BUTTON.Text = "   " & SLOT6_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT6_STATUS & ", Updater Status: " & SLOT6_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT6_PLATFORM & ", Branch: " & SLOT6_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT6_BUILDVERSION & ", Updater Version : " & SLOT6_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT6_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT6_SGPATH

        HOME_SLOT7_BUTTON.Text = "   " & SLOT7_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT7_STATUS & ", Updater Status: " & SLOT7_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT7_PLATFORM & ", Branch: " & SLOT7_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT7_BUILDVERSION & ", Updater Version : " & SLOT7_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT7_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT7_SGPATH

        ' For example, with SLOT8_UPDATER_STATUS "Updating" the button's second line reads "
        ' Sim Status: ", then SLOT8_STATUS, then ", Updater Status: Updating". It starts six
        ' spaces in, while the name line starts three spaces in.
        HOME_SLOT8_BUTTON.Text = "   " & SLOT8_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT8_STATUS & ", Updater Status: " & SLOT8_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT8_PLATFORM & ", Branch: " & SLOT8_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT8_BUILDVERSION & ", Updater Version : " & SLOT8_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT8_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT8_SGPATH

        HOME_SLOT9_BUTTON.Text = "   " & SLOT9_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT9_STATUS & ", Updater Status: " & SLOT9_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT9_PLATFORM & ", Branch: " & SLOT9_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT9_BUILDVERSION & ", Updater Version : " & SLOT9_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT9_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT9_SGPATH

        HOME_SLOT10_BUTTON.Text = "   " & SLOT10_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT10_STATUS & ", Updater Status: " & SLOT10_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT10_PLATFORM & ", Branch: " & SLOT10_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT10_BUILDVERSION & ", Updater Version : " & SLOT10_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT10_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT10_SGPATH

        HOME_SLOT11_BUTTON.Text = "   " & SLOT11_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT11_STATUS & ", Updater Status: " & SLOT11_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT11_PLATFORM & ", Branch: " & SLOT11_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT11_BUILDVERSION & ", Updater Version : " & SLOT11_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT11_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT11_SGPATH

        ' The Sim Path line shows SLOT12_BUILDPATH exactly as configured. The scans append
        ' "\bin\DCS_updater.exe", "\bin\ED_updater.exe" and "\ED_updater.exe" to this same value,
        ' so a trailing backslash that stops every match for the slot can be seen on this line.
        HOME_SLOT12_BUTTON.Text = "   " & SLOT12_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT12_STATUS & ", Updater Status: " & SLOT12_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT12_PLATFORM & ", Branch: " & SLOT12_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT12_BUILDVERSION & ", Updater Version : " & SLOT12_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT12_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT12_SGPATH

    End Sub

End Class
