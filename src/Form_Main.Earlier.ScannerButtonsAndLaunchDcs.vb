' Holds the module, build and profile scan abort buttons and the routine that starts the simulator
' from the selected build folder. The abort handlers stop the background threads T1 to T4 and log
' each result to the log text box. LAUNCHDCSMAIN saves settings and starts helper apps and the
' control preset. It then picks single-thread and multi-thread launcher paths under the build
' folder and starts one of them with the chosen arguments. Afterwards it minimizes the window and
' shows a notification if those switches are on, then starts the server or sim timer and runs its
' check once.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Reflection
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Security.Principal
Imports System.Data.OleDb
Imports System.DateTime
Imports System.Data.SqlClient
Imports System.Net.NetworkInformation
Imports MetroSet_UI
Imports File = System.IO.File
Imports System.Management
Imports System.Xml.XPath
Imports Microsoft.VisualBasic.FileIO
Imports MetroSet_UI.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Acts only while T1 is still alive. MODULE_SCAN_ABORTED runs right after the abort request,
    ''' on the UI thread. If aborting throws, the failure is logged and the handler returns without
    ''' rethrowing.
    ''' </summary>
    Private Sub Button_MODULE_SCANNER_Click(sender As Object, e As EventArgs) Handles Button_MODULE_SCANNER.Click
        If T1.IsAlive Then
            Try
                T1.Abort()
                MODULE_SCAN_ABORTED()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Module Scan Aborted")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Abort Module Scan")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' T2, T3 and T4 are each checked in a separate block. Every live thread is aborted and logged
    ''' on its own, and a failed abort on one does not skip the checks that follow.
    ''' </summary>
    Private Sub Button_BUILD_SCANNER_Click(sender As Object, e As EventArgs) Handles Button_BUILD_SCANNER.Click
        If (T2.IsAlive) Then
            Try
                T2.Abort()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Build Scan (Sim Scan Engine) Aborted")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Abort Build Scan")
            End Try
        End If
        If (T3.IsAlive) Then
            Try
                T3.Abort()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Build Scan (Build Management) Aborted")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Abort Build Scan")
            End Try
        End If
        If (T4.IsAlive) Then
            Try
                T4.Abort()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Profile Scan Aborted")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Abort Build Scan")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Settings are saved before anything starts, so the chosen build, preset and switches are
    ''' stored even if the launch below fails.
    ''' </summary>
    Public Sub LAUNCHDCSMAIN()
        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING ED SIM"
        My.Settings.Save()
        LAUNCH_EXTERNAL_APPS()
        'LOG SELECTED PLATFORM
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch " & SELECTED_PLATFORM)
        'LAUNCH CONTROL PRESET
        PRESET_ON()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")

        ' Takes the first file that exists, in the order DCS.exe, MAC.exe, DCS_server.exe. For
        ' example, a build with only bin\MAC.exe gives "\bin\MAC.exe". If none exists, the field
        ' keeps whatever value it held before.
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS_server.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS_server.exe"
        End If

        ' The bin-mt search runs on its own, apart from the bin result, so a build can have a
        ' launcher in one folder and none in the other.
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS.exe") Then
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS_server.exe") Then
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS_server.exe"
        End If

        Try
            Dim MGS As String = TextBox_LAUNCH_PARAMS.Text

            ' The launch switch and the MT checkbox give four branches. With the switch on, the
            ' text box arguments are appended. For example, "-w" in MT mode becomes
            ' "--manifest-name dcs_mt_manifest.bin -w".
            If MetroSetSwitch_LAUNCH_PARAMS.Switched = True Then
                ' MT mode needs the box checked and also its Tag equal to "MT_ENABLED". If either
                ' fails, the single-thread launcher from bin is used instead.
                If CheckBox_MT_MODE_ENABLE.Checked = True And CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED" Then

                    ' Define your launch parameter for MT mode
                    Dim LP As String = "--manifest-name dcs_mt_manifest.bin"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim ED_SIM As New Process
                    With ED_SIM.StartInfo
                        .UseShellExecute = True
                        .Arguments = LP + " " + MGS
                        .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT
                        ' The working directory is the launcher's own folder, bin-mt here and bin
                        ' in the single-thread branches.
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End With
                    ' If no MT launcher was found, the file name is just the build path plus an
                    ' empty or old value. Start then throws, and the catch below logs the sim as
                    ' missing or corrupt.
                    ED_SIM.Start()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim ED_SIM As New Process
                    With ED_SIM.StartInfo
                        .UseShellExecute = True
                        .Arguments = MGS
                        .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    End With
                    ED_SIM.Start()
                End If

            Else
                If CheckBox_MT_MODE_ENABLE.Checked = True And CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED" Then

                    ' Define your launch parameter for MT mode
                    Dim LP As String = "--manifest-name dcs_mt_manifest.bin"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim ED_SIM As New Process
                    With ED_SIM.StartInfo
                        .UseShellExecute = True
                        .Arguments = LP
                        .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End With
                    ED_SIM.Start()
                Else
                    ' Single-thread mode with the switch off sets no Arguments, so the sim starts
                    ' with none.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim ED_SIM As New Process
                    With ED_SIM.StartInfo
                        .UseShellExecute = True
                        .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    End With
                    ED_SIM.Start()
                End If

            End If

            'READ SETTING SWITCH FOR MINIMISE STATUS (IF ON MINIMISE WINDOW)
            If MetroSetSwitch_RESTORE.Switched = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                Me.WindowState = FormWindowState.Minimized
            End If
            'READ SETTING FOR NOTIFICATION (IF ON DISPLAY NOTIFICATION)
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                ' The balloon text reads the build and preset from the current button captions.
                NotifyIcon1.BalloonTipText = "Launching " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & SELECTED_PLATFORM)
            ' The 500 ms pause blocks the UI thread, giving the new process a moment before the
            ' first status check just below.
            Thread.Sleep(500)
            'CHECK SERVER + SIM PROCESSES STATUS
            If SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then
                Timer_SERVER.Start()
                CHECK_SERVER_PROCESSES()
            Else
                Timer_SIM.Start()
                CHECK_SIM_PROCESSES()
            End If
        Catch ex As Exception
            ' Any exception from the launch steps or the follow-up calls is logged as the same
            ' missing or corrupt sim message.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim is Missing Or Corrupt")
        End Try
    End Sub

End Class
