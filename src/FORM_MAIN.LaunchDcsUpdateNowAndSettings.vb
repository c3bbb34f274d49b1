' Starts the external updater for the selected build, either in the configured update mode or in
' its settings dialog. Before an update, LAUNCHDCSUPDATE_NOW brings dcs_local_source.txt in the
' build folder into line with the local source switch and path. Both launchers decline to start
' another updater while DCS_updater or ED_updater processes run, unless the multiple-updaters
' switch is on; in that case they hand over to CHECK_RUNNING_UPDATER_PROCESSES. After a start they
' pause, start MASTER_UPD_TIMER and call CHECK_SIM_UPDATER_PROCESSES. Each step is logged to
' HOME_LOG_TEXTBOX with date, time and category prefixes.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm



#Region "UPDATER"
    Public Sub LAUNCHDCSUPDATE_NOW()
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM_NOW)

        Try
            If ADV_UPD_OPTIONS_LOCALSOURCE.Switched Then
                ' "Not Configured" marks that no local source was chosen. In that case, any
                ' existing file is handed to BACKUP_LOCAL_SOURCE_NOW.
                If Not SELECTED_LOCAL_SOURCE_NOW = "Not Configured" Then
                    ' The path is written to the text file only when the chosen directory exists.
                    ' If it is missing, any existing file goes to BACKUP_LOCAL_SOURCE_NOW.
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE_NOW) Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")

                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\dcs_local_source.txt") Then

                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")

                            ' The old file is deleted first because WriteAllText with append set
                            ' to True would otherwise add the path after the old contents instead
                            ' of replacing them.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH_NOW & "\dcs_local_source.txt")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH_NOW & "\dcs_local_source.txt", CStr(SELECTED_LOCAL_SOURCE_NOW), True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH_NOW & "\dcs_local_source.txt", CStr(SELECTED_LOCAL_SOURCE_NOW), True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If
                    Else

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\dcs_local_source.txt") Then

                            BACKUP_LOCAL_SOURCE_NOW()
                        End If
                    End If
                Else
                    BACKUP_LOCAL_SOURCE_NOW()
                End If
            Else
                ' With the local source switch off, a leftover file goes to
                ' BACKUP_LOCAL_SOURCE_NOW. If there is no file, nothing happens.
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH_NOW & "\dcs_local_source.txt") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                    BACKUP_LOCAL_SOURCE_NOW()

                End If
            End If
            ' This is logged on every path that did not throw, including those that wrote nothing.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")

        Catch ex As Exception
            ' A file-system failure above is only logged. Execution still continues to the updater
            ' launch below.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try

        ' GetProcessesByName matches names without the .exe extension and returns an empty array
        ' when none run.
        Dim DCSPROCESS = Process.GetProcessesByName("DCS_updater")
        Dim EDPROCESS = Process.GetProcessesByName("ED_updater")
        ' Example: one ED_updater running with the switch off gives 0 + 1 > 0 And True, so no
        ' launch happens and the running-process check takes over. With the switch on, the launch
        ' goes ahead regardless of the count.
        If DCSPROCESS.Count + EDPROCESS.Count > 0 And ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched = False Then
            CHECK_RUNNING_UPDATER_PROCESSES()

        Else

            Try
                If SETTINGS_USERMODS_SWITCH.Switched = True Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                    ' The modal box offers only OK, so the update always continues once it is
                    ' closed.
                    MetroSet_UI.Forms.MetroSetMessageBox.Show(Me, "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", "Notice:", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")

                End If
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")


                Dim PROCESS_START_COMMAND As New Process
                PROCESS_START_COMMAND.StartInfo.UseShellExecute = True
                ' UPDATE_MODE is passed unchanged as the full argument string.
                PROCESS_START_COMMAND.StartInfo.Arguments = UPDATE_MODE

                ' No separator is added between the build path and SELECTED_UPDATER_NOW, so that
                ' value must begin with one to form a valid path.
                PROCESS_START_COMMAND.StartInfo.FileName = SELECTED_BUILDPATH_NOW & SELECTED_UPDATER_NOW
                PROCESS_START_COMMAND.StartInfo.WorkingDirectory = SELECTED_BUILDPATH_NOW & "\bin\"
                PROCESS_START_COMMAND.Start()

                ' The half-second pause blocks the calling thread before the timer and process
                ' check run, which gives the new updater time to appear in the process list.
                Threading.Thread.Sleep(500)
                MASTER_UPD_TIMER.Start()
                CHECK_SIM_UPDATER_PROCESSES()

            Catch ex As Exception
                ' Start throws when the executable cannot be found. Only fixed text is logged
                ' here, not the exception message.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the updater's settings dialog using SELECTED_UPDATER and SELECTED_BUILDPATH rather
    ''' than the _NOW values, and does not touch dcs_local_source.txt. The status labels are set
    ''' before the running-process check, so they change even when the launch is refused.
    ''' </summary>
    Private Sub LAUNCHUPDATERSETTINGS()
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch ED Updater Settings Dialog")
        HOME_SIM_STATUS.Text = "SIM STATUS: ED UPDATER SETTINGS RUNNING"
        SYSTEM_TRAY_SIM_STATUS.Text = "SIM STATUS: ED UPDATER SETTINGS RUNNNING"
        Dim DCSPROCESS = Process.GetProcessesByName("DCS_updater")
        Dim EDPROCESS = Process.GetProcessesByName("ED_updater")
        If DCSPROCESS.Count + EDPROCESS.Count > 0 And ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched = False Then
            CHECK_RUNNING_UPDATER_PROCESSES()
        Else
            Try
                If SETTINGS_USERMODS_SWITCH.Switched = True Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                    MsgBox("Notice:" & Environment.NewLine & "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", vbOKOnly + vbInformation, "Remove Mods")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")

                End If
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")


                Dim PROCESS_START_COMMAND As New Process
                PROCESS_START_COMMAND.StartInfo.UseShellExecute = True
                ' The fixed argument "settings" replaces UPDATE_MODE.
                PROCESS_START_COMMAND.StartInfo.Arguments = "settings"
                PROCESS_START_COMMAND.StartInfo.FileName = SELECTED_UPDATER
                PROCESS_START_COMMAND.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                PROCESS_START_COMMAND.Start()
                ' Dispose releases only the Process component's resources. The started updater
                ' keeps running.
                PROCESS_START_COMMAND.Dispose()
                Threading.Thread.Sleep(500)
                MASTER_UPD_TIMER.Start()
                CHECK_SIM_UPDATER_PROCESSES()

                ' The balloon appears only when notifications are on and Start succeeded, because
                ' an exception skips straight to the handler.
                If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                    NOTIFY_ICON_MAIN.BalloonTipText = "Launching ED Updater Settings Dialog" & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                    NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                End If

            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                ' Unlike the update path, the exception message is logged as well.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & ex.Message)
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
            End Try
        End If
    End Sub
#End Region
End Class
