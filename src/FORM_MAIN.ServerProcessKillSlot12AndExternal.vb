Option Compare Text
Imports System.ComponentModel
Imports System.Threading
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Extender
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Management

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'BUILD VARIABLES
    'SLOT  SERVER AND EXTERNAL SOURCE PATHS AND NAMES
    Public EXTERNAL_SRC_SERVER

    Private Sub PROCESSES_SERVER_SLOT12_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT12.Click
        Dim clsProcess() As Process = Process.GetProcesses()
        For Each clsProcess2 As Process In clsProcess
            ' find DCS_server on local host
            If PROC_NAME(clsProcess2) = "DCS_server" Then
                ' If THE 32 Bit is running DCS_server.exe then TERMINATE IT
                Dim BUILD_MODULE As String
                Try
                    ' Modules(0) is the main executable. Reading another process's modules can
                    ' throw Win32Exception, for example when access is denied or the bitness
                    ' differs; "n/a" then matches no path, so that server is left running.
                    BUILD_MODULE = clsProcess2.Modules(0).FileName
                Catch ex As Win32Exception
                    BUILD_MODULE = "n/a"
                End Try
                ' Only a full-path match is killed, so servers from other builds stay up.
                ' SLOT12_BUILDPATH must not end with a backslash.
                If BUILD_MODULE = SLOT12_BUILDPATH & "\bin\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING SERVER")
                    clsProcess2.Kill()
                    ' If THE 64 Bit is running DCS_server.exe then TERMINATE
                ElseIf BUILD_MODULE = SLOT12_BUILDPATH & "\bin-mt\DCS_server.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING SERVER")
                    clsProcess2.Kill()
                End If
            End If
            clsProcess2.Dispose()
        Next
        ' Kill does not wait for the exit, so this pause gives the server time to end before the
        ' list is checked again. It blocks the form for half a second.
        Thread.Sleep(500)
        CHECK_SERVER_PROCESSES()
    End Sub

    Private Sub PROCESSES_SERVER_EXTSRC_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_EXTSRC.Click
        Dim clsProcess() As Process = Process.GetProcesses() 'GET RUNNING PROCESSESS
        For Each clsProcess2 As Process In clsProcess 'TERMINATE SELECTED DCS SERVER
            ' find DCS_server on local host
            If PROC_NAME(clsProcess2) = "DCS_server" Then
                Dim BUILD_MODULE As String
                Try
                    BUILD_MODULE = clsProcess2.Modules(0).FileName
                Catch ex As Win32Exception
                    BUILD_MODULE = "n/a"
                End Try
                ' EXTERNAL_SRC_SERVER must hold the full path to the executable, not its folder.
                If BUILD_MODULE = EXTERNAL_SRC_SERVER Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "EXTERNAL SOURCE" & " TERMINATING SERVER")
                    clsProcess2.Kill()
                End If
            End If
            clsProcess2.Dispose()
        Next
        Thread.Sleep(500)
        CHECK_SERVER_PROCESSES()
    End Sub

End Class
