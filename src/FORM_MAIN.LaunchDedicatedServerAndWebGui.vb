' Starts a dedicated server process and opens its browser page, on behalf of the main form.
' LAUNCHDEDSERV and LAUNCHDEDSERV_NOW follow the same order of steps. They save settings, build an
' option string from the server switches, write log entries, and may run a user batch script and
' wait for it to finish. They then start the launcher and arm a process watcher. LAUNCHDEDSERV
' uses the launcher already stored in SELECTED_LAUNCHER, while the _NOW variant probes
' SELECTED_BUILDPATH_NOW for an executable itself. LAUNCHWEBGUI and LAUNCHWEBGUI_NOW open
' WebGUI\index.html under the matching build path.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Read only when the custom write switch is on, where its text is wrapped in double quotes
    ''' after -w so a folder path with spaces stays one argument.
    ''' </summary>
    Friend WithEvents SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX As TextBox

    Public Sub LAUNCHDEDSERV()

        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING SERVER"
        ' Settings are saved before anything else, so they are stored even if the script or launch
        ' below fails.
        My.Settings.Save()
        ' Each enabled option appends a leading space. Example: server on, 3D off, VR on, WebGUI
        ' off, custom write off gives " --server --norender".
        Dim LAUNCH_OPTIONS_STRING = ""
        If SERVER_SETTINGS_DEDSERV_STD_SWITCH.Switched = True Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " --server"
        End If
        ' Note the inverted test: 3D and VR rendering add their disabling flag when the switch is
        ' off.
        If SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Switched = False Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " --norender"
        End If
        If SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Switched = False Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " --force_disable_VR"
        End If
        If SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Switched = True Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " --webgui"
        End If
        If SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Switched = True Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " " & "-w " & """" & SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Text & """"
        End If

        ' These two entries are only appended to the log; nothing in this method changes the
        ' editors.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")

        If ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = True Then
            Try
                ' The script text overwrites the file each time (append is False). It is written
                ' as ASCII, so any non-ASCII character is stored as a question mark.
                My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat", ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text, False, System.Text.Encoding.ASCII)
                Dim makeshiftprocess As New System.Diagnostics.Process With {
                    .StartInfo = New System.Diagnostics.ProcessStartInfo With {
                        .UseShellExecute = True,
                        .FileName = SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat",
                        .WorkingDirectory = SELECTED_SAVEGPATH
                    }
                }
                makeshiftprocess.Start()
                ' The launch waits here, blocking the calling thread, until the batch script
                ' exits. Any failure to write or start the script is logged and the server launch
                ' still goes ahead.
                makeshiftprocess.WaitForExit()
                makeshiftprocess.Dispose()
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Custom Script Error, Script Skipped")
            End Try
        End If

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ED Dedicated Server")

            Dim DCS_Server_Launcher As New System.Diagnostics.Process
            DCS_Server_Launcher.StartInfo.UseShellExecute = True

            ' Arguments depend on a case-sensitive substring test of the launcher path. DCS.exe
            ' gets the option string, DCS_server.exe gets none, and any other name leaves
            ' Arguments at its default.
            If SELECTED_LAUNCHER.ToString.Contains("DCS.exe") Then
                DCS_Server_Launcher.StartInfo.Arguments = LAUNCH_OPTIONS_STRING
            ElseIf SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then
                DCS_Server_Launcher.StartInfo.Arguments = Nothing
            End If

            DCS_Server_Launcher.StartInfo.FileName = SELECTED_LAUNCHER
            ' The working directory is the bin folder of the build, independent of where
            ' SELECTED_LAUNCHER points.
            DCS_Server_Launcher.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\" & "bin" & "\"
            DCS_Server_Launcher.Start()
            ' Dispose only frees this Process object's handle; the started program keeps running.
            DCS_Server_Launcher.Dispose()

            If SETTINGS_RESTORE_SWITCH.Switched = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                Me.WindowState = FormWindowState.Minimized
            End If

            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                NOTIFY_ICON_MAIN.BalloonTipText = "Launching " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                ' The balloon is requested with a 500 ms timeout.
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            ' The same substring test picks which watcher to arm. The timer is started and one
            ' check runs at once, so a process is seen before the first tick. Other launcher names
            ' arm neither watcher.
            If SELECTED_LAUNCHER.ToString.Contains("DCS.exe") Then
                MASTER_SIM_TIMER.Start()
                CHECK_SIM_PROCESSES()
            ElseIf SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then
                MASTER_SRV_TIMER.Start()
                CHECK_SERVER_PROCESSES()
            End If

        Catch ex As Exception
            ' Any exception in this block, including Start failing on a missing file, is reported
            ' with the same missing-or-corrupt message.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim is Missing Or Corrupt")
        End Try
    End Sub

    Public Sub LAUNCHDEDSERV_NOW()

        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING SERVER"
        My.Settings.Save()
        Dim LAUNCH_OPTIONS_STRING = ""
        If SERVER_SETTINGS_DEDSERV_STD_SWITCH.Switched = True Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " --server"
        End If
        If SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Switched = False Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " --norender"
        End If
        If SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Switched = False Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " --force_disable_VR"
        End If
        If SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Switched = True Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " --webgui"
        End If
        If SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Switched = True Then
            LAUNCH_OPTIONS_STRING = LAUNCH_OPTIONS_STRING & " " & "-w " & """" & SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Text & """"
        End If

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")

        ' The single-thread probe checks DCS.exe, MAC.exe and DCS_server.exe in bin, in that
        ' order. The first file found wins, and an empty string means none exists.
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\DCS.exe") Then
            SELECTED_SIM_LAUNCHER_ST_NOW = "\bin\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_ST_NOW = "\bin\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\DCS_server.exe") Then
            SELECTED_SIM_LAUNCHER_ST_NOW = "\bin\DCS_server.exe"
        Else
            SELECTED_SIM_LAUNCHER_ST_NOW = ""
        End If

        ' When DCS_WORLD_MULTI_THREAD_ONLY is True, the multi-thread probe also looks in bin, so
        ' it gives the same result as the single-thread probe. Otherwise it searches bin-mt.
        If DCS_WORLD_MULTI_THREAD_ONLY = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\DCS.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin\DCS.exe"
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\MAC.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin\MAC.exe"
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\DCS_server.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin\DCS_server.exe"
            Else
                SELECTED_SIM_LAUNCHER_MT_NOW = ""
            End If
        Else
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin-mt\DCS.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin-mt\DCS.exe"
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin-mt\MAC.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin-mt\MAC.exe"
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin-mt\DCS_server.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin-mt\DCS_server.exe"
            Else
                SELECTED_SIM_LAUNCHER_MT_NOW = ""
            End If
        End If

        If ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = True Then
            Try
                My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat", ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text, False, System.Text.Encoding.ASCII)
                Dim makeshiftprocess As New System.Diagnostics.Process With {
                    .StartInfo = New System.Diagnostics.ProcessStartInfo With {
                        .UseShellExecute = True,
                        .FileName = SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat",
                        .WorkingDirectory = SELECTED_SAVEGPATH
                    }
                }
                makeshiftprocess.Start()
                makeshiftprocess.WaitForExit()
                makeshiftprocess.Dispose()
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Custom Script Error, Script Skipped")
            End Try
        End If

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ED Dedicated Server")

            Dim DCS_Server_Launcher As New System.Diagnostics.Process
            DCS_Server_Launcher.StartInfo.UseShellExecute = True

            ' The multi-thread result decides the arguments first, and the single-thread result is
            ' consulted only when it names neither executable. Example: MT "" and ST
            ' "\bin\DCS.exe" gives the option string. MAC.exe matches no branch and gets no
            ' arguments.
            If SELECTED_SIM_LAUNCHER_MT_NOW.ToString.Contains("DCS.exe") Then
                DCS_Server_Launcher.StartInfo.Arguments = LAUNCH_OPTIONS_STRING
            ElseIf SELECTED_SIM_LAUNCHER_MT_NOW.ToString.Contains("DCS_server.exe") Then
                DCS_Server_Launcher.StartInfo.Arguments = Nothing
            ElseIf SELECTED_SIM_LAUNCHER_ST_NOW.ToString.Contains("DCS.exe") Then
                DCS_Server_Launcher.StartInfo.Arguments = LAUNCH_OPTIONS_STRING
            ElseIf SELECTED_SIM_LAUNCHER_ST_NOW.ToString.Contains("DCS_server.exe") Then
                DCS_Server_Launcher.StartInfo.Arguments = Nothing
            End If

            ' FileName is the build path joined with the _NOW probe above. Any mode other than
            ' "Enabled" uses the single-thread launcher from bin.
            If SELECTED_SIM_LAUNCHER_MT_MODE = "Enabled" Then
                DCS_Server_Launcher.StartInfo.FileName = SELECTED_BUILDPATH_NOW & SELECTED_SIM_LAUNCHER_MT_NOW
                If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                    ' The working directory follows the folder the multi-thread probe searched:
                    ' bin when DCS_WORLD_MULTI_THREAD_ONLY is set, bin-mt otherwise.
                    DCS_Server_Launcher.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
                Else
                    DCS_Server_Launcher.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin-mt\"
                End If
            ElseIf SELECTED_SIM_LAUNCHER_MT_MODE = "Not Set" Then
                ' "Not Set" and the Else branch below set identical values.
                DCS_Server_Launcher.StartInfo.FileName = SELECTED_BUILDPATH_NOW & SELECTED_SIM_LAUNCHER_ST_NOW
                DCS_Server_Launcher.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
            Else
                DCS_Server_Launcher.StartInfo.FileName = SELECTED_BUILDPATH_NOW & SELECTED_SIM_LAUNCHER_ST_NOW
                DCS_Server_Launcher.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
            End If

            DCS_Server_Launcher.Start()
            ' As above, disposing here does not stop the launched server.
            DCS_Server_Launcher.Dispose()

            If SETTINGS_RESTORE_SWITCH.Switched = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                Me.WindowState = FormWindowState.Minimized
            End If

            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                ' Unlike LAUNCHDEDSERV, the balloon names only the platform, not the build or
                ' preset.
                NOTIFY_ICON_MAIN.BalloonTipText = "Launching " & SELECTED_PLATFORM
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            ' The watcher choice checks the single-thread result before the multi-thread one, the
            ' reverse of the argument order above. With DCS_WORLD_MULTI_THREAD_ONLY both hold the
            ' same value, so the order does not matter then.
            If SELECTED_SIM_LAUNCHER_ST_NOW.ToString.Contains("DCS.exe") Then
                MASTER_SIM_TIMER.Start()
                CHECK_SIM_PROCESSES()
            ElseIf SELECTED_SIM_LAUNCHER_ST_NOW.ToString.Contains("DCS_server.exe") Then
                MASTER_SRV_TIMER.Start()
                CHECK_SERVER_PROCESSES()
            ElseIf SELECTED_SIM_LAUNCHER_MT_NOW.ToString.Contains("DCS.exe") Then
                MASTER_SIM_TIMER.Start()
                CHECK_SIM_PROCESSES()
            ElseIf SELECTED_SIM_LAUNCHER_MT_NOW.ToString.Contains("DCS_server.exe") Then
                MASTER_SRV_TIMER.Start()
                CHECK_SERVER_PROCESSES()
            End If

        Catch ex As Exception
            ' Reached when Start fails, for example when both probes found nothing and FileName is
            ' just the build folder path.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim is Missing Or Corrupt")
        End Try
    End Sub

    Private Sub SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON_Click(sender As Object, e As EventArgs) Handles SERVER_SETTINGS_LAUNCH_WEBGUI_BUTTON.Click
        ' The button only delegates, so LAUNCHWEBGUI can also be called from code without an
        ' event.
        LAUNCHWEBGUI()
    End Sub

    Public Sub LAUNCHWEBGUI()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch ED Dedicated Server WebGUI")
        Try
            ' The page path goes straight to Process.Start. A missing file, or no program to open
            ' it, raises an exception that is caught and logged below.
            System.Diagnostics.Process.Start(SELECTED_BUILDPATH & "\WebGUI\index.html")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "WebGUI is Missing Or Corrupt")
        End Try

    End Sub

    Public Sub LAUNCHWEBGUI_NOW()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch ED Dedicated Server WebGUI")
        Try
            ' Same as LAUNCHWEBGUI, but resolved against SELECTED_BUILDPATH_NOW to match
            ' LAUNCHDEDSERV_NOW.
            System.Diagnostics.Process.Start(SELECTED_BUILDPATH_NOW & "\WebGUI\index.html")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "WebGUI is Missing Or Corrupt")
        End Try

    End Sub

End Class
