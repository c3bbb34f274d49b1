' Stops the updater processes that belong to one of seven build slots, then refreshes the updater
' listing. Each slot handler takes two snapshots of running processes. The first looks for
' DCS_updater started from the slot's bin folder, and the second looks for ED_Updater started from
' the bin folder or the slot root. A process is picked by comparing the full path of its main
' module against paths built from SLOTn_BUILDPATH, so an updater of the same name in another
' folder or slot keeps running. Every stop is logged to HOME_LOG_TEXTBOX with SLOTn_BUILDNAME,
' every enumerated Process is disposed, and each handler ends with the same 500 ms pause and
' CHECK_SIM_UPDATER_PROCESSES call that the rescan button runs.
Option Compare Text
Imports System.Threading
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json
Imports System.ComponentModel
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm


    ' PROCESS TERMINATION SECTION

    Private Sub PROCESSES_UPD_RESCAN_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_RESCAN.Click
        ' The rescan button runs only the closing pause and refresh of the slot handlers, without
        ' stopping anything first.
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 1 handler. Slots 2 to 7 below repeat it statement for statement and differ only in the
    ''' SLOTn_BUILDPATH and SLOTn_BUILDNAME they read. With SLOT1_BUILDPATH = D:\Slot1 it stops
    ''' D:\Slot1\bin\DCS_updater.exe, D:\Slot1\bin\ED_Updater.exe and D:\Slot1\ED_Updater.exe, and
    ''' nothing else.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT1_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT1.Click
        ' Process.GetProcesses returns a new array of Process objects on each call. Every match is
        ' killed, so two copies started from the same path are both stopped.
        For Each modul As Process In Process.GetProcesses
            ' ProcessName carries no ".exe". Under Option Compare Text, this match ignores case.
            If PROC_NAME(modul) = "DCS_updater" Then
                Dim FILENAME1 As String
                Try
                    ' Modules(0) is the main executable module, so FileName is the full path the
                    ' process was started from. Reading it raises Win32Exception when this program
                    ' is denied access to the other process.
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    ' "n/a" can never equal a path ending in \bin\DCS_updater.exe, so a process
                    ' whose path cannot be read is skipped rather than killed.
                    FILENAME1 = "n/a"
                End Try
                ' DCS_updater is accepted only from the bin folder. The path is joined by plain
                ' concatenation, so SLOT1_BUILDPATH must end without a backslash. For example,
                ' D:\Slot1\ gives D:\Slot1\\bin\DCS_updater.exe, which no module path equals.
                If FILENAME1 = SLOT1_BUILDPATH + "\bin\" + "DCS_updater.exe" Then
                    ' The log line is written before Kill, so each stopped process adds exactly
                    ' one line tagged with the slot's build name.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING UPDATER")
                    ' Kill requests termination and returns without waiting for the process to
                    ' exit.
                    modul.Kill()
                End If
            End If
            ' Disposing releases this Process object's handle for matched and unmatched processes
            ' alike. It does not affect the running process.
            modul.Dispose()
        Next
        ' ED_Updater is searched in a new snapshot rather than the first one, always after the
        ' DCS_updater pass.
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "ED_Updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try

                ' ED_Updater is accepted from either the build's bin folder or the build root, and
                ' both branches log and stop it the same way. The file name is compared as written
                ' here, "ED_Updater.exe", with the same case rule as the process name.
                If FILENAME1 = SLOT1_BUILDPATH + "\bin\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                ElseIf FILENAME1 = SLOT1_BUILDPATH + "\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT1_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If

            End If
            modul.Dispose()
        Next
        ' Because Kill does not wait, the half-second pause gives the stopped processes time to
        ' leave the process list before CHECK_SIM_UPDATER_PROCESSES refreshes it.
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 2 runs the same two passes against SLOT2_BUILDPATH and logs with SLOT2_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT2_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT2.Click
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "DCS_updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try
                ' As in slot 1, only the bin location counts for DCS_updater, and a path read as
                ' "n/a" never matches.
                If FILENAME1 = SLOT2_BUILDPATH + "\bin\" + "DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If
            End If
            modul.Dispose()
        Next
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "ED_Updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try

                If FILENAME1 = SLOT2_BUILDPATH + "\bin\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                ElseIf FILENAME1 = SLOT2_BUILDPATH + "\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT2_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If

            End If
            ' The process is disposed whether or not it matched, after the kill decision.
            modul.Dispose()
        Next

        ' The refresh runs once, after both passes, so it covers every kill from this click.
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 3 repeats the slot 1 sequence with SLOT3_BUILDPATH and SLOT3_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT3_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT3.Click
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "DCS_updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try
                If FILENAME1 = SLOT3_BUILDPATH + "\bin\" + "DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If
            End If
            modul.Dispose()
        Next
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "ED_Updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try

                ' ED_Updater is matched in two places, D:\Slot3\bin\ED_Updater.exe or
                ' D:\Slot3\ED_Updater.exe for a build path of D:\Slot3.
                If FILENAME1 = SLOT3_BUILDPATH + "\bin\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                ElseIf FILENAME1 = SLOT3_BUILDPATH + "\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT3_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If

            End If
            modul.Dispose()
        Next
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 4 repeats the same two passes, using SLOT4_BUILDPATH for matching and SLOT4_BUILDNAME
    ''' for the log.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT4_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT4.Click
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "DCS_updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try
                If FILENAME1 = SLOT4_BUILDPATH + "\bin\" + "DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If
            End If
            modul.Dispose()
        Next

        ' The second snapshot for ED_Updater is independent of the first, so a process listed in
        ' both is examined once per name at most.
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "ED_Updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try

                If FILENAME1 = SLOT4_BUILDPATH + "\bin\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                ElseIf FILENAME1 = SLOT4_BUILDPATH + "\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If

            End If
            modul.Dispose()
        Next
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 5 follows the slot 1 sequence with SLOT5_BUILDPATH and SLOT5_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT5_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT5.Click
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "DCS_updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try
                If FILENAME1 = SLOT5_BUILDPATH + "\bin\" + "DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If
            End If
            modul.Dispose()
        Next
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "ED_Updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try
                ' An updater started from another slot's folder fails both comparisons and keeps
                ' running.
                If FILENAME1 = SLOT5_BUILDPATH + "\bin\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                ElseIf FILENAME1 = SLOT5_BUILDPATH + "\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If
            End If
            modul.Dispose()
        Next
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 6 follows the slot 1 sequence with SLOT6_BUILDPATH and SLOT6_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT6_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT6.Click
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "DCS_updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try
                If FILENAME1 = SLOT6_BUILDPATH + "\bin\" + "DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If
            End If
            modul.Dispose()
        Next
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "ED_Updater" Then
                Dim FILENAME1 As String
                Try
                    ' Only Win32Exception is turned into "n/a". Any other failure while reading
                    ' the module path leaves this handler.
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try

                If FILENAME1 = SLOT6_BUILDPATH + "\bin\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                ElseIf FILENAME1 = SLOT6_BUILDPATH + "\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If

            End If
            modul.Dispose()
        Next
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

    ''' <summary>
    ''' Slot 7 follows the slot 1 sequence with SLOT7_BUILDPATH and SLOT7_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_UPD_SLOT7_Click(sender As Object, e As EventArgs) Handles PROCESSES_UPD_SLOT7.Click
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "DCS_updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try
                If FILENAME1 = SLOT7_BUILDPATH + "\bin\" + "DCS_updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If
            End If
            modul.Dispose()
        Next
        For Each modul As Process In Process.GetProcesses
            If PROC_NAME(modul) = "ED_Updater" Then
                Dim FILENAME1 As String
                Try
                    FILENAME1 = modul.Modules(0).FileName
                Catch ex As Win32Exception
                    FILENAME1 = "n/a"
                End Try

                ' Both branches log the same text, so the log does not record which of the two
                ' locations the stopped ED_Updater ran from.
                If FILENAME1 = SLOT7_BUILDPATH + "\bin\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                ElseIf FILENAME1 = SLOT7_BUILDPATH + "\" + "ED_Updater.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING UPDATER")
                    modul.Kill()
                End If

            End If
            modul.Dispose()
        Next
        ' Like every slot handler, this one blocks for 500 ms on the thread that raised the click
        ' before the listing is refreshed.
        Thread.Sleep(500)
        CHECK_SIM_UPDATER_PROCESSES()
    End Sub

End Class
