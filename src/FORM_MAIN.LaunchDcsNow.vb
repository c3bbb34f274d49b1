' Launches the selected sim build from the main form. It picks a single-thread and a multi-thread
' executable under the build folder, optionally runs a user batch script and waits for it, then
' shell-starts the executable chosen by the MT mode setting. The arguments are built from the
' launcher status, the VR mode and, if enabled, the build parameters. IS_BUILD_AT_OR_ABOVE_MT_DISC
' decides whether the MT executable sits in \bin or \bin-mt and whether a manifest argument is
' prepended. After the start, a server or sim timer and matching process checks begin, and any
' failure from the executable check onward is logged rather than rethrown.
Imports System.Management
Imports System.Text
Imports System.Threading

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Joined into every launch argument string. If it is Nothing, VB concatenation treats it as an
    ''' empty string, so only the separating spaces remain.
    ''' </summary>
    Public SELECTED_VR_MODE_NOW As String
    ''' <summary>
    ''' Relative path starting with a backslash, appended directly to SELECTED_BUILDPATH_NOW. It is
    ''' Nothing when no known executable exists in \bin.
    ''' </summary>
    Public SELECTED_SIM_LAUNCHER_ST_NOW As String
    ''' <summary>
    ''' Same form as the ST path, but taken from \bin or \bin-mt depending on the build version. It
    ''' is Nothing when nothing is found.
    ''' </summary>
    Public SELECTED_SIM_LAUNCHER_MT_NOW As String
    ''' <summary>
    ''' Version text of the selected build, compared against VERSIONS_CHART_SIM_MT_DISC to choose
    ''' the MT folder and argument layout.
    ''' </summary>
    Public MASTER_BUILD_SELECTION_VERSION As String
    ''' <summary>
    ''' Always placed first in the arguments, except on older MT builds, where the manifest argument
    ''' comes before it.
    ''' </summary>
    Private LAUNCHER_STATUS As String

#Region "LAUNCH DCS"

    ''' <summary>
    ''' Runs on every launch request. Settings are saved and logged before the Try, so those steps
    ''' happen even when the launch itself fails.
    ''' </summary>
    Public Sub LAUNCHDCS_NOW()

        If DCS_WORLD_EMBEDDED_LAUNCHER = True Then
            HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING DCS LAUNCHER"
        Else
            HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING SIM"
        End If

        My.Settings.Save()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch " & SELECTED_PLATFORM_NOW)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")



        '' Select MT or ST Launcher


        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\DCS.exe") Then
            ' The first file found wins, in the order DCS.exe, MAC.exe, DCS_server.exe. If none
            ' exists, the field is cleared and the launch below stops.
            SELECTED_SIM_LAUNCHER_ST_NOW = "\bin\DCS.exe"       ''DCS.exe
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_ST_NOW = "\bin\MAC.exe"          'MAC SUPPORT 1
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\DCS_server.exe") Then
            SELECTED_SIM_LAUNCHER_ST_NOW = "\bin\DCS_server.exe"        'DCS_SERVER.EXE
        Else
            SELECTED_SIM_LAUNCHER_ST_NOW = Nothing
        End If


        ' For builds at or above the cutoff, the MT executable is searched in \bin with the same
        ' precedence as ST, so both fields end up holding the same path. Older builds search
        ' \bin-mt instead.
        If IS_BUILD_AT_OR_ABOVE_MT_DISC() Then                '' NEW 2.5.8.12695
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\DCS.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin\DCS.exe"       ''DCS.exe
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\MAC.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin\MAC.exe"          'MAC SUPPORT 1
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin\DCS_server.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin\DCS_server.exe"        'DCS_SERVER.EXE
            Else
                SELECTED_SIM_LAUNCHER_MT_NOW = Nothing
            End If
        ElseIf Not IS_BUILD_AT_OR_ABOVE_MT_DISC() Then             '' OLD 2.5.8.12613
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin-mt\DCS.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin-mt\DCS.exe"       ''DCS.exe
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin-mt\MAC.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin-mt\MAC.exe"          'MAC SUPPORT 1
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\bin-mt\DCS_server.exe") Then
                SELECTED_SIM_LAUNCHER_MT_NOW = "\bin-mt\DCS_server.exe"        'DCS_SERVER.EXE
            Else
                SELECTED_SIM_LAUNCHER_MT_NOW = Nothing
            End If
        End If


        ''SCRIPTS SWITCH CONTROL
        If ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = True Then
            Try
                ' Overwrites, not appends, the batch file in the save-game folder on each launch,
                ' writing the textbox content as ASCII.
                My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat", ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text, False, Encoding.ASCII)
                Dim SCRIPT_LAUNCH As New Process()
                SCRIPT_LAUNCH.StartInfo.UseShellExecute = True
                SCRIPT_LAUNCH.StartInfo.FileName = SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat"
                SCRIPT_LAUNCH.StartInfo.WorkingDirectory = SELECTED_SAVEGPATH
                SCRIPT_LAUNCH.Start()
                ' Blocks the UI thread until the batch window exits, so the sim starts only after
                ' the script finishes. Any failure here is logged and the launch continues without
                ' the script.
                SCRIPT_LAUNCH.WaitForExit()
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Custom Script Error, Script Skipped")
            End Try
        End If


        Try
            ' Mode must equal exactly "Enabled" to use the MT path. An empty or Nothing path
            ' throws FileNotFoundException, which the Catch below logs with its type and message.
            If String.IsNullOrEmpty(If(SELECTED_SIM_LAUNCHER_MT_MODE = "Enabled", SELECTED_SIM_LAUNCHER_MT_NOW, SELECTED_SIM_LAUNCHER_ST_NOW)) Then Throw New IO.FileNotFoundException("Sim executable not found", CStr(SELECTED_BUILDPATH_NOW))

            Dim SELECTED_BUILD_PARAM As Object
            ' Appended only when the launch-parameters switch is on. The else branch leaves it out
            ' entirely.
            SELECTED_BUILD_PARAM = SELECTED_BUILDVERSION_NOW_PARAMS


            ''1ST IF SWITCH LAUNCH Gen Params CONTROL

            If ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Switched = True Then


                ''MT SELECT LAUNCH

                If SELECTED_SIM_LAUNCHER_MT_MODE = "Enabled" Then
                    ' The manifest argument is set only when the file exists in the build root.
                    ' Only pre-cutoff MT launches use it.
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\dcs_mt_manifest.bin") Then
                        DCS_MT_MANIFESTS = "--manifest-name dcs_mt_manifest.bin"
                    Else
                        DCS_MT_MANIFESTS = ""

                    End If
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim SHELL_MT_CMD As New Process()
                    SHELL_MT_CMD.StartInfo.UseShellExecute = True


                    If IS_BUILD_AT_OR_ABOVE_MT_DISC() Then                            ' NEW 2.5.8.12695
                        ' With status A, VR mode B and parameters C, the arguments become "A B C".
                        ' Empty parts leave extra spaces, for example " B C".
                        SHELL_MT_CMD.StartInfo.Arguments = LAUNCHER_STATUS & " " & SELECTED_VR_MODE_NOW & " " & SELECTED_BUILD_PARAM               ''PARAMS ARE INSIDE SELECTED BUILD PARAM

                    Else                       '' OLD 2.5.8.12613
                        SHELL_MT_CMD.StartInfo.Arguments = DCS_MT_MANIFESTS & " " & LAUNCHER_STATUS & " " & SELECTED_VR_MODE_NOW & " " & SELECTED_BUILD_PARAM               ''PARAMS ARE INSIDE SELECTED BUILD PARAM
                    End If


                    ' For a build path of D:\Sim and "\bin\DCS.exe", this gives
                    ' D:\Sim\bin\DCS.exe.
                    SHELL_MT_CMD.StartInfo.FileName = SELECTED_BUILDPATH_NOW & SELECTED_SIM_LAUNCHER_MT_NOW

                    If IS_BUILD_AT_OR_ABOVE_MT_DISC() Then                            ' NEW 2.5.8.12695
                        ' The working directory matches the folder the MT executable was searched
                        ' in, so relative paths resolve from there.
                        SHELL_MT_CMD.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"

                    Else                       '' OLD 2.5.8.12613
                        SHELL_MT_CMD.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin-mt\"
                    End If
                    SHELL_MT_CMD.Start()
                Else

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim SHELL_ST_CMD As New Process()
                    SHELL_ST_CMD.StartInfo.UseShellExecute = True
                    SHELL_ST_CMD.StartInfo.Arguments = LAUNCHER_STATUS & " " & SELECTED_VR_MODE_NOW & " " & SELECTED_BUILD_PARAM           ''PARAMS ARE INSIDE SELECTED BUILD PARAM

                    SHELL_ST_CMD.StartInfo.FileName = SELECTED_BUILDPATH_NOW & SELECTED_SIM_LAUNCHER_ST_NOW

                    ' The ST executable is always searched in \bin, so its working directory is
                    ' fixed there.
                    SHELL_ST_CMD.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
                    SHELL_ST_CMD.Start()
                End If
            Else
                'Else for 1st main IF
                If SELECTED_SIM_LAUNCHER_MT_MODE = "Enabled" Then           ''MT SELECT LAUNCH
                    ' Same MT and ST steps as above, but without build parameters in the
                    ' arguments.
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\dcs_mt_manifest.bin") Then
                        DCS_MT_MANIFESTS = "--manifest-name dcs_mt_manifest.bin"
                    Else
                        DCS_MT_MANIFESTS = ""
                    End If
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim SHELL_MT_CMD As New Process()
                    SHELL_MT_CMD.StartInfo.UseShellExecute = True

                    If IS_BUILD_AT_OR_ABOVE_MT_DISC() Then                            ' NEW 2.5.8.12695
                        SHELL_MT_CMD.StartInfo.Arguments = LAUNCHER_STATUS & " " & SELECTED_VR_MODE_NOW
                    Else                            '' OLD 2.5.8.12613
                        SHELL_MT_CMD.StartInfo.Arguments = DCS_MT_MANIFESTS & " " & LAUNCHER_STATUS & " " & SELECTED_VR_MODE_NOW
                    End If

                    SHELL_MT_CMD.StartInfo.FileName = SELECTED_BUILDPATH_NOW & SELECTED_SIM_LAUNCHER_MT_NOW
                    If IS_BUILD_AT_OR_ABOVE_MT_DISC() Then                            ' NEW 2.5.8.12695
                        SHELL_MT_CMD.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
                    Else                       '' OLD 2.5.8.12613
                        SHELL_MT_CMD.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin-mt\"
                    End If
                    SHELL_MT_CMD.Start()
                Else

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim SHELL_ST_CMD As New Process()
                    SHELL_ST_CMD.StartInfo.UseShellExecute = True
                    SHELL_ST_CMD.StartInfo.Arguments = LAUNCHER_STATUS & " " & SELECTED_VR_MODE_NOW      ''' DID CONVERT TO SHELL, KILLS CPU ???? Dont know why.

                    SHELL_ST_CMD.StartInfo.FileName = SELECTED_BUILDPATH_NOW & SELECTED_SIM_LAUNCHER_ST_NOW
                    SHELL_ST_CMD.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
                    SHELL_ST_CMD.Start()
                End If
            End If


            ' Forces a repaint of the status text and log before the window may be minimized.
            Me.Update()

            If SETTINGS_RESTORE_SWITCH.Switched = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                Me.WindowState = FormWindowState.Minimized
            End If

            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                NOTIFY_ICON_MAIN.BalloonTipText = "Launching " & SELECTED_PLATFORM_NOW
                ' Requests a 500 ms balloon. It is shown only when the notifications switch is on.
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & SELECTED_PLATFORM_NOW)


            ' Both fields are checked, not only the one used for this launch, and If(...,"") keeps
            ' Nothing from throwing. Because Or evaluates both sides, each side needs that guard.
            ' A match on either side chooses server monitoring.
            If If(SELECTED_SIM_LAUNCHER_MT_NOW, "").Contains("DCS_server.exe") = True Or If(SELECTED_SIM_LAUNCHER_ST_NOW, "").Contains("DCS_server.exe") = True Then
                MASTER_SRV_TIMER.Start()
                CHECK_SERVER_RUNNING()
                CHECK_SERVER_PROCESSES()
            Else
                MASTER_SIM_TIMER.Start()
                CHECK_DCS_RUNNING()
                CHECK_SIM_PROCESSES()
            End If


        Catch ex As Exception
            ' This handler also catches errors from Process.Start and from the running and process
            ' checks above, so the launch can have succeeded even when this is logged.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION #### " & ex.GetType().Name & ": " & ex.Message)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim Launch Or Process Check Failed")
        End Try

    End Sub

    ''' <summary>
    ''' True when the selected build version is at or above the MT cutoff. Both strings are first
    ''' parsed as System.Version so that numeric parts compare as numbers. For example, "2.10.0" is
    ''' greater than "2.9.0" here, while plain string comparison would order it lower.
    ''' </summary>
    Private Function IS_BUILD_AT_OR_ABOVE_MT_DISC() As Boolean
        Dim CUR_VER As Version = Nothing
        Dim DISC_VER As Version = Nothing
        If Version.TryParse(MASTER_BUILD_SELECTION_VERSION, CUR_VER) AndAlso Version.TryParse(VERSIONS_CHART_SIM_MT_DISC, DISC_VER) Then
            Return CUR_VER >= DISC_VER
        End If
        ' Fallback when either string fails to parse, for example empty or non-numeric text. It
        ' falls back to VB string comparison, character by character, where Nothing compares as an
        ' empty string.
        Return MASTER_BUILD_SELECTION_VERSION >= VERSIONS_CHART_SIM_MT_DISC
    End Function

#End Region
End Class
