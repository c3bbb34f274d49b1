' Handles the config-folder tools and the dedicated server launch on the main form. Build names
' chosen in the source and destination combo boxes are matched against the SLOTn build names (plus
' the "ED Updater Utility" entry) to find folder paths. Those paths drive copying, backing up, and
' backing up then deleting a Config subfolder, with each step echoed to the log text box.
' SourceSelect enables the three folder buttons only when the selections each action needs exist.
' LAUNCHDEDSERV builds command-line flags from switches, starts the selected launcher, and then
' starts the timer and process check that match the launcher's file name.
Imports Newtonsoft.Json
Imports MetroSet_UI
Imports System.Windows.Forms.DataVisualization
Imports System.ComponentModel
Imports System.Net.Mail
Imports MetroSet_UI.Design
Imports System.IO.Compression
Imports ConcurrentDataDownloader


Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' Fills the preview labels for the chosen localization and sets whether it can be applied. An
    ''' empty selection resets the labels and disables the apply button. Each known entry sets a
    ''' locale code and a display name, and the entries are distinct strings, so at most one block
    ''' matches. A non-empty entry not listed here still enables the button but leaves the labels
    ''' showing their previous values.
    ''' </summary>
    Private Sub MetroSetComboBox_LOCALIZATIONS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_LOCALIZATIONS.SelectedIndexChanged
        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "NA"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Select A Localization"
            Button_APPLY_LOCAL_CHANGE.Enabled = False
        Else
            Button_APPLY_LOCAL_CHANGE.Enabled = True
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "EN - English" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "EN"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "English Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "RU - Russian" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "RU"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Russian Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "CN - Chinese" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "CN"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Chinese Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "CS - Czech" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "CS"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Czech Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "DE - German" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "DE"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "German Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "ES - Spanish" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "ES"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Spanish Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "FR - French" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "FR"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "French Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "JP - Japanese" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "JP"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Japanese Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "KO - Korean" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "KO"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Korean Localization"
        End If

        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "PL - Polish" Then
            MetroSetLabel_CHANGETO_LOCALE.Text = "PL"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Polish Localization"
        End If
    End Sub

    ''' <summary>
    ''' Both branches call SourceSelect, which reads both combo boxes itself, so the handler only
    ''' has to trigger a refresh of the button states.
    ''' </summary>
    Private Sub ComboBox_SOURCE_SelectedIndexChanged(sender As Object, e As EventArgs)
        If ComboBox_SOURCE.SelectedItem = "" Then
            SourceSelect()
        Else
            SourceSelect()
        End If
    End Sub

    ''' <summary>
    ''' This calls the same SourceSelect refresh on a destination change, so the copy button tracks
    ''' the destination selection as well.
    ''' </summary>
    Private Sub ComboBox_DESTINATION_SelectedIndexChanged(sender As Object, e As EventArgs)
        If ComboBox_SOURCE.SelectedItem = "" Then
            SourceSelect()
        Else
            SourceSelect()
        End If
    End Sub

    ''' <summary>
    ''' Backup and delete need only a source. Copy needs both a source and a destination, so its
    ''' button stays disabled until both combo boxes hold a non-empty item.
    ''' </summary>
    Private Sub SourceSelect()
        If ComboBox_SOURCE.SelectedItem = "" Then
            Button_CONFIG_BACKUP_FOLDER.Enabled = False
            Button_CONFIG_COPY_FOLDER.Enabled = False
            Button_CONFIG_DEL_FOLDER.Enabled = False
        Else
            Button_CONFIG_BACKUP_FOLDER.Enabled = True
            Button_CONFIG_DEL_FOLDER.Enabled = True

            If ComboBox_DESTINATION.SelectedItem = "" Then
                Button_CONFIG_COPY_FOLDER.Enabled = False
            Else
                Button_CONFIG_COPY_FOLDER.Enabled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies the source's Config folder into the destination's Config folder, using the slot and
    ''' utility mappings for both paths.
    ''' </summary>
    Private Sub Button_COPYCONFIG_Click(sender As Object, e As EventArgs) Handles Button_CONFIG_COPY_FOLDER.Click
        ' The checks are independent Ifs, not ElseIf. If two slots share a build name, the
        ' highest-numbered matching slot wins.
        Dim SOURCE_FOLDER As String = ""
        If ComboBox_SOURCE.SelectedItem = SLOT1_BUILDNAME Then
            SOURCE_FOLDER = SLOT1_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT2_BUILDNAME Then
            SOURCE_FOLDER = SLOT2_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT3_BUILDNAME Then
            SOURCE_FOLDER = SLOT3_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT4_BUILDNAME Then
            SOURCE_FOLDER = SLOT4_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT5_BUILDNAME Then
            SOURCE_FOLDER = SLOT5_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT6_BUILDNAME Then
            SOURCE_FOLDER = SLOT6_SGPATH
        End If

        ' The utility entry maps to the Backup folder under APP_UserP rather than to a slot's
        ' saved-games path.
        If ComboBox_SOURCE.SelectedItem = "ED Updater Utility" Then
            SOURCE_FOLDER = APP_UserP & "\Backup\"
        End If

        Dim DESTINATION_FOLDER As String = ""
        If ComboBox_DESTINATION.SelectedItem = SLOT1_BUILDNAME Then
            DESTINATION_FOLDER = SLOT1_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT2_BUILDNAME Then
            DESTINATION_FOLDER = SLOT2_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT3_BUILDNAME Then
            DESTINATION_FOLDER = SLOT3_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT4_BUILDNAME Then
            DESTINATION_FOLDER = SLOT4_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT5_BUILDNAME Then
            DESTINATION_FOLDER = SLOT5_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT6_BUILDNAME Then
            DESTINATION_FOLDER = SLOT6_SGPATH
        End If

        If ComboBox_DESTINATION.SelectedItem = "ED Updater Utility" Then
            DESTINATION_FOLDER = APP_UserP & "\Backup\"
        End If

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Copying Config Files")

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Source: " & ComboBox_SOURCE.SelectedItem)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Destination: " & ComboBox_DESTINATION.SelectedItem)

        ' With overwrite set to True, files with the same name in the destination Config are
        ' replaced. Files that exist only in the destination are left in place.
        My.Computer.FileSystem.CopyDirectory((SOURCE_FOLDER & "\Config\"), (DESTINATION_FOLDER & "\Config\"), True)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Copy Complete")
    End Sub

    ''' <summary>
    ''' Copies the source's Config into a new timestamped folder, placed under the destination path
    ''' when one is chosen.
    ''' </summary>
    Private Sub Button_Backup_Click(sender As Object, e As EventArgs) Handles Button_CONFIG_BACKUP_FOLDER.Click
        Dim SOURCE_FOLDER As String = ""
        If ComboBox_SOURCE.SelectedItem = SLOT1_BUILDNAME Then
            SOURCE_FOLDER = SLOT1_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT2_BUILDNAME Then
            SOURCE_FOLDER = SLOT2_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT3_BUILDNAME Then
            SOURCE_FOLDER = SLOT3_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT4_BUILDNAME Then
            SOURCE_FOLDER = SLOT4_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT5_BUILDNAME Then
            SOURCE_FOLDER = SLOT5_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT6_BUILDNAME Then
            SOURCE_FOLDER = SLOT6_SGPATH
        End If

        If ComboBox_SOURCE.SelectedItem = "ED Updater Utility" Then
            SOURCE_FOLDER = APP_UserP & "\Backup\"
        End If

        Dim DESTINATION_FOLDER As String = ""
        If ComboBox_DESTINATION.SelectedItem = SLOT1_BUILDNAME Then
            DESTINATION_FOLDER = SLOT1_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT2_BUILDNAME Then
            DESTINATION_FOLDER = SLOT2_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT3_BUILDNAME Then
            DESTINATION_FOLDER = SLOT3_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT4_BUILDNAME Then
            DESTINATION_FOLDER = SLOT4_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT5_BUILDNAME Then
            DESTINATION_FOLDER = SLOT5_SGPATH
        End If
        If ComboBox_DESTINATION.SelectedItem = SLOT6_BUILDNAME Then
            DESTINATION_FOLDER = SLOT6_SGPATH
        End If

        If ComboBox_DESTINATION.SelectedItem = "ED Updater Utility" Then
            DESTINATION_FOLDER = APP_UserP & "\Backup\"
        End If

        ' This fallback keeps the backup usable with only a source selected, which matches
        ' SourceSelect enabling this button without a destination.
        If DESTINATION_FOLDER = "" Then
            DESTINATION_FOLDER = SOURCE_FOLDER
        End If

        Dim FOLDERNAME As String = "\Config_BACKUP\"

        ' The stamp is the source item's text, then month, day, four-digit year, an underscore,
        ' and 24-hour hour and minute. The stamp stops at the minute, so two backups of the same
        ' source within one minute target the same folder. The overwrite flag then merges them.
        FOLDERNAME = FOLDERNAME.Replace("_BACKUP", "_BACKUP_" & ComboBox_SOURCE.SelectedItem.ToString & "_" & DateTime.Now.ToString("MMddyyyy_HHmm"))

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing Up Config Files")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Creating for Backup Folder")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Copying Config Files")

        ' The backup is written into the destination's folder, or beside the source's Config when
        ' no destination is chosen.
        My.Computer.FileSystem.CopyDirectory((SOURCE_FOLDER & "\Config\"), (DESTINATION_FOLDER & FOLDERNAME), True)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Config Files Backup Complete")

    End Sub

    ''' <summary>
    ''' Backs up the source's Config beside it, then deletes the original Config folder and
    ''' everything inside it.
    ''' </summary>
    Private Sub Button_CONFIG_DEL_Click(sender As Object, e As EventArgs) Handles Button_CONFIG_DEL_FOLDER.Click
        Dim SOURCE_FOLDER As String = ""
        If ComboBox_SOURCE.SelectedItem = SLOT1_BUILDNAME Then
            SOURCE_FOLDER = SLOT1_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT2_BUILDNAME Then
            SOURCE_FOLDER = SLOT2_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT3_BUILDNAME Then
            SOURCE_FOLDER = SLOT3_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT4_BUILDNAME Then
            SOURCE_FOLDER = SLOT4_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT5_BUILDNAME Then
            SOURCE_FOLDER = SLOT5_SGPATH
        End If
        If ComboBox_SOURCE.SelectedItem = SLOT6_BUILDNAME Then
            SOURCE_FOLDER = SLOT6_SGPATH
        End If

        If ComboBox_SOURCE.SelectedItem = "ED Updater Utility" Then
            SOURCE_FOLDER = APP_UserP & "\Backup\"
        End If

        Dim FOLDERNAME As String = "\Config_BACKUP\"

        ' Unlike the backup button, this folder name carries only the timestamp and not the source
        ' item's name.
        FOLDERNAME = FOLDERNAME.Replace("_BACKUP", "_BACKUP_" & DateTime.Now.ToString("MMddyyyy_HHmm"))

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing Up Config Files")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Creating for Backup Folder")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Copying Config Files")

        ' The copy runs before the delete and neither call is wrapped in a Try. If the copy
        ' throws, the handler stops before the delete runs, so Config is not removed.
        My.Computer.FileSystem.CopyDirectory((SOURCE_FOLDER & "\Config\"), (SOURCE_FOLDER & FOLDERNAME), True)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Config Files Backup Complete")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Deleting Config Folder")

        ' DeleteAllContents removes files and subfolders recursively; a plain delete would fail on
        ' a non-empty folder.
        My.Computer.FileSystem.DeleteDirectory(SOURCE_FOLDER & "\Config\", FileIO.DeleteDirectoryOption.DeleteAllContents)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Deleting Config Complete")

    End Sub

    ''' <summary>
    ''' Only forwards the click to LAUNCHUPDATERSETTINGS.
    ''' </summary>
    Private Sub Button_UPDATER_SETTINGS_Click(sender As Object, e As EventArgs) Handles Button_UPDATER_SETTINGS.Click
        LAUNCHUPDATERSETTINGS()
    End Sub

    ''' <summary>
    ''' Starts the executable held in SELECTED_LAUNCHER from the selected build's bin folder, then
    ''' begins monitoring its processes.
    ''' </summary>
    Public Sub LAUNCHDEDSERV()

        Label_APP_STATUS.Text = "APP STATUS: LAUNCHING ED DEDICATED SERVER"

        ' Example: server switch on, 3D rendering off, VR rendering on, web GUI off, and custom
        ' write on with folder X. Those settings give " --server --norender -w "X"".
        Dim LAUNCHER_ARGS As String = ""


        ' Each option adds its own leading space, so flags can be appended in any order. The later
        ' rendering switches add a flag when they are off, not on.
        If MetroSetSwitch_DEDSERV_STD.Switched Then
            LAUNCHER_ARGS = LAUNCHER_ARGS & " --server"
        End If
        If MetroSetSwitch_DEDSERV_3DRENDERING.Switched = False Then
            LAUNCHER_ARGS = LAUNCHER_ARGS & " --norender"
        End If
        If MetroSetSwitch_DEDSERV_VRRENDERING.Switched = False Then
            LAUNCHER_ARGS = LAUNCHER_ARGS & " --force_disable_VR"
        End If
        If MetroSetSwitch_DEDSERV_WEBGUIMODE.Switched Then
            LAUNCHER_ARGS = LAUNCHER_ARGS & " --webgui"
        End If

        If MetroSetSwitch_DEDSERV_CUSTWRITE.Switched Then
            ' The write folder is wrapped in double quotes so a path containing spaces stays one
            ' argument.
            LAUNCHER_ARGS = LAUNCHER_ARGS & " -w " & """" & TextBox_WRITE_FOLDER.Text & """"
        End If


        ' These two lines only write warnings to the log; nothing in this method changes the
        ' editors.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")

        Try

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ED Dedicated Server")

            Dim LAUNCH_BUILD As New Diagnostics.Process
            LAUNCH_BUILD.StartInfo.UseShellExecute = True


            ' The arguments are used only for a launcher path containing "DCS.exe".
            ' "DCS_server.exe" does not contain that substring, so the two branches cannot both
            ' match. Contains is case-sensitive. A path matching neither leaves the arguments at
            ' their default and starts no timer further down.
            If SELECTED_LAUNCHER.ToString.Contains("DCS.exe") Then
                LAUNCH_BUILD.StartInfo.Arguments = LAUNCHER_ARGS
            ElseIf SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then
                ' The server executable is started with no arguments, so every switch above is
                ' ignored for it.
                LAUNCH_BUILD.StartInfo.Arguments = Nothing
            End If

            LAUNCH_BUILD.StartInfo.FileName = SELECTED_LAUNCHER
            ' The working directory is the build's bin folder, so the launcher resolves relative
            ' paths from there.
            LAUNCH_BUILD.StartInfo.WorkingDirectory = (SELECTED_BUILDPATH) & "\bin\"
            LAUNCH_BUILD.Start()

            If MetroSetSwitch_RESTORE.Switched Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Minimizing App Window")
                Me.WindowState = FormWindowState.Minimized
            End If

            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                ' The balloon text uses the current captions of the build and preset buttons as
                ' the selected build and preset names.
                NotifyIcon1.BalloonTipText = "Launching " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text

                ' 500 is the requested display time in milliseconds.
                NotifyIcon1.ShowBalloonTip(500)
            End If

            ' The launcher name again picks the monitoring path: the sim timer and check for
            ' DCS.exe, the server timer and check for DCS_server.exe. Each check is called once
            ' right away, so the first check does not wait for a timer tick.
            If SELECTED_LAUNCHER.ToString.Contains("DCS.exe") Then
                Timer_SIM.Start()
                CHECK_SIM_PROCESSES()
            ElseIf SELECTED_LAUNCHER.ToString.Contains("DCS_server.exe") Then
                Timer_SERVER.Start()
                CHECK_SERVER_PROCESSES()
            End If


        Catch ex As Exception
            ' Any exception from building the process, starting it, or the follow-up calls lands
            ' here. It is logged as a missing or corrupt sim whatever the actual cause, and the
            ' exception message is not logged.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "ED Sim is Missing Or Corrupt")
        End Try


    End Sub


End Class
