' Prepares and launches the simulator's updater for the selected build. It first brings
' dcs_local_source.txt in the build folder in line with the local-source switch and path, calling
' BACKUP_LOCAL_SOURCE when the path is unset or unreachable, or when the switch is off. It then
' looks for updater processes that are already running and stops unless multiple updaters are
' allowed. Next it can show a mod-removal prompt, picks quiet or normal arguments, starts
' SELECTED_UPDATER from the build's bin folder and starts MASTER_UPD_TIMER. Each stage logs to
' HOME_LOG_TEXTBOX and catches its own exceptions, so a failure while writing the file does not
' stop the launch.
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Started here only after the updater process has been started; nothing in this method stops
    ''' it.
    ''' </summary>
    Friend WithEvents MASTER_UPD_TIMER As Timer

    ''' <summary>
    ''' Untyped, so it holds an Object; it is passed straight to ProcessStartInfo.FileName.
    ''' </summary>
    Public SELECTED_UPDATER
    ''' <summary>
    ''' Holds either a directory path or the text "Not Configured"; a path is written as the file's
    ''' whole contents.
    ''' </summary>
    Public SELECTED_LOCAL_SOURCE
    Public Sub LAUNCHDCSUPDATE() 'DCS Updater Auto-Update Function
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM)
        Try
            If ADV_UPD_OPTIONS_LOCALSOURCE.Switched = True Then 'Local Source Switch
                ' "Not Configured" means no path was chosen, so the existing file is handed to
                ' BACKUP_LOCAL_SOURCE instead of being written.
                If Not SELECTED_LOCAL_SOURCE = "Not Configured" Then
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        'Deleting LS TXT File If Exist
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' WriteAllText below is called with append set to True, so without
                            ' this delete the new path would be added after the old one in the
                            ' same file.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If
                    Else
                        ' When the directory can't be reached, an existing txt file is not
                        ' rewritten; it goes to BACKUP_LOCAL_SOURCE, and if there is no file
                        ' nothing happens.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        ' Backup Local Source In Case Source Doesnt Exist (Custom Source on removable USB or Drive)
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            BACKUP_LOCAL_SOURCE()
                        End If
                    End If
                Else
                    BACKUP_LOCAL_SOURCE()
                End If
            Else
                ' With the switch off, a leftover file from an earlier run is passed to
                ' BACKUP_LOCAL_SOURCE.
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                    BACKUP_LOCAL_SOURCE()
                End If
            End If
            ' Logged on every path that doesn't throw, including the ones that write nothing.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            ' Any file error ends up here, and execution still continues to the updater launch
            ' below.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try

        ' Names are given without ".exe", as GetProcessesByName requires.
        Dim PROC1 As Process() = Process.GetProcessesByName("DCS_updater") 'ED Updater Process Detection
        Dim PROC2 As Process() = Process.GetProcessesByName("ED_updater")   'Attempting to avert mulitple updates
        For Each P As Process In PROC1.Concat(PROC2)
            ' Dispose only frees each Process handle; the arrays still hold the objects, so Count
            ' below still works.
            P.Dispose()
        Next
        ' Example: one DCS_updater running with the switch off gives 1 > 0 And True, so the method
        ' returns without launching.
        If (PROC1.Count() + PROC2.Count()) > 0 And ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched = False Then
            CHECK_RUNNING_UPDATER_PROCESSES()
            Return
        End If

        Try
            If SETTINGS_USERMODS_SWITCH.Switched = True Then  'Wait for Remove Mods Before Proceeding
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                MetroSetMessageBox.Show(Me, "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", "Notice:", MessageBoxButtons.OK, MessageBoxIcon.Information)
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
            End If

            If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then 'Silent Update Switch
                ' Written to the shared UPDATE_MODE field and passed as the updater's command-line
                ' arguments.
                UPDATE_MODE = "--quiet update"
            Else
                UPDATE_MODE = "update"
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")

            ' Launch Updater After Settings Are Selected
            Dim DCSUPD As New ProcessStartInfo With {
                .UseShellExecute = True, 'In seems setting this to true prevents it from going haywire. keep at true
                .Arguments = UPDATE_MODE, 'this tells it silent or regular update
                .FileName = SELECTED_UPDATER, 'Selected Updater
                .WorkingDirectory = SELECTED_BUILDPATH & "\bin\" 'bin should be base directery for all build paths.. needs to be in this folder to auto update
            }
            Dim DCSUPDStart = New Process With {
                .StartInfo = DCSUPD
            }
            DCSUPDStart.Start() 'Start updater process
            ' Disposing only releases this object's handle; the launched updater keeps running.
            DCSUPDStart.Dispose()
            ' Blocks the UI thread for half a second before the timer starts and the process check
            ' runs.
            Threading.Thread.Sleep(500)
            MASTER_UPD_TIMER.Start()

            CHECK_SIM_UPDATER_PROCESSES() 'Now that we can more accurately validate if the updater is launching.. we can checking this each time

            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                NOTIFY_ICON_MAIN.BalloonTipText = "Updating " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            ' Failures from Start, such as a missing updater file, land here, and MASTER_UPD_TIMER
            ' is then not started.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try
    End Sub
End Class
