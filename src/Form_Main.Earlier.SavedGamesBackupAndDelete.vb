' Backs up or deletes one subfolder of the selected saved-games path at a time, and each subfolder
' has its own pair of form buttons. A button handler writes the shared SG_SUBFOLDER_BU path
' fragment and the SG_SUBFOLDER_BU_NAME label, then calls a backup or delete interposer. The
' interposer starts a new worker thread (T5 for backup, T6 for delete) only when the previous one
' has finished, and it snapshots both values for that worker. Each worker enables the scan timer
' through Invoke and runs a shell-dialog copy or delete. It then stops the timer and logs the
' elapsed time. The backup destination is set through a mouse-down handler and holds the text "Not
' Configured" until a path is given.
Imports System.Threading

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' Subfolder values taken when each worker is started, so later clicks do not change the
    ' folder a running worker acts on.
    Private T5_SG_SUBFOLDER_BU As String
    Private T5_SG_SUBFOLDER_BU_NAME As String
    ''' <summary>
    ''' Filled by SAVED_GAMES_DELETE_INTERPOSER just before T6 starts, and copied into locals when
    ''' the delete worker begins. These are kept apart from the backup pair above, because T5 and T6
    ''' are gated separately and can run at the same time.
    ''' </summary>
    Private T6_SG_SUBFOLDER_BU As String
    Private T6_SG_SUBFOLDER_BU_NAME As String

    ''' <summary>
    ''' The left button opens the folder browser, and only an OK result replaces the path, so
    ''' cancelling keeps the previous value. The right button offers typed entry prefilled with the
    ''' current path. Any other button changes nothing but still refreshes the label below.
    ''' </summary>
    Private Sub Button_SCANSG_BACKUP_FOLDER_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_SCANSG_BACKUP_FOLDER.MouseDown
        If e.Button = MouseButtons.Left Then
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                SG_BACKUP_FOLDER = FolderBrowserDialog1.SelectedPath
            End If
        ElseIf e.Button = MouseButtons.Right Then
            If SG_BACKUP_FOLDER = "Not Configured" Then
                SG_BACKUP_FOLDER = InputBox("Enter a New Path For Saved Games Backup", "New Saved Games Backup Path Alternate Entry", "Not Configured")
            Else
                SG_BACKUP_FOLDER = InputBox("Enter a New Path For Saved Games Backup", "New Saved Games Backup Path Alternate Entry", SG_BACKUP_FOLDER)
            End If
            ' InputBox returns an empty string both when cancelled and when cleared, so either
            ' case resets the path to the "Not Configured" sentinel that the backup worker checks
            ' before copying.
            If SG_BACKUP_FOLDER = "" Then
                SG_BACKUP_FOLDER = "Not Configured"
            End If
        End If
        ' Runs for every mouse button, so the label matches SG_BACKUP_FOLDER after any press.
        If SG_BACKUP_FOLDER = "Not Configured" Then
            MetroSetLabel_SG_BACKUP_FOLDER.Text = "Backup Folder Path: Not Configured"
            Exit Sub
        Else
            MetroSetLabel_SG_BACKUP_FOLDER.Text = "Backup Folder Path: " & SG_BACKUP_FOLDER
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Starts the backup worker unless one is still running. A Thread object cannot be restarted,
    ''' so a new one is built each time, and T5 must already hold a Thread for the IsAlive test.
    ''' When the worker is busy, the request is dropped and three log lines are written instead.
    ''' </summary>
    Sub SAVED_GAMES_BACKUP_INTERPOSER()
        If Not (Me.T5.IsAlive) Then
            Me.T5 = New System.Threading.Thread(AddressOf SAVED_GAMES_FOLDER_BACKUP_MASTER)
            ' The snapshot is taken before Start, so the worker reads this click's folder even if
            ' another button rewrites the shared fields while it runs.
            T5_SG_SUBFOLDER_BU = SG_SUBFOLDER_BU
            T5_SG_SUBFOLDER_BU_NAME = SG_SUBFOLDER_BU_NAME
            T5.Start()
            MetroSetLabel_SCANSG_STATUS.Visible = True
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Folder Backup Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for function to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub

    ''' <summary>
    ''' Runs on T5. It copies the snapshot into locals that shadow the shared fields, so every path
    ''' below uses the values captured at start. Without a configured backup folder it only logs and
    ''' returns.
    ''' </summary>
    Sub SAVED_GAMES_FOLDER_BACKUP_MASTER()
        Dim SG_SUBFOLDER_BU As String = T5_SG_SUBFOLDER_BU
        Dim SG_SUBFOLDER_BU_NAME As String = T5_SG_SUBFOLDER_BU_NAME
        If Not SG_BACKUP_FOLDER = "Not Configured" Then
            Try
                MetroSetLabel_SCANSG_STATUS.Visible = True
                Try
                    ' Invoke runs TimerEnable(True) on the UI thread and waits for it. If that
                    ' fails, the error is logged and the copy still proceeds.
                    Me.Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), New Object() {True})
                Catch ex As Exception
                    'https://stackoverflow.com/questions/954671/accessing-GUI-objects-from-a-separate-thread-that-did-not-create-the-gui
                    'Using Invoke or BeginInvoke on the GUI control would cause the code to execute in the GUI thread (thus doesn't block the GUI). 
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
                End Try
                Label_APP_STATUS.Text = "APP STATUS: BACKUP SAVED GAMES\" & SG_SUBFOLDER_BU_NAME
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "BACKING UP \SAVED GAMES\" & SG_SUBFOLDER_BU_NAME & "\")
                MetroSetLabel_SCANSG_STATUS.Text = "Backing Up \Saved Games\" & SG_SUBFOLDER_BU_NAME & "\"

                ' The destination is SG_BACKUP_FOLDER, plus the fragment, plus a stamp in
                ' MMddyyyy_HHmmss form: month, day, four-digit year, an underscore, then 24-hour
                ' time to the second. With "D:\BU" and "\Logs" the target is D:\BU\Logs_<stamp>\.
                ' For USER PROFILE the fragment is "\", so the target becomes D:\BU\Saved
                ' Games_<stamp>\ and the whole selected path is copied. Each fragment supplies its
                ' own leading backslash, so the backup folder is expected to have no trailing one.
                If SG_SUBFOLDER_BU_NAME = "USER PROFILE" Then
                    My.Computer.FileSystem.CopyDirectory(SELECTED_SAVEGPATH & SG_SUBFOLDER_BU, SG_BACKUP_FOLDER & SG_SUBFOLDER_BU & "Saved Games_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & "\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                ElseIf SG_SUBFOLDER_BU_NAME = "TACVIEW" Then
                    ' This branch ignores SELECTED_SAVEGPATH and copies a fixed Documents
                    ' subfolder under UserP. It adds its own backslash before the stamped folder
                    ' name.
                    My.Computer.FileSystem.CopyDirectory(UserP & "\Documents\Tacview\", SG_BACKUP_FOLDER & "\" & "TACVIEW_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & "\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                Else
                    ' Nested fragments keep their nesting in the target. For example,
                    ' "\Mods\Aircraft" copies to D:\BU\Mods\Aircraft_<stamp>\.
                    My.Computer.FileSystem.CopyDirectory(SELECTED_SAVEGPATH & SG_SUBFOLDER_BU, SG_BACKUP_FOLDER & SG_SUBFOLDER_BU & "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & "\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                End If
                ' With UICancelOption.ThrowException, cancelling the shell dialog raises an
                ' exception, so only a finished copy reaches this line and reports completion.
                MetroSetLabel_SCANSG_STATUS.Text = "Backup Complete"
                ' The timer is stopped first, and then hr_scan, min_scan and sec_scan are logged
                ' as the duration of the copy.
                Timer_SCAN.Stop()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))
                Label_APP_STATUS.Text = "APP STATUS: IDLE"
                ' The one-second pause keeps "Backup Complete" on screen before the status label
                ' is hidden. It blocks only this worker thread.
                Thread.Sleep(1000)
                MetroSetLabel_SCANSG_STATUS.Visible = False
            Catch ex As Exception
                'Catch for Major Failure
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO COPY FOLDER, SOURCE OR DESTINATION ERROR")
                ' Reached for any exception from the copy, including a cancelled shell dialog or a
                ' missing source. It leaves the status line in the same idle state as a success.
                Timer_SCAN.Stop()
                Label_APP_STATUS.Text = "APP STATUS: IDLE"
                Thread.Sleep(1000)
                MetroSetLabel_SCANSG_STATUS.Visible = False
            End Try
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "UNABLE TO BACKUP FOLDER, DESTINATION FOLDER NOT SET")
        End If
    End Sub
    ''' <summary>
    ''' Uses the same gate as the backup interposer but on T6. It also calls Timer_SCAN_RESET before
    ''' the worker starts.
    ''' </summary>
    Sub SAVED_GAMES_DELETE_INTERPOSER()
        If Not (Me.T6.IsAlive) Then
            Me.T6 = New System.Threading.Thread(AddressOf SAVED_GAMES_FOLDER_DELETE_MASTER)
            Timer_SCAN_RESET()
            T6_SG_SUBFOLDER_BU = SG_SUBFOLDER_BU
            T6_SG_SUBFOLDER_BU_NAME = SG_SUBFOLDER_BU_NAME
            T6.Start()
            MetroSetLabel_SCANSG_STATUS.Visible = True
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Folder Delete Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for function to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub

    ''' <summary>
    ''' Runs on T6. Unlike the backup worker, it does not check SG_BACKUP_FOLDER, since nothing is
    ''' copied. The three branches differ both in target and in whether the files are recycled or
    ''' removed permanently.
    ''' </summary>
    Sub SAVED_GAMES_FOLDER_DELETE_MASTER()
        Dim SG_SUBFOLDER_BU As String = T6_SG_SUBFOLDER_BU
        Dim SG_SUBFOLDER_BU_NAME As String = T6_SG_SUBFOLDER_BU_NAME
        Try
            MetroSetLabel_SCANSG_STATUS.Visible = True
            Try
                Me.Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), New Object() {True})
            Catch ex As Exception
                'https://stackoverflow.com/questions/954671/accessing-GUI-objects-from-a-separate-thread-that-did-not-create-the-gui
                'Using Invoke or BeginInvoke on the GUI control would cause the code to execute in the GUI thread (thus doesn't block the GUI). 
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
            End Try
            Label_APP_STATUS.Text = "APP STATUS: DELETE SAVED GAMES\" & SG_SUBFOLDER_BU_NAME
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "DELETING \SAVED GAMES\" & SG_SUBFOLDER_BU_NAME & "\")
            MetroSetLabel_SCANSG_STATUS.Text = "Deleting \Saved Games\" & SG_SUBFOLDER_BU_NAME & "\"
            ' For USER PROFILE the "\" fragment is not used. The selected saved-games folder
            ' itself is removed permanently rather than sent to the Recycle Bin, and the fixed
            ' Documents folder in the next branch is removed the same way.
            If SG_SUBFOLDER_BU_NAME = "USER PROFILE" Then
                My.Computer.FileSystem.DeleteDirectory(SELECTED_SAVEGPATH, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
            ElseIf SG_SUBFOLDER_BU_NAME = "TACVIEW" Then
                My.Computer.FileSystem.DeleteDirectory(UserP & "\Documents\Tacview\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
            Else
                ' Only named subfolders go to the Recycle Bin. Deleting "\Mods" also removes
                ' "\Mods\Aircraft" and "\Mods\terrains", since they lie beneath it.
                My.Computer.FileSystem.DeleteDirectory(SELECTED_SAVEGPATH & SG_SUBFOLDER_BU, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            End If
            MetroSetLabel_SCANSG_STATUS.Text = "Delete Complete"
            ' Uses the same completion sequence as the backup worker: stop the timer, log the
            ' duration, return to idle, and hide the status label after one second.
            Timer_SCAN.Stop()
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))
            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            Thread.Sleep(1000)
            MetroSetLabel_SCANSG_STATUS.Visible = False
        Catch ex As Exception
            'Catch for Major Failure
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "UNABLE TO DELETE FOLDER, SOURCE OR DESTINATION ERROR")
            ' Reached on any failure. This DeleteDirectory overload throws when its shell dialog
            ' is cancelled, so a declined confirmation also ends here.
            Timer_SCAN.Stop()
            Label_APP_STATUS.Text = "APP STATUS: IDLE"
            Thread.Sleep(1000)
            MetroSetLabel_SCANSG_STATUS.Visible = False
        End Try
    End Sub


    ''' <summary>
    ''' Each backup/delete button pair sets the same fragment and label. The fragment is appended
    ''' both to SELECTED_SAVEGPATH and to the backup folder, so it starts with a backslash. The
    ''' label appears only in status and log text and picks the special branches in the workers.
    ''' Both values must be set before the interposer call, because the interposer snapshots them.
    ''' </summary>
    Private Sub MetroSetDefaultButton_SG_CONFIG_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_CONFIG_BU.Click
        SG_SUBFOLDER_BU = "\Config"
        SG_SUBFOLDER_BU_NAME = "CONFIG"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_CONFIG_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_CONFIG_DEL.Click
        SG_SUBFOLDER_BU = "\Config"
        SG_SUBFOLDER_BU_NAME = "CONFIG"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The "\fxo" folder is labelled FXO in status and log text.
    ''' </summary>
    Private Sub MetroSetDefaultButton_SG_SHADERS_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_SHADERS_BU.Click
        SG_SUBFOLDER_BU = "\fxo"
        SG_SUBFOLDER_BU_NAME = "FXO"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_SHADERS_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_FXO_DEL.Click
        SG_SUBFOLDER_BU = "\fxo"
        SG_SUBFOLDER_BU_NAME = "FXO"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The label METASHADERS differs from the folder "\metashaders2"; only the fragment affects the
    ''' source and destination paths.
    ''' </summary>
    Private Sub MetroSetDefaultButton_SG_SHADERS2_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_SHADERS2_BU.Click
        SG_SUBFOLDER_BU = "\metashaders2"
        SG_SUBFOLDER_BU_NAME = "METASHADERS"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_SHADERS2_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_METASHADER_DEL.Click
        SG_SUBFOLDER_BU = "\metashaders2"
        SG_SUBFOLDER_BU_NAME = "METASHADERS"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub


    ''' <summary>
    ''' Backup of this pair targets D:\BU\Logs_&lt;stamp&gt;\ when the backup folder is D:\BU.
    ''' </summary>
    Private Sub MetroSetDefaultButton_SG_LOGS_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_LOGS_BU.Click
        SG_SUBFOLDER_BU = "\Logs"
        SG_SUBFOLDER_BU_NAME = "LOGS"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_LOGS_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_LOGS_DEL.Click
        SG_SUBFOLDER_BU = "\Logs"
        SG_SUBFOLDER_BU_NAME = "LOGS"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_MISSIONS_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_MISSIONS_BU.Click
        SG_SUBFOLDER_BU = "\Missions"
        SG_SUBFOLDER_BU_NAME = "MISSIONS"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_MISSIONS_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_MISSIONS_DEL.Click
        SG_SUBFOLDER_BU = "\Missions"
        SG_SUBFOLDER_BU_NAME = "MISSIONS"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_SCREENSHOTS_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_SCREENSHOTS_BU.Click
        SG_SUBFOLDER_BU = "\ScreenShots"
        SG_SUBFOLDER_BU_NAME = "SCREENSHOTS"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_SCREENSHOTS_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_SCREENSHOTS_DEL.Click
        SG_SUBFOLDER_BU = "\ScreenShots"
        SG_SUBFOLDER_BU_NAME = "SCREENSHOTS"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_TRACKS_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_TRACKS_BU.Click
        SG_SUBFOLDER_BU = "\Tracks"
        SG_SUBFOLDER_BU_NAME = "TRACKS"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_TRACKS_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_TRACKS_DEL.Click
        SG_SUBFOLDER_BU = "\Tracks"
        SG_SUBFOLDER_BU_NAME = "TRACKS"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_LIVERIES_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_LIVERIES_BU.Click
        SG_SUBFOLDER_BU = "\Liveries"
        SG_SUBFOLDER_BU_NAME = "LIVERIES"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_LIVERIES_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_LIVERIES_DEL.Click
        SG_SUBFOLDER_BU = "\Liveries"
        SG_SUBFOLDER_BU_NAME = "LIVERIES"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    ''' <summary>
    ''' USER MODS covers the whole "\Mods" folder. Its backup therefore also includes the aircraft
    ''' and terrain folders that the next two pairs handle separately.
    ''' </summary>
    Private Sub MetroSetDefaultButton_SG_USERMODS_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_USERMODS_BU.Click
        SG_SUBFOLDER_BU = "\Mods"
        SG_SUBFOLDER_BU_NAME = "USER MODS"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_USERMODS_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_USERMODS_DEL.Click
        SG_SUBFOLDER_BU = "\Mods"
        SG_SUBFOLDER_BU_NAME = "USER MODS"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_USERAC_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_USERAC_BU.Click
        ' A two-level fragment, so its backup lands in a Mods folder inside the backup folder
        ' rather than directly in it.
        SG_SUBFOLDER_BU = "\Mods\Aircraft"
        SG_SUBFOLDER_BU_NAME = "USER AIRCRAFT"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_USERAC_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_USERAC_DEL.Click
        SG_SUBFOLDER_BU = "\Mods\Aircraft"
        SG_SUBFOLDER_BU_NAME = "USER AIRCRAFT"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_USERTRN_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_USERTRN_BU.Click
        ' Same nesting as the aircraft pair: the backup goes to a terrains_<stamp> folder under
        ' Mods in the backup folder.
        SG_SUBFOLDER_BU = "\Mods\terrains"
        SG_SUBFOLDER_BU_NAME = "USER TERRAINS"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_USERTRN_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_USERTRN_DEL.Click
        SG_SUBFOLDER_BU = "\Mods\terrains"
        SG_SUBFOLDER_BU_NAME = "USER TERRAINS"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_USERTCH_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_USERTCH_BU.Click
        SG_SUBFOLDER_BU = "\Tech"
        SG_SUBFOLDER_BU_NAME = "USER TECH"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_USERTCH_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_USERTCH_DEL.Click
        SG_SUBFOLDER_BU = "\Tech"
        SG_SUBFOLDER_BU_NAME = "USER TECH"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_USERCPN_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_USERCPN_BU.Click
        SG_SUBFOLDER_BU = "\Campaigns"
        SG_SUBFOLDER_BU_NAME = "USER CAMPAIGNS"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_USERCPN_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_USERCPN_DEL.Click
        SG_SUBFOLDER_BU = "\Campaigns"
        SG_SUBFOLDER_BU_NAME = "USER CAMPAIGNS"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_USERRSC_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_USERRSC_BU.Click
        SG_SUBFOLDER_BU = "\Resources"
        SG_SUBFOLDER_BU_NAME = "USER RESOURCES"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_USERRSC_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_USERRSC_DEL.Click
        SG_SUBFOLDER_BU = "\Resources"
        SG_SUBFOLDER_BU_NAME = "USER RESOURCES"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    Private Sub MetroSetDefaultButton_SG_USERSVC_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_USERSVC_BU.Click
        ' Backup goes to a Service_<stamp> folder in the backup folder; delete sends "\Service" to
        ' the Recycle Bin.
        SG_SUBFOLDER_BU = "\Service"
        SG_SUBFOLDER_BU_NAME = "USER SERVICES"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    Private Sub MetroSetDefaultButton_SG_USERSVC_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_USERSVC_DEL.Click
        SG_SUBFOLDER_BU = "\Service"
        SG_SUBFOLDER_BU_NAME = "USER SERVICES"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The "\" fragment combined with the USER PROFILE label selects the whole-profile branch in
    ''' the backup worker. There the stamped folder is named "Saved Games_" and placed directly in
    ''' the backup folder.
    ''' </summary>
    Private Sub MetroSetDefaultButton_SG_USER_MAIN_BU_Click(sender As Object, e As EventArgs) Handles Button_SG_USER_MAIN_BU.Click
        SG_SUBFOLDER_BU = "\"
        SG_SUBFOLDER_BU_NAME = "USER PROFILE"
        SAVED_GAMES_BACKUP_INTERPOSER()
        Exit Sub
    End Sub
    ''' <summary>
    ''' The delete worker ignores the "\" fragment for this label and removes the entire selected
    ''' saved-games folder permanently.
    ''' </summary>
    Private Sub MetroSetDefaultButton_SG_USER_MAIN_DEL_Click(sender As Object, e As EventArgs) Handles Button_SG_USER_PROFILE_DEL.Click
        SG_SUBFOLDER_BU = "\"
        SG_SUBFOLDER_BU_NAME = "USER PROFILE"
        SAVED_GAMES_DELETE_INTERPOSER()
        Exit Sub
    End Sub
End Class
