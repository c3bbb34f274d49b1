' Reconciles a dcs_local_source.txt file in the build folder with the form's local-source
' settings, then starts the external updater with an Open Alpha argument and keeps the user-build
' update button's caption in step with the branch and version inputs. LAUNCH_UPDATE_ALPHA runs two
' phases, each in its own Try, so a failure while handling the text file is logged and the updater
' launch still goes ahead. After starting the process, control passes to Timer_UPDATER and
' CHECK_SIM_UPDATER_PROCESSES. The three event handlers rebuild the same three-line caption from
' the branch combo, the branch text box and the version text box.
Imports System.Threading
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Forms

Partial Public Class Form_Main
    Inherits MetroSetForm

    Private Sub LAUNCH_UPDATE_ALPHA()
        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING ED UPDATER"

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Target Branch: Open Alpha")

        Try
            ' The file is written only when the switch is on, the source is not "Not Configured"
            ' and its directory exists. The other three paths fall back to BACKUP_LOCAL_SOURCE, or
            ' do nothing if the file is absent where that is checked.
            If MetroSetSwitch_LOCALSOURCE.Switched = True Then
                If Not SELECTED_LOCAL_SOURCE = "Not Configured" Then
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' WriteAllText below appends, so without this delete the new path
                            ' would be added after the old contents instead of replacing them.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            ' Append mode on a file that does not exist yet just creates it,
                            ' holding the source path as its only content.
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
                    ' Unlike the other two fallbacks, this call is made without first checking
                    ' that the text file exists.
                    BACKUP_LOCAL_SOURCE()
                End If
            Else
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                    BACKUP_LOCAL_SOURCE()
                End If
            End If
            ' Logged after whichever branch ran, including the paths that wrote nothing.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            ' Any exception from the file checks, delete or write lands here, and execution moves
            ' on to the launch phase.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try

        Try
            If MetroSetSwitch_USERMODS.Switched = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                ' MsgBox is modal, so the updater is not started until the user presses OK.
                MsgBox("Notice:" & Environment.NewLine &
                       "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine &
                       "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information, "Remove Mods")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")

            Dim proc As New Process()
            ' With shell execute on, the process is launched through the operating system shell,
            ' and the working directory is the build's bin subfolder.
            proc.StartInfo.UseShellExecute = True
            proc.StartInfo.Arguments = "update @openalpha"
            proc.StartInfo.FileName = SELECTED_UPDATER
            proc.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
            proc.Start()
            ' Blocks the form's thread for 500 ms between starting the process and starting the
            ' timer and process check.
            Thread.Sleep(500)
            Timer_UPDATER.Start()
            CHECK_SIM_UPDATER_PROCESSES()

            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                ' The balloon shows the platform plus the current captions of the builds and
                ' presets buttons.
                NotifyIcon1.BalloonTipText = ("Updating " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text)
                NotifyIcon1.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            ' A failure in Process.Start or the later calls is reported here as a missing or
            ' corrupt updater.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try
    End Sub

    ''' <summary>
    ''' Each If compares the selection with a fixed label, and a selection matching none of them
    ''' leaves the caption unchanged. For example, Open Beta with version text "2.9" sets the third
    ''' line to "Branch: Open Beta ( 2.9 )". Custom Branch takes the name from TextBox_BRANCH
    ''' instead.
    ''' </summary>
    Private Sub MetroSetComboBox_BRANCH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_BRANCH.SelectedIndexChanged

        If MetroSetComboBox_BRANCH.SelectedItem = "Release Branch" Then
            Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: Release ( " & TextBox_VERSION.Text & " )"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "Open Beta Branch" Then
            Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: Open Beta ( " & TextBox_VERSION.Text & " )"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "Open Alpha Branch" Then
            Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: Open Alpha ( " & TextBox_VERSION.Text & " )"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "Custom Branch" Then
            Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " & TextBox_BRANCH.Text & " ( " & TextBox_VERSION.Text & " )"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "" Then
            Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: Not Selected ( " & TextBox_VERSION.Text & " )"
        End If
    End Sub

    ''' <summary>
    ''' Both paths build the same caption, so the text length does not change the result. The branch
    ''' part always comes from TextBox_BRANCH, even when the combo holds a fixed branch.
    ''' </summary>
    Private Sub TextBox_VERSION_TextChanged(sender As Object, e As EventArgs) Handles TextBox_VERSION.TextChanged
        If TextBox_VERSION.TextLength > 0 Then
            Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " & TextBox_BRANCH.Text & " ( " & TextBox_VERSION.Text & " )"
            Exit Sub
        End If
        Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " & TextBox_BRANCH.Text & " ( " & TextBox_VERSION.Text & " )"
    End Sub

    ''' <summary>
    ''' Mirrors the version handler: either path sets the caption from TextBox_BRANCH and
    ''' TextBox_VERSION. With an empty branch box, this gives "Branch:  ( version )".
    ''' </summary>
    Private Sub TextBox_BRANCH_TextChanged(sender As Object, e As EventArgs) Handles TextBox_BRANCH.TextChanged
        If TextBox_BRANCH.TextLength > 0 Then
            Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " & TextBox_BRANCH.Text & " ( " & TextBox_VERSION.Text & " )"
            Exit Sub
        End If
        Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " & TextBox_BRANCH.Text & " ( " & TextBox_VERSION.Text & " )"
    End Sub

End Class
