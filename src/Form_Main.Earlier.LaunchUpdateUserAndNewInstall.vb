' Launches the external updater for the chosen build branch and drives the manual set-up of a new
' install. LAUNCH_UPDATE_USER turns the branch combo choice into an "@branch" suffix and a display
' name. It then rewrites or backs up dcs_local_source.txt in the build folder, depending on the
' local-source switch, and starts the updater with "update <version><branch>" before starting
' Timer_UPDATER. The new-install branch combo and the custom-branch text box both set
' NEW_INSTALL_INIT_BRANCH_STATUS, toggle the init button and redraw one shared status label. The
' init button gathers the updater, destination and source paths through dialogs, then runs
' INITILIZE_INSTALL_MERGED_MULTI_THREAD on T8 unless T8 is still alive.
Imports Newtonsoft.Json
Imports System.Diagnostics.Eventing
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports WinForms = System.Windows.Forms
Imports System.Security.Cryptography

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Private Sub LAUNCH_UPDATE_USER()
        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING ED UPDATER"
        Dim BRANCH_NAME As String = ""
        Dim FOLDER_NAME As String = ""
        ' Each If is tested on its own, but the item texts differ, so at most one adds to the
        ' empty strings. If none matches, BRANCH_NAME stays empty and the method ends at the
        ' notice in the final Else.
        If MetroSetComboBox_BRANCH.SelectedItem = "Release Branch" Then
            BRANCH_NAME = BRANCH_NAME + "@release"
            FOLDER_NAME = FOLDER_NAME + "Release"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "Open Beta Branch" Then
            BRANCH_NAME = BRANCH_NAME + "@openbeta"
            FOLDER_NAME = FOLDER_NAME + "Open Beta"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "Open Alpha Branch" Then
            BRANCH_NAME = BRANCH_NAME + "@openalpha"
            FOLDER_NAME = FOLDER_NAME + "Open Alpha"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "Open Beta Dedicated Server Branch" Then
            BRANCH_NAME = BRANCH_NAME + "@dcs_server.openbeta"
            FOLDER_NAME = FOLDER_NAME + "Open Beta Branch Dedicated Server"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "Release Dedicated Server Branch" Then
            BRANCH_NAME = BRANCH_NAME + "@dcs_server.release"
            FOLDER_NAME = FOLDER_NAME + "Release Branch Dedicated Server"
        End If
        If MetroSetComboBox_BRANCH.SelectedItem = "Custom Branch" Then
            ' An empty custom branch falls back to "@release", while the logged target still reads
            ' "Custom Branch".
            If TextBox_BRANCH.Text = "" Then
                BRANCH_NAME = BRANCH_NAME + "@release"
            Else
                BRANCH_NAME = BRANCH_NAME + "@" + TextBox_BRANCH.Text
            End If
            FOLDER_NAME = FOLDER_NAME + "Custom Branch"
        End If
        ' The version is joined directly to the branch suffix: version "2.9" with Open Beta gives
        ' the arguments "update 2.9@openbeta".
        Dim version As String = TextBox_VERSION.Text
        If BRANCH_NAME <> "" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Target Branch: " & FOLDER_NAME)
            Try
                ' Four outcomes. With the switch on, a configured source and an existing folder,
                ' the file is rewritten with that path. With the folder missing, the file is
                ' backed up if present. With the source "Not Configured", it is backed up. With
                ' the switch off, it is backed up if present.
                If MetroSetSwitch_LOCALSOURCE.Switched = True Then
                    If Not SELECTED_LOCAL_SOURCE = "Not Configured" Then
                        If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then
                            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                                ' WriteAllText is called with append True, so the old file is
                                ' deleted first; otherwise the path would be added after the old
                                ' content.
                                My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                                My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                            Else
                                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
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
                        ' Unlike the other backup calls, this one runs without first checking that
                        ' the file exists.
                        BACKUP_LOCAL_SOURCE()
                    End If
                Else
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                        BACKUP_LOCAL_SOURCE()
                    End If
                End If
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
                ' A failure here only logs a warning; the updater launch in the next Try still
                ' runs.
                Exit Try
            End Try

            Try
                If MetroSetSwitch_USERMODS.Switched = True Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                    ' The modal box has only an OK button, so it pauses the update until dismissed
                    ' but cannot cancel it.
                    MsgBox("Notice:" + Environment.NewLine + "Please Remove All Mods using your Mod Manager before Proceeding." + Environment.NewLine + "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information, "Remove Mods")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
                End If

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")

                Dim UPDATER_PROCESS As Process = New Process
                With UPDATER_PROCESS
                    ' With shell execute on, the updater path is launched through the shell, and
                    ' the working directory is the build's bin folder.
                    .StartInfo.UseShellExecute = True
                    .StartInfo.Arguments = "update " + version + BRANCH_NAME
                    .StartInfo.FileName = SELECTED_UPDATER
                    .StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                End With
                UPDATER_PROCESS.Start()
                ' Blocks the UI thread for 500 ms before Timer_UPDATER and the process check
                ' begin.
                Threading.Thread.Sleep(500)
                Timer_UPDATER.Start()
                CHECK_SIM_UPDATER_PROCESSES()
                If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                    NotifyIcon1.BalloonTipText = "Updating " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                    NotifyIcon1.ShowBalloonTip(500)
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                ' Any exception from building or starting the process lands here, and no timer or
                ' balloon follows if Start fails.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
            End Try
        Else
            ' Reached only when no branch item matched, so BRANCH_NAME is still empty.
            MessageBox.Show("NOTICE" + Environment.NewLine + "A BUILD was Not Selected" + Environment.NewLine + "Please Select a BUILD under the BUILD To MANAGE Menu")
        End If
    End Sub

    ''' <summary>
    ''' Each named branch enables the init button. Custom Branch shows the text box and enables the
    ''' button only when it holds text. Any other item disables the button and leaves the branch
    ''' status unchanged.
    ''' </summary>
    Private Sub MetroSetComboBox_NEWINSTBRANCH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_NEWINSTBRANCH.SelectedIndexChanged
        If MetroSetComboBox_NEWINSTBRANCH.SelectedItem = "Release Branch" Then
            NEW_INSTALL_INIT_BRANCH_STATUS = "Release Branch"
            PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Visible = False
            Button_MANUALLY_INIT_MERGED.Enabled = True
        ElseIf MetroSetComboBox_NEWINSTBRANCH.SelectedItem = "Open Beta Branch" Then
            NEW_INSTALL_INIT_BRANCH_STATUS = "Open Beta Branch"
            PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Visible = False
            Button_MANUALLY_INIT_MERGED.Enabled = True
        ElseIf MetroSetComboBox_NEWINSTBRANCH.SelectedItem = "Open Alpha Branch" Then
            NEW_INSTALL_INIT_BRANCH_STATUS = "Open Alpha Branch"
            PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Visible = False
            Button_MANUALLY_INIT_MERGED.Enabled = True
        ElseIf MetroSetComboBox_NEWINSTBRANCH.SelectedItem = "Custom Branch" Then
            PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Visible = True
            If TextBox_NEW_INSTALL_BRANCH.TextLength > 0 Then
                ' "Custom Branch" with text "dev" gives the status "dev Branch".
                NEW_INSTALL_INIT_BRANCH_STATUS = TextBox_NEW_INSTALL_BRANCH.Text + " Branch"
                Button_MANUALLY_INIT_MERGED.Enabled = True
            Else
                NEW_INSTALL_INIT_BRANCH_STATUS = "Not Set"
                Button_MANUALLY_INIT_MERGED.Enabled = False
            End If
        Else
            Button_MANUALLY_INIT_MERGED.Enabled = False
            PANELTEXTBOX_NEWINSTALL_CUSTOMBRANCH.Visible = False
        End If
        ' Rebuilds the label from all six status fields. The same text is built in the text-box
        ' handler, so both must change together.
        MetroSetLabel_MANUAL_INITIALIZE.Text = "Updater Path: " & NEW_INSTALL_INIT_UPDATER_STATUS & Environment.NewLine & "New Install Path: " & NEW_INSTALL_INIT_NEWPATH_STATUS & Environment.NewLine & "New Install Branch: " & NEW_INSTALL_INIT_BRANCH_STATUS & Environment.NewLine & "Initialization Stage 1: " & NEW_INSTALL_INIT_STAGE1_STATUS & Environment.NewLine & "Initialization Stage 2: " & NEW_INSTALL_INIT_STAGE2_STATUS & Environment.NewLine & "Initialization Stage 3: " & NEW_INSTALL_INIT_STAGE3_STATUS
    End Sub

    ''' <summary>
    ''' Runs whatever the combo shows, so typing text enables the init button even when Custom
    ''' Branch is not selected.
    ''' </summary>
    Private Sub TextBox_NEW_INSTALL_BRANCH_TextChanged(sender As Object, e As EventArgs) Handles TextBox_NEW_INSTALL_BRANCH.TextChanged
        If TextBox_NEW_INSTALL_BRANCH.TextLength > 0 Then
            NEW_INSTALL_INIT_BRANCH_STATUS = TextBox_NEW_INSTALL_BRANCH.Text + " Branch"
            Button_MANUALLY_INIT_MERGED.Enabled = True
        Else
            NEW_INSTALL_INIT_BRANCH_STATUS = "Not Set"
            Button_MANUALLY_INIT_MERGED.Enabled = False
        End If
        MetroSetLabel_MANUAL_INITIALIZE.Text = "Updater Path: " & NEW_INSTALL_INIT_UPDATER_STATUS & Environment.NewLine & "New Install Path: " & NEW_INSTALL_INIT_NEWPATH_STATUS & Environment.NewLine & "New Install Branch: " & NEW_INSTALL_INIT_BRANCH_STATUS & Environment.NewLine & "Initialization Stage 1: " & NEW_INSTALL_INIT_STAGE1_STATUS & Environment.NewLine & "Initialization Stage 2: " & NEW_INSTALL_INIT_STAGE2_STATUS & Environment.NewLine & "Initialization Stage 3: " & NEW_INSTALL_INIT_STAGE3_STATUS
    End Sub

    Private Sub Button_Button_MANUALLY_INIT_MERGED_Click(sender As Object, e As EventArgs) Handles Button_MANUALLY_INIT_MERGED.Click
        INITIALIZE_INSTALL_MERGED()
    End Sub

    Private Sub INITIALIZE_INSTALL_MERGED()
        ' The status and Timer_CUST_INST start before any dialog, so they run while the user is
        ' still picking paths.
        UPDATER_MANUAL_INIT_STATUS = "In Progress"
        Timer_CUST_INST.Start()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Setting Path to DCS Updater")
        OpenFileDialog1.Title = "Browse for DCS_Updater.exe"
        OpenFileDialog1.FileName = "DCS_updater.exe"
        OpenFileDialog1.Filter = "ED Updater|*.exe"
        ' On cancel, UPDATER_PATH keeps its earlier value and UPDATER_PATH_CHECK is skipped.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            UPDATER_PATH = OpenFileDialog1.FileName
            UPDATER_PATH_CHECK()
        End If
        ' Clears the shared dialog's settings so later uses do not inherit this title and filter.
        OpenFileDialog1.Title = ""
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Setting New Destination Directory")
        FolderBrowserDialog1.Description = "Select New Install Destination folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            NEW_INSTALL_PATH = FolderBrowserDialog1.SelectedPath
            NEW_PATH_CHECK()
        Else
            ' Cancelling the folder browser falls back to typed entry pre-filled with "Not
            ' Configured", and NEW_PATH_CHECK runs on either path.
            NEW_INSTALL_PATH = InputBox("Enter a New Install Path For the Sim", "New Install Path Alternate Entry", "Not Configured")
            NEW_PATH_CHECK()
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Setting Local Source Directory")
        FolderBrowserDialog1.Description = "Select New Install Local Source folder"
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            NEW_INSTALL_SOURCE = FolderBrowserDialog1.SelectedPath
        Else
            ' "Not Configured" is the marker string for no source folder.
            NEW_INSTALL_SOURCE = "Not Configured"
        End If
        FolderBrowserDialog1.Description = ""
        ' Only one init thread may run. Timer_SCAN_RESET is called before Start, and T8 must
        ' already hold a Thread object for IsAlive to be read.
        If Not T8.IsAlive Then
            T8 = New Thread(AddressOf INITILIZE_INSTALL_MERGED_MULTI_THREAD)
            Timer_SCAN_RESET()
            T8.Start()
        Else
            ' The dialogs have already overwritten the install paths and source here, even though
            ' no new thread starts.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "New DCS Install is Being Initialized")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for Process to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub
End Class
