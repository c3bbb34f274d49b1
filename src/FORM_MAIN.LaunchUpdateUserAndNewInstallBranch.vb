' Builds and launches the external updater for the current build, using the branch picked in the
' advanced update options, and keeps the new-install branch controls and their status summary in
' step with user input. LAUNCH_UPDATE_USER turns the branch combo box into an "@name" suffix. It
' then rewrites or backs up the local source text file in the build folder, starts the updater
' process, and hands follow-up to MASTER_UPD_TIMER and CHECK_SIM_UPDATER_PROCESSES. The two
' new-install handlers share NEW_INSTALL_INIT_BRANCH_STATUS, rebuild the same six-line status
' label, and enable or disable the button that calls INITIALIZE_INSTALL_MERGED.
Imports System.Threading

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Variables"

#End Region

#Region "START UPDATER PROCESS"
    ''' <summary>
    ''' Reads the shared fields SELECTED_BUILDPATH, SELECTED_UPDATER, SELECTED_LOCAL_SOURCE and
    ''' SELECTED_PLATFORM along with control state. Each of the two Try blocks logs its exception
    ''' instead of rethrowing, so a failure while handling the local source file still lets the
    ''' updater launch go ahead.
    ''' </summary>
    Private Sub LAUNCH_UPDATE_USER()
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"

        ' UPDATE_BRANCH stays empty unless the combo box holds one of the six items tested below,
        ' and that empty value is what routes to the "build not selected" notice at the end. At
        ' most one of the independent If blocks can match, so appending to "" yields a single
        ' suffix.
        Dim UPDATE_BRANCH = ""
        Dim UPDATE_BRANCH_FORMATTED = ""

        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Release Branch" Then
            UPDATE_BRANCH = UPDATE_BRANCH + "@release"
            UPDATE_BRANCH_FORMATTED = UPDATE_BRANCH_FORMATTED + "Release"
        End If
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Open Beta Branch" Then
            UPDATE_BRANCH = UPDATE_BRANCH + "@openbeta"
            UPDATE_BRANCH_FORMATTED = UPDATE_BRANCH_FORMATTED + "Open Beta"
        End If
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Open Alpha Branch" Then
            UPDATE_BRANCH = UPDATE_BRANCH + "@openalpha"
            UPDATE_BRANCH_FORMATTED = UPDATE_BRANCH_FORMATTED + "Open Alpha"
        End If
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Open Beta Dedicated Server Branch" Then
            UPDATE_BRANCH = UPDATE_BRANCH + "@dcs_server.openbeta"
            UPDATE_BRANCH_FORMATTED = UPDATE_BRANCH_FORMATTED + "Open Beta Branch Dedicated Server"
        End If
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Release Dedicated Server Branch" Then
            UPDATE_BRANCH = UPDATE_BRANCH + "@dcs_server.release"
            UPDATE_BRANCH_FORMATTED = UPDATE_BRANCH_FORMATTED + "Release Branch Dedicated Server"
        End If
        ' A custom branch with an empty text box falls back to "@release", while the log still
        ' reports "Custom Branch". Text "foo" gives "@foo".
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Custom Branch" Then
            If ADV_UPD_OPTIONS_BRANCH_TEXTBOX.Text = "" Then
                UPDATE_BRANCH = UPDATE_BRANCH + "@release"
            Else
                UPDATE_BRANCH = UPDATE_BRANCH + "@" + ADV_UPD_OPTIONS_BRANCH_TEXTBOX.Text
            End If
            UPDATE_BRANCH_FORMATTED = UPDATE_BRANCH_FORMATTED + "Custom Branch"
        End If

        ' The version text goes into the arguments verbatim and directly before the branch suffix.
        ' A version text V with Open Beta yields "update V@openbeta", and an empty version yields
        ' "update @openbeta".
        Dim UPDATE_VERSION_INPUT = ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text

        If UPDATE_BRANCH <> "" Then
            HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM))
            HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Target Branch: " & UPDATE_BRANCH_FORMATTED))

            Try
                ' With the local source switch on, a configured and existing directory has its
                ' path written into dcs_local_source.txt in the build folder. Every other case
                ' goes to BACKUP_LOCAL_SOURCE instead.
                If ADV_UPD_OPTIONS_LOCALSOURCE.Switched = True Then
                    If Not (SELECTED_LOCAL_SOURCE = "Not Configured") Then
                        If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then
                            HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File"))
                            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected"))
                                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File"))
                                ' The old file is deleted first because WriteAllText is called
                                ' with append set to True, which would otherwise add the path
                                ' after the existing contents. The branch for a missing file can
                                ' append safely since it starts from nothing.
                                My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File"))
                                My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated"))
                            Else
                                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File"))
                                My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated"))
                            End If
                        Else
                            HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist"))
                            ' When the configured directory is gone, only an existing
                            ' dcs_local_source.txt is handed to BACKUP_LOCAL_SOURCE. Without one,
                            ' nothing on disk changes.
                            If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                                BACKUP_LOCAL_SOURCE()
                            End If
                        End If
                    Else
                        ' The "Not Configured" value calls BACKUP_LOCAL_SOURCE without first
                        ' checking that the file exists, unlike the other two callers in this
                        ' method.
                        BACKUP_LOCAL_SOURCE()
                    End If
                Else
                    ' With the switch off, the backup runs only when the file is present, so
                    ' builds that never had a local source file are left untouched.
                    If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                        HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File"))
                        BACKUP_LOCAL_SOURCE()
                    End If
                End If
                ' This line is logged for every path that finishes without an exception, including
                ' those that changed nothing.
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated"))
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####"))
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt"))
            End Try
            Try
                If SETTINGS_USERMODS_SWITCH.Switched = True Then
                    HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt"))
                    ' MsgBox is modal, so the updater process is not started until the user
                    ' presses OK.
                    MsgBox("Notice:" & Environment.NewLine & "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information, "Remove Mods")
                    HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK"))
                End If
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater"))
                Dim UPDATE_PROGRAM As New Process
                With UPDATE_PROGRAM
                    ' The process is started through the shell, with the bin folder under the
                    ' build path as its working directory. The executable path comes from
                    ' SELECTED_UPDATER.
                    .StartInfo.UseShellExecute = True
                    .StartInfo.Arguments = "update " & UPDATE_VERSION_INPUT & UPDATE_BRANCH
                    .StartInfo.FileName = SELECTED_UPDATER
                    .StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                End With
                UPDATE_PROGRAM.Start()
                ' The UI thread sleeps 500 ms after Start, so the timer and the process check run
                ' only after that pause, and the form does not respond during it.
                Thread.Sleep(500)
                MASTER_UPD_TIMER.Start()
                CHECK_SIM_UPDATER_PROCESSES()
                If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                    ' The balloon text takes the build and preset names from the HOME_BUILDS and
                    ' HOME_PRESETS controls at launch time.
                    NOTIFY_ICON_MAIN.BalloonTipText = "Updating " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                    NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                End If
            Catch ex As Exception
                ' Any exception from the prompt, process start, timer or notification lands here
                ' and is logged as a missing or damaged updater.
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####"))
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt"))
            End Try
        Else
            ' This runs only when the branch combo box holds none of the six known items, so no
            ' log lines are written and no files are touched.
            MessageBox.Show("NOTICE" & Environment.NewLine & "A BUILD was Not Selected" & Environment.NewLine & "Please Select a BUILD under the BUILD To MANAGE Menu")
        End If
    End Sub

#End Region

#Region "Select Custom Branch TextBox"

    ''' <summary>
    ''' The three fixed branches set the status text and enable the init button. "Custom Branch"
    ''' shows the text panel and defers to its current text. Any other selection disables the button
    ''' and hides the panel, but leaves NEW_INSTALL_INIT_BRANCH_STATUS at its previous value.
    ''' </summary>
    Private Sub MetroSetComboBox_NEWINSTBRANCH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_NEWINSTBRANCH.SelectedIndexChanged
        If ADV_UPD_OPTIONS_NEWINSTBRANCH.SelectedItem = "Release Branch" Then
            NEW_INSTALL_INIT_BRANCH_STATUS = "Release Branch"
            PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Visible = False
            Button_MANUALLY_INIT_MERGED.Enabled = True
        ElseIf ADV_UPD_OPTIONS_NEWINSTBRANCH.SelectedItem = "Open Beta Branch" Then
            NEW_INSTALL_INIT_BRANCH_STATUS = "Open Beta Branch"
            PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Visible = False
            Button_MANUALLY_INIT_MERGED.Enabled = True
        ElseIf ADV_UPD_OPTIONS_NEWINSTBRANCH.SelectedItem = "Open Alpha Branch" Then
            NEW_INSTALL_INIT_BRANCH_STATUS = "Open Alpha Branch"
            PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Visible = False
            Button_MANUALLY_INIT_MERGED.Enabled = True
        ElseIf ADV_UPD_OPTIONS_NEWINSTBRANCH.SelectedItem = "Custom Branch" Then
            PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Visible = True
            If ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.TextLength > 0 Then
                NEW_INSTALL_INIT_BRANCH_STATUS = (ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.Text) & " Branch"
                Button_MANUALLY_INIT_MERGED.Enabled = True
            Else
                NEW_INSTALL_INIT_BRANCH_STATUS = "Not Set"
                Button_MANUALLY_INIT_MERGED.Enabled = False
            End If
        Else
            Button_MANUALLY_INIT_MERGED.Enabled = False
            PANELTEXTBOX_ADVUPDATE_NEWINSTALL_CUSTOMBRANCH.Visible = False
        End If
        ' The label is rebuilt from all six status fields, and the text box handler below builds
        ' the same text, so changes to its layout need to be made in both places.
        ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Text = "Updater Path: " & NEW_INSTALL_INIT_UPDATER_STATUS & Environment.NewLine &
                                                        "New Install Path: " & NEW_INSTALL_INIT_NEWPATH_STATUS & Environment.NewLine &
                                                        "New Install Branch: " & NEW_INSTALL_INIT_BRANCH_STATUS & Environment.NewLine &
                                                        "Initialization Stage 1: " & NEW_INSTALL_INIT_STAGE1_STATUS & Environment.NewLine &
                                                        "Initialization Stage 2: " & NEW_INSTALL_INIT_STAGE2_STATUS & Environment.NewLine &
                                                        "Initialization Stage 3: " & NEW_INSTALL_INIT_STAGE3_STATUS
    End Sub

    ''' <summary>
    ''' Keeps the branch status and the init button in step with the custom text: "foo" gives "foo
    ''' Branch" and enables the button, while clearing the box gives "Not Set" and disables it.
    ''' </summary>
    Private Sub TextBox_NEW_INSTALL_BRANCH_TextChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.TextChanged
        If ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.TextLength > 0 Then
            NEW_INSTALL_INIT_BRANCH_STATUS = (ADV_UPD_OPTIONS_NEW_INSTALL_BRANCH_TEXTBOX.Text) & " Branch"
            Button_MANUALLY_INIT_MERGED.Enabled = True
        Else
            NEW_INSTALL_INIT_BRANCH_STATUS = "Not Set"
            Button_MANUALLY_INIT_MERGED.Enabled = False
        End If
        ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Text = "Updater Path: " & NEW_INSTALL_INIT_UPDATER_STATUS & Environment.NewLine &
                                                        "New Install Path: " & NEW_INSTALL_INIT_NEWPATH_STATUS & Environment.NewLine &
                                                        "New Install Branch: " & NEW_INSTALL_INIT_BRANCH_STATUS & Environment.NewLine &
                                                        "Initialization Stage 1: " & NEW_INSTALL_INIT_STAGE1_STATUS & Environment.NewLine &
                                                        "Initialization Stage 2: " & NEW_INSTALL_INIT_STAGE2_STATUS & Environment.NewLine &
                                                        "Initialization Stage 3: " & NEW_INSTALL_INIT_STAGE3_STATUS
    End Sub

    ''' <summary>
    ''' The enabled state of this button is set only by the two handlers above, so the merged
    ''' initialization can be started once a branch status has been set.
    ''' </summary>
    Private Sub Button_Button_MANUALLY_INIT_MERGED_Click(sender As Object, e As EventArgs) Handles Button_MANUALLY_INIT_MERGED.Click
        INITIALIZE_INSTALL_MERGED()
    End Sub

#End Region

End Class
