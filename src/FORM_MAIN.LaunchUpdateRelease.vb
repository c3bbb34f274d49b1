' Launches the external updater on the release branch. First it brings dcs_local_source.txt in the
' build folder in line with the local source setting. It then stops if updater processes are
' already running, unless multiple updaters are allowed. Otherwise it may prompt about mods,
' starts the updater, starts the monitoring timer and process check, and may show a balloon tip.
' Each of the two stages catches its own exceptions and writes them to the home log instead of
' throwing.
Imports System.IO
Imports System.Linq
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Environment
Imports System.Diagnostics
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json.Linq
Imports System.ServiceProcess
Imports MetroSet_UI.Child
Imports MetroSet_UI.Controls
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "CUSTOM UPDATER CONTROL"
    Private Sub LAUNCH_UPDATE_RELEASE()

        'LAUNCH DCS UPDATER W/ UPDATE RELEASE BRANCH ARG (@release)
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Target Branch: Release")
        Try 'CHECK LOCAL SOURCE
            ' With the local source switch on, the file is rewritten only when a source is
            ' configured and its directory exists. In every other case an existing file goes to
            ' BACKUP_LOCAL_SOURCE instead.
            If ADV_UPD_OPTIONS_LOCALSOURCE.Switched Then
                If Not SELECTED_LOCAL_SOURCE = "Not Configured" Then
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' The delete must come first, because WriteAllText is called with
                            ' append True and would otherwise add the path after the old contents.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            ' Append is True, but the file does not exist on this branch, so it
                            ' ends up holding only the path.
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If
                    Else
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        ' A missing source directory leaves the build untouched unless a local
                        ' source file is already there to back up.
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then

                            BACKUP_LOCAL_SOURCE()
                        End If
                    End If
                Else
                    ' The "Not Configured" value calls the backup without first checking that the
                    ' file exists, unlike the other branches.
                    BACKUP_LOCAL_SOURCE()
                End If
            Else
                ' With the switch off, any leftover local source file is handed to the backup
                ' routine.
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                    BACKUP_LOCAL_SOURCE()
                End If
            End If
            ' This is logged whenever the block finishes without an exception, even if no file was
            ' written.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try
        '<--- Check Running Updater Processes
        Dim target = Process.GetProcessesByName("DCS_updater")
        Dim simsource = Process.GetProcessesByName("ED_updater")
        ' Sums running processes under both names; for example, one DCS_updater and no ED_updater
        ' gives 1.
        Dim sims = target.Count + simsource.Count
        ' Unless multiple updaters are allowed, any running updater sends control to
        ' CHECK_RUNNING_UPDATER_PROCESSES, and nothing new is launched.
        If sims > 0 And ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched = False Then
            Call CHECK_RUNNING_UPDATER_PROCESSES()
            Exit Sub
        End If
        Try
            If SETTINGS_USERMODS_SWITCH.Switched = True Then '<------ REMOVE MODS PROMPT
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                ' MsgBox is modal, so the launch waits until the user presses OK.
                MsgBox("Notice:" & Environment.NewLine & "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Remove Mods")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            ' The updater path comes from SELECTED_UPDATER, and it runs from the build's bin
            ' subfolder with the release branch argument.
            Dim CUSTOM_UPDATE_RELEASE As New Process With {
            .StartInfo = New ProcessStartInfo With {
                .UseShellExecute = True,
                .Arguments = "update @release",
                .FileName = SELECTED_UPDATER,
                .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"}}
            CUSTOM_UPDATE_RELEASE.Start()
            ' Sleeps the form's thread for half a second before the timer starts and the running
            ' processes are checked.
            Thread.Sleep(500)
            MASTER_UPD_TIMER.Start()
            Call CHECK_SIM_UPDATER_PROCESSES()
            ' The balloon text is built from the current platform, build and preset selections on
            ' the home screen.
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                NOTIFY_ICON_MAIN.BalloonTipText = "Updating " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If
        Catch ex As Exception 'MISSING DCS_Updater.exe Error
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try
    End Sub
#End Region

End Class
