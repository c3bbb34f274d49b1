' Stops simulator processes that belong to a given build slot or to an external executable, so the
' form can kill a running sim before relaunching it. Each click handler walks the process list and
' reads each candidate's main module path. When that path equals the expected executable, it logs
' a line to HOME_LOG_TEXTBOX and kills the process. It then waits half a second and calls
' CHECK_SIM_PROCESSES to refresh the state. Option Compare Text makes every path comparison below
' case-insensitive.
Option Compare Text
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Threading
Imports MetroSet_UI
Imports Newtonsoft.Json
Imports System.ComponentModel
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Security.Permissions
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' SIM PROCCESS KILL COMMANDS

    Public EXTERNAL_SRC_SIM As Object

    ''' <summary>
    ''' Kills slot 1.1's DCS.exe and MAC.exe processes using two separate passes over the process
    ''' list, one per executable name. A process matches only if it was started from the bin or
    ''' bin-mt folder under SLOT11_BUILDPATH, so DCS instances from other slots or locations are
    ''' left running.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT11_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT11.Click

        ' SLOT 1.1
        Dim myProcess11 As Process
        For Each myProcess11 In Process.GetProcesses
            If PROC_NAME(myProcess11) = "DCS" Then
                Dim fullPath11 As String
                Try
                    ' Item(0) is the process's main module, so FileName is the full path of the
                    ' running executable.
                    fullPath11 = myProcess11.Modules.Item(0).FileName
                Catch Excpt As System.ComponentModel.Win32Exception
                    ' Reading another process's modules can raise a Win32Exception, for example
                    ' when access is denied. The sentinel "n/a" cannot equal either built path, so
                    ' that process is skipped instead of aborting the loop.
                    fullPath11 = "n/a"
                End Try
                ' For example, with SLOT11_BUILDPATH "D:\Builds\A", this matches
                ' "D:\Builds\A\bin\DCS.exe" and, through the ElseIf, "d:\builds\a\BIN-MT\dcs.exe",
                ' because the comparison ignores case.
                If (fullPath11 = SLOT11_BUILDPATH & "\" & "bin" & "\" & "DCS.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING SIM")
                    myProcess11.Kill()
                ElseIf (fullPath11 = SLOT11_BUILDPATH & "\" & "bin-mt" & "\" & "DCS.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING SIM")
                    myProcess11.Kill()
                End If
            End If
            ' Every Process object returned by GetProcesses is disposed, whether or not it
            ' matched, to release its handle.
            myProcess11.Dispose()
        Next

        ' Slot 1.1
        Dim myProcess111 As Process
        For Each myProcess111 In Process.GetProcesses
            ' This second pass repeats the same path test for MAC.exe in the same two folders.
            If PROC_NAME(myProcess111) = "MAC" Then
                Dim fullPath111 As String
                Try
                    fullPath111 = myProcess111.Modules.Item(0).FileName
                Catch Excpt As System.ComponentModel.Win32Exception
                    fullPath111 = "n/a"
                End Try
                If (fullPath111 = SLOT11_BUILDPATH & "\" & "bin" & "\" & "MAC.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING SIM")
                    myProcess111.Kill()
                ElseIf (fullPath111 = SLOT11_BUILDPATH & "\" & "bin-mt" & "\" & "MAC.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING SIM")
                    myProcess111.Kill()
                End If
            End If
            myProcess111.Dispose()
        Next

        ' SLEEP 500ms FOR PROCESSES TERMINATION
        Thread.Sleep(500)

        ' Kill only requests termination, so the 500 ms pause gives the processes time to exit
        ' before CHECK_SIM_PROCESSES inspects them. The pause runs on the UI thread, and the form
        ' stays unresponsive for that time.
        CHECK_SIM_PROCESSES()

    End Sub

    ''' <summary>
    ''' Same two-pass kill as slot 1.1, but the paths and log text come from SLOT12_BUILDPATH and
    ''' SLOT12_BUILDNAME.
    ''' </summary>
    Private Sub PROCESSES_SIM_SLOT12_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT12.Click

        ' SLOT 1.2
        Dim myProcess12 As Process
        For Each myProcess12 In Process.GetProcesses
            If PROC_NAME(myProcess12) = "DCS" Then
                Dim fullPath12 As String
                Try
                    fullPath12 = myProcess12.Modules.Item(0).FileName
                Catch Excpt As System.ComponentModel.Win32Exception
                    fullPath12 = "n/a"
                End Try
                If (fullPath12 = SLOT12_BUILDPATH & "\" & "bin" & "\" & "DCS.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING SIM")
                    myProcess12.Kill()
                ElseIf (fullPath12 = SLOT12_BUILDPATH & "\" & "bin-mt" & "\" & "DCS.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING SIM")
                    myProcess12.Kill()
                End If
            End If
            myProcess12.Dispose()
        Next

        ' Slot 1.2
        Dim myProcess121 As Process
        For Each myProcess121 In Process.GetProcesses
            If PROC_NAME(myProcess121) = "MAC" Then
                Dim fullPath121 As String
                Try
                    fullPath121 = myProcess121.Modules.Item(0).FileName
                Catch Excpt As System.ComponentModel.Win32Exception
                    fullPath121 = "n/a"
                End Try
                If (fullPath121 = SLOT12_BUILDPATH & "\" & "bin" & "\" & "MAC.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING SIM")
                    myProcess121.Kill()
                ElseIf (fullPath121 = SLOT12_BUILDPATH & "\" & "bin-mt" & "\" & "MAC.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING SIM")
                    myProcess121.Kill()
                End If
            End If
            myProcess121.Dispose()
        Next

        ' SLEEP 500ms FOR PROCESSES TERMINATION
        Thread.Sleep(500)

        CHECK_SIM_PROCESSES()

    End Sub

    ''' <summary>
    ''' Kills DCS processes whose executable path equals EXTERNAL_SRC_SIM. Only DCS is searched
    ''' here, not MAC, and the whole path is compared rather than a folder under a build path.
    ''' </summary>
    Private Sub PROCESSES_SIM_EXTSRC_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_EXTSRC.Click

        Dim myProcess2 As Process
        For Each myProcess2 In Process.GetProcesses
            If PROC_NAME(myProcess2) = "DCS" Then
                Dim fullPath2 As String
                Try
                    fullPath2 = myProcess2.Modules.Item(0).FileName
                Catch Excpt As System.ComponentModel.Win32Exception
                    fullPath2 = "n/a"
                End Try
                ' EXTERNAL_SRC_SIM must already hold the full executable path, such as
                ' "E:\Sim\bin\DCS.exe". The test is a whole-path equality, so a folder path alone
                ' never matches.
                If (fullPath2 = EXTERNAL_SRC_SIM) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "EXTERNAL SOURCE" & " TERMINATING SIM")
                    myProcess2.Kill()
                End If
            End If
            myProcess2.Dispose()
        Next

        ' SLEEP 500ms FOR PROCESSES TERMINATION
        Thread.Sleep(500)
        ' Refreshes the simulator process state after the pause, as the slot handlers do.
        CHECK_SIM_PROCESSES()

    End Sub

End Class
