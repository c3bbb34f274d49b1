' Prepares the build's local-source file and then starts the simulator updater on the open beta
' branch. Progress goes to the home log box throughout. First, depending on the local-source
' switch, it either writes the configured path to dcs_local_source.txt or hands the existing file
' to BACKUP_LOCAL_SOURCE. Next it checks for running DCS_updater or ED_updater processes, and it
' may stop there. Otherwise it shows an optional mods prompt, starts SELECTED_UPDATER, and starts
' the timer and the updater-process check, in that order.
Imports System.IO.Compression
Imports System.Management
Imports System.Security.Policy
Imports System.Threading
Imports MetroSet_UI.Components
Imports MetroSet_UI.Enums
Imports Microsoft.VisualBasic.FileIO
Imports System.Diagnostics.Process
Imports System.Drawing.Text
Imports System.Environment
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Private Sub LAUNCH_UPDATE_BETA()
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Target Branch: Open Beta")

        Try
            ' The file is only written when a local source is configured and its directory exists.
            ' The other cases fall back to BACKUP_LOCAL_SOURCE or leave things unchanged.
            If ADV_UPD_OPTIONS_LOCALSOURCE.Switched = True Then
                If Not SELECTED_LOCAL_SOURCE = "Not Configured" Then
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) = True Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") = True Then
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' WriteAllText below is called with append set to True, so removing
                            ' the old file first leaves it holding only the current path instead
                            ' of the path added to the old contents.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            ' With append set to True on a missing file, WriteAllText creates it.
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If
                    Else
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        ' If the directory is gone and no file exists yet, nothing is written
                        ' here.
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") = True Then
                            BACKUP_LOCAL_SOURCE()
                            'GOES TO BACKUP SUB ROUTINE IF NOT FILE DOESNT CONTAIN DIR / BADMIN
                        End If
                    End If
                Else
                    BACKUP_LOCAL_SOURCE()
                    'GOES TO BACKUP SUB ROUTINE IF NOT CONFIGURED
                End If
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                BACKUP_LOCAL_SOURCE()
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
            'EXCEPTION FOR DCS_LOCAL_SOURCE
        End Try

        ' GetProcessesByName takes the process name without the .exe extension.
        Dim DCS As Process() = System.Diagnostics.Process.GetProcessesByName("DCS_updater")
        Dim ED As Process() = System.Diagnostics.Process.GetProcessesByName("ED_updater")

        ' For example, with one DCS_updater running and the multiple-updaters switch off, 1 > 0
        ' holds, so control goes to CHECK_RUNNING_UPDATER_PROCESSES and nothing new is started.
        ' With the switch on, a second updater is launched anyway.
        If (DCS.Count + ED.Count) > 0 And Not ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched Then
            CHECK_RUNNING_UPDATER_PROCESSES()
            Exit Sub
        Else
            Try
                If SETTINGS_USERMODS_SWITCH.Switched Then
                    ' LAUNCH PROCESS
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                    ' The box has only an OK button and is modal, so it pauses the launch but
                    ' cannot cancel it.
                    MsgBox("Notice:" & Environment.NewLine & "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process",
                           MsgBoxStyle.Information, "Remove Mods") ' WARNING MSGBOX IF ENABLE MODS SWITCH IS TOGGLED
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
                End If
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")

                ' The updater runs through the shell with the "update @openbeta" arguments, and
                ' its working directory is the bin folder under the selected build.
                Dim updateproc = New Process() With {
                    .StartInfo = New ProcessStartInfo With {
                        .UseShellExecute = True,
                        .Arguments = "update @openbeta",
                        .FileName = SELECTED_UPDATER,
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    }
                }
                updateproc.Start()
                ' This blocks the form's thread for 500 ms between starting the updater and
                ' beginning the timer and process check.
                Thread.Sleep(500)
                MASTER_UPD_TIMER.Start()
                CHECK_SIM_UPDATER_PROCESSES()

                If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                    ' The balloon text uses whatever the build and preset selectors show at launch
                    ' time.
                    NOTIFY_ICON_MAIN.BalloonTipText = "Updating " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                    NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt") 'EXEPTION FOR MISSING DCS_UPDATER.EXE
            End Try
        End If
    End Sub
End Class
