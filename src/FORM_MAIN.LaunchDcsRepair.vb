' Repairs the selected build in two stages. First it brings the build's dcs_local_source.txt in
' line with the local-source switch. Then it launches the selected updater with the "repair"
' argument, unless another updater is running and multiple updaters are not allowed. Each step is
' logged to the home log textbox. An exception in the first stage is only logged, and the launch
' still goes ahead. After a successful launch, the repair timer starts, running updaters are
' checked, and a balloon tip is shown if notifications are on.
Imports System.Threading

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' SELECTED_BUILDPATH, SELECTED_UPDATER and SELECTED_PLATFORM must already be set, because the
    ''' file paths, the process start and the log text are built from them.
    ''' </summary>
    Sub LAUNCHDCSREPAIR()
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Repairing " & SELECTED_PLATFORM)

        Try
            ' If the switch is on and the source is configured and its directory exists, the file
            ' is rewritten to hold that directory path. If the source is "Not Configured",
            ' BACKUP_LOCAL_SOURCE is called without checking the file. In every other case it is
            ' called only when the file exists.
            If ADV_UPD_OPTIONS_LOCALSOURCE.Switched = True Then
                If SELECTED_LOCAL_SOURCE <> "Not Configured" Then
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then

                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' The delete has to come first, because WriteAllText is in append mode
                            ' (True). For example, if the file holds D:\A and the source is E:\B,
                            ' skipping the delete would leave D:\AE:\B.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")

                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            ' The file was just found absent, so append mode here creates it
                            ' holding only the source path.
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If
                    Else
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            BACKUP_LOCAL_SOURCE()
                        End If
                    End If
                Else
                    BACKUP_LOCAL_SOURCE()
                End If
            ElseIf My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                BACKUP_LOCAL_SOURCE()
            End If
            ' This line is reached after every branch, even when the switch is off and no file
            ' exists, so nothing was changed.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try

        Dim DCSUPD_DUP = Process.GetProcessesByName("DCS_updater")
        Dim EDUPD_DUP = Process.GetProcessesByName("ED_updater")


        ' Comparison binds tighter than And, so the count test and the switch test are combined.
        ' For example, one DCS_updater running with the switch off gives 1 > 0 And True.
        ' CHECK_RUNNING_UPDATER_PROCESSES is then called and the launch is skipped.
        If DCSUPD_DUP.Count + EDUPD_DUP.Count > 0 And ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched = False Then
            CHECK_RUNNING_UPDATER_PROCESSES()
            Exit Sub
        End If

        Try
            If SETTINGS_USERMODS_SWITCH.Switched = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                ' MsgBox is modal and offers only OK, so the user can delay the launch but not
                ' cancel it.
                MsgBox("Notice:" + Environment.NewLine + "Please Remove All Mods using your Mod Manager before Proceeding." + Environment.NewLine + "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information, "Remove Mods")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")

            Dim PROC = New Process With {
                    .StartInfo = New ProcessStartInfo(SELECTED_UPDATER) With {
                                .UseShellExecute = True,
                                .Arguments = "repair",
                                .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                                }
                                }
            PROC.Start()
            ' Dispose releases only this Process object; the started updater keeps running.
            PROC.Dispose()
            ' This blocks the UI thread for 500 ms before the timer starts and the updater-process
            ' check runs.
            Thread.Sleep(500)
            MASTER_RPR_TIMER.Start()
            CHECK_SIM_UPDATER_PROCESSES()


            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                NOTIFY_ICON_MAIN.BalloonTipText = "Repairing " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If

        Catch ex As Exception
            ' If Start throws, for example because the updater executable is missing, the timer is
            ' never started, since its Start call comes after the launch.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & ex.Message)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try
    End Sub

End Class
