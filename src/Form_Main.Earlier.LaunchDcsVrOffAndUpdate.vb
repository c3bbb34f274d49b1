' Starts the simulator with VR forced off, or runs its updater, for the build folder in
' SELECTED_BUILDPATH, and logs each step to TextBox_LOG_NEWUI. The launch path probes bin and
' bin-mt for an executable and picks multi-threaded or single-threaded mode from the MT checkbox.
' It then builds the command line from fixed flags plus optional user parameters, starts the
' process, and hands off to a timer and a process check. The update path first syncs
' dcs_local_source.txt with the configured local source, then starts SELECTED_UPDATER. Each stage
' has its own Try, so a failure logs a warning instead of reaching the caller.
Imports System.Diagnostics
Imports System.Drawing.Text
Imports System.IO
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Security.Cryptography
Imports System.Threading
Imports MetroSet_UI.Extensions
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json.Linq
Imports System.Management
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI.Enums

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Saves settings before anything is started, so values edited in the UI are kept even if the
    ''' launch fails. It then starts the external apps and applies the preset, probes both
    ''' executable folders, and starts the chosen executable with --force_disable_VR. Finally it
    ''' starts the server or sim monitoring timer.
    ''' </summary>
    Sub LAUNCHDCSVROFF()
        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING ED SIM"

        My.Settings.Save()
        LAUNCH_EXTERNAL_APPS()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch " & SELECTED_PLATFORM)
        PRESET_ON()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")

        ' The first match wins: DCS.exe, then MAC.exe, then DCS_server.exe. If none exists, the
        ' field is cleared to Nothing.
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS_server.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS_server.exe"
        Else
            SELECTED_SIM_LAUNCHER_ST = Nothing
        End If

        ' The bin-mt folder is probed in the same order and independently of bin, so both launcher
        ' fields are refreshed on every call whichever mode is used.
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS.exe") Then
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS_server.exe") Then
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS_server.exe"
        Else
            SELECTED_SIM_LAUNCHER_MT = Nothing
        End If

        Try
            ' `=` binds tighter than `And`, so MT mode needs the box checked and its Tag equal to
            ' "MT_ENABLED". If the path chosen for that mode is Nothing, the throw jumps to the
            ' Catch below. No process is then started and no timer runs, even when the other
            ' folder held an executable.
            If String.IsNullOrEmpty(If(CheckBox_MT_MODE_ENABLE.Checked And CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED" = True, SELECTED_SIM_LAUNCHER_MT, SELECTED_SIM_LAUNCHER_ST)) Then Throw New FileNotFoundException("Sim executable not found", CStr(SELECTED_BUILDPATH))
            Dim SELECTED_LAUNCH_PARAMS As String = TextBox_LAUNCH_PARAMS.Text

            ' When this switch is off, TextBox_LAUNCH_PARAMS is ignored and only the fixed flags
            ' are passed.
            If MetroSetSwitch_LAUNCH_PARAMS.Switched = True Then

                If CheckBox_MT_MODE_ENABLE.Checked And CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED" = True Then
                    ' With parameters "-w", the MT arguments become "--manifest-name
                    ' dcs_mt_manifest.bin --force_disable_VR -w".
                    Dim SELECTED_LAUNCH_MT_MANIFEST As String = "--manifest-name dcs_mt_manifest.bin"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim DCS_MT_EXE As Process
                    DCS_MT_EXE = New Process With {
                .StartInfo = New ProcessStartInfo With {
                    .UseShellExecute = True,
                    .Arguments = SELECTED_LAUNCH_MT_MANIFEST & " --force_disable_VR " & SELECTED_LAUNCH_PARAMS,
                    .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT,
                    .WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                }}
                    DCS_MT_EXE.Start()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim DCS_ST_EXE As Process
                    DCS_ST_EXE = New Process With {
                .StartInfo = New ProcessStartInfo With {
                    .UseShellExecute = True,
                    .Arguments = " --force_disable_VR " & SELECTED_LAUNCH_PARAMS,
                    .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST,
                    .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                }}
                    DCS_ST_EXE.Start()
                End If
            Else
                If CheckBox_MT_MODE_ENABLE.Checked And CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED" = True Then
                    Dim SELECTED_LAUNCH_MT_MANIFEST As String = "--manifest-name dcs_mt_manifest.bin"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim DCS_MT_EXE As Process
                    DCS_MT_EXE = New Process With {
                .StartInfo = New ProcessStartInfo With {
                    .UseShellExecute = True,
                    .Arguments = SELECTED_LAUNCH_MT_MANIFEST & " --force_disable_VR",
                    .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT,
                    .WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                }}
                    DCS_MT_EXE.Start()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim DCS_ST_EXE As Process
                    DCS_ST_EXE = New Process With {
                    .StartInfo = New ProcessStartInfo With {
                    .UseShellExecute = True,
                    .Arguments = " --force_disable_VR",
                    .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST,
                    .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                }}
                    DCS_ST_EXE.Start()
                End If
            End If

            ' Minimizing happens only after Start has returned without throwing, so a failed
            ' launch leaves the window as it was.
            If MetroSetSwitch_RESTORE.Switched = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                Me.WindowState = FormWindowState.Minimized
            End If

            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                NotifyIcon1.BalloonTipText = "Launching " & SELECTED_PLATFORM & Environment.NewLine _
                            & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine _
                            & "Selected Preset: " & Button_PRESETS.Text
                ' The 500 passed to ShowBalloonTip is the requested display time in milliseconds.
                NotifyIcon1.ShowBalloonTip(500)
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & SELECTED_PLATFORM)
            ' Blocks the calling thread for 500 ms after the process start and before monitoring
            ' begins.
            System.Threading.Thread.Sleep(500)
            ' The monitor is chosen from SELECTED_LAUNCHER, not from the executable just probed: a
            ' server build gets Timer_SERVER and CHECK_SERVER_PROCESSES, anything else gets the
            ' sim pair.
            If SELECTED_LAUNCHER.ToString().Contains("DCS_server.exe") Then
                Timer_SERVER.Start()
                CHECK_SERVER_PROCESSES()
            Else
                Timer_SIM.Start()
                CHECK_SIM_PROCESSES()
            End If

        Catch ex As Exception
            ' Any exception from the missing-executable throw through the monitoring calls ends
            ' here. Only a fixed warning is logged, and ex is not written out.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim is Missing Or Corrupt")
        End Try

    End Sub

    ''' <summary>
    ''' Runs the updater in two independent stages. The first brings dcs_local_source.txt in line
    ''' with the local-source settings; the second optionally asks the user to remove mods, then
    ''' starts the updater. A failure in the first stage is logged and does not stop the second.
    ''' </summary>
    Sub LAUNCHDCSUPDATE()
        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING ED UPDATER"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM)

        Try
            If MetroSetSwitch_LOCALSOURCE.Switched = True Then

                ' Comparisons bind tighter than Not, so this branch runs for any configured value
                ' other than the literal "Not Configured".
                If Not SELECTED_LOCAL_SOURCE = "Not Configured" = True Then

                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) = True Then

                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")

                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") = True Then
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' The old file is deleted first because WriteAllText is called with
                            ' append True. Without the delete, the new path would be added after
                            ' the old contents instead of replacing them.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            ' No file exists on this branch, so appending creates it containing
                            ' only SELECTED_LOCAL_SOURCE.
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If

                    Else
                        ' A configured but missing source directory is not written into the build.
                        ' An existing text file is passed to BACKUP_LOCAL_SOURCE instead.
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") = True Then
                            BACKUP_LOCAL_SOURCE()
                        End If

                    End If

                Else
                    ' When the source is "Not Configured", BACKUP_LOCAL_SOURCE is called without
                    ' first checking that the text file exists, unlike the other two branches.
                    BACKUP_LOCAL_SOURCE()
                End If

            Else
                ' With the local-source switch off, any leftover text file from an earlier run is
                ' handed to BACKUP_LOCAL_SOURCE.
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") = True Then
                    BACKUP_LOCAL_SOURCE()
                End If
            End If

            ' This is logged on every path that did not throw, including the ones where nothing
            ' was written or backed up.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try

        Try
            If MetroSetSwitch_USERMODS.Switched = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                ' The message box is modal with only an OK button, so the updater is not started
                ' until the user dismisses it. There is no way to cancel here.
                MetroSetMessageBox.Show(Me, "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", "Notice:", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
            End If

            If MetroSetSwitch_UPDATER_SILENT.Switched = True Then
                ' UPDATE_MODE is a shared field, so the chosen argument string also stays set
                ' after this call. The silent switch adds "--quiet" ahead of the "update" command.
                UPDATE_MODE = "--quiet update"
            Else
                UPDATE_MODE = "update"
            End If
            Dim UPDATER As Process
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")

            ' The updater runs from the bin folder whatever the MT setting. SELECTED_UPDATER is
            ' used as given, not joined to the build path.
            UPDATER = New Process() With {
                    .StartInfo = New ProcessStartInfo With {
                    .UseShellExecute = True,
                    .Arguments = UPDATE_MODE,
                    .FileName = SELECTED_UPDATER,
                    .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                }}
            UPDATER.Start()

            ' The pause, timer start and first check mirror the launch path, but for updater
            ' processes.
            System.Threading.Thread.Sleep(500)
            Timer_UPDATER.Start()
            CHECK_SIM_UPDATER_PROCESSES()

            ' The notification is sent only after Start and the first check returned without
            ' throwing, so a failed updater start shows no balloon.
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                NotifyIcon1.BalloonTipText = "Updating " & SELECTED_PLATFORM & Environment.NewLine _
                            & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine _
                            & "Selected Preset: " & Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If

        Catch ex As Exception
            ' Exceptions from the mods prompt, process start or the updater check all land here
            ' with the same fixed message.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try

    End Sub

End Class
