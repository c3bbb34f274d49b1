' Launches the simulator with VR forced off, then starts monitoring it. The sub saves settings,
' logs, calls PRESET_ON, and resolves a single-thread and a multi-thread executable under
' SELECTED_BUILDPATH into SELECTED_SIM_LAUNCHER_ST and SELECTED_SIM_LAUNCHER_MT. If the scripts
' switch is on, it writes and runs the user's batch script and waits for it to finish. It then
' starts the chosen executable with "--no-launcher --force_disable_VR" plus any extra parameters.
' Finally it may minimize the window and show a balloon tip, then starts either the server or the
' sim timer and process check.
Imports System.Management
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading
Imports System.Net.Mail

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Only its Switched state is read here, and that decides whether the custom batch script is
    ''' written and run before the launch.
    ''' </summary>
    Friend WithEvents ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch

    ''' <summary>
    ''' Runs everything on the calling thread, so the form stays blocked while a custom script runs
    ''' and for the 500 ms pause after the sim starts.
    ''' </summary>
    Sub LAUNCHDCSVROFF()

        HOME_APP_STATUS.Text = ("APP STATUS: LAUNCHING SIM")
        ' Settings are saved before any launch step, so they are kept even when the launch fails
        ' later.
        My.Settings.Save()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch " & SELECTED_PLATFORM)


        PRESET_ON()

        'DO NOT DISABLE MAIN TABS, MT THREAD NEEDS NAVIGATION AND REMINDING TO SIM IS RUNNING IF CLOSED

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")


        ' The first match wins: DCS.exe, then MAC.exe, then DCS_server.exe. If none exists,
        ' SELECTED_SIM_LAUNCHER_ST is cleared and the launch below stops.
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS_server.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS_server.exe"
        Else
            SELECTED_SIM_LAUNCHER_ST = Nothing
        End If

        ' In a multi-thread-only build, the MT executable is looked up in \bin, the same folder
        ' the ST lookup uses; otherwise \bin-mt is searched. For example, if the build has only
        ' bin-mt\DCS.exe and the flag is off, MT becomes "\bin-mt\DCS.exe" and ST becomes Nothing.
        If DCS_WORLD_MULTI_THREAD_ONLY = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS.exe") Then
                SELECTED_SIM_LAUNCHER_MT = "\bin\DCS.exe"
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\MAC.exe") Then
                SELECTED_SIM_LAUNCHER_MT = "\bin\MAC.exe"
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS_server.exe") Then
                SELECTED_SIM_LAUNCHER_MT = "\bin\DCS_server.exe"
            Else
                SELECTED_SIM_LAUNCHER_MT = Nothing
            End If
        Else
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS.exe") Then
                SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS.exe"
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\MAC.exe") Then
                SELECTED_SIM_LAUNCHER_MT = "\bin-mt\MAC.exe"
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS_server.exe") Then
                SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS_server.exe"
            Else
                SELECTED_SIM_LAUNCHER_MT = Nothing
            End If
        End If

        'RUN CUSTOM SCRIPTS HERE
        If ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = True Then
            Try
                ' The batch file is overwritten on every launch because append is False. It is
                ' written as ASCII, so any non-ASCII character in the textbox is stored as '?'.
                My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat", ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text, False, System.Text.Encoding.ASCII)
                Dim p As New Process With {.StartInfo = New ProcessStartInfo With {.UseShellExecute = True, .FileName = SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat", .WorkingDirectory = SELECTED_SAVEGPATH}}
                p.Start()
                ' The sim is started only after the script exits, so a script that never ends
                ' holds up the launch.
                p.WaitForExit()
            Catch ex As Exception
                ' A failure to write or start the script is only logged, and the launch goes on
                ' without it.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Custom Script Error, Script Skipped")
            End Try
        End If

        Try
            ' Held as Object and joined with &, so an empty value adds only a trailing space to
            ' the arguments.
            Dim params As Object = SELECTED_LAUNCHER_PARAMS
            ' The same checkbox-and-Tag test that picks MT or ST below chooses which resolved path
            ' must be non-empty. The exception jumps straight to the handler at the end, so no
            ' process starts and no timer runs.
            If String.IsNullOrEmpty(If(HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED", SELECTED_SIM_LAUNCHER_MT, SELECTED_SIM_LAUNCHER_ST)) Then Throw New IO.FileNotFoundException("Sim executable not found", CStr(SELECTED_BUILDPATH))
            Dim LAUNCH_NOLAUNCH_PARAM As String = "--no-launcher"

            'RUN FUNCTION CODE HERE

            If ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Switched = True Then

                'MT MODE LAUNCH HERE
                If HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED" Then

                    ' The manifest flag is only added when the build is not multi-thread-only. It
                    ' depends on dcs_mt_manifest.bin sitting in the build root.
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_mt_manifest.bin") Then
                        DCS_MT_MANIFESTS = "--manifest-name dcs_mt_manifest.bin"
                    Else
                        DCS_MT_MANIFESTS = ""
                    End If

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")

                    Dim myDCSVStartProcess = New Process
                    myDCSVStartProcess.StartInfo.UseShellExecute = True

                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        myDCSVStartProcess.StartInfo.Arguments = LAUNCH_NOLAUNCH_PARAM & " --force_disable_VR " & params
                    Else
                        ' For example, with a manifest present and params "-w X", the arguments
                        ' become "--manifest-name dcs_mt_manifest.bin --no-launcher
                        ' --force_disable_VR -w X". Without a manifest, the string starts with a
                        ' single space.
                        myDCSVStartProcess.StartInfo.Arguments = DCS_MT_MANIFESTS & " " & LAUNCH_NOLAUNCH_PARAM & " --force_disable_VR " & params
                    End If

                    myDCSVStartProcess.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT

                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        ' The working directory matches the folder the MT executable was resolved
                        ' from in the lookup above.
                        myDCSVStartProcess.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    Else
                        myDCSVStartProcess.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End If

                    myDCSVStartProcess.Start()

                Else
                    'ST MODE LAUNCH HERE

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")

                    Dim myDCSVStartProcess = New Process
                    myDCSVStartProcess.StartInfo.UseShellExecute = True
                    ' ST mode always uses \bin, whatever DCS_WORLD_MULTI_THREAD_ONLY is set to.
                    myDCSVStartProcess.StartInfo.Arguments = LAUNCH_NOLAUNCH_PARAM & " --force_disable_VR " & params
                    myDCSVStartProcess.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                    myDCSVStartProcess.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    myDCSVStartProcess.Start()
                End If
            Else
                'NO PARAMS
                If HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED" Then

                    ' This mirrors the parameters branch, except that SELECTED_LAUNCHER_PARAMS is
                    ' left off the arguments entirely.
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_mt_manifest.bin") Then
                        DCS_MT_MANIFESTS = "--manifest-name dcs_mt_manifest.bin"
                    Else
                        DCS_MT_MANIFESTS = ""
                    End If

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")

                    Dim myDCSVStartProcess = New Process
                    myDCSVStartProcess.StartInfo.UseShellExecute = True

                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        myDCSVStartProcess.StartInfo.Arguments = LAUNCH_NOLAUNCH_PARAM & " --force_disable_VR"
                    Else
                        myDCSVStartProcess.StartInfo.Arguments = DCS_MT_MANIFESTS & " " & LAUNCH_NOLAUNCH_PARAM & " --force_disable_VR"
                    End If

                    myDCSVStartProcess.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT

                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        myDCSVStartProcess.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    Else
                        myDCSVStartProcess.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End If

                    myDCSVStartProcess.Start()
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim myDCSVStartProcess = New Process
                    myDCSVStartProcess.StartInfo.UseShellExecute = True
                    ' The same fixed flags as the parameters branch are used, with nothing
                    ' appended after --force_disable_VR.
                    myDCSVStartProcess.StartInfo.Arguments = LAUNCH_NOLAUNCH_PARAM & " --force_disable_VR"
                    myDCSVStartProcess.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                    myDCSVStartProcess.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    myDCSVStartProcess.Start()
                End If
            End If

            If SETTINGS_RESTORE_SWITCH.Switched = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                ' The window is minimized only after Start returns, so a failed start leaves it
                ' visible.
                Me.WindowState = FormWindowState.Minimized
            End If

            'FIRE NOTIFICATION
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                ' The text is built from the current build and preset combo text, so it reflects
                ' what was selected at launch time.
                NOTIFY_ICON_MAIN.BalloonTipText = "Launching " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & SELECTED_PLATFORM)
            ' Blocks for half a second before the timer and first process check begin.
            System.Threading.Thread.Sleep(500)
            ' The choice between server and sim monitoring reads SELECTED_LAUNCHER, not the
            ' executable resolved above. A launcher path containing "DCS_server.exe" starts the
            ' server timer and the server process check.
            If SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then
                MASTER_SRV_TIMER.Start()
                CHECK_SERVER_PROCESSES()
            Else
                MASTER_SIM_TIMER.Start()
                CHECK_SIM_PROCESSES()
            End If

        Catch ex As Exception
            ' Every exception from the launch, notification or monitoring steps lands here and is
            ' logged with its own type and message. The script step has its own handler above.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION #### " & ex.GetType().Name & ": " & ex.Message)
            ' This general warning always follows the specific exception line, whichever step
            ' failed.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim Launch Or Process Check Failed")
        End Try
    End Sub

End Class
