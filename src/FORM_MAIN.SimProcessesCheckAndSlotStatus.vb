' This code keeps the main form's view of which build slots have a simulator running, with every
' string comparison here ignoring letter case under Option Compare Text. CHECK_SIM_PROCESSES
' counts DCS and MAC processes to size the process menu, then resets all twelve slots to Idle and
' hides their rows. It then makes two passes over fresh process lists, DCS first and then MAC,
' matching each executable path against every slot's bin and bin-mt paths; a hit sets that slot's
' status, row label and icon. DCS processes that match no slot fill the external-source row, and
' the twelve home slot buttons are then rewritten from the slot fields. When a process's modules
' cannot be read, GetProcessImagePath asks kernel32 for the image path through a handle it closes
' in a Finally.
Option Compare Text
Imports MetroSet_UI.Forms
Imports System.Runtime.InteropServices
Imports System.Text

Partial Public Class FORM_MAIN
    Inherits MetroSetForm
#Region "Functions - (AutoRun)"
    ''' <summary>
    ''' Refreshes the process menu and the home slot buttons. All twelve slots are reset to Idle and
    ''' hidden first. Then every DCS and MAC process is checked, and a slot is marked Running when
    ''' the process runs from that slot's bin or bin-mt folder. DCS copies that match no slot are
    ''' shown as an external source. It sets form controls directly, so it has to run on the UI
    ''' thread.
    ''' </summary>
    Private Sub CHECK_SIM_PROCESSES()
        '/ Check For Sim Processes 
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Simulator Processes")
        ' These two lookups only decide the log line and how the menu is sized. Slot matching
        ' below works from its own full process list. Process names are given without the ".exe"
        ' extension.
        Dim sim_processes As Process() = Process.GetProcessesByName("DCS")
        Dim Process_MT As Process() = Process.GetProcessesByName("MAC")
        Dim processCount As Integer

        ' This is the sum of both name lookups; for example, two DCS and one MAC give 3. The loops
        ' below take their own snapshots, so a process that starts or exits in between can make
        ' this count and the visible slots disagree.
        processCount = Process_MT.Count + sim_processes.Count
        ' Only the counts were needed, so the Process objects from both lookups are released
        ' before the scans start.
        For Each p As Process In sim_processes
            p.Dispose()
        Next
        For Each p As Process In Process_MT
            p.Dispose()
        Next

        ' processCount cannot be negative, so exactly one of these two branches always runs.
        If processCount = 0 Then
            ' A process that starts between this count and the scans below can still be matched
            ' and logged there.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "No Running Simulator Processes")
            ' AutoSize is turned off before the size is set, so the fixed 300 by 82 box holding
            ' the none row is kept rather than recomputed from content.
            Processes_Sim_Menu.AutoSize = False
            Processes_Sim_Menu.Width = 300
            Processes_Sim_Menu.Height = 82
        ElseIf processCount > 0 Then
            ' With at least one process, the menu sizes itself to whichever slot rows are made
            ' visible below.
            Processes_Sim_Menu.AutoSize = True
            ' Each slot matched below appends its own RUNNING line under this header.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Running Simulator Processes:")
        End If

        ' Every status is reset to Idle before the scans, so a slot whose process has exited since
        ' the last call drops back to Idle. Only slots matched below become Running. The button
        ' summaries at the end read these values, so this reset has to stay ahead of both loops.
        SLOT1_STATUS = "Idle"
        SLOT2_STATUS = "Idle"
        SLOT3_STATUS = "Idle"
        SLOT4_STATUS = "Idle"
        SLOT5_STATUS = "Idle"
        SLOT6_STATUS = "Idle"
        SLOT7_STATUS = "Idle"
        SLOT8_STATUS = "Idle"
        SLOT9_STATUS = "Idle"
        SLOT10_STATUS = "Idle"
        SLOT11_STATUS = "Idle"
        SLOT12_STATUS = "Idle"

        ' Images from the previous scan are cleared so a slot that stopped running does not keep a
        ' stale icon. A matched slot gets a fresh one below.
        If Processes_Sim_Slot1.Image IsNot Nothing Then Processes_Sim_Slot1.Image.Dispose()
        ' Dispose frees the old bitmap, and setting Nothing then drops the reference, so the row
        ' never paints a disposed image. Swapping these two lines would lose the reference before
        ' it could be disposed.
        Processes_Sim_Slot1.Image = Nothing
        If Processes_Sim_Slot2.Image IsNot Nothing Then Processes_Sim_Slot2.Image.Dispose()
        Processes_Sim_Slot2.Image = Nothing
        If Processes_Sim_Slot3.Image IsNot Nothing Then Processes_Sim_Slot3.Image.Dispose()
        Processes_Sim_Slot3.Image = Nothing
        If Processes_Sim_Slot4.Image IsNot Nothing Then Processes_Sim_Slot4.Image.Dispose()
        Processes_Sim_Slot4.Image = Nothing
        If Processes_Sim_Slot5.Image IsNot Nothing Then Processes_Sim_Slot5.Image.Dispose()
        Processes_Sim_Slot5.Image = Nothing
        If Processes_Sim_Slot6.Image IsNot Nothing Then Processes_Sim_Slot6.Image.Dispose()
        Processes_Sim_Slot6.Image = Nothing
        If Processes_Sim_Slot7.Image IsNot Nothing Then Processes_Sim_Slot7.Image.Dispose()
        Processes_Sim_Slot7.Image = Nothing
        If Processes_Sim_Slot8.Image IsNot Nothing Then Processes_Sim_Slot8.Image.Dispose()
        Processes_Sim_Slot8.Image = Nothing
        If Processes_Sim_Slot9.Image IsNot Nothing Then Processes_Sim_Slot9.Image.Dispose()
        Processes_Sim_Slot9.Image = Nothing
        If Processes_Sim_Slot10.Image IsNot Nothing Then Processes_Sim_Slot10.Image.Dispose()
        Processes_Sim_Slot10.Image = Nothing
        If Processes_Sim_Slot11.Image IsNot Nothing Then Processes_Sim_Slot11.Image.Dispose()
        Processes_Sim_Slot11.Image = Nothing
        If Processes_Sim_Slot12.Image IsNot Nothing Then Processes_Sim_Slot12.Image.Dispose()
        Processes_Sim_Slot12.Image = Nothing
        ' The external row's image is cleared here and is never set below, so that row always
        ' shows no icon.
        Processes_Sim_EXTSRC.Image = Nothing

        ' All slot rows start hidden and the none row shown. Any slot match or external DCS hides
        ' the none row again, so it stays visible only when neither is found.
        Processes_Sim_Slot1.Visible = False
        Processes_Sim_Slot2.Visible = False
        Processes_Sim_Slot3.Visible = False
        Processes_Sim_Slot4.Visible = False
        Processes_Sim_Slot5.Visible = False
        Processes_Sim_Slot6.Visible = False
        Processes_Sim_Slot7.Visible = False
        Processes_Sim_Slot8.Visible = False
        Processes_Sim_Slot9.Visible = False
        Processes_Sim_Slot10.Visible = False
        Processes_Sim_Slot11.Visible = False
        Processes_Sim_Slot12.Visible = False
        ' EXTSRC is made visible again only from the DCS pass's Else branch; the MAC pass never
        ' touches it.
        Processes_Sim_EXTSRC.Visible = False
        Processes_Sim_None.Visible = True

        ' This is a fresh list of all processes. The name test matches "DCS" without the
        ' extension, ignoring case, so executables with any other name are skipped here.
        Dim procs() As Process = Process.GetProcesses
        ' Each Process in this array is disposed at the bottom of the loop, or just before
        ' Continue For when it exits early.
        For Each prog As Process In procs
            If PROC_NAME(prog) = ("DCS") Then
                ' The path is tested against twenty-four DCS candidates below, bin and bin-mt for
                ' each of the twelve slots.
                Dim path As String
                Try
                    ' Modules(0) is the main module, so FileName is the full path of the running
                    ' executable. Reading another process's modules can raise Win32Exception, for
                    ' example when access is denied or when a 32-bit process inspects a 64-bit
                    ' one. The path is then read by the image name query, or becomes "n/a" if that
                    ' also fails.
                    path = prog.Modules(0).FileName
                Catch win32Ex As System.ComponentModel.Win32Exception
                    ' Access denied or other Win32 error
                    path = GetProcessImagePath(prog.Id)
                Catch invalidEx As InvalidOperationException
                    ' The process exited before its modules could be read
                    prog.Dispose()
                    ' Continue For skips the Dispose at the end of the loop body, which is why the
                    ' object is disposed just before it.
                    Continue For
                End Try
                ' The match is on the whole module path, so each SLOTn_BUILDPATH must be stored
                ' without a trailing backslash. For example, "D:\Sims\Open" gives
                ' "D:\Sims\Open\bin\DCS.exe", while "D:\Sims\Open\" gives a doubled backslash that
                ' never equals the module path. The ElseIf chain stops at the first hit, so if two
                ' slots hold the same build path, only the lower-numbered slot is marked Running.
                If path = SLOT1_BUILDPATH & "\bin\DCS.exe" Then
                    ' Under Option Compare Text this match ignores letter case, so a module path
                    ' of C:\SIMS\open\BIN\dcs.exe still matches a stored C:\Sims\Open.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")
                    ' The format puts a space between the process name and ", Path: ", e.g.
                    ' "Stable | Process : DCS , Path: D:\Sims\Open\bin\DCS.exe".
                    Processes_Sim_Slot1.Text = (String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    ' Only matched rows are made visible, and with AutoSize on, the menu grows to
                    ' fit each row shown here.
                    Processes_Sim_Slot1.Visible = True
                    Processes_Sim_None.Visible = False
                    ' Running is the only value other than Idle that this method writes into a
                    ' SLOTn_STATUS; HOME_SLOT1_BUTTON reads it at the end.
                    SLOT1_STATUS = "Running"
                    ' The icon is read from the same file path that just matched the running
                    ' module. Each match overwrites the slot's text and image, so if both the bin
                    ' and bin-mt copies of one slot are running, whichever comes later in the
                    ' process list wins.
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\bin\DCS.exe")
                    ' ToBitmap makes a new Bitmap, so the Icon can be disposed straight after. The
                    ' Bitmap then stays with the row until the next call disposes it at the top.
                    Processes_Sim_Slot1.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT1_BUILDPATH & "\bin-mt\DCS.exe" Then
                    ' These are the same steps as the bin branch, for the bin-mt executable; for
                    ' example, D:\Sims\Open\bin-mt\DCS.exe for a stored D:\Sims\Open.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")
                    ' The Path part shows the bin-mt path that matched, so the row tells the two
                    ' folders apart even though the status is the same.
                    Processes_Sim_Slot1.Text = (String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot1.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT1_STATUS = "Running"
                    ' The icon path follows the matched folder, so an MT run shows the bin-mt
                    ' executable's icon.
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot1.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT2_BUILDPATH & "\bin\DCS.exe" Then
                    ' This branch is reached only when the path equals neither slot 1 executable.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot2.Text = (String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot2.Visible = True
                    Processes_Sim_None.Visible = False
                    ' Nothing in either pass sets a status back to Idle, so once a slot is marked
                    ' here, a later process that fails to match cannot unmark it.
                    SLOT2_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot2.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT2_BUILDPATH & "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot2.Text = (String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot2.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT2_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot2.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT3_BUILDPATH & "\bin\DCS.exe" Then
                    ' A slot with no path stored gives "\bin\DCS.exe" here, which no full
                    ' executable path equals, so empty slots are passed over.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot3.Text = (String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot3.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT3_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot3.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT3_BUILDPATH & "\bin-mt\DCS.exe" Then
                    ' The path compared here may have come from Modules(0) or from
                    ' GetProcessImagePath; only its text decides the match.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot3.Text = (String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot3.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT3_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot3.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT4_BUILDPATH & "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")
                    ' Text is overwritten, not appended, so the row describes a single process
                    ' even if several match this slot.
                    Processes_Sim_Slot4.Text = (String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot4.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT4_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot4.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT4_BUILDPATH & "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot4.Text = (String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot4.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT4_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot4.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT5_BUILDPATH & "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot5.Text = (String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    ' Visible is set on each hit; setting it again for a second process of the
                    ' same slot changes nothing.
                    Processes_Sim_Slot5.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT5_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot5.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT5_BUILDPATH & "\bin-mt\DCS.exe" Then
                    ' Both folders map to the same status, so the button summary at the end cannot
                    ' tell bin from bin-mt; only the row text shows which folder matched.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot5.Text = (String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot5.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT5_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot5.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT6_BUILDPATH & "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot6.Text = (String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot6.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT6_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot6.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT6_BUILDPATH & "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot6.Text = (String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot6.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT6_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot6.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT7_BUILDPATH & "\bin\DCS.exe" Then
                    ' The kill handlers for slots six to ten call this method again after stopping
                    ' processes, which is how a stopped slot's row returns to hidden.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot7.Text = (String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot7.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT7_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot7.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT7_BUILDPATH & "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot7.Text = (String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot7.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT7_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot7.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT8_BUILDPATH & "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot8.Text = (String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot8.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT8_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot8.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT8_BUILDPATH & "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot8.Text = (String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot8.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT8_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot8.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT9_BUILDPATH & "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot9.Text = (String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot9.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT9_STATUS = "Running"
                    ' Icon.ExtractAssociatedIcon reads the file on every call, so each scan reads
                    ' the icon again for every matched executable.
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot9.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT9_BUILDPATH & "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot9.Text = (String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot9.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT9_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot9.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT10_BUILDPATH & "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot10.Text = (String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot10.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT10_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot10.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT10_BUILDPATH & "\bin-mt\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot10.Text = (String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot10.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT10_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot10.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT11_BUILDPATH & "\bin\DCS.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot11.Text = (String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot11.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT11_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot11.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT11_BUILDPATH & "\bin-mt\DCS.exe" Then
                    ' The bin-mt test for a slot runs only after its bin test failed, so each
                    ' process matches at most one branch of this chain.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot11.Text = (String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot11.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT11_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot11.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT12_BUILDPATH & "\bin\DCS.exe" Then
                    ' Slot 12 sits last in the chain, so when it shares a path with any earlier
                    ' slot, this pass never marks it.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot12.Text = (String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot12.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT12_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\bin\DCS.exe")
                    Processes_Sim_Slot12.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                ElseIf path = SLOT12_BUILDPATH & "\bin-mt\DCS.exe" Then
                    ' This is the last DCS candidate. Any DCS path that gets past it, including
                    ' "n/a", goes to the external-source row.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot12.Text = (String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot12.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT12_STATUS = "Running"
                    Dim MyAppIcon As Icon = Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\bin-mt\DCS.exe")
                    Processes_Sim_Slot12.Image = MyAppIcon.ToBitmap()
                    MyAppIcon.Dispose()

                Else
                    ' Every DCS that matched no slot lands here. Each gets its own log line, but
                    ' they all write to one row, so the row ends up showing only the last of them
                    ' in the list.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "EXTERNAL SOURCE RUNNING")
                    ' This uses the same layout as the slot labels, with "EXTERNAL SOURCE" in
                    ' place of a build name.
                    Processes_Sim_EXTSRC.Text = (String.Format("EXTERNAL SOURCE | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    ' This row is shown only from here, and it was hidden at the top, so it stays
                    ' hidden when every DCS matched a slot.
                    Processes_Sim_EXTSRC.Visible = True
                    Processes_Sim_None.Visible = False
                    ' Holds the path of the last external DCS seen in this pass, or "n/a" when
                    ' that path could not be read.
                    EXTERNAL_SRC_SIM = path
                End If
            End If
            ' The process is disposed whether or not it matched, once its path and name have been
            ' used.
            prog.Dispose()
        Next

        ' This is a second process snapshot, taken after the DCS pass has finished. MAC processes
        ' that match no slot have no Else branch, so they are neither logged nor shown as
        ' external. They were still counted in processCount, so the menu can switch to AutoSize
        ' while only the none row is visible.
        Dim PROCESS_MT_PROGS() As Process = Process.GetProcesses
        ' Each Process here is disposed at the end of the loop, or before Continue For if it exits
        ' while its modules are read.
        For Each prog As Process In PROCESS_MT_PROGS
            ' Match on "MAC" without the extension, ignoring case; the lookup above used the same name.
            If PROC_NAME(prog) = ("MAC") Then
                ' The MAC candidates mirror the DCS ones, with MAC.exe in place of DCS.exe and the
                ' same slot order.
                Dim path As String
                Try
                    ' Same fallback as in the DCS pass. An "n/a" path matches no slot and, with no
                    ' Else branch below, is dropped silently.
                    path = prog.Modules(0).FileName
                Catch win32Ex As System.ComponentModel.Win32Exception
                    ' Access denied or other Win32 error
                    path = GetProcessImagePath(prog.Id)
                Catch invalidEx As InvalidOperationException
                    ' The process exited before its modules could be read
                    prog.Dispose()
                    ' As in the DCS pass, the object is disposed here because Continue For
                    ' bypasses the Dispose at the end of the loop.
                    Continue For
                End Try
                ' The MAC pass runs after the DCS pass. So when one slot has both a DCS and a MAC
                ' process running, its label and icon end up showing the MAC one, and the log gets
                ' two RUNNING lines for that slot.
                If path = SLOT1_BUILDPATH & "\bin\MAC.exe" Then
                    ' MAC matches write the same status, row and log text as DCS matches, so the
                    ' slot's button cannot show which of the two is running.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot1.Text = (String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot1.Visible = True
                    Processes_Sim_None.Visible = False
                    ' A slot can reach Running from its MAC process alone, with no DCS process
                    ' running.
                    SLOT1_STATUS = "Running"
                    ' As in the DCS pass, the icon comes from the path that just matched, and a
                    ' later match for the same slot replaces it.
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot1.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT1_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot1.Text = (String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot1.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT1_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot1.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT2_BUILDPATH & "\bin\MAC.exe" Then
                    ' For example, a stored slot 2 path of E:\Builds\Test is matched here by
                    ' E:\Builds\Test\bin\MAC.exe.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot2.Text = (String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot2.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT2_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot2.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT2_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot2.Text = (String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot2.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT2_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot2.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT3_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot3.Text = (String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot3.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT3_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot3.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT3_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot3.Text = (String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot3.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT3_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot3.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT4_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot4.Text = (String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot4.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT4_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot4.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT4_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot4.Text = (String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot4.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT4_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot4.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT5_BUILDPATH & "\bin\MAC.exe" Then
                    ' The slot order matches the DCS pass, so on a shared path the lower-numbered
                    ' slot wins in both passes.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot5.Text = (String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot5.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT5_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot5.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT5_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot5.Text = (String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot5.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT5_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot5.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT6_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot6.Text = (String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot6.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT6_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot6.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT6_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot6.Text = (String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot6.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT6_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot6.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT7_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot7.Text = (String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    ' The row's Process part now shows the MAC process's name, so the row shows
                    ' which of the slot's executables matched last.
                    Processes_Sim_Slot7.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT7_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot7.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT7_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot7.Text = (String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot7.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT7_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot7.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT8_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot8.Text = (String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot8.Visible = True
                    Processes_Sim_None.Visible = False
                    ' Statuses are only ever raised to Running in this pass, so a slot marked by
                    ' its DCS process stays Running even when no MAC matches.
                    SLOT8_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot8.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT8_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot8.Text = (String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot8.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT8_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot8.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT9_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot9.Text = (String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot9.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT9_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot9.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT9_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot9.Text = (String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot9.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT9_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot9.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT10_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot10.Text = (String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot10.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT10_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot10.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT10_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot10.Text = (String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot10.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT10_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot10.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT11_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot11.Text = (String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot11.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT11_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot11.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT11_BUILDPATH & "\bin-mt\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot11.Text = (String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot11.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT11_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot11.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT12_BUILDPATH & "\bin\MAC.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot12.Text = (String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot12.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT12_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\bin\MAC.exe")
                    Processes_Sim_Slot12.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()

                ElseIf path = SLOT12_BUILDPATH & "\bin-mt\MAC.exe" Then
                    ' This is the last MAC candidate. A MAC process that gets past it is recorded
                    ' nowhere, not even in EXTERNAL_SRC_SIM.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " RUNNING")
                    Processes_Sim_Slot12.Text = (String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", PROC_NAME(prog), ", Path: " & path))
                    Processes_Sim_Slot12.Visible = True
                    Processes_Sim_None.Visible = False
                    SLOT12_STATUS = "Running"
                    Dim Multi_icon As Icon = Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\bin-mt\MAC.exe")
                    Processes_Sim_Slot12.Image = Multi_icon.ToBitmap()
                    Multi_icon.Dispose()
                End If
            End If
            ' The process is disposed whether or not it matched, once its path and name have been
            ' used.
            prog.Dispose()
        Next

        ' These summaries are built after both scans, so Sim Status reflects this pass. The
        ' updater status, platform, branch, versions and paths are only read here, so whatever was
        ' last stored in them is shown. Each button gets six lines: the name indented three
        ' spaces, then five detail lines indented six. For example, the second line reads "
        ' Sim Status: Running, Updater Status: Idle".
        HOME_SLOT1_BUTTON.Text = "   " & SLOT1_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT1_STATUS & ", Updater Status: " & SLOT1_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT1_PLATFORM & ", Branch: " & SLOT1_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT1_BUILDVERSION & ", Updater Version : " & SLOT1_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT1_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT1_SGPATH
        ' Slot 2's status line reads the value set in the passes above. For example, with no
        ' process and no updater status stored, it reads "      Sim Status: Idle, Updater Status:
        ' ", because a Nothing field concatenates as an empty string.
        HOME_SLOT2_BUTTON.Text = "   " & SLOT2_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT2_STATUS & ", Updater Status: " & SLOT2_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT2_PLATFORM & ", Branch: " & SLOT2_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT2_BUILDVERSION & ", Updater Version : " & SLOT2_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT2_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT2_SGPATH
        HOME_SLOT3_BUTTON.Text = "   " & SLOT3_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT3_STATUS & ", Updater Status: " & SLOT3_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT3_PLATFORM & ", Branch: " & SLOT3_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT3_BUILDVERSION & ", Updater Version : " & SLOT3_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT3_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT3_SGPATH
        HOME_SLOT4_BUTTON.Text = "   " & SLOT4_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT4_STATUS & ", Updater Status: " & SLOT4_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT4_PLATFORM & ", Branch: " & SLOT4_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT4_BUILDVERSION & ", Updater Version : " & SLOT4_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT4_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT4_SGPATH
        HOME_SLOT5_BUTTON.Text = "   " & SLOT5_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT5_STATUS & ", Updater Status: " & SLOT5_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT5_PLATFORM & ", Branch: " & SLOT5_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT5_BUILDVERSION & ", Updater Version : " & SLOT5_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT5_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT5_SGPATH
        ' Sim Path shows the stored SLOT6_BUILDPATH as is, the same value the matches above extend
        ' with \bin\DCS.exe or \bin-mt\MAC.exe.
        HOME_SLOT6_BUTTON.Text = "   " & SLOT6_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT6_STATUS & ", Updater Status: " & SLOT6_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT6_PLATFORM & ", Branch: " & SLOT6_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT6_BUILDVERSION & ", Updater Version : " & SLOT6_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT6_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT6_SGPATH
        HOME_SLOT7_BUTTON.Text = "   " & SLOT7_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT7_STATUS & ", Updater Status: " & SLOT7_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT7_PLATFORM & ", Branch: " & SLOT7_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT7_BUILDVERSION & ", Updater Version : " & SLOT7_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT7_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT7_SGPATH
        HOME_SLOT8_BUTTON.Text = "   " & SLOT8_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT8_STATUS & ", Updater Status: " & SLOT8_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT8_PLATFORM & ", Branch: " & SLOT8_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT8_BUILDVERSION & ", Updater Version : " & SLOT8_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT8_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT8_SGPATH
        HOME_SLOT9_BUTTON.Text = "   " & SLOT9_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT9_STATUS & ", Updater Status: " & SLOT9_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT9_PLATFORM & ", Branch: " & SLOT9_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT9_BUILDVERSION & ", Updater Version : " & SLOT9_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT9_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT9_SGPATH
        HOME_SLOT10_BUTTON.Text = "   " & SLOT10_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT10_STATUS & ", Updater Status: " & SLOT10_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT10_PLATFORM & ", Branch: " & SLOT10_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT10_BUILDVERSION & ", Updater Version : " & SLOT10_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT10_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT10_SGPATH
        HOME_SLOT11_BUTTON.Text = "   " & SLOT11_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT11_STATUS & ", Updater Status: " & SLOT11_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT11_PLATFORM & ", Branch: " & SLOT11_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT11_BUILDVERSION & ", Updater Version : " & SLOT11_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT11_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT11_SGPATH
        ' Slot 12 is the last button rewritten; the external-source row has no home button of its
        ' own.
        HOME_SLOT12_BUTTON.Text = "   " & SLOT12_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT12_STATUS & ", Updater Status: " & SLOT12_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT12_PLATFORM & ", Branch: " & SLOT12_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT12_BUILDVERSION & ", Updater Version : " & SLOT12_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT12_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT12_SGPATH
    End Sub

    ''' <summary>
    ''' These three kernel32 imports are used only by GetProcessImagePath. SetLastError keeps the
    ''' Win32 error code available to Marshal.GetLastWin32Error after a failed call.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function OpenProcess(dwDesiredAccess As Integer, bInheritHandle As Boolean, dwProcessId As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' CharSet.Unicode binds the wide-character entry point, so the StringBuilder receives the path
    ''' as UTF-16 text.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True, CharSet:=CharSet.Unicode)>
    Private Shared Function QueryFullProcessImageName(hProcess As IntPtr, dwFlags As Integer, lpExeName As StringBuilder, ByRef lpdwSize As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Every handle OpenProcess returns has to be passed here, or it stays open for as long as this
    ''' program runs.
    ''' </summary>
    <DllImport("kernel32.dll", SetLastError:=True)>
    Private Shared Function CloseHandle(hObject As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Returns the full executable path of a process through a limited query handle, or "n/a"
    ''' when it cannot be read.
    ''' </summary>
    Private Shared Function GetProcessImagePath(processId As Integer) As String
        ' &H1000 is the limited-information query right. It is enough for
        ' QueryFullProcessImageName and can be granted for processes whose modules could not be
        ' read. False means child processes do not inherit the handle.
        Dim hProcess As IntPtr = OpenProcess(&H1000, False, processId)
        ' A zero handle means OpenProcess failed, for example because the process has exited or
        ' access was refused. No handle exists then, so nothing is closed.
        If hProcess = IntPtr.Zero Then Return "n/a"
        Try
            ' The buffer holds 1024 characters. A longer path makes the query fail, and the method
            ' returns "n/a".
            Dim buffer As New StringBuilder(1024)
            ' size goes in as the buffer capacity. On success it comes back as the number of
            ' characters written, not counting the terminating null.
            Dim size As Integer = buffer.Capacity
            ' Flag 0 asks for the Win32 path form, such as C:\Sims\Open\bin\DCS.exe, which is the
            ' form the slot paths are compared against; the native device form would match none of
            ' them.
            If QueryFullProcessImageName(hProcess, 0, buffer, size) Then Return buffer.ToString()
            ' This is the same "n/a" marker as a failed open, so callers see one value for every
            ' failure.
            Return "n/a"
        Finally
            ' Finally runs on both Return paths inside the Try, so the handle is closed whether or
            ' not the query succeeded.
            CloseHandle(hProcess)
        End Try
    End Function
#End Region
End Class
