' Launches the simulator in VR mode from the main form. It saves settings, applies the preset,
' finds the single-threaded and multi-threaded executables under the selected build folder, and
' turns the chosen render API into VR command-line flags. It can also run a user batch script
' before starting the executable, and then hands over to a timer that watches the running
' processes. Data moves through form-level fields rather than return values:
' SELECTED_SIM_LAUNCHER_ST, SELECTED_SIM_LAUNCHER_MT, VR_MODE and DCS_MT_MANIFESTS are all set
' here and read later in the same call. Launcher paths and VR_MODE must be set before the Try
' block builds the arguments, and launch failures are written to HOME_LOG_TEXTBOX instead of being
' rethrown.
Imports System.Reflection
Imports System.Management
Imports System.ServiceProcess
Imports System.Security.Principal
Imports System.Web.Script.Serialization
Imports Microsoft.Win32
Imports System.Text
Imports MetroSet_UI.Components
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Extensions
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Design
Imports MetroSet_UI.Native
Imports MetroSet_UI.Animates
Imports System.Threading
Imports System.Threading.Thread
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Net.NetworkInformation
Imports Newtonsoft.Json


Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Touches form controls directly, so it must run on the UI thread. It returns once the process
    ''' has started and a watch timer is running, not when the sim exits.
    ''' </summary>
    Public Sub LAUNCHDCSVRON()

        'SET STATUS DIALOG
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING SIM"

        'MAKE VERSION
        Dim MAJENDFIVE As New System.Version(BUILD)

        ' First Update then Launch
        My.Settings.Save()

        'AUTOPRESET LOADING -------------

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch " & SELECTED_PLATFORM & " (VR Mode)")

        'PRESET EDITOR LOADS PRESET
        PRESET_ON()

        ' These two entries are only log lines; nothing in this method changes the state of either
        ' editor.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")

        '---------------MULTITHREAD FIX

        'ENABLE MT MODE BASED ON MT SIM OPTION
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS.exe") Then
            ' The first match wins, in the order DCS.exe, MAC.exe, DCS_server.exe. If none exists,
            ' SELECTED_SIM_LAUNCHER_ST is cleared and the launch below stops.
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS.exe"
        Else
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\MAC.exe") Then
                SELECTED_SIM_LAUNCHER_ST = "\bin\MAC.exe"
            Else
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS_server.exe") Then
                    SELECTED_SIM_LAUNCHER_ST = "\bin\DCS_server.exe"
                Else
                    SELECTED_SIM_LAUNCHER_ST = Nothing
                End If
            End If
        End If

        ' The MT launcher is searched in the same DCS, MAC, server order, but the folder depends
        ' on DCS_WORLD_MULTI_THREAD_ONLY: True searches \bin, False searches \bin-mt. The working
        ' directory chosen at launch follows the same flag, so the two must be changed together.
        If DCS_WORLD_MULTI_THREAD_ONLY = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS.exe") Then
                SELECTED_SIM_LAUNCHER_MT = "\bin\DCS.exe"
            Else
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\MAC.exe") Then
                    SELECTED_SIM_LAUNCHER_MT = "\bin\MAC.exe"
                Else
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS_server.exe") Then
                        SELECTED_SIM_LAUNCHER_MT = "\bin\DCS_server.exe"
                    Else
                        SELECTED_SIM_LAUNCHER_MT = Nothing
                    End If
                End If
            End If
        Else
            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS.exe") Then
                SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS.exe"
            Else
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\MAC.exe") Then
                    SELECTED_SIM_LAUNCHER_MT = "\bin-mt\MAC.exe"
                Else
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS_server.exe") Then
                        SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS_server.exe"
                    Else
                        ' An empty MT path stops the launch only when MT mode is selected, because
                        ' the pre-launch check tests just the launcher that will actually be used.
                        SELECTED_SIM_LAUNCHER_MT = Nothing
                    End If
                End If
            End If
        End If


        'POINT TO CORRECT VR MODE FOR THE BUILD
        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Open XR Runtimes" Then
            ' Version parses dotted strings and compares them part by part. With the chart at
            ' 2.8.0 and BUILD at 2.9.3, CompareTo returns a negative number and native OpenXR is
            ' used; a build older than the chart version gets the Steam VR flags instead. A string
            ' that Version can't parse throws here, outside any Try, and leaves this method.
            Dim CURVERSOPENXR As New System.Version(VERSIONS_CHART_OPTIONS_OPENXR)
            If CURVERSOPENXR.CompareTo(MAJENDFIVE) <= 0 Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Open XR Native")
                VR_MODE = "--force_enable_VR --force_OpenXR"
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Open XR via OpenComposite")
                VR_MODE = "--force_enable_VR --force_steam_VR"
            End If
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Oculus VR Runtimes" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Oculus VR")
            ' Both outcomes force VR; when the chart version is newer than the build, only the
            ' explicit Oculus flag is dropped.
            Dim CURVERSOCEN As New System.Version(VERSIONS_CHART_OPTIONS_OCULUSVR)
            If CURVERSOCEN.CompareTo(MAJENDFIVE) <= 0 Then
                VR_MODE = "--force_enable_VR --force_oculus_VR"
            Else
                VR_MODE = "--force_enable_VR"
            End If
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Steam VR Runtimes" Then
            VR_MODE = "--force_enable_VR --force_steam_VR"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Steam VR")
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Windows Default" Then
            VR_MODE = "--force_enable_VR"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Windows Default")
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Varjo VR Runtimes" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Varjo VR Runtimes")
            VR_MODE = "--force_enable_VR --force_varjo_VR"
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Fake VR Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Fake VR Mode")
            VR_MODE = "--force_enable_VR --force_fake_VR"
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Fake VR-4 Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Fake VR-4 Mode")
            VR_MODE = "--force_enable_VR --force_fake_VR_4"
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "VRG 2 Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to VRG 2 Mode")
            VR_MODE = "--force_enable_VR --force_VRG_2"
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "VRG 4 Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to VRG 4 Mode")
            VR_MODE = "--force_enable_VR --force_VRG_4"
        ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Primary Stereo Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Primary Stereo Mode")
            VR_MODE = "--force_enable_VR --primary_stereo"
        Else
            ' Any other or empty selection still forces VR, so every branch puts --force_enable_VR
            ' into VR_MODE.
            VR_MODE = "--force_enable_VR"
        End If


        'PRE SCRIPT STUFF ------------------------------------

        'FIRST RUN SCRIPTS
        If ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = True Then
            ' The script overwrites the .bat file each run (append is False). ASCII encoding turns
            ' any non-ASCII character into '?'.
            Try
                My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat", ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text, False, System.Text.Encoding.ASCII)
                Dim psi As New System.Diagnostics.Process()
                psi.StartInfo.UseShellExecute = True
                psi.StartInfo.FileName = SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat"
                psi.StartInfo.WorkingDirectory = SELECTED_SAVEGPATH
                psi.Start()
                ' WaitForExit blocks this thread until the script ends, so the form stops
                ' responding meanwhile and the sim starts only afterwards.
                psi.WaitForExit()
            Catch ex As Exception
                ' A failed write or start only skips the script; the launch continues with the
                ' steps below.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Custom Script Error, Script Skipped")
            End Try
        End If

        'APPEND PARAM TO COMMAND LINE
        Try
            ' MT mode needs both Checked and a Tag of "MT_ENABLED". The same test picks the
            ' executable below, so this check and the launch always look at the same path.
            If String.IsNullOrEmpty(If(HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED", SELECTED_SIM_LAUNCHER_MT, SELECTED_SIM_LAUNCHER_ST)) Then Throw New IO.FileNotFoundException("Sim executable not found", CStr(SELECTED_BUILDPATH))
            Dim launchparams = SELECTED_LAUNCHER_PARAMS
            Dim nolauncher = "--no-launcher"


            'RUN GAME NOW (DCS GAME LAUNCHER HAS NO SUPPORT)
            If ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Switched = True Then
                ' User launch parameters are appended last, after the VR flags, and only in this
                ' branch; the Else branch builds the same commands without them.
                If HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED" Then

                    'SET MT MANIFESTS
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_mt_manifest.bin") Then
                        ' The manifest flag is set whenever the file exists, but it is put on the
                        ' command line only when DCS_WORLD_MULTI_THREAD_ONLY is False.
                        DCS_MT_MANIFESTS = "--manifest-name dcs_mt_manifest.bin"
                    Else
                        DCS_MT_MANIFESTS = ""
                    End If

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim SIM_CALL As New System.Diagnostics.Process()
                    SIM_CALL.StartInfo.UseShellExecute = True
                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        SIM_CALL.StartInfo.Arguments = (nolauncher & " " & VR_MODE & " " & launchparams)
                    Else
                        ' With a manifest, Steam VR and params "-w", this gives "--manifest-name
                        ' dcs_mt_manifest.bin --no-launcher --force_enable_VR --force_steam_VR
                        ' -w"; without a manifest the string starts with a space.
                        SIM_CALL.StartInfo.Arguments = (DCS_MT_MANIFESTS & " " & nolauncher & " " & VR_MODE & " " & launchparams)
                    End If
                    SIM_CALL.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT
                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        SIM_CALL.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    Else
                        SIM_CALL.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End If
                    ' Start returns once the process is created; nothing here waits for the sim to
                    ' finish loading or exit.
                    SIM_CALL.Start()
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim SIM_CALL As New System.Diagnostics.Process()
                    SIM_CALL.StartInfo.UseShellExecute = True
                    SIM_CALL.StartInfo.Arguments = (nolauncher & " " & VR_MODE & " " & launchparams)
                    ' ST mode always runs from \bin, whatever DCS_WORLD_MULTI_THREAD_ONLY holds.
                    SIM_CALL.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                    SIM_CALL.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    SIM_CALL.Start()
                End If
            Else
                If HOME_MT_MODE_TOGGLE.Checked = True And HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED" Then

                    'SET MT MANIFESTS
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_mt_manifest.bin") Then
                        DCS_MT_MANIFESTS = "--manifest-name dcs_mt_manifest.bin"
                    Else
                        DCS_MT_MANIFESTS = ""
                    End If

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim SIM_CALL As New System.Diagnostics.Process()
                    SIM_CALL.StartInfo.UseShellExecute = True
                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        SIM_CALL.StartInfo.Arguments = (nolauncher & " " & VR_MODE)
                    Else
                        ' Same layout as the parameter branch without the user parameters:
                        ' "--manifest-name dcs_mt_manifest.bin --no-launcher --force_enable_VR"
                        ' for a manifest and Windows Default.
                        SIM_CALL.StartInfo.Arguments = (DCS_MT_MANIFESTS & " " & nolauncher & " " & VR_MODE)
                    End If
                    SIM_CALL.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT
                    If DCS_WORLD_MULTI_THREAD_ONLY = True Then
                        SIM_CALL.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    Else
                        SIM_CALL.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End If
                    SIM_CALL.Start()
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim SIM_CALL As New System.Diagnostics.Process()
                    SIM_CALL.StartInfo.UseShellExecute = True
                    SIM_CALL.StartInfo.Arguments = (nolauncher & " " & VR_MODE)
                    SIM_CALL.StartInfo.FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                    SIM_CALL.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    SIM_CALL.Start()
                End If
            End If


            'MINIMIZE
            If SETTINGS_RESTORE_SWITCH.Switched = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                ' Runs after Start, so a failure to start the process leaves the window as it was.
                Me.WindowState = FormWindowState.Minimized
            End If

            'LAUNCH NOTIFY
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                ' Reads the build and preset names from the combo box text at this moment, not
                ' from the values used to build the command line.
                NOTIFY_ICON_MAIN.BalloonTipText = "Launching " & SELECTED_PLATFORM & " (VR Mode)" & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

            'CREATE LAUNCH HANDLER
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & SELECTED_PLATFORM)
            ' Blocks the UI thread for half a second between starting the process and the first
            ' process check below.
            System.Threading.Thread.Sleep(500)

            'ADD TO MASTER TIMER FOR OPEN SIM TO KILL SERVER UPON SIM CLOSURE
            If SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then
                MASTER_SRV_TIMER.Start()
                ' Called once right after Start, so the first check doesn't wait for the timer's
                ' first tick.
                CHECK_SERVER_PROCESSES()
            Else
                MASTER_SIM_TIMER.Start()
                CHECK_SIM_PROCESSES()
            End If


        Catch ex As Exception
            ' Reached when Process.Start fails, for example on a missing executable or an empty
            ' launcher path. Anything thrown by the minimize, notify or timer steps lands here
            ' too, so the exception's own type and message are logged.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION #### " & ex.GetType().Name & ": " & ex.Message)
            ' Both lines are written for any exception in the Try block, so the log shows the
            ' cause first and then the failed step.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim Launch Or Process Check Failed")

        End Try

    End Sub

End Class
