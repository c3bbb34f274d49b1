' Starts the updater in cleanup mode for the selected build and logs each step to the home log
' box. First, depending on the local-source switch and setting, it rewrites the local source text
' file in the build folder or calls BACKUP_LOCAL_SOURCE. It then checks for updater processes that
' are already running, asks the user to remove mods if that setting is on, and launches the
' updater. Finally it starts MASTER_RPR_TIMER and runs the process check. Each failure is caught
' and logged, so the sub never throws to its caller.
Imports System.IO
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports MetroSet_UI
Imports Newtonsoft.Json
Imports System.Management
Imports System.Threading
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Public Sub LAUNCHDCSCLEAN()
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Cleaning " & SELECTED_PLATFORM)
        Try 'try local source file
            If (ADV_UPD_OPTIONS_LOCALSOURCE.Switched) Then 'check if switch is on
                ' The literal "Not Configured" marks an unset source; in that case the existing
                ' file is handed to BACKUP_LOCAL_SOURCE instead.
                If Not (SELECTED_LOCAL_SOURCE = "Not Configured") Then 'check if directory is specified
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then 'check if dcs_local_source.txt needs to be updated
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then 'check if file exists
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' The file is deleted first because WriteAllText is called with append
                            ' set to True. Without the delete, the path would be added after the
                            ' old contents instead of replacing them.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else 'if file doesnt exist
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            ' When the file is missing, append mode simply creates it, so the file
                            ' holds only the selected path.
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If
                    Else
                        ' A configured directory that no longer exists falls back to the existing
                        ' file, if there is one. If there is no file, nothing is written.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then 'check if file exists
                            BACKUP_LOCAL_SOURCE() 'use existing file
                        End If
                    End If
                Else
                    BACKUP_LOCAL_SOURCE() 'use existing file
                End If
            Else
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then 'check if file exists
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                    BACKUP_LOCAL_SOURCE()
                End If
            End If
            ' This message is logged on every path that does not throw, even when no file was
            ' written or found.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            ' The exception is only logged. The launch below still goes ahead.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try
        Dim PROC_CHECK1 As Process() = Process.GetProcessesByName("DCS_updater")
        Dim PROC_CHECK2 As Process() = Process.GetProcessesByName("ED_updater")
        ' The launch goes ahead with one or more updaters running only when the multiple-updaters
        ' switch is on. Otherwise control passes to CHECK_RUNNING_UPDATER_PROCESSES and the sub
        ' returns without starting anything.
        If (PROC_CHECK1.Count + PROC_CHECK2.Count > 0) And (ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched = False) Then
            CHECK_RUNNING_UPDATER_PROCESSES()
            Exit Sub
        End If
        Try
            If (SETTINGS_USERMODS_SWITCH.Switched) Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                ' MsgBox is modal, so the launch waits until the user presses OK. There is no
                ' cancel path.
                MsgBox("Notice:" & Environment.NewLine & "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information, "Remove Mods")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            ' The updater runs through the shell with the single argument "cleanup", from the
            ' build's bin folder.
            Dim CMD = New Process With {
            .StartInfo = New ProcessStartInfo With {
                .UseShellExecute = True,
                .Arguments = "cleanup",
                .FileName = SELECTED_UPDATER,
                .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
            }
        }
            CMD.Start() 'start updater
            ' Dispose only releases this object's handle. The started updater keeps running.
            CMD.Dispose()
            ' This blocks the UI thread for 500 ms before the timer starts and the process check
            ' runs.
            Thread.Sleep(500)
            MASTER_RPR_TIMER.Start()
            CHECK_SIM_UPDATER_PROCESSES()
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                NOTIFY_ICON_MAIN.BalloonTipText = "Cleaning " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                ' The balloon text shows the platform, build and preset currently shown in the
                ' form's controls.
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            ' Any failure here is reported as a missing or corrupt updater, whatever the actual
            ' cause.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try
    End Sub
End Class
