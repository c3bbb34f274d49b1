' Launches the simulator in VR mode from the main form and then hands off to process monitoring.
' It saves settings, starts external apps and logs each step, then finds the ST and MT executables
' by probing the bin and bin-mt folders of SELECTED_BUILDPATH. It builds VR_MODE flags from the
' render API combo box and starts either the MT or the ST executable, adding the user's launch
' parameters only when their switch is on. It may then minimise the form and show a balloon tip,
' waits half a second, and starts either the server or the sim timer with its matching process
' check. Any exception on this path is logged, not rethrown.
Imports System.Reflection
Imports Microsoft.VisualBasic.FileIO
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class Form_Main
    Inherits MetroSetForm
    ''' <summary>
    ''' Declared with no As clause, so it is typed Object and the version comparisons in the Oculus
    ''' branch are late-bound.
    ''' </summary>
    Dim SELECTED_BUILDVERS

    Sub LAUNCHDCSVRON()
        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING ED SIM"
        ' Settings are saved before anything is launched, so the current UI choices are persisted
        ' even if the launch fails.
        My.Settings.Save()

        LAUNCH_EXTERNAL_APPS()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch " & SELECTED_PLATFORM & " (VR Mode)")
        PRESET_ON()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")

        'REM // Checks for Stable Test Build ST or MT //

        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS.exe") Then
            ' Probe order is DCS.exe, then MAC.exe, then DCS_server.exe, and the first one found
            ' wins; if none exists, SELECTED_SIM_LAUNCHER_ST keeps whatever value it already held.
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\MAC.exe") Then ' Check For Mac Alternative EXE
            SELECTED_SIM_LAUNCHER_ST = "\bin\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin\DCS_server.exe") Then ' Check For Server EXE
            SELECTED_SIM_LAUNCHER_ST = "\bin\DCS_server.exe"

        End If


        'REM // Checks for Stable Test Build ST or MT //

        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS.exe") Then
            ' Same probe order for the multithreaded folder; if nothing is found,
            ' SELECTED_SIM_LAUNCHER_MT also keeps its previous value.
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\MAC.exe") Then
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\MAC.exe"
        ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\bin-mt\DCS_server.exe") Then ' Check For Server EXE
            SELECTED_SIM_LAUNCHER_MT = "\bin-mt\DCS_server.exe"

        End If

        ' If the selected item matches none of the four strings, VR_MODE is not assigned here and
        ' keeps its earlier value.
        If MetroSetComboBox_RENDER_API.SelectedItem = "Open XR API" Then
            ' The OpenXR check compares BUILD, while the Oculus branch compares
            ' SELECTED_BUILDVERS. Builds below OpenXR get the Steam VR flag instead.
            If BUILD >= OpenXR Then
                VR_MODE = "--force_enable_VR --force_OpenXR"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Open XR Native")
            Else
                VR_MODE = "--force_enable_VR --force_steam_VR"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Open XR via OpenComposite")
            End If

        ElseIf MetroSetComboBox_RENDER_API.SelectedItem = "Oculus VR API" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Oculus VR")
            ' Older versions get only the generic VR flag. From OculusVR onward, the
            ' Oculus-specific flag is added.
            If SELECTED_BUILDVERS < OculusVR Then
                VR_MODE = "--force_enable_VR"
            ElseIf SELECTED_BUILDVERS >= OculusVR Then
                VR_MODE = "--force_enable_VR --force_oculus_VR"
            End If
        ElseIf MetroSetComboBox_RENDER_API.SelectedItem = "Steam VR API" Then
            VR_MODE = "--force_enable_VR --force_steam_VR"
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Steam VR")
        ElseIf MetroSetComboBox_RENDER_API.SelectedItem = "Windows Default" Then
            VR_MODE = "--force_enable_VR"
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "VR Rendering Driver using Windows Default")
        End If
        Try

            Dim LAUNCH_PARAMS As String = TextBox_LAUNCH_PARAMS.Text

            If MetroSetSwitch_LAUNCH_PARAMS.Switched = True Then
                ' MT mode needs both the checkbox to be checked and its Tag to equal "MT_ENABLED".
                ' Otherwise the ST executable from bin is used.
                If CheckBox_MT_MODE_ENABLE.Checked = True And CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED" Then
                    Dim NEWMT As String = "--manifest-name dcs_mt_manifest.bin"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim App As New Process()

                    '# Use ProcessStartInfo class
                    With App.StartInfo
                        .UseShellExecute = True
                        ' Argument order is manifest, VR flags, then user text. For example, Open
                        ' XR with empty params yields "--manifest-name dcs_mt_manifest.bin
                        ' --force_enable_VR --force_OpenXR " with a trailing space.
                        .Arguments = NEWMT & " " & VR_MODE & " " & LAUNCH_PARAMS
                        .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT
                        ' The working directory is the same folder as the chosen MT executable, so
                        ' relative paths resolve inside bin-mt.
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End With

                    '# Start the process
                    App.Start()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim App As New Process()

                    '# Use ProcessStartInfo class
                    With App.StartInfo
                        .UseShellExecute = True
                        .Arguments = VR_MODE & " " & LAUNCH_PARAMS
                        .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    End With

                    '# Start the process
                    App.Start()

                End If
            Else
                ' Same MT/ST split as above, but TextBox_LAUNCH_PARAMS is ignored because the
                ' params switch is off.
                If CheckBox_MT_MODE_ENABLE.Checked = True And CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED" Then
                    Dim NEWMT As String = "--manifest-name dcs_mt_manifest.bin"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in MT Mode")
                    Dim App As New Process()

                    '# Use ProcessStartInfo class
                    With App.StartInfo
                        .UseShellExecute = True
                        ' Only the manifest and VR flags are passed here.
                        .Arguments = NEWMT & " " & VR_MODE
                        .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_MT
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin-mt\"
                    End With

                    '# Start the process
                    App.Start()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SIM in ST Mode")
                    Dim App As New Process()

                    '# Use ProcessStartInfo class
                    With App.StartInfo
                        .UseShellExecute = True
                        .Arguments = VR_MODE
                        .FileName = SELECTED_BUILDPATH & SELECTED_SIM_LAUNCHER_ST
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    End With

                    '# Start the process
                    App.Start()
                End If

            End If

            ' Minimising happens after the process has been started, so a failed Start skips it
            ' and goes straight to the catch.
            If MetroSetSwitch_RESTORE.Switched = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                Me.WindowState = FormWindowState.Minimized
            End If

            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                ' The balloon text reads the current captions of the build and preset buttons.
                NotifyIcon1.BalloonTipText = "Launching " & SELECTED_PLATFORM & " (VR Mode)" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & SELECTED_PLATFORM)

            ' This blocks the UI thread for half a second before the process checks start.
            System.Threading.Thread.Sleep(500)

            ' The server or sim choice is based on SELECTED_LAUNCHER, not on the ST or MT
            ' executable selected above.
            If SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then
                Timer_SERVER.Start()
                CHECK_SERVER_PROCESSES()
            Else
                Timer_SIM.Start()
                CHECK_SIM_PROCESSES()
            End If


        Catch ex As Exception
            ' Reached when Process.Start throws, for example when the launcher path is empty or
            ' points to a missing file. The log records the exception type name and its message.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION #### " & ex.GetType().Name & ": " & ex.Message)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim Launch Or Process Check Failed")
        End Try
    End Sub


End Class
