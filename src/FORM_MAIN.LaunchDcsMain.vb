' LAUNCHES THE CHOSEN SIMULATOR BUILD AS A SEPARATE PROCESS, THEN HANDS OFF TO SERVER OR SIM
' MONITORING. LAUNCHDCSMAIN READS THE SHARED SELECTED_* FIELDS, FINDS THE SINGLE-THREAD AND
' MULTI-THREAD EXECUTABLES UNDER THE BUILD FOLDER, AND BUILDS THE ARGUMENTS FROM THE MT TOGGLE,
' THE LAUNCH PARAMS SWITCH AND AN OPTIONAL MANIFEST FILE. AFTER THE START IT MAY MINIMIZE THE
' WINDOW AND SHOW A BALLOON TIP, THEN STARTS ONE TIMER AND ONE PROCESS CHECK. THE SELECTED_*
' FIELDS MUST BE FILLED BEFORE THE CALL, BECAUSE EVERY PATH IS BUILT BY APPENDING TO
' SELECTED_BUILDPATH.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' BUILD ROOT FOLDER. EVERY EXECUTABLE, WORKING DIRECTORY AND MANIFEST PATH IN THIS METHOD IS
    ''' THIS VALUE WITH A SUFFIX THAT STARTS WITH A BACKSLASH APPENDED.
    ''' </summary>
    Public SELECTED_BUILDPATH As Object
    ''' <summary>
    ''' HERE SELECTED_LAUNCHER IS ONLY SEARCHED FOR "DCS_server.exe" TO CHOOSE SERVER OR SIM
    ''' MONITORING. THE PARAMS ARE APPENDED ONLY WHEN THE LAUNCH PARAMS SWITCH IS ON. THE PLATFORM
    ''' TEXT IS USED ONLY IN THE LOG AND THE BALLOON TIP.
    ''' </summary>
    Public SELECTED_LAUNCHER, SELECTED_LAUNCHER_PARAMS, SELECTED_PLATFORM As Object
    ''' <summary>
    ''' EACH HOLDS A RELATIVE PATH OR NOTHING. FOR EXAMPLE, A BUILD PATH OF "D:\DCS" PLUS
    ''' "\bin-mt\DCS.exe" GIVES "D:\DCS\bin-mt\DCS.exe" AS THE FILE TO START.
    ''' </summary>
    Public SELECTED_SIM_LAUNCHER_ST, SELECTED_SIM_LAUNCHER_MT As Object
    ''' <summary>
    ''' SET ONLY ON MT LAUNCHES. WHEN NO MANIFEST FILE EXISTS IT IS THE EMPTY STRING, SO THE
    ''' ARGUMENTS START WITH A SPACE, AS IN " --launcher".
    ''' </summary>
    Public DCS_MT_MANIFESTS As Object

    ''' <summary>
    ''' STARTS THE SELECTED BUILD. IT SETS THE STATUS, SAVES SETTINGS, PICKS THE ST AND MT
    ''' EXECUTABLES, STARTS THE PROCESS, THEN STARTS SERVER OR SIM MONITORING. ANY EXCEPTION INSIDE
    ''' THE TRY IS LOGGED WITH ITS TYPE AND MESSAGE.
    ''' </summary>
    Sub LAUNCHDCSMAIN()

        'NOTIFY WHICH DCS APP IS LAUNCHING ( AUTH LAUNCH OR SIM ONLY)
        If DCS_WORLD_EMBEDDED_LAUNCHER = True Then
            HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING DCS LAUNCHER"
        Else
            HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING SIM"
        End If

        'SAVE SETTINGS
        My.Settings.Save()

        'LOG OUTPUT - FIRE START
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch " & SELECTED_PLATFORM)

        'FORCE DISABLE MODES ( PRESET, SERVERS ) - HOME TAB ONLY
        PRESET_ON()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")

        'EXTRAPOLATE PLATFORM
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS.exe") Then
            ' THE FIRST FILE FOUND WINS, IN THE ORDER DCS.EXE, MAC.EXE, DCS_SERVER.EXE. IF NONE
            ' EXISTS, THE FIELD IS CLEARED AND THE LAUNCH BELOW STOPS.
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS_server.exe") Then
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS_server.exe"
        Else
            SELECTED_SIM_LAUNCHER_ST = Nothing
        End If

        ' ON A MULTI-THREAD-ONLY INSTALL THE MT EXECUTABLE IS SEARCHED FOR IN \bin, THE SAME
        ' FOLDER AS ST, SO BOTH FIELDS END UP WITH THE SAME PATH. OTHERWISE IT IS SEARCHED FOR IN
        ' \bin-mt.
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

            ' SAME DCS, MAC, DCS_SERVER ORDER AS THE ST SEARCH. THE FIRST MATCH WINS.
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

        'FIRE
        Try
            ' ONLY THE EXECUTABLE FOR THE MODE ABOUT TO RUN IS CHECKED. THAT IS MT WHEN THE TOGGLE
            ' IS CHECKED AND ITS TAG IS "MT_ENABLED", AND ST OTHERWISE. IF IT IS MISSING, THE
            ' THROW JUMPS TO THE CATCH, SO NO PROCESS, TIMER OR CHECK IS STARTED.
            If String.IsNullOrEmpty(If(HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED", SELECTED_SIM_LAUNCHER_MT, SELECTED_SIM_LAUNCHER_ST)) Then Throw New IO.FileNotFoundException("Sim executable not found", CStr(SELECTED_BUILDPATH))

            Dim LAUNCHER_B As String
            Dim LAUNCHER_B_PARAMS As Object
            LAUNCHER_B_PARAMS = SELECTED_LAUNCHER_PARAMS
            LAUNCHER_B = "--launcher"

            ' FOUR BRANCHES COME FROM THIS SWITCH AND THE MT MODE TEST. THE PARAMS SWITCH ONLY
            ' DECIDES WHETHER THE SELECTED PARAMS ARE ADDED AFTER --launcher.
            If ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Switched = True Then

                If HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED" Then

                    'CHECK MANIFEST DCS_MT_MANIFESTS.bin
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_mt_manifest.bin") Then
                        ' THE MANIFEST IS LOOKED UP IN THE BUILD ROOT, NOT IN \bin-mt.
                        DCS_MT_MANIFESTS = "--manifest-name dcs_mt_manifest.bin"
                    Else
                        DCS_MT_MANIFESTS = ""
                    End If

                    'LOG OUTPUT - ENABLING MT
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")

                    Dim PROCESS_RUN As Process
                    PROCESS_RUN = New Process
                    PROCESS_RUN.StartInfo.UseShellExecute = True
                    ' A MULTI-THREAD-ONLY INSTALL NEVER GETS THE MANIFEST ARGUMENT, EVEN WHEN THE
                    ' FILE EXISTS.
                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        PROCESS_RUN.StartInfo.Arguments = LAUNCHER_B & " " & LAUNCHER_B_PARAMS
                    Else
                        ' WITH A MANIFEST AND PARAMS "-w x", THIS GIVES "--manifest-name
                        ' dcs_mt_manifest.bin --launcher -w x".
                        PROCESS_RUN.StartInfo.Arguments = DCS_MT_MANIFESTS & " " & LAUNCHER_B & " " & LAUNCHER_B_PARAMS
                    End If

                    PROCESS_RUN.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT
                    ' THE WORKING DIRECTORY MATCHES THE FOLDER THAT WAS SEARCHED FOR THE MT
                    ' EXECUTABLE ABOVE.
                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        PROCESS_RUN.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    Else
                        PROCESS_RUN.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End If



                    ' WITH SHELL EXECUTE, A START THAT FAILS RAISES AN EXCEPTION THAT FALLS TO THE
                    ' CATCH BEFORE ANY MINIMIZE, NOTIFICATION OR MONITORING.
                    PROCESS_RUN.Start()
                Else

                    'LOG OUTPUT - DISABLING MT
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")

                    Dim PROCESS_RUN As Process
                    PROCESS_RUN = New Process
                    PROCESS_RUN.StartInfo.UseShellExecute = True
                    ' THE ST PATH ALWAYS RUNS FROM \bin AND NEVER TAKES THE MANIFEST ARGUMENT.
                    PROCESS_RUN.StartInfo.Arguments = LAUNCHER_B & " " & LAUNCHER_B_PARAMS
                    PROCESS_RUN.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                    PROCESS_RUN.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    PROCESS_RUN.Start()

                End If

            Else

                ' THIS MIRRORS THE BRANCH ABOVE, EXCEPT THAT THE SELECTED PARAMS ARE LEFT OFF.
                If HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED" Then

                    'CHECK MANIFEST DCS_MT_MANIFESTS.bin
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_mt_manifest.bin") Then
                        DCS_MT_MANIFESTS = "--manifest-name dcs_mt_manifest.bin"
                    Else
                        DCS_MT_MANIFESTS = ""
                    End If

                    'LOG OUTPUT - ENABLING MT
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")

                    Dim PROCESS_RUN As Process
                    PROCESS_RUN = New Process
                    PROCESS_RUN.StartInfo.UseShellExecute = True
                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        PROCESS_RUN.StartInfo.Arguments = LAUNCHER_B
                    Else
                        ' WITHOUT A MANIFEST THE ARGUMENT STRING IS " --launcher".
                        PROCESS_RUN.StartInfo.Arguments = DCS_MT_MANIFESTS & " " & LAUNCHER_B
                    End If
                    PROCESS_RUN.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT

                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        PROCESS_RUN.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    Else
                        PROCESS_RUN.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End If

                    PROCESS_RUN.Start()
                Else

                    'LOG OUTPUT - DISABLING MT
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")

                    Dim PROCESS_RUN As Process
                    PROCESS_RUN = New Process
                    PROCESS_RUN.StartInfo.UseShellExecute = True
                    PROCESS_RUN.StartInfo.Arguments = LAUNCHER_B
                    PROCESS_RUN.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                    PROCESS_RUN.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    PROCESS_RUN.Start()

                End If

            End If

            'IF MINIMIZE TO SYSTEM TRAY IS ENABLED
            If SETTINGS_RESTORE_SWITCH.Switched = True Then

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                ' THIS IS REACHED ONLY AFTER A SUCCESSFUL START, SO A FAILED LAUNCH LEAVES THE
                ' WINDOW AS IT WAS.
                Me.WindowState = FormWindowState.Minimized

            End If

            'IF NOTIFICATIONS IS ENABLED
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                ' THE BUILD AND PRESET NAMES ARE READ FROM THE HOME TAB CONTROLS AT THIS MOMENT.
                NOTIFY_ICON_MAIN.BalloonTipText = "Launching " & SELECTED_PLATFORM & Environment.NewLine _
                & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine _
                & "Selected Preset: " & HOME_PRESETS.Text
                ' 500 IS THE TIMEOUT IN MILLISECONDS PASSED TO THE BALLOON TIP.
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & SELECTED_PLATFORM)

            'IDLE HOLD FOR A BIT
            System.Threading.Thread.Sleep(500)

            ' THE SLEEP ABOVE BLOCKS THE UI THREAD FOR HALF A SECOND BEFORE MONITORING STARTS. THE
            ' SERVER OR SIM CHOICE USES A CASE-SENSITIVE SEARCH OF SELECTED_LAUNCHER, NOT THE
            ' EXECUTABLE THAT WAS STARTED. IF SELECTED_LAUNCHER IS NOTHING, ToString THROWS AND
            ' THE CATCH RUNS WHILE THE PROCESS IS ALREADY RUNNING.
            If SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then

                'FIRE SIM
                MASTER_SRV_TIMER.Start()

                'CHECK PROCESSES
                CHECK_SERVER_PROCESSES()

            Else

                'FIRE SIM
                MASTER_SIM_TIMER.Start()

                'CHECK PROCESSES
                CHECK_SIM_PROCESSES()

            End If

        Catch ex As Exception

            'LOG OUTPUT - EXCEPTION
            ' A FAILED PROCESS.START AND A FAILED MONITORING CHECK BOTH LAND HERE, SO THE
            ' EXCEPTION'S OWN TEXT TELLS THEM APART.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION #### " & ex.GetType().Name & ": " & ex.Message)
            ' THIS WARNING ALWAYS FOLLOWS THE EXCEPTION LINE. WHEN THE FAILURE CAME FROM THE TIMER
            ' OR THE PROCESS CHECK, THE SIMULATOR MAY STILL BE RUNNING.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim Launch Or Process Check Failed")

        End Try

    End Sub

End Class
