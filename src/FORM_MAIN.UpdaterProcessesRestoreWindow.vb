' Finds running updater processes whose executable sits under the bin folder of any of twelve
' configured install slots, logs the slot's build name, and brings an updater window to the front.
' It makes two independent passes, first over DCS_updater and then over ED_updater, each reading
' the shared SLOTn_BUILDPATH and SLOTn_BUILDNAME fields and writing to HOME_LOG_TEXTBOX. Option
' Compare Text makes every String = in this file ignore case, so "d:\dcs
' world\BIN\dcs_updater.exe" still matches a slot path of "D:\DCS World". Each pass has its own
' Try, so a failure in the first pass does not stop the second.
Option Compare Text
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json
Imports System.Security.Cryptography

Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Security.Principal
Imports System.Text.RegularExpressions.Regex
Imports System.Management

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    '[ WINDOW RESTORE FUNCTION ]=======================================================================
    Private Sub CHECK_RUNNING_UPDATER_PROCESSES()
        'CHECK FOR RUNNING UPDATER PROCESSES AND RESTORE
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Running Updater Processes")
        'FIND RUNNING DCS_updater.exe PROCESS
        Try
            ' GetProcesses takes a snapshot of all processes at this moment. An updater that
            ' starts after this call is not seen until the method runs again.
            For Each runningProcess In Process.GetProcesses()
                ' ProcessName carries no ".exe" extension, and this comparison ignores case.
                If PROC_NAME(runningProcess) = "DCS_updater" Then
                    ' Holds the full path of the process's main executable, or the placeholder set
                    ' in the Catch below.
                    Dim filePathOfProcess As String
                    Try
                        ' Modules(0) is the main module, so its FileName is the executable's full
                        ' path. Reading another process's modules can raise Win32Exception, for
                        ' example when access is denied.
                        filePathOfProcess = runningProcess.Modules(0).FileName
                    Catch ex As Win32Exception
                        ' "n/a" can never equal a path that ends in "\bin\DCS_updater.exe", so a
                        ' process whose path cannot be read falls through every slot test without
                        ' logging. Exceptions other than Win32Exception are not caught here and go
                        ' to the outer Catch.
                        filePathOfProcess = "n/a"
                    End Try
                    ' This is a whole-path string match that ignores case. The slot path must be the
                    ' install root with no trailing backslash: "D:\DCS World" gives "D:\DCS
                    ' World\bin\DCS_updater.exe". An unset slot gives "\bin\DCS_updater.exe",
                    ' which never equals a full path. These are separate Ifs, not ElseIf, so two
                    ' slots holding the same path both log and both activate.
                    If filePathOfProcess = SLOT1_BUILDPATH & "\bin\DCS_updater.exe" Then
                        ' CAT_SCN tags this as a scan entry, and the slot's build name identifies
                        ' which install's updater was found.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT1_BUILDNAME & "Updater Running, Restore Window")
                        ' This looks up processes by name again and activates the first result by
                        ' Id, not the runningProcess object being examined. If AppActivate throws,
                        ' the outer Catch logs an error and the rest of this pass is skipped.
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    ' The slot 2 to 12 tests repeat slot 1's pattern. Only the path field, the
                    ' build name and the slot number change.
                    If filePathOfProcess = SLOT2_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT2_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT3_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT3_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT4_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT4_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT5_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT5_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT6_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT6_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT7_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT7_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT8_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT8_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT9_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT9_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT10_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT10_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT11_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT11_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT12_BUILDPATH & "\bin\DCS_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT12_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("DCS_updater")(0).Id)
                    End If
                End If
                ' Each process object from the snapshot is released after it has been checked,
                ' whether or not its name matched.
                runningProcess.Dispose()
            Next
        Catch ex As Exception
            ' Reaching this ends only the DCS_updater pass. Any processes left in the snapshot go
            ' unchecked, but the ED_updater pass below still runs.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO READ DCS_updater.exe")
        End Try
        'FIND RUNNING ED_updater.exe PROCESS
        Try
            ' Takes a second, fresh snapshot. Processes that started or exited since the first
            ' pass are reflected here.
            For Each runningProcess In Process.GetProcesses()
                ' Works the same way as the DCS_updater name test. Only processes named ED_updater
                ' go on to the path checks.
                If PROC_NAME(runningProcess) = "ED_updater" Then
                    Dim filePathOfProcess As String
                    Try
                        ' Uses the same main-module path read as the first pass, with the same
                        ' Win32Exception fallback.
                        filePathOfProcess = runningProcess.Modules(0).FileName
                    Catch ex As Win32Exception
                        ' As in the first pass, "n/a" matches no slot, so an unreadable process is
                        ' skipped.
                        filePathOfProcess = "n/a"
                    End Try
                    ' The slot paths are the same ones used in the first pass, so one install root
                    ' can match in both passes if both updaters are running from its bin folder.
                    ' That install's build name is then logged twice.
                    If filePathOfProcess = SLOT1_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT1_BUILDNAME & "Updater Running, Restore Window")
                        ' Activates the first process named ED_updater, looked up fresh by name. A
                        ' throw here ends the ED_updater pass through the outer Catch.
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT2_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT2_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT3_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT3_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT4_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT4_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT5_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT5_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT6_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT6_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT7_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT7_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT8_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT8_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT9_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT9_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT10_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT10_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    If filePathOfProcess = SLOT11_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT11_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                    ' Slot 12 is the last configured install checked. A path under any other root
                    ' is ignored without a log line.
                    If filePathOfProcess = SLOT12_BUILDPATH & "\bin\ED_updater.exe" Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SLOT12_BUILDNAME & "Updater Running, Restore Window")
                        AppActivate(Process.GetProcessesByName("ED_updater")(0).Id)
                    End If
                End If
                ' Releases each snapshot entry, matching the cleanup in the first pass.
                runningProcess.Dispose()
            Next
        Catch ex As Exception
            ' Logs an error only for this pass. The method then returns normally, so callers never
            ' see the exception.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO READ ED_updater.exe")
        End Try
    End Sub

End Class
