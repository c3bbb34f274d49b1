' Lets the user name slots 5 and 6 and set slot 6's install and saved games paths, then launches
' the sim, its tools and companion programs, and scans or force-closes processes. Each slot edit
' follows the same order: change the SLOTn field, copy it into My.Settings, call Save, then
' refresh. Path edits refresh through FOLDER_SCAN_AND_VERIFY. Name edits rebuild the slot button
' text, then call SG_SCAN and BUILD_NAMES_UPDATE, which ends in BUILD_SELECT. Sim-related launches
' run only when the string field BUILD_SELECTED equals "True"; otherwise they only append a line
' to the log box.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms.ComboBox
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI.Extensions
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json.Linq

Partial Public Class Form_Main
    Inherits MetroSetForm

    'BUILD NAME AND DESTINATION PATH ENTRY AND SCAN SECTION
    '########################################################

    Private Sub Button_HOME_SLOT5_NAME_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT5_NAME_CLR.Click
        ' Resets the name to the placeholder text, the same kind of default that the slot 6 name
        ' handler treats as an unnamed slot.
        SLOT5_BUILDNAME = "SIM BUILD SLOT #5"
        My.Settings.SLOT5_NAME = SLOT5_BUILDNAME
        My.Settings.Save()
        ' The slot button shows a six-line summary built from the slot's fields. Only the name
        ' changed here; the other fields show their current values. Each line starts with three
        ' spaces as an indent.
        Button_SLOT5.Text =
            "   " & SLOT5_BUILDNAME &
            Environment.NewLine & "   Sim Status: " & SLOT5_STATUS & ", Updater Status: " & SLOT5_UPDATER_STATUS &
            Environment.NewLine & "   Platform: " & SLOT5_PLATFORM & ", Branch: " & SLOT5_BRANCH &
            Environment.NewLine & "   Sim Version : " & SLOT5_BUILDVERSION & ", Updater Version : " & SLOT5_UPDATERVERSION &
            Environment.NewLine & "   Sim Path: " & SLOT5_BUILDPATH &
            Environment.NewLine & "   SG Path: " & SLOT5_SGPATH
        ' The rescan runs after the name is saved, and BUILD_NAMES_UPDATE then copies the new name
        ' into every menu and reruns BUILD_SELECT.
        SG_SCAN()
        BUILD_NAMES_UPDATE()
    End Sub

    Private Sub Button_HOME_SLOT6_PATH_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT6_PATH.Click
        ' FolderBrowserDialog1 is shared, so its prompt is set just before it is shown and cleared
        ' afterwards, so the text does not carry over to the next caller.
        FolderBrowserDialog1.Description = "Browse for DCS Install Folder"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' Runs only on OK. Cancel leaves the field and the settings as they were, and no
            ' rescan happens.
            SLOT6_BUILDPATH = FolderBrowserDialog1.SelectedPath 'Sets the location
            My.Settings.SLOT6_MN_PATH = SLOT6_BUILDPATH
            My.Settings.Save()
            ' The scan runs after Save, so it sees the path that was just chosen.
            FOLDER_SCAN_AND_VERIFY()
        End If
        FolderBrowserDialog1.Description = ""
    End Sub

    Private Sub Button_HOME_SLOT6_PATH_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT6_PATH.MouseDown
        ' A right click offers typed entry instead of the folder browser. Left clicks are left to
        ' the Click handler.
        If e.Button = MouseButtons.Right Then
            If SLOT6_BUILDPATH = "Not Configured" Then
                ' When unconfigured, the box is prefilled with the placeholder itself, so pressing
                ' OK without editing keeps "Not Configured".
                SLOT6_BUILDPATH = InputBox("Enter a Build Path For Slot #6", "Slot #6 Build Path Alternate Entry", "Not Configured")
            Else
                SLOT6_BUILDPATH = InputBox("Enter a Build Path For Slot #6", "Slot #6 Build Path Altername Entry", SLOT6_BUILDPATH)
            End If
            ' InputBox returns an empty string on Cancel, so cancelling here sets the path to the
            ' placeholder instead of keeping the earlier path.
            If SLOT6_BUILDPATH = "" Then SLOT6_BUILDPATH = "Not Configured"
            My.Settings.SLOT6_MN_PATH = SLOT6_BUILDPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()
        End If
    End Sub

    Private Sub Button_HOME_SLOT6_PATH_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT6_PATH_CLR.Click
        ' Clearing stores the placeholder rather than an empty string, matching what the
        ' right-click entry stores for empty input.
        SLOT6_BUILDPATH = "Not Configured"
        My.Settings.SLOT6_MN_PATH = SLOT6_BUILDPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()
    End Sub

    Private Sub Button_HOME_SLOT6_SAVE_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT6_SAVE.Click
        ' Same flow as the install path, but the result goes to SLOT6_SGPATH and the SLOT6_SG_PATH
        ' setting.
        FolderBrowserDialog1.Description = "Browse for DCS User Profile / Saved Games Folder"
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            SLOT6_SGPATH = FolderBrowserDialog1.SelectedPath 'Sets the location
            My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()
        End If
        FolderBrowserDialog1.Description = ""
    End Sub

    Private Sub Button_HOME_SLOT6_SAVE_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT6_SAVE.MouseDown
        If e.Button = MouseButtons.Right Then 'Allows text entry if you click right instead of left, just in case.
            ' Same prefill and Cancel rules as the install-path right-click handler: an empty
            ' result becomes "Not Configured".
            If SLOT6_SGPATH = "Not Configured" Then
                SLOT6_SGPATH = InputBox("Enter a Saved Games Path For Slot #6", "Slot #6 Saved Games Path Alternate Entry", "Not Configured")
            Else
                SLOT6_SGPATH = InputBox("Enter a Saved Games Path For Slot #6", "Slot #6 Saved Games Path Altername Entry", SLOT6_SGPATH)
            End If
            If SLOT6_SGPATH = "" Then SLOT6_SGPATH = "Not Configured"
            My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()
        End If
    End Sub

    Private Sub Button_HOME_SLOT6_SAVE_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT6_SAVE_CLR.Click
        ' Same clear pattern as the install path: placeholder, save, rescan.
        SLOT6_SGPATH = "Not Configured"
        My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()
    End Sub

    Private Sub Button_HOME_SLOT6_NAME_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT6_NAME.Click
        ' An empty name is first turned into the placeholder, so one of the two branches below
        ' always prompts.
        If SLOT6_BUILDNAME = "" Then SLOT6_BUILDNAME = "SIM BUILD SLOT #6"     'Failsafe
        If SLOT6_BUILDNAME = "SIM BUILD SLOT #6" Then
            ' The placeholder branch offers the placeholder as the default. The other branch
            ' offers the current name.
            SLOT6_BUILDNAME = InputBox("Enter a Build Name For Slot #6, 45 Char Limit.", "Slot #6 Build Name", "SIM BUILD SLOT #6")
            ' String.Count counts characters (LINQ over the string), so it equals the length.
            ' Cancel returns "", which has count 0, so the loop ends.
            While SLOT6_BUILDNAME.Count > 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT6_BUILDNAME = InputBox("Enter a Build Name For Slot #6, 45 Char Limit.", "Slot #6 Build Name", "SIM BUILD SLOT #6")
            End While
        ElseIf SLOT6_BUILDNAME.Count > 0 Then
            SLOT6_BUILDNAME = InputBox("Enter a Build Name For Slot #6, 45 Char Limit.", "Slot #6 Build Name", SLOT6_BUILDNAME)
            ' Here each retry is prefilled with the rejected text. For example, a 50-character
            ' entry shows the message, then reopens the box with those 50 characters for trimming.
            ' In the placeholder branch, a retry reverts to the placeholder instead.
            While SLOT6_BUILDNAME.Count > 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT6_BUILDNAME = InputBox("Enter a Build Name For Slot #6, 45 Char Limit.", "Slot #6 Build Name", SLOT6_BUILDNAME)
            End While
        End If
        ' An empty result, whether from Cancel or a cleared box, falls back to the placeholder, so
        ' the stored name is never empty.
        If SLOT6_BUILDNAME = "" Then SLOT6_BUILDNAME = "SIM BUILD SLOT #6"
        If SLOT6_BUILDNAME = "" Then SLOT6_BUILDNAME = "SIM BUILD SLOT #6"
        My.Settings.SLOT6_NAME = SLOT6_BUILDNAME
        My.Settings.Save()
        ' Rebuilt with the same six-line layout used for slot 5, so the button reflects the new
        ' name at once.
        Button_SLOT6.Text =
            "   " & SLOT6_BUILDNAME &
            Environment.NewLine & "   Sim Status: " & SLOT6_STATUS & ", Updater Status: " & SLOT6_UPDATER_STATUS &
            Environment.NewLine & "   Platform: " & SLOT6_PLATFORM & ", Branch: " & SLOT6_BRANCH &
            Environment.NewLine & "   Sim Version : " & SLOT6_BUILDVERSION & ", Updater Version : " & SLOT6_UPDATERVERSION &
            Environment.NewLine & "   Sim Path: " & SLOT6_BUILDPATH &
            Environment.NewLine & "   SG Path: " & SLOT6_SGPATH

        SG_SCAN()
        BUILD_NAMES_UPDATE()
    End Sub

    Private Sub Button_HOME_SLOT6_NAME_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT6_NAME_CLR.Click
        SLOT6_BUILDNAME = "SIM BUILD SLOT #6"
        My.Settings.SLOT6_NAME = SLOT6_BUILDNAME
        My.Settings.Save()
        ' Clearing the name rebuilds the button and reruns both refreshes, just like saving an
        ' edited name.
        Button_SLOT6.Text =
            "   " & SLOT6_BUILDNAME &
            Environment.NewLine & "   Sim Status: " & SLOT6_STATUS & ", Updater Status: " & SLOT6_UPDATER_STATUS &
            Environment.NewLine & "   Platform: " & SLOT6_PLATFORM & ", Branch: " & SLOT6_BRANCH &
            Environment.NewLine & "   Sim Version : " & SLOT6_BUILDVERSION & ", Updater Version : " & SLOT6_UPDATERVERSION &
            Environment.NewLine & "   Sim Path: " & SLOT6_BUILDPATH &
            Environment.NewLine & "   SG Path: " & SLOT6_SGPATH
        SG_SCAN()
        BUILD_NAMES_UPDATE()
    End Sub

    Private Sub BUILD_NAMES_UPDATE()
        ' Log lines are prefixed with CUR_DATE, TIME and CAT_APP, concatenated with no separators,
        ' and each one starts on a new line.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Refreshing Build Names")
        ' The six slot names are copied into three parallel menu sets. Each set must be updated
        ' whenever a name changes, or menus would show stale text.
        SYSTRAY_BUILD01ToolStripMenuItem.Text = SLOT1_BUILDNAME
        SYSTRAY_BUILD02ToolStripMenuItem.Text = SLOT2_BUILDNAME
        SYSTRAY_BUILD03ToolStripMenuItem.Text = SLOT3_BUILDNAME
        SYSTRAY_BUILD04ToolStripMenuItem.Text = SLOT4_BUILDNAME
        SYSTRAY_BUILD05ToolStripMenuItem.Text = SLOT5_BUILDNAME
        SYSTRAY_BUILD06ToolStripMenuItem.Text = SLOT6_BUILDNAME
        HOME_SLOT1BUILDToolStripMenuItem1.Text = SLOT1_BUILDNAME
        HOME_SLOT2BUILDToolStripMenuItem1.Text = SLOT2_BUILDNAME
        HOME_SLOT3BUILDToolStripMenuItem1.Text = SLOT3_BUILDNAME
        HOME_SLOT4BUILDToolStripMenuItem1.Text = SLOT4_BUILDNAME
        HOME_SLOT5BUILDToolStripMenuItem1.Text = SLOT5_BUILDNAME
        HOME_SLOT6BUILDToolStripMenuItem1.Text = SLOT6_BUILDNAME
        ToolStripMenuItem2_SLOT1.Text = SLOT1_BUILDNAME
        ToolStripMenuItem2_SLOT2.Text = SLOT2_BUILDNAME
        ToolStripMenuItem2_SLOT3.Text = SLOT3_BUILDNAME
        ToolStripMenuItem2_SLOT4.Text = SLOT4_BUILDNAME
        ToolStripMenuItem2_SLOT5.Text = SLOT5_BUILDNAME
        ToolStripMenuItem2_SLOT6.Text = SLOT6_BUILDNAME
        ' BUILD_SELECT runs last, after every menu holds the current names.
        BUILD_SELECT()
    End Sub

    Private Sub MetroSetDefaultButton_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_LAUNCH.Click
        ' BUILD_SELECTED is compared as a string, so only the exact text "True" allows a launch.
        ' "False", an empty string or any other text logs the refusal instead.
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSMAIN()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
        End If
    End Sub

    ''' <summary>
    ''' Same gate as the main launch; only the called launcher differs.
    ''' </summary>
    Private Sub MetroSetDefaultButton_LAUNCH_VR_ON_Click(sender As Object, e As EventArgs) Handles Button_HOME_LAUNCH_VR_ON.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSVRON()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
        End If
    End Sub

    Private Sub MetroSetDefaultButton_LAUNCH_VR_OFF_Click(sender As Object, e As EventArgs) Handles Button_HOME_LAUNCH_VR_OFF.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSVROFF()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
        End If
    End Sub

    ''' <summary>
    ''' Dedicated server launches use the same BUILD_SELECTED check and the same "Unable to Launch
    ''' Sim" message as the sim launches.
    ''' </summary>
    Private Sub MetroSetDefaultButton_DEDICATEDSERVER_Click(sender As Object, e As EventArgs) Handles Button_HOME_DEDSERV.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDEDSERV()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
        End If
    End Sub

    ''' <summary>
    ''' The web GUI launch is gated too, but logs its own GUI wording.
    ''' </summary>
    Private Sub MetroSetDefaultButton_DEDICATEDSERVER_GUI_Click(sender As Object, e As EventArgs) Handles Button_HOME_DEDSERV_GUI.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHWEBGUI()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch GUI, No Build Selected")
        End If
    End Sub

    ''' <summary>
    ''' Update, repair and clean all share the "Unable to Launch Updater" message when no build is
    ''' selected.
    ''' </summary>
    Private Sub MetroSetDefaultButton_UPDATE_Click(sender As Object, e As EventArgs) Handles Button_HOME_UPDATE.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSUPDATE()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
        End If
    End Sub

    Private Sub MetroSetDefaultButton_REPAIR_Click(sender As Object, e As EventArgs) Handles Button_HOME_REPAIR.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSREPAIR()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
        End If
    End Sub

    Private Sub MetroSetDefaultButton_CLEAN_Click(sender As Object, e As EventArgs) Handles Button_HOME_CLEAN.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSCLEAN()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
        End If
    End Sub

    ''' <summary>
    ''' The model viewer follows the same gate, with its own message.
    ''' </summary>
    Private Sub MetroSetDefaultButton_MODELVIEWER_Click(sender As Object, e As EventArgs) Handles Button_HOME_MODELVIEWER.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSMODELVIEWER()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch ModelViewer, No Build Selected")
        End If
    End Sub

    ''' <summary>
    ''' The companion-program launchers from here down call their routines directly, with no
    ''' BUILD_SELECTED check.
    ''' </summary>
    Private Sub Button_HOME_MIR_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_MIR_LAUNCH.Click
        LAUNCHOCULUSMIRROR()
    End Sub

    Private Sub Button_HOME_TS_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_TS_LAUNCH.Click
        TEAMSPEAK_LAUNCH()
    End Sub

    Private Sub Button_HOME_TIR_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_TIR_LAUNCH.Click
        TRACK_IR_LAUNCH()
    End Sub

    Private Sub Button_HOME_TV_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_TV_LAUNCH.Click
        TACVIEW_LAUNCH()
    End Sub

    Private Sub Button_HOME_SRS_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_SRS_LAUNCH.Click
        SRS_LAUNCH()
    End Sub

    Private Sub Button_HOME_OVR_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_OVR_LAUNCH.Click
        OCULUS_VR_LAUNCH()
    End Sub

    Private Sub Button_HOME_OPENCOMPOSITE_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_OPENCOMPOSITE_LAUNCH.Click
        OPEN_COMPOSITE_LAUNCH()
    End Sub

    Private Sub Button_HOME_OPENXR_TOOLKIT_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_OPENXR_TOOLKIT.Click
        OPENXRTOOLKIT_LAUNCH()
    End Sub

    Private Sub Button_HOME_SVR_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_SVR_LAUNCH.Click
        STEAM_VR_LAUNCH()
    End Sub

    Private Sub Button_DCS_SERVER_VER_REFRESH_Click(sender As Object, e As EventArgs) Handles Button_DCS_SERVER_VER_REFRESH.Click
        ' Both pings run one after the other on the handler's thread.
        PING_ED_MASTER()
        PING_SZS_SERVER()
    End Sub

    Private Sub Button_SCAN_DCS_PROCESSES_Click(sender As Object, e As EventArgs) Handles Button_SCAN_DCS_PROCESSES.Click
        ' The process checks run in order between start and complete log lines, then the thread
        ' scan is bracketed the same way. This lets the log show where a long scan stopped.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning for DCS Processes")
        CHECK_DCS_RUNNING()
        CHECK_UPDATER_RUNNING()
        CHECK_MDL_VWR_RUNNING()
        CHECK_SERVER_RUNNING()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning for DCS Processes Complete")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning App Threads / Memory Addresses")
        CHECK_APP_THREADS()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning App Threads / Memory Addresses Complete")
    End Sub

    Private Sub Button_PROCESS_DCS_Click(sender As Object, e As EventArgs) Handles Button_PROCESS_DCS.Click
        ' Each force-close button hands off directly to its routine, with no build check or
        ' confirmation step here.
        FORCE_CLOSE_DCSW()
    End Sub

    Private Sub Button_PROCESS_UPD_Click(sender As Object, e As EventArgs) Handles Button_PROCESS_UPD.Click
        FORCE_CLOSE_DCSW_UPDATER()
    End Sub

    Private Sub Button_PROCESS_MDL_Click(sender As Object, e As EventArgs) Handles Button_PROCESS_MDL.Click
        FORCE_CLOSE_DCSW_MODELVIEWER2()
    End Sub

    Private Sub Button_PROCESS_DCS_SERVER_Click(sender As Object, e As EventArgs) Handles Button_PROCESS_DCS_SERVER.Click
        FORCE_CLOSE_DCS_SERVER()
    End Sub

End Class
