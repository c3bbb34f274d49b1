' Three click handlers stop the dedicated server processes that belong to slots 4, 5 and 6. Each
' one scans every running process named DCS_server and reads its main module path. If that path is
' the slot's SLOTn_BUILDPATH plus the bin or bin-mt executable, the handler writes a line to the
' log box and kills the process. It then pauses and calls CHECK_SERVER_PROCESSES so the process
' display is refreshed.
#Region "Imports"

Imports System.ComponentModel

#End Region

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Declarations"

#End Region

#Region "DCS Servers"

    ''' <summary>
    ''' Both the main menu item and the tray menu item run this handler, and it stops only servers
    ''' launched from slot 4's install.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT4_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT4.Click, SYSTRAY_SERVER_SLOT4_ToolStripMenuItem.Click

        For Each p As Process In Process.GetProcesses '//Get Processes

            If p.ProcessName = "DCS_server" Then

                Dim pathexe As String


                Try
                    ' Modules(0) is the main module. Reading it from a process this app cannot
                    ' inspect throws Win32Exception, and the fallback "n/a" then never matches a
                    ' build path, so that process is left alone.
                    pathexe = p.Modules(0).FileName
                Catch exx As Win32Exception
                    pathexe = "n/a"
                End Try

                ' This is an exact string match. If SLOT4_BUILDPATH ends in a backslash, the
                ' result contains a doubled separator and no process will match.
                If pathexe = SLOT4_BUILDPATH + "\bin\DCS_server.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SERVER")
                    ' Kill does not wait for the process to exit.
                    p.Kill()

                ElseIf pathexe = SLOT4_BUILDPATH + "\bin-mt\DCS_server.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT4_BUILDNAME & " TERMINATING SERVER")
                    p.Kill()
                End If

            End If

            ' Every process object is disposed, whether or not it matched, to release its handle.
            p.Dispose()
        Next

        ' The 500 ms pause gives killed servers time to exit before the refresh, and it blocks the
        ' UI thread while it waits.
        Threading.Thread.Sleep(500)

        CHECK_SERVER_PROCESSES()

    End Sub

    ''' <summary>
    ''' Same logic as slot 4, using slot 5's path and name.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT5_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT5.Click, SYSTRAY_SERVER_SLOT5_ToolStripMenuItem.Click

        For Each p As Process In Process.GetProcesses '//Get Processes

            If p.ProcessName = "DCS_server" Then

                Dim pathexe As String


                Try
                    pathexe = p.Modules(0).FileName
                Catch exx As Win32Exception
                    pathexe = "n/a"
                End Try

                If pathexe = SLOT5_BUILDPATH + "\bin\DCS_server.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SERVER")
                    p.Kill()

                ElseIf pathexe = SLOT5_BUILDPATH + "\bin-mt\DCS_server.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT5_BUILDNAME & " TERMINATING SERVER")
                    p.Kill()
                End If

            End If

            p.Dispose()
        Next

        Threading.Thread.Sleep(500)
        CHECK_SERVER_PROCESSES()

    End Sub

    ''' <summary>
    ''' Same logic as slot 4, using slot 6's path and name.
    ''' </summary>
    Private Sub PROCESSES_SERVER_SLOT6_Click(sender As Object, e As EventArgs) Handles PROCESSES_SERVER_SLOT6.Click, SYSTRAY_SERVER_SLOT6_ToolStripMenuItem.Click

        For Each p As Process In Process.GetProcesses '//Get Processes

            If p.ProcessName = "DCS_server" Then

                Dim pathexe As String


                Try
                    pathexe = p.Modules(0).FileName
                Catch exx As Win32Exception
                    pathexe = "n/a"
                End Try

                If pathexe = SLOT6_BUILDPATH + "\bin\DCS_server.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SERVER")
                    p.Kill()

                ElseIf pathexe = SLOT6_BUILDPATH + "\bin-mt\DCS_server.exe" Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SERVER")
                    p.Kill()
                End If

            End If

            p.Dispose()
        Next

        Threading.Thread.Sleep(500)
        CHECK_SERVER_PROCESSES()

    End Sub

#End Region

End Class
