' Backs up or deletes one Saved Games subfolder, the whole profile folder, or the Tacview
' documents folder on a background thread, with the choice made from a context menu. Each menu
' handler writes a path suffix and a display name into SG_SUBFOLDER_BU and SG_SUBFOLDER_BU_NAME
' and then calls an interposer. The interposer starts a worker only when the previous worker of
' the same kind has ended, and first copies those two values into the T5_ or T6_ fields that the
' worker reads. Backup runs on T5 and delete on T6, so one of each can run at the same time.
' Backups go under a root folder chosen with a button, and no backup runs while that root is still
' "Not Configured".
Imports System.Threading
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Backup destination root, held as a late-bound Object. The text "Not Configured" marks it as
    ''' unset; the button label and the backup worker both test for that exact text.
    ''' </summary>
    Dim SG_BACKUP_FOLDER
    ' Subfolder values taken when each worker is started, so later clicks do not change the
    ' folder a running worker acts on.
    Private T5_SG_SUBFOLDER_BU As Object
    Private T5_SG_SUBFOLDER_BU_NAME As Object
    Private T6_SG_SUBFOLDER_BU As Object
    Private T6_SG_SUBFOLDER_BU_NAME As Object

    Friend WithEvents BUILD_MANAGEMENT_MENU As ContextMenuStrip

    ''' <summary>
    ''' A left click picks the root with the folder dialog, and cancelling the dialog leaves the old
    ''' value in place. A right click lets the path be typed instead. Any other button only
    ''' refreshes the label from the current value.
    ''' </summary>
    Private Sub Button_SCANSG_BACKUP_FOLDER_MouseDown(sender As Object, e As MouseEventArgs) Handles BUILD_MANAGEMENT_SCANSG_BACKUP_FOLDER.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If FOLDER_DIALOG_MAIN.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SG_BACKUP_FOLDER = FOLDER_DIALOG_MAIN.SelectedPath
            End If
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            ' Both branches prefill the box with the current value, so an unset root shows the
            ' marker text for editing.
            If SG_BACKUP_FOLDER = "Not Configured" Then
                SG_BACKUP_FOLDER = InputBox("Enter a New Path For Saved Games Backup", "New Saved Games Backup Path Alternate Entry", "Not Configured")
            Else
                SG_BACKUP_FOLDER = InputBox("Enter a New Path For Saved Games Backup", "New Saved Games Backup Path Alternate Entry", SG_BACKUP_FOLDER)
            End If
            ' InputBox returns an empty string when it is cancelled or cleared, and that empty
            ' result is turned back into the unset marker rather than stored as a path.
            If SG_BACKUP_FOLDER = "" Then
                SG_BACKUP_FOLDER = "Not Configured"
            End If
        End If

        ' The label shows either the marker or the chosen path after the same prefix, so it always
        ' reflects what the backup worker will test.
        If SG_BACKUP_FOLDER = "Not Configured" Then
            BUILD_MANAGEMENT_BACKUP_SG_PATH.Text = "Backup Folder Path: " & "Not Configured"
        Else
            BUILD_MANAGEMENT_BACKUP_SG_PATH.Text = "Backup Folder Path: " & SG_BACKUP_FOLDER
        End If


    End Sub
    ''' <summary>
    ''' Requests are not queued. While T5 is still running, a new request is only logged and the
    ''' click's subfolder is dropped.
    ''' </summary>
    Sub SAVED_GAMES_BACKUP_INTERPOSER()
        If T5.IsAlive = False Then
            T5 = New Thread(AddressOf SAVED_GAMES_FOLDER_BACKUP_MASTER)
            ' The timer is reset and the snapshot fields are written before Start, so the new
            ' thread begins with this click's subfolder and a fresh duration.
            Timer_SCAN_RESET()
            T5_SG_SUBFOLDER_BU = SG_SUBFOLDER_BU
            T5_SG_SUBFOLDER_BU_NAME = SG_SUBFOLDER_BU_NAME
            T5.Start()
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = True
        Else
            ' These three lines go to the log in place of starting a second backup.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Folder Backup Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for function to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub
    ''' <summary>
    ''' Runs on T5. It checks the root, starts the timer on the form's thread, copies one folder to
    ''' a new timestamped folder under the root, then logs the duration and resets the status to
    ''' idle whether or not the copy succeeded.
    ''' </summary>
    Sub SAVED_GAMES_FOLDER_BACKUP_MASTER()
        ' Read once into locals, so the whole run names and copies the same subfolder.
        Dim SG_SUBFOLDER_BU As Object = T5_SG_SUBFOLDER_BU
        Dim SG_SUBFOLDER_BU_NAME As Object = T5_SG_SUBFOLDER_BU_NAME
        ' This test is the only guard on the destination. Delete has no matching test because it
        ' writes nothing under the root.
        If Not (SG_BACKUP_FOLDER = "Not Configured") Then
            Try
                BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = True
                Try
                    ' TimerEnable runs through Me.Invoke on the form's thread with True. A failure
                    ' there is only logged, and the copy still goes ahead.
                    Me.Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), True)
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
                End Try
                HOME_APP_STATUS.Text = "APP STATUS: BACKUP SAVED GAMES\" & SG_SUBFOLDER_BU_NAME
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "BACKING UP \SAVED GAMES\" & SG_SUBFOLDER_BU_NAME & "\")
                BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Backing Up \Saved Games\" & SG_SUBFOLDER_BU_NAME & "\"


                ' The profile entry uses the suffix "\". With root D:\BU, the copy of
                ' SELECTED_SAVEGPATH & "\" lands in D:\BU\Saved Games_MMddyyyy_HHmmss\, and the
                ' new timestamp on each run keeps earlier backups in place.
                If SG_SUBFOLDER_BU_NAME = "USER PROFILE" Then
                    My.Computer.FileSystem.CopyDirectory(SELECTED_SAVEGPATH & SG_SUBFOLDER_BU, SG_BACKUP_FOLDER & SG_SUBFOLDER_BU & "Saved Games_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & "\", FileIO.UIOption.AllDialogs, FileIO.UICancelOption.ThrowException)
                ElseIf SG_SUBFOLDER_BU_NAME = "TACVIEW" Then
                    ' Tacview ignores the subfolder suffix. It copies
                    ' USER_PROFILE_DEF_PATH\Documents\Tacview\ into root\TACVIEW_MMddyyyy_HHmmss\.
                    My.Computer.FileSystem.CopyDirectory(USER_PROFILE_DEF_PATH & "\Documents\Tacview\", SG_BACKUP_FOLDER & "\" & "TACVIEW_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & "\", FileIO.UIOption.AllDialogs, FileIO.UICancelOption.ThrowException)
                Else
                    ' The subfolder path is reused under the backup folder, so "\Mods\Aircraft"
                    ' from D:\BU gives D:\BU\Mods\Aircraft_MMddyyyy_HHmmss\.
                    ' UICancelOption.ThrowException makes a cancelled shell dialog throw, so only a
                    ' finished copy reaches the complete message below.
                    My.Computer.FileSystem.CopyDirectory(SELECTED_SAVEGPATH & SG_SUBFOLDER_BU, SG_BACKUP_FOLDER & SG_SUBFOLDER_BU & "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & "\", FileIO.UIOption.AllDialogs, FileIO.UICancelOption.ThrowException)
                End If

                ' This point is reached only after CopyDirectory has returned. Stopping the timer
                ' before logging means the duration uses the hr_scan, min_scan and sec_scan values
                ' as they stand at the stop.
                BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Backup Complete"
                MASTER_SCAN_TIMER.Stop()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))
                HOME_APP_STATUS.Text = "APP STATUS: IDLE"
                ' The one-second pause keeps "Backup Complete" readable before the status label is
                ' hidden.
                Thread.Sleep(1000)
                BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = False
            Catch ex As Exception
                ' Any exception in the copy ends here with this single message, whether the cause
                ' is a cancelled dialog, a missing source or a bad destination. The idle reset is
                ' the same as on success, but no duration line is written.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO COPY FOLDER, SOURCE OR DESTINATION ERROR")
                MASTER_SCAN_TIMER.Stop()
                HOME_APP_STATUS.Text = "APP STATUS: IDLE"
                Thread.Sleep(1000)
                BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = False
            End Try

        Else
            ' With no root set, the worker only writes this log line. It does not touch the timer
            ' or the status label.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "UNABLE TO BACKUP FOLDER, DESTINATION FOLDER NOT SET")
        End If

    End Sub
    ''' <summary>
    ''' Mirrors the backup interposer but uses T6 and its own snapshot fields, so a running backup
    ''' does not block a delete.
    ''' </summary>
    Sub SAVED_GAMES_DELETE_INTERPOSER()
        If T6.IsAlive = False Then
            T6 = New Thread(AddressOf SAVED_GAMES_FOLDER_DELETE_MASTER)
            ' As with backup, the reset and the snapshot happen before Start so the worker reads
            ' this click's values.
            Timer_SCAN_RESET()
            T6_SG_SUBFOLDER_BU = SG_SUBFOLDER_BU
            T6_SG_SUBFOLDER_BU_NAME = SG_SUBFOLDER_BU_NAME
            T6.Start()
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = True
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Folder Delete Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for function to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub
    ''' <summary>
    ''' Runs on T6. It deletes the folder chosen by the snapshot name and then resets the status,
    ''' with the same timer and logging steps as the backup worker.
    ''' </summary>
    Sub SAVED_GAMES_FOLDER_DELETE_MASTER()
        ' Locals are taken from the T6 snapshot, never from the shared menu fields.
        Dim SG_SUBFOLDER_BU As Object = T6_SG_SUBFOLDER_BU
        Dim SG_SUBFOLDER_BU_NAME As Object = T6_SG_SUBFOLDER_BU_NAME
        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = True
            Try
                ' Starts the timer on the form's thread; if that fails, the failure is only logged
                ' and the delete still goes ahead.
                Me.Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), True)
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
            End Try

            HOME_APP_STATUS.Text = "APP STATUS: DELETE SAVED GAMES\" & SG_SUBFOLDER_BU_NAME
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "DELETING \SAVED GAMES\" & SG_SUBFOLDER_BU_NAME & "\")
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Deleting \Saved Games\" & SG_SUBFOLDER_BU_NAME & "\"
            ' For the profile and Tacview, the folder is deleted permanently: the whole
            ' SELECTED_SAVEGPATH or the whole Tacview documents folder. Every other subfolder goes
            ' to the Recycle Bin, so only those can be restored from there.
            If SG_SUBFOLDER_BU_NAME = "USER PROFILE" Then
                My.Computer.FileSystem.DeleteDirectory(SELECTED_SAVEGPATH, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.DeletePermanently)
            ElseIf SG_SUBFOLDER_BU_NAME = "TACVIEW" Then
                My.Computer.FileSystem.DeleteDirectory(USER_PROFILE_DEF_PATH & "\Documents\Tacview\", FileIO.UIOption.AllDialogs, FileIO.RecycleOption.DeletePermanently)
            Else
                ' With suffix "\Mods\Aircraft", this removes SELECTED_SAVEGPATH\Mods\Aircraft and
                ' leaves the rest of Mods in place.
                My.Computer.FileSystem.DeleteDirectory(SELECTED_SAVEGPATH & SG_SUBFOLDER_BU, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.SendToRecycleBin)
            End If

            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Delete Complete"
            ' The timer stops before the duration is logged, in the same order as in the backup
            ' worker.
            MASTER_SCAN_TIMER.Stop()
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            ' The pause keeps "Delete Complete" readable before the label is hidden.
            Thread.Sleep(1000)
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = False
        Catch ex As Exception
            ' Any exception from the delete, including from its shell dialogs, lands here with one
            ' message and no duration line.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO DELETE FOLDER, SOURCE OR DESTINATION ERROR")
            MASTER_SCAN_TIMER.Stop()
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            Thread.Sleep(1000)
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = False
        End Try
    End Sub

    '--------------------------- Saved Games Backup Routine -----------------------------

    Private Sub BUILD_MANAGEMENT_USERPROFILE_MENU_Click(Sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_USERPROFILE_FOLDERS.Click
        ' Only the last call places the menu, at the pointer's screen position. The Show and Hide
        ' before it end with the menu closed.
        BUILD_MANAGEMENT_MENU.Show()
        BUILD_MANAGEMENT_MENU.Hide()
        BUILD_MANAGEMENT_MENU.Show(Cursor.Position)
    End Sub

    ''' <summary>
    ''' Each backup and delete pair below sets the same suffix and name. The suffix is appended to
    ''' SELECTED_SAVEGPATH and to the backup root, so it starts with a backslash. The name goes into
    ''' logs and status text and picks the profile and Tacview branches.
    ''' </summary>
    Private Sub SG_CONFIG_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_CONFIG_BACKUP.Click
        SG_SUBFOLDER_BU = "\Config"
        SG_SUBFOLDER_BU_NAME = "CONFIG"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_CONFIG_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_CONFIG_DELETE.Click
        SG_SUBFOLDER_BU = "\Config"
        SG_SUBFOLDER_BU_NAME = "CONFIG"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    ''' <summary>
    ''' The FXO entry's name differs from its suffix, and only the suffix "\fxo" reaches the file
    ''' paths.
    ''' </summary>
    Private Sub SG_SHADERS_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_SHADERS_BACKUP.Click
        SG_SUBFOLDER_BU = "\fxo"
        SG_SUBFOLDER_BU_NAME = "FXO"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_SHADERS_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_SHADERS_DELETE.Click
        SG_SUBFOLDER_BU = "\fxo"
        SG_SUBFOLDER_BU_NAME = "FXO"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    ''' <summary>
    ''' The folder on disk is metashaders2, while "METASHADERS" is used only for display.
    ''' </summary>
    Private Sub SG_METASHADERS_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_METASHADERS_BACKUP.Click
        SG_SUBFOLDER_BU = "\metashaders2"
        SG_SUBFOLDER_BU_NAME = "METASHADERS"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_METASHADERS_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_METASHADERS_DELETE.Click
        SG_SUBFOLDER_BU = "\metashaders2"
        SG_SUBFOLDER_BU_NAME = "METASHADERS"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_LOGS_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_LOGS_BACKUP.Click
        SG_SUBFOLDER_BU = "\Logs"
        SG_SUBFOLDER_BU_NAME = "LOGS"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_LOGS_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_LOGS_DELETE.Click
        SG_SUBFOLDER_BU = "\Logs"
        SG_SUBFOLDER_BU_NAME = "LOGS"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_MISSIONS_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_MISSIONS_BACKUP.Click
        SG_SUBFOLDER_BU = "\Missions"
        SG_SUBFOLDER_BU_NAME = "MISSIONS"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_MISSIONS_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_MISSIONS_DELETE.Click
        SG_SUBFOLDER_BU = "\Missions"
        SG_SUBFOLDER_BU_NAME = "MISSIONS"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_SCREENSHOTS_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_SCREENSHOTS_BACKUP.Click
        SG_SUBFOLDER_BU = "\ScreenShots"
        SG_SUBFOLDER_BU_NAME = "SCREENSHOTS"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_SCREENSHOTS_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_SCREENSHOTS_DELETE.Click
        SG_SUBFOLDER_BU = "\ScreenShots"
        SG_SUBFOLDER_BU_NAME = "SCREENSHOTS"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_TRACKS_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_TRACKS_BACKUP.Click
        SG_SUBFOLDER_BU = "\Tracks"
        SG_SUBFOLDER_BU_NAME = "TRACKS"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_TRACKS_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_TRACKS_DELETE.Click
        SG_SUBFOLDER_BU = "\Tracks"
        SG_SUBFOLDER_BU_NAME = "TRACKS"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_LIVERIES_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_LIVERIES_BACKUP.Click
        SG_SUBFOLDER_BU = "\Liveries"
        SG_SUBFOLDER_BU_NAME = "LIVERIES"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_LIVERIES_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_LIVERIES_DELETE.Click
        SG_SUBFOLDER_BU = "\Liveries"
        SG_SUBFOLDER_BU_NAME = "LIVERIES"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_USERMODS_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_MODS_BACKUP.Click
        ' Deleting "\Mods" sends the whole Mods folder to the Recycle Bin, including Aircraft and
        ' terrains, which also have their own entries.
        SG_SUBFOLDER_BU = "\Mods"
        SG_SUBFOLDER_BU_NAME = "USER MODS"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_USERMODS_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_MODS_DELETE.Click
        SG_SUBFOLDER_BU = "\Mods"
        SG_SUBFOLDER_BU_NAME = "USER MODS"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_USERAC_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_AIRCRAFT_BACKUP.Click
        ' A nested suffix keeps its depth under the backup root, as the example in the backup
        ' worker shows.
        SG_SUBFOLDER_BU = "\Mods\Aircraft"
        SG_SUBFOLDER_BU_NAME = "USER AIRCRAFT"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_USERAC_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_AIRCRAFT_DELETE.Click
        SG_SUBFOLDER_BU = "\Mods\Aircraft"
        SG_SUBFOLDER_BU_NAME = "USER AIRCRAFT"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_USERTRN_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_TERRAIN_BACKUP.Click
        ' The lowercase "terrains" is passed unchanged into the paths.
        SG_SUBFOLDER_BU = "\Mods\terrains"
        SG_SUBFOLDER_BU_NAME = "USER TERRAINS"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_USERTRN_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_TERRAIN_DELETE.Click
        SG_SUBFOLDER_BU = "\Mods\terrains"
        SG_SUBFOLDER_BU_NAME = "USER TERRAINS"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_USERTCH_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_TECHNOLOGY_BACKUP.Click
        SG_SUBFOLDER_BU = "\Tech"
        SG_SUBFOLDER_BU_NAME = "USER TECH"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_USERTCH_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_TECHNOLOGY_DELETE.Click
        SG_SUBFOLDER_BU = "\Tech"
        SG_SUBFOLDER_BU_NAME = "USER TECH"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_USERCPN_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_CAMPAIGNS_BACKUP.Click
        SG_SUBFOLDER_BU = "\Campaigns"
        SG_SUBFOLDER_BU_NAME = "USER CAMPAIGNS"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_USERCPN_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_CAMPAIGNS_DELETE.Click
        SG_SUBFOLDER_BU = "\Campaigns"
        SG_SUBFOLDER_BU_NAME = "USER CAMPAIGNS"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_USERRSC_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_RESOURCE_BACKUP.Click
        SG_SUBFOLDER_BU = "\Resources"
        SG_SUBFOLDER_BU_NAME = "USER RESOURCES"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_USERRSC_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_RESOURCE_DELETE.Click
        SG_SUBFOLDER_BU = "\Resources"
        SG_SUBFOLDER_BU_NAME = "USER RESOURCES"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_USERSVC_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_SERVICE_BACKUP.Click
        SG_SUBFOLDER_BU = "\Service"
        SG_SUBFOLDER_BU_NAME = "USER SERVICES"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_USERSVC_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_SERVICE_DELETE.Click
        SG_SUBFOLDER_BU = "\Service"
        SG_SUBFOLDER_BU_NAME = "USER SERVICES"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_USER_MAIN_BU_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_PROFILE_BACKUP.Click
        ' The suffix "\" alone would copy the profile folder into the root itself. The "USER
        ' PROFILE" name sends the worker to its own branch and destination instead.
        SG_SUBFOLDER_BU = "\"
        SG_SUBFOLDER_BU_NAME = "USER PROFILE"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
    Private Sub SG_USER_MAIN_DEL_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_PROFILE_DELETE.Click
        ' Through the "USER PROFILE" branch, this delete permanently removes the whole
        ' SELECTED_SAVEGPATH folder, not one subfolder.
        SG_SUBFOLDER_BU = "\"
        SG_SUBFOLDER_BU_NAME = "USER PROFILE"
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub
    Private Sub SG_TACVIEW_BU_Click(Sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_MENU_TACVIEW_BACKUP.Click
        ' The suffix is "\" as for the profile, but the TACVIEW name makes the worker use the
        ' Tacview documents folder and ignore the suffix.
        SG_SUBFOLDER_BU = "\"
        SG_SUBFOLDER_BU_NAME = "TACVIEW"
        SAVED_GAMES_BACKUP_INTERPOSER()
    End Sub
End Class
