' Event handlers and helpers on the main form for the user profile folder, app settings, the
' saved-games lists, the per-slot local source choice and several launch buttons. A profile path
' comes from a folder picker or a typed entry into UserP_CUSTOM_PATH and My.Settings, and
' CUS_PROFILE_CHECK then turns it into APP_UserP, the switch state and the path label. SG_SCAN
' reads APP_UserP and the six slot paths to rebuild the source and destination lists, so it
' reflects the profile folder only when called after that check. The slot local-source buttons
' store a slot tag that APPLY_LOCAL_SOURCE reads later to decide which slot receives the chosen
' source.
#Region "Imports"

Imports System
Imports System.IO
Imports System.Windows.Forms
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Child.Abstract
Imports MetroSet_UI
Imports System.Management
Imports System.Security.Principal
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography
Imports System.Math
Imports System.Media
Imports System.Reflection
Imports System.Resources

#End Region

Partial Public Class Form_Main
    Inherits MetroSetForm

#Region "Buttons / Triggers"

    ''' <summary>
    ''' Although named for MouseDown, this runs on MouseClick. A left click opens the folder picker,
    ''' and cancelling it leaves the path, setting and label untouched. A right click asks for a
    ''' typed path instead.
    ''' </summary>
    Private Sub Button_UserP_CUST_FOLDER_BUTTON_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_UserP_CUST_FOLDER_BUTTON.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then

            If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The label set just below is provisional, because CUS_PROFILE_CHECK may clear the
                ' path and rewrite the label if the folder cannot be used.
                UserP_CUSTOM_PATH = FolderBrowserDialog1.SelectedPath

                My.Settings.UserP_CUSTOM = UserP_CUSTOM_PATH
                My.Settings.Save()

                MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: " & UserP_CUSTOM_PATH
                CUS_PROFILE_CHECK()
            End If
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            If UserP_CUSTOM_PATH = "" Then
                ' InputBox returns an empty string when cancelled, so cancelling here clears the
                ' custom path and saves it as empty.
                UserP_CUSTOM_PATH = InputBox("Enter a Custom User Path For the Sim", "Custom User Path Alternate Entry")
            Else
                ' The current path is offered as the default text, so pressing OK without editing
                ' keeps it unchanged.
                UserP_CUSTOM_PATH = InputBox("Enter a Custom User Path For the Sim", "Custom User Path: ", UserP_CUSTOM_PATH)
            End If

            ' The label below is chosen from the typed path, so its placeholder text is turned
            ' into an empty string first to count as unset.
            If UserP_CUSTOM_PATH = "Not Configured" Then
                UserP_CUSTOM_PATH = ""
            End If

            ' The typed value is saved before it is checked, so a path that CUS_PROFILE_CHECK
            ' later rejects stays in the saved setting unless that check's Catch block runs.
            My.Settings.UserP_CUSTOM = UserP_CUSTOM_PATH
            My.Settings.Save()

            If UserP_CUSTOM_PATH = "" Then
                MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
            Else
                MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: " & UserP_CUSTOM_PATH
            End If

            CUS_PROFILE_CHECK()
        End If
    End Sub

    Private Sub Button_UserP_CUST_BUTTON_CLR_FOLDER_Click(sender As Object, e As EventArgs) Handles Button_UserP_CUST_BUTTON_CLR_FOLDER.Click
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Clearing Custom Profile Folder")
        ' Only the in-memory path and the label are reset here; My.Settings.UserP_CUSTOM is not
        ' written by this handler.
        UserP_CUSTOM_PATH = ""
        MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
        CUS_PROFILE_CHECK()
    End Sub

    Private Sub Button_APP_SETTINGS_SAVE_Click(sender As Object, e As EventArgs) Handles Button_APP_SETTINGS_SAVE.Click
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving App Settings File")
        ' SAVING_SETTINGS runs before My.Settings.Save, so anything it puts into My.Settings is
        ' part of the save that follows.
        SAVING_SETTINGS()
        My.Settings.Save()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Save Complete")
    End Sub

    Private Sub Button_APP_SETTINGS_FOLDER_Click(sender As Object, e As EventArgs) Handles Button_APP_SETTINGS_FOLDER.Click
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening AppData\Local Folder")
        ' The folder path is handed to Process.Start, which opens it in the shell's default folder
        ' view.
        Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\AppData\Local\TellaTo_Simulations\")
    End Sub

    ''' <summary>
    ''' Decides APP_UserP. An empty custom path gives the default Saved Games folder, an existing
    ''' folder is used as is, and a missing one is created and checked again, falling back to the
    ''' default and clearing the custom path if it still is not there. The switch is enabled and on
    ''' only while the custom path is in use. Any exception is logged and falls back to the default
    ''' folder, clearing the custom path and its saved setting.
    ''' </summary>
    Private Sub CUS_PROFILE_CHECK()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Profile Folder")
        Try
            If UserP_CUSTOM_PATH = "" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Custom Profile Not Set")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Using Default Windows User Profile Folder")
                ' The default path ends with a backslash, but a custom path is kept exactly as
                ' typed, so code that appends to APP_UserP can see either form.
                APP_UserP = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Saved Games\DCS Updater Utility\"
                ' The switch is a display of whether the custom path is in effect: off and
                ' disabled here, on and enabled in the branches that accept the custom folder.
                MetroSetSwitch_UserP_CUSTOM.Switched = False
                MetroSetSwitch_UserP_CUSTOM.Enabled = False
                MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
            Else
                If My.Computer.FileSystem.DirectoryExists(UserP_CUSTOM_PATH) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Profile Folder Detected")
                    APP_UserP = UserP_CUSTOM_PATH
                    MetroSetSwitch_UserP_CUSTOM.Enabled = True
                    MetroSetSwitch_UserP_CUSTOM.Switched = True
                    MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: " & UserP_CUSTOM_PATH
                Else

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Creating App Saved Games Folder")
                    ' Only the Backup subfolder is requested. If MkDir throws, the Catch block
                    ' below takes over, so the re-check decides just the case where the call
                    ' returns without error.
                    MkDir(UserP_CUSTOM_PATH & "\Backup")

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Re-checking for Custom Profile Folder")
                    If My.Computer.FileSystem.DirectoryExists(UserP_CUSTOM_PATH) Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Profile Folder Detected")
                        APP_UserP = UserP_CUSTOM_PATH
                        MetroSetSwitch_UserP_CUSTOM.Enabled = True
                        MetroSetSwitch_UserP_CUSTOM.Switched = True
                        MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: " & UserP_CUSTOM_PATH
                    Else
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable To Create App Profile Folders")
                        ' This branch clears the path in memory only; unlike the Catch block, it
                        ' does not write the setting.
                        UserP_CUSTOM_PATH = ""
                        APP_UserP = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Saved Games\DCS Updater Utility\"
                        MetroSetSwitch_UserP_CUSTOM.Switched = False
                        MetroSetSwitch_UserP_CUSTOM.Enabled = False
                        MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception in the checks above, such as an invalid path from MkDir, ends here.
            ' The cleared path is also saved, so the next start uses the default folder.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
            UserP_CUSTOM_PATH = ""
            My.Settings.UserP_CUSTOM = UserP_CUSTOM_PATH
            My.Settings.Save()
            APP_UserP = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Saved Games\DCS Updater Utility\"
            MetroSetSwitch_UserP_CUSTOM.Switched = False
            MetroSetSwitch_UserP_CUSTOM.Enabled = False
            MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds both lists from scratch in a fixed order, the utility folder first and then slots 1
    ''' to 6, skipping any folder that does not exist. For example, if only APP_UserP and
    ''' SLOT3_SGPATH exist, each list holds two entries, and SLOT3_BUILDNAME is at index 1. Clearing
    ''' the lists drops any current selection, and two slots with the same build name give duplicate
    ''' entries.
    ''' </summary>
    Private Sub SG_SCAN()
        ComboBox_SOURCE.Items.Clear()
        ComboBox_DESTINATION.Items.Clear()
        'GUI Utility
        If My.Computer.FileSystem.DirectoryExists(APP_UserP) Then
            ' The entry text is a fixed label rather than a path, so whatever later reads the
            ' selection has to map this text back to APP_UserP.
            ComboBox_SOURCE.Items.Add("ED Updater Utility")
            ComboBox_DESTINATION.Items.Add("ED Updater Utility")
        End If
        'SLOT1
        If My.Computer.FileSystem.DirectoryExists(SLOT1_SGPATH) Then
            ComboBox_SOURCE.Items.Add(SLOT1_BUILDNAME)
            ComboBox_DESTINATION.Items.Add(SLOT1_BUILDNAME)
        End If
        'SLOT2
        If My.Computer.FileSystem.DirectoryExists(SLOT2_SGPATH) Then
            ComboBox_SOURCE.Items.Add(SLOT2_BUILDNAME)
            ComboBox_DESTINATION.Items.Add(SLOT2_BUILDNAME)
        End If
        'SLOT3
        If My.Computer.FileSystem.DirectoryExists(SLOT3_SGPATH) Then
            ComboBox_SOURCE.Items.Add(SLOT3_BUILDNAME)
            ComboBox_DESTINATION.Items.Add(SLOT3_BUILDNAME)
        End If
        'SLOT4
        If My.Computer.FileSystem.DirectoryExists(SLOT4_SGPATH) Then
            ComboBox_SOURCE.Items.Add(SLOT4_BUILDNAME)
            ComboBox_DESTINATION.Items.Add(SLOT4_BUILDNAME)
        End If
        'SLOT5
        If My.Computer.FileSystem.DirectoryExists(SLOT5_SGPATH) Then
            ComboBox_SOURCE.Items.Add(SLOT5_BUILDNAME)
            ComboBox_DESTINATION.Items.Add(SLOT5_BUILDNAME)
        End If
        'SLOT6
        If My.Computer.FileSystem.DirectoryExists(SLOT6_SGPATH) Then
            ComboBox_SOURCE.Items.Add(SLOT6_BUILDNAME)
            ComboBox_DESTINATION.Items.Add(SLOT6_BUILDNAME)
        End If
    End Sub

    ''' <summary>
    ''' Renames the existing file in SELECTED_BUILDPATH so that a new one can take its place. Any
    ''' failure, such as a missing file or an existing target name, is caught and logged as a
    ''' warning, and the method returns normally, so callers go on as if the backup had been made.
    ''' </summary>
    Private Sub BACKUP_LOCAL_SOURCE()
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing up old Local Source File")

            Dim fn As String = "dcs_local_source.txt"
            ' The timestamp is inserted before the extension as month, day and four-digit year, an
            ' underscore, then hours, minutes and seconds on a 24-hour clock. Two backups within
            ' the same second produce the same name, and the second rename then fails into the
            ' Catch.
            fn = fn.Replace(".txt", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".txt")

            Rename(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_BUILDPATH & "\" & fn)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Backup old Options.lua")
        End Try
    End Sub

    Private Sub Button_LOCALSOURCE_SLOT1_Click(sender As Object, e As EventArgs) Handles Button_SLOT1_LOCALSOURCE.Click
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT1"
        ' The tag has to be set before the menu opens, because APPLY_LOCAL_SOURCE reads it to
        ' choose which slot receives the source picked from the menu. The menu appears at the
        ' button's top-left corner.
        ContextMenuStrip_LOCALSOURCE.Show(Button_SLOT1_LOCALSOURCE, New Point(0, 0))
    End Sub

    Private Sub Button_LOCALSOURCE_SLOT2_Click(sender As Object, e As EventArgs) Handles Button_SLOT2_LOCALSOURCE.Click
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT2"
        ContextMenuStrip_LOCALSOURCE.Show(Button_SLOT2_LOCALSOURCE, New Point(0, 0))
    End Sub

    Private Sub Button_LOCALSOURCE_SLOT3_Click(sender As Object, e As EventArgs) Handles Button_SLOT3_LOCALSOURCE.Click
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT3"
        ContextMenuStrip_LOCALSOURCE.Show(Button_SLOT3_LOCALSOURCE, New Point(0, 0))
    End Sub

    Private Sub Button_LOCALSOURCE_SLOT4_Click(sender As Object, e As EventArgs) Handles Button_SLOT4_LOCALSOURCE.Click
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT4"
        ContextMenuStrip_LOCALSOURCE.Show(Button_SLOT4_LOCALSOURCE, New Point(0, 0))
    End Sub

    Private Sub Button_LOCALSOURCE_SLOT5_Click(sender As Object, e As EventArgs) Handles Button_SLOT5_LOCALSOURCE.Click
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT5"
        ContextMenuStrip_LOCALSOURCE.Show(Button_SLOT5_LOCALSOURCE, New Point(0, 0))
    End Sub

    Private Sub Button_LOCALSOURCE_SLOT6_Click(sender As Object, e As EventArgs) Handles Button_SLOT6_LOCALSOURCE.Click
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT6"
        ContextMenuStrip_LOCALSOURCE.Show(Button_SLOT6_LOCALSOURCE, New Point(0, 0))
    End Sub

    ''' <summary>
    ''' Copies LOCAL_SOURCE_NAME and LOCAL_SOURCE_PATH into the slot named by
    ''' SELECTED_SLOT_LOCAL_SOURCE and relabels that slot's button. A tag matching no slot changes
    ''' no slot, but the second block still runs.
    ''' </summary>
    Private Sub APPLY_LOCAL_SOURCE()
        If SELECTED_SLOT_LOCAL_SOURCE = "SLOT1" Then
            SLOT1_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT1_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH

            Button_SLOT1_LOCALSOURCE.Text = "Slot #1 Local Source: " & SLOT1_LOCAL_SOURCE_NAME

        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT2" Then
            SLOT2_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT2_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH

            Button_SLOT2_LOCALSOURCE.Text = "Slot #2 Local Source: " & SLOT2_LOCAL_SOURCE_NAME

        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT3" Then
            SLOT3_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT3_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH

            Button_SLOT3_LOCALSOURCE.Text = "Slot #3 Local Source: " & SLOT3_LOCAL_SOURCE_NAME

        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT4" Then
            SLOT4_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT4_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH

            Button_SLOT4_LOCALSOURCE.Text = "Slot #4 Local Source: " & SLOT4_LOCAL_SOURCE_NAME

        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT5" Then
            SLOT5_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT5_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH

            Button_SLOT5_LOCALSOURCE.Text = "Slot #5 Local Source: " & SLOT5_LOCAL_SOURCE_NAME

        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT6" Then
            SLOT6_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT6_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH

            Button_SLOT6_LOCALSOURCE.Text = "Slot #6 Local Source: " & SLOT6_LOCAL_SOURCE_NAME

        End If

        ' SELECTED_LOCAL_SOURCE follows the first checked home slot item, tested in order 1 to 6,
        ' and keeps its value if none is checked. For example, with tag SLOT2 and home slot 2
        ' checked, it takes the new path, but with home slot 4 checked it takes slot 4's path, so
        ' the new choice has no effect on it yet.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            SELECTED_LOCAL_SOURCE = SLOT1_LOCAL_SOURCE_PATH
        ElseIf HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
            SELECTED_LOCAL_SOURCE = SLOT2_LOCAL_SOURCE_PATH
        ElseIf HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
            SELECTED_LOCAL_SOURCE = SLOT3_LOCAL_SOURCE_PATH
        ElseIf HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
            SELECTED_LOCAL_SOURCE = SLOT4_LOCAL_SOURCE_PATH
        ElseIf HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
            SELECTED_LOCAL_SOURCE = SLOT5_LOCAL_SOURCE_PATH
        ElseIf HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
            SELECTED_LOCAL_SOURCE = SLOT6_LOCAL_SOURCE_PATH
        End If

    End Sub

    ''' <summary>
    ''' Each of the four update buttons only delegates to its launch routine and adds no state of
    ''' its own.
    ''' </summary>
    Private Sub Buttton_UPDATE_REL_Click(sender As Object, e As EventArgs) Handles Button_UPDATE_REL.Click
        LAUNCH_UPDATE_RELEASE()
    End Sub

    Private Sub Button_UPDATE_BETA_Click(sender As Object, e As EventArgs) Handles Button_UPDATE_BETA.Click
        LAUNCH_UPDATE_BETA()
    End Sub

    Private Sub Button_UPDATE_ALPHA_Click(sender As Object, e As EventArgs) Handles Button_UPDATE_ALPHA.Click
        LAUNCH_UPDATE_ALPHA()
    End Sub

    Private Sub Button_UPDATE_USER_Click(sender As Object, e As EventArgs) Handles Button_UPDATE_USER.Click
        LAUNCH_UPDATE_USER()
    End Sub


    ''' <summary>
    ''' Errors from starting the browser are caught and logged, so a failed launch leaves the form
    ''' running. The changelog button below works the same way.
    ''' </summary>
    Private Sub Button_UPDATER_USE_Click(sender As Object, e As EventArgs) Handles Button_UPDATER_USE.Click
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Supported Versions List in Browser")

            Process.Start("https://forum.dcs.world/topic/94816-guide-info-dcs-updater-usage-version-numbers-module-ids/")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try
    End Sub

    Private Sub Button_ED_STABLE_CHANGELOGS_Click(sender As Object, e As EventArgs) Handles Button_ED_STABLE_CHANGELOGS.Click
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Stable Branch Changelogs in Browser")

            Process.Start("https://www.digitalcombatsimulator.com/en/news/changelog/stable/")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try
    End Sub

#End Region

End Class
