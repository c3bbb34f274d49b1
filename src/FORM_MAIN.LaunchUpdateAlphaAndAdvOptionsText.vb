' Starts an external updater on the open alpha branch, and keeps the advanced update and launch
' option texts in step with the form's controls. The launch first brings the build's
' dcs_local_source.txt in line with the local-source switch and folder. It then either hands off
' to CHECK_RUNNING_UPDATER_PROCESSES when another updater is running, or starts SELECTED_UPDATER,
' the update timer and the process check. The remaining handlers rebuild the user-build label from
' the branch combo box and the branch and version text boxes. They also copy launch script and
' parameter text into settings or the per-slot SLOTnn_PARAMS fields, reading form state such as
' SELECTED_BUILDPATH and SELECTED_LOCAL_SOURCE without setting it.
Imports Newtonsoft.Json
Imports System.IO
Imports Newtonsoft.Json.Linq
Imports System.Management
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Security
Imports System.Reflection
Imports System.Media
Imports Microsoft.VisualBasic.Devices

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs in two stages, each with its own Try: a failure in the local-source file step is logged
    ''' and the launch stage still goes ahead. Every log line is prefixed with CUR_DATE, TIME and a
    ''' category tag.
    ''' </summary>
    Private Sub LAUNCH_UPDATE_ALPHA()
        HOME_APP_STATUS.Text = "APP STATUS: LAUNCHING UPDATER"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating " & SELECTED_PLATFORM)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Target Branch: Open Alpha")
        Try
            ' The file is written only when the switch is on, the path is not the "Not Configured"
            ' marker and the folder exists. The other cases call BACKUP_LOCAL_SOURCE, except a
            ' missing folder with no existing file, which changes nothing.
            If ADV_UPD_OPTIONS_LOCALSOURCE.Switched = True Then
                If Not SELECTED_LOCAL_SOURCE = "Not Configured" Then
                    If My.Computer.FileSystem.DirectoryExists(SELECTED_LOCAL_SOURCE) Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        ' With SELECTED_BUILDPATH as C:\Build, the file checked is
                        ' C:\Build\dcs_local_source.txt.
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                            ' WriteAllText below is called in append mode, so the old file is
                            ' deleted first; without that, the path would be added after the old
                            ' contents instead of replacing them.
                            My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                            ' No file exists in this branch, so appending creates it holding only
                            ' the local source path.
                            My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                        End If
                    Else
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                            BACKUP_LOCAL_SOURCE()
                        End If
                    End If
                Else
                    ' The switch is on but no folder was chosen; here BACKUP_LOCAL_SOURCE is
                    ' called without first checking that the file exists, unlike the other two
                    ' backup calls.
                    BACKUP_LOCAL_SOURCE()
                End If
            Else
                ' With the switch off, an existing file is backed up, so the updater does not use it.
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                    BACKUP_LOCAL_SOURCE()
                End If
            End If
            ' Logged on every path that reaches here without an exception, including those that
            ' wrote or backed up nothing.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try
        ' Both lookups match by process name without extension, and their counts are added. One
        ' running instance of either name (1 + 0) is enough to block a new launch while the
        ' multiple-updaters switch is off.
        Dim updproc() As Process = Process.GetProcessesByName("DCS_updater")
        Dim edupdproc() As Process = Process.GetProcessesByName("ED_updater")
        If (updproc.Count() + edupdproc.Count()) > 0 And ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched = False Then
            ' In this branch nothing is started here; handling passes to
            ' CHECK_RUNNING_UPDATER_PROCESSES.
            CHECK_RUNNING_UPDATER_PROCESSES()
        Else
            Try
                If SETTINGS_USERMODS_SWITCH.Switched = True Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt")
                    ' MsgBox is modal, so the updater is not started until the user presses OK.
                    MsgBox("Notice:" & Environment.NewLine & "Please Remove All Mods using your Mod Manager before Proceeding." & Environment.NewLine & "Press OK to Continue w/ the Update Process", MsgBoxStyle.Information, "Remove Mods")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Remove Mods Prompt OK")
                End If
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")

                Dim powershell As New Process()
                ' The program is started through the shell with the arguments "update @openalpha",
                ' matching the Open Alpha target logged above, and with the build's bin folder as
                ' working directory, e.g. C:\Build\bin\.
                powershell.StartInfo.UseShellExecute = True
                powershell.StartInfo.Arguments = "update @openalpha"
                powershell.StartInfo.FileName = SELECTED_UPDATER            'DCS_Updater.EXE
                powershell.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                ' If Start throws, for example because SELECTED_UPDATER is not found, the timer,
                ' process check and balloon below are skipped and the catch logs the updater as
                ' missing.
                powershell.Start()
                ' The half-second sleep runs on the calling thread, so the form stops responding
                ' for that time. It sits between starting the process and the timer and process
                ' check that follow.
                Threading.Thread.Sleep(500)
                MASTER_UPD_TIMER.Start()
                CHECK_SIM_UPDATER_PROCESSES()
                If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
                    NOTIFY_ICON_MAIN.BalloonTipText = ("Updating " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " _
                      & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text)
                    ' The balloon shows the platform, build and preset names; 500 is the requested
                    ' display time in milliseconds.
                    NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' At most one If matches, since SelectedItem holds one value; an item outside these five
    ''' leaves the label as it was. Only Custom Branch takes its name from the branch text box. For
    ''' example, Open Beta Branch with version text abc gives a third line of "Branch: Open Beta (
    ''' abc )".
    ''' </summary>
    Private Sub ADV_UPD_OPTIONS_BRANCH_COMBOBOX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedIndexChanged
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Release Branch" Then
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: Release ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        End If
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Open Beta Branch" Then
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: Open Beta ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        End If
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Open Alpha Branch" Then
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: Open Alpha ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        End If
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "Custom Branch" Then
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " + ADV_UPD_OPTIONS_BRANCH_TEXTBOX.Text & " ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        End If
        If ADV_UPD_OPTIONS_BRANCH_COMBOBOX.SelectedItem = "" Then
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: Not Selected ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        End If
    End Sub
    ''' <summary>
    ''' The label is rebuilt from the branch and version text boxes, not the combo box, so an edit
    ''' here replaces a fixed name such as Open Alpha with the branch box text. An empty branch box
    ''' with version abc gives "Branch:  ( abc )".
    ''' </summary>
    Private Sub TextBox_VERSION_TextChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_VERSION_TEXTBOX.TextChanged
        If ADV_UPD_OPTIONS_VERSION_TEXTBOX.TextLength > 0 Then
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " + ADV_UPD_OPTIONS_BRANCH_TEXTBOX.Text & " ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        Else
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " + ADV_UPD_OPTIONS_BRANCH_TEXTBOX.Text & " ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        End If
    End Sub
    ''' <summary>
    ''' Builds the same text as the version handler: with branch box text test and version abc, the
    ''' third line reads "Branch: test ( abc )".
    ''' </summary>
    Private Sub TextBox_BRANCH_TextChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_BRANCH_TEXTBOX.TextChanged
        If ADV_UPD_OPTIONS_BRANCH_TEXTBOX.TextLength > 0 Then
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " + ADV_UPD_OPTIONS_BRANCH_TEXTBOX.Text & " ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        Else
            ADV_UPD_OPTIONS_UPDATE_USER.Text = ("UPDATE") & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "Branch: " + ADV_UPD_OPTIONS_BRANCH_TEXTBOX.Text & " ( " + ADV_UPD_OPTIONS_VERSION_TEXTBOX.Text & " )"
        End If
    End Sub
    ''' <summary>
    ''' Settings are written and saved on every text change, so each keystroke persists the scripts
    ''' text at once.
    ''' </summary>
    Private Sub ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX_TextChanged(Sennder As System.Object, e As System.EventArgs) Handles ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.TextChanged
        My.Settings.DCS_SCRIPTS_TXT = ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' The first checked slot wins. If no slot is checked, nothing changes, but settings are still
    ''' saved. Edits in the build menu's box are kept by the handler below.
    ''' </summary>
    Private Sub ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX_TextChanged(Sennder As System.Object, e As System.EventArgs) Handles ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.TextChanged
        If BUILDS_MENU_SLOT_01.Checked = True Then
            ' Both the slot's own field and SELECTED_LAUNCHER_PARAMS get the text, so the active
            ' parameters follow the edit straight away; the other slots keep their values.
            SLOT01_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT01_PARAMS
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            SLOT02_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT02_PARAMS
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            SLOT03_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT03_PARAMS
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            SLOT04_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT04_PARAMS
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            SLOT05_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT05_PARAMS
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            SLOT06_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT06_PARAMS
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            SLOT07_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT07_PARAMS
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            SLOT08_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT08_PARAMS
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            SLOT09_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT09_PARAMS
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            SLOT10_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT10_PARAMS
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            SLOT11_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT11_PARAMS
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            SLOT12_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text
            SELECTED_LAUNCHER_PARAMS = SLOT12_PARAMS
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Unlike the handler above, this one chooses the slot by the MASTER_BUILD_SELECTION string, so
    ''' "SLOT-03" writes SLOT03_PARAMS, and it leaves SELECTED_LAUNCHER_PARAMS untouched.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE_TextChanged(Sennder As System.Object, e As System.EventArgs) Handles MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.TextChanged
        ' While the box is hidden, changes, including text set by code, update no slot and skip
        ' the save.
        If MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Visible = True Then
            If MASTER_BUILD_SELECTION = "SLOT-01" Then
                SLOT01_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
                SLOT02_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
                SLOT03_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
                SLOT04_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
                SLOT05_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
                SLOT06_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
                SLOT07_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
                SLOT08_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
                SLOT09_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
                SLOT10_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
                SLOT11_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
                SLOT12_PARAMS = MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text
            End If
            ' A selection outside SLOT-01 to SLOT-12 writes no slot, but settings are still saved
            ' while the box is visible.
            My.Settings.Save()
        End If
    End Sub
End Class
