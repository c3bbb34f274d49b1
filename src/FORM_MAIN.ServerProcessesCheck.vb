' Finds every running DCS_server process, works out which of twelve configured slot build folders
' its executable came from, and shows the result in the processes menu, the home log and the
' per-slot status strings. A first lookup by process name only decides the opening log line and
' how the menu is sized. Every slot item is then stripped of its icon and hidden, so that only
' servers found in this pass are shown. A full scan of all processes then sends each DCS_server
' instance down one branch of an If chain: a slot branch fills that slot's item, icon and status,
' and the fallback branch fills the external-source item and records the path. Option Compare Text
' makes every string comparison in the file case-insensitive, including the process-name test and
' the path comparisons, and all Process objects from both lookups are disposed at the end.
Option Compare Text
Imports System.ComponentModel
Imports System.IO
Imports System.Security
Imports System.Security.Cryptography
Imports MetroSet_UI.Forms
Imports System.Data.SqlClient
Imports System.IO.File
Imports Newtonsoft.Json
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI.Extender
Imports System.ServiceProcess

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' The only status value this method writes is "Server Running", and only for matched slots;
    ''' the status of a slot whose server is no longer found is left as it was before the call.
    ''' </summary>
    Private Sub CHECK_SERVER_PROCESSES()
        ' CUR_DATE, TIME and CAT_CHK are prefixed to every log line here, so all entries from one
        ' check share the same layout.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Server Processes")
        ' This array is used only for the count that picks the log message and the menu sizing.
        ' Detection itself is done by the full process scan further down, and the array is
        ' disposed at the end of the method.
        Dim proc As Process() = Process.GetProcessesByName("DCS_server")
        ' With zero matches the menu gets a fixed 300 by 82 size, leaving room for the "none"
        ' item. With one or more matches it auto-sizes to fit whichever slot items end up visible.
        If proc.Count = 0 Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "No Running Server Processes")
            ' AutoSize is turned off first so that the explicit Width and Height are not
            ' overridden by automatic sizing.
            PROCESSES_SRV_MENU.AutoSize = False
            PROCESSES_SRV_MENU.Width = 300
            PROCESSES_SRV_MENU.Height = 82
        ElseIf proc.Count > 0 Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Running Server Processes:")
            ' AutoSize stays off after a zero-process call until a later call reaches this branch
            ' and turns it back on.
            PROCESSES_SRV_MENU.AutoSize = True
        End If

        'Reset all icons to nothing
        If PROCESSES_SERVER_SLOT1.Image IsNot Nothing Then PROCESSES_SERVER_SLOT1.Image.Dispose()
        ' Each slot image is a bitmap created in an earlier call from an extracted icon, and it is
        ' disposed here to release its resources straight away. The property is then set to
        ' Nothing so the item never holds a disposed image.
        PROCESSES_SERVER_SLOT1.Image = Nothing
        If PROCESSES_SERVER_SLOT2.Image IsNot Nothing Then PROCESSES_SERVER_SLOT2.Image.Dispose()
        PROCESSES_SERVER_SLOT2.Image = Nothing
        If PROCESSES_SERVER_SLOT3.Image IsNot Nothing Then PROCESSES_SERVER_SLOT3.Image.Dispose()
        PROCESSES_SERVER_SLOT3.Image = Nothing
        If PROCESSES_SERVER_SLOT4.Image IsNot Nothing Then PROCESSES_SERVER_SLOT4.Image.Dispose()
        PROCESSES_SERVER_SLOT4.Image = Nothing
        If PROCESSES_SERVER_SLOT5.Image IsNot Nothing Then PROCESSES_SERVER_SLOT5.Image.Dispose()
        PROCESSES_SERVER_SLOT5.Image = Nothing
        If PROCESSES_SERVER_SLOT6.Image IsNot Nothing Then PROCESSES_SERVER_SLOT6.Image.Dispose()
        PROCESSES_SERVER_SLOT6.Image = Nothing
        If PROCESSES_SERVER_SLOT7.Image IsNot Nothing Then PROCESSES_SERVER_SLOT7.Image.Dispose()
        PROCESSES_SERVER_SLOT7.Image = Nothing
        If PROCESSES_SERVER_SLOT8.Image IsNot Nothing Then PROCESSES_SERVER_SLOT8.Image.Dispose()
        PROCESSES_SERVER_SLOT8.Image = Nothing
        If PROCESSES_SERVER_SLOT9.Image IsNot Nothing Then PROCESSES_SERVER_SLOT9.Image.Dispose()
        PROCESSES_SERVER_SLOT9.Image = Nothing
        If PROCESSES_SERVER_SLOT10.Image IsNot Nothing Then PROCESSES_SERVER_SLOT10.Image.Dispose()
        PROCESSES_SERVER_SLOT10.Image = Nothing
        If PROCESSES_SERVER_SLOT11.Image IsNot Nothing Then PROCESSES_SERVER_SLOT11.Image.Dispose()
        PROCESSES_SERVER_SLOT11.Image = Nothing
        If PROCESSES_SERVER_SLOT12.Image IsNot Nothing Then PROCESSES_SERVER_SLOT12.Image.Dispose()
        PROCESSES_SERVER_SLOT12.Image = Nothing
        ' The external-source item is only cleared, not disposed, because the fallback branch
        ' below never gives it an image.
        PROCESSES_SERVER_EXTSRC.Image = Nothing
        'Set all menu items to visible false before testing
        PROCESSES_SERVER_SLOT1.Visible = False
        ' Hiding every slot first means a server that has exited since the last check drops out of
        ' the menu. Only slots matched in the loop below are made visible again.
        PROCESSES_SERVER_SLOT2.Visible = False
        PROCESSES_SERVER_SLOT3.Visible = False
        PROCESSES_SERVER_SLOT4.Visible = False
        PROCESSES_SERVER_SLOT5.Visible = False
        PROCESSES_SERVER_SLOT6.Visible = False
        PROCESSES_SERVER_SLOT7.Visible = False
        PROCESSES_SERVER_SLOT8.Visible = False
        PROCESSES_SERVER_SLOT9.Visible = False
        PROCESSES_SERVER_SLOT10.Visible = False
        PROCESSES_SERVER_SLOT11.Visible = False
        PROCESSES_SERVER_SLOT12.Visible = False
        ' At most one external path is shown. If several unmatched DCS_server instances run, the
        ' item text and EXTERNAL_SRC_SERVER end up holding whichever was enumerated last.
        PROCESSES_SERVER_EXTSRC.Visible = False 'not for slot sorting but for process isolated to anyslots and not detected
        ' The "none" item starts visible, and every branch of the If chain below hides it. It
        ' therefore stays visible only when no DCS_server process is reached in the loop.
        PROCESSES_SERVER_NONE.Visible = True
        'Check if DCS server is running and add it to processes screen
        Dim processlist1 As Process() = Process.GetProcesses()
        ' Every process on the machine is scanned, not just the earlier name lookup, and each is
        ' filtered through PROC_NAME. Because of Option Compare Text, the test against
        ' "DCS_server" ignores case.
        For Each x As Process In processlist1

            If PROC_NAME(x) = "DCS_server" Then
                ' Holds the full path of the process's main executable. The If chain below
                ' compares it with each slot's build path plus "\bin\DCS_server.exe" or
                ' "\bin-mt\DCS_server.exe", in order from slot 1 to slot 12, and the first equal
                ' string wins. If two slots share a build path, only the lower-numbered slot is
                ' marked.
                Dim filePath As String
                ' Modules(0) is the process's main module, so its FileName is the executable's
                ' full path. Only Win32Exception is handled here, for example when the process
                ' cannot be opened. On that exception the path becomes "n/a", which can never
                ' equal a slot path because every slot path ends in DCS_server.exe. Such a process
                ' therefore always falls into the external-source branch.
                Try
                    'GET THE PATH OF THE ACTUAL PROCESS PULLED IN VARIABLE ABOVE
                    filePath = x.Modules(0).FileName
                Catch e As System.ComponentModel.Win32Exception
                    'Skips the permission catch errors and instead assigns unable to get data otherwise process crashes..
                    filePath = "n/a"
                End Try
                'Slot to slot evaluations and assign icon if it finds one also change status to running if found ready for next concurrency check
                If filePath = SLOT1_BUILDPATH & "\bin\DCS_server.exe" Then
                    ' The match is an exact string comparison apart from case. A build path stored
                    ' with a trailing backslash would produce "\\bin" and fail to match, sending
                    ' the process to the external branch.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")
                    ' With build name N and path P, the item reads "N | Process : DCS_server ,
                    ' Path: P". The space between {0} and {1} is why a space appears before the
                    ' comma.
                    PROCESSES_SERVER_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT1.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    ' The status field is set only on a match, which marks the slot as running for
                    ' whatever later reads it.
                    SLOT1_STATUS = "Server Running"
                    Dim b As Bitmap
                    ' The icon path is rebuilt from the slot's build path rather than taken from
                    ' filePath. The two strings are equal apart from letter case, so both point to
                    ' the same file.
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\bin\DCS_server.exe")
                    ' ToBitmap produces a bitmap separate from the icon, so the icon can be
                    ' disposed at once. The bitmap stays on the menu item until the next call
                    ' disposes it at the reset step.
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT1.Image = b
                ElseIf filePath = SLOT1_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT1.Text = String.Format(SLOT1_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT1.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT1_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT1_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT1.Image = b
                ElseIf filePath = SLOT2_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT2.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT2_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT2.Image = b
                ElseIf filePath = SLOT2_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT2.Text = String.Format(SLOT2_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT2.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT2_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT2_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT2.Image = b
                ElseIf filePath = SLOT3_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT3.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT3_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT3.Image = b
                ElseIf filePath = SLOT3_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT3.Text = String.Format(SLOT3_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT3.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT3_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT3_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT3.Image = b
                ElseIf filePath = SLOT4_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT4.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT4_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT4.Image = b
                ElseIf filePath = SLOT4_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT4.Text = String.Format(SLOT4_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT4.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT4_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT4_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT4.Image = b
                ElseIf filePath = SLOT5_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT5.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT5_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT5.Image = b
                ElseIf filePath = SLOT5_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT5.Text = String.Format(SLOT5_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT5.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT5_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT5_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT5.Image = b
                ElseIf filePath = SLOT6_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT6.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT6_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT6.Image = b
                ElseIf filePath = SLOT6_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT6.Text = String.Format(SLOT6_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT6.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT6_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT6_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT6.Image = b
                ElseIf filePath = SLOT7_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT7.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT7_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT7.Image = b
                ElseIf filePath = SLOT7_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT7.Text = String.Format(SLOT7_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT7.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT7_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT7_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT7.Image = b
                ElseIf filePath = SLOT8_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT8.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT8_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT8.Image = b
                ElseIf filePath = SLOT8_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT8.Text = String.Format(SLOT8_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT8.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT8_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT8_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT8.Image = b
                ElseIf filePath = SLOT9_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT9.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT9_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT9.Image = b
                ElseIf filePath = SLOT9_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT9.Text = String.Format(SLOT9_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT9.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT9_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT9_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT9.Image = b
                ElseIf filePath = SLOT10_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT10.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT10_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT10.Image = b
                ElseIf filePath = SLOT10_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT10.Text = String.Format(SLOT10_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT10.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT10_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT10_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT10.Image = b
                ElseIf filePath = SLOT11_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT11.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT11_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT11.Image = b
                ElseIf filePath = SLOT11_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT11.Text = String.Format(SLOT11_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT11.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT11_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT11_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT11.Image = b
                ElseIf filePath = SLOT12_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT12.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT12_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\bin\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT12.Image = b
                ElseIf filePath = SLOT12_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " RUNNING")
                    PROCESSES_SERVER_SLOT12.Text = String.Format(SLOT12_BUILDNAME & " | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_SLOT12.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    SLOT12_STATUS = "Server Running"
                    Dim b As Bitmap
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(SLOT12_BUILDPATH & "\bin-mt\DCS_server.exe")
                    b = ico.ToBitmap
                    ico.Dispose()
                    PROCESSES_SERVER_SLOT12.Image = b
                Else
                    'If the file is found but process detection from the folder matching is not found MAKE SURE PROCESS RUNS DO NOT FLOAT
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "EXTERNAL SOURCE RUNNING")
                    ' For a process whose path could not be read, this reads "EXTERNAL SOURCE |
                    ' Process : DCS_server , Path: n/a".
                    PROCESSES_SERVER_EXTSRC.Text = String.Format("EXTERNAL SOURCE | Process : {0} {1}", (PROC_NAME(x)), (", Path: " & filePath))
                    PROCESSES_SERVER_EXTSRC.Visible = True
                    PROCESSES_SERVER_NONE.Visible = False
                    ' This field is never cleared at the start of the method. When no external
                    ' process is found in this pass, it keeps the path from an earlier call.
                    EXTERNAL_SRC_SERVER = filePath
                End If
            End If
        Next
        ' Disposing every Process object from the full scan releases their handles, including
        ' those for non-DCS processes. This runs after the loop because each object is read inside
        ' it.
        For Each p As Process In processlist1
            p.Dispose()
        Next
        ' The name-lookup array holds separate Process objects from the full scan, so it is
        ' disposed separately.
        For Each p As Process In proc
            p.Dispose()
        Next

    End Sub

End Class
