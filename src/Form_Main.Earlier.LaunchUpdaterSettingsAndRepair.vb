' Two routines start the selected updater executable with either the "settings" or the "repair"
' argument, with the build's bin folder as the working directory. Both follow the same order:
' update status text and the log, show an optional modal mod-removal notice, start the process,
' pause half a second, start a timer, run CHECK_SIM_UPDATER_PROCESSES and show an optional tray
' balloon. The repair path first makes dcs_local_source.txt in the build folder match the
' local-source switch and SELECTED_LOCAL_SOURCE, or calls BACKUP_LOCAL_SOURCE. Failures are
' written to the log and never rethrown.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Updater"
    Private Sub LAUNCHUPDATERSETTINGS()
        Label_APP_STATUS.Text = ("APP STATUS: LAUNCHING ED UPDATER")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launch ED Updater Settings Dialog")
        Label_STATUS.Text = ("SIM STATUS: ED UPDATER SETTINGS RUNNING")
        SYSTRAY_SIMSTATUSToolStripMenuItem.Text = ("SIM STATUS: ED UPDATED SETTINGS RUNNING")
        Try
            ' MsgBox is modal and offers only OK, so the launch waits for the user but cannot be
            ' cancelled here.
            If MetroSetSwitch_USERMODS.Switched = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                MsgBox("Notice:" & Environment.NewLine & "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information, "Remove Mods")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
            End If
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            Dim SIM As New Process
            ' With shell execution on, the file is started by the shell. A build path of C:\Build
            ' gives a working directory of C:\Build\bin\.
            SIM.StartInfo.UseShellExecute = True
            SIM.StartInfo.Arguments = ("settings")
            SIM.StartInfo.FileName = SELECTED_UPDATER
            SIM.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
            SIM.Start()
            ' Dispose only releases this Process object. The started updater keeps running, and
            ' nothing here waits for it to exit.
            SIM.Dispose()
            ' This blocks the calling thread for 500 ms, so the timer and the process check both
            ' begin only after the updater has had that long to start.
            System.Threading.Thread.Sleep(500)
            Timer_UPDATER.Start()
            CHECK_SIM_UPDATER_PROCESSES()
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                ' The balloon text is built from the current captions of the build and preset
                ' buttons.
                NotifyIcon1.BalloonTipText = ("Launching ED Updater Settings Dialog" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text)
                NotifyIcon1.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            ' Any failure in the prompt, launch or notification lands here. It is logged with its
            ' message and not rethrown, and if Start throws, no timer is started.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & ex.Message)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try
    End Sub
#End Region
#Region "Updater"
    ''' <summary>
    ''' This runs two independent Try blocks. A failure while preparing the local-source file is
    ''' logged, and the updater launch still runs afterwards.
    ''' </summary>
    Sub LAUNCHDCSREPAIR()
        Label_APP_STATUS.Text = ("APP STATUS: LAUNCHING ED UPDATER")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Repairing " & SELECTED_PLATFORM)
        Try
            'Check for Local Source
            If MetroSetSwitch_LOCALSOURCE.Switched = True Then
                If Not (SELECTED_LOCAL_SOURCE = "Not Configured") Then
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' WriteAllText below is called with append set to True. Deleting first
                            ' means the file ends up holding only the path instead of old content
                            ' plus the path.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            ' There is no existing file here, so the append flag simply creates it
                            ' with the source path as its whole content.
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If
                    Else
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            BACKUP_LOCAL_SOURCE()
                        End If
                    End If
                Else
                    BACKUP_LOCAL_SOURCE()
                End If
            Else
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                    BACKUP_LOCAL_SOURCE()
                End If
            End If
            ' This line is logged on every non-throwing path, even when the switch is off and no
            ' file was found, so nothing changed.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            ' Unlike the settings launch, this handler logs neither ex.Message nor any other
            ' detail of the exception.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try

        Try
            ' This block runs whatever happened in the local-source block above.
            If MetroSetSwitch_USERMODS.Switched = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                MsgBox("Notice:" & Environment.NewLine & "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information, "Remove Mods")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
            End If
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            Dim SIM As New Process
            SIM.StartInfo.UseShellExecute = True
            ' The steps match the settings launch except for the "repair" argument and the timer.
            ' Timer_REPAIR_CLEAN is started here, not Timer_UPDATER.
            SIM.StartInfo.Arguments = ("repair")
            SIM.StartInfo.FileName = SELECTED_UPDATER
            SIM.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
            SIM.Start()
            SIM.Dispose()
            System.Threading.Thread.Sleep(500)
            Timer_REPAIR_CLEAN.Start()
            CHECK_SIM_UPDATER_PROCESSES()
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                ' The balloon names SELECTED_PLATFORM along with the current build and preset
                ' captions.
                NotifyIcon1.BalloonTipText = ("Repairing " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text)
                NotifyIcon1.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            ' No timer is started if Start throws, because the exception skips the remaining steps
            ' of this block.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try
    End Sub
#End Region
End Class
