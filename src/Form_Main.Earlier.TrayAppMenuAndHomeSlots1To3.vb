' Handles the system-tray menu commands and the home-screen buttons that set the install path,
' saved-games path and display name of build slots 1 to 3. Every slot edit takes its value from a
' folder dialog, from an InputBox on right-click, or from a fixed reset. It writes the value to
' the slot's form-level field, copies it into My.Settings, saves at once, then calls
' FOLDER_SCAN_AND_VERIFY, or for names rebuilds the slot button text and calls SG_SCAN and
' BUILD_NAMES_UPDATE. The text "Not Configured" is the shared marker for an unset path.
' FolderBrowserDialog1 is one dialog reused by every browse handler, so each handler sets its
' Description before showing it and blanks it afterwards.
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json


Partial Public Class Form_Main
    Inherits MetroSetForm


    Private Sub SYSTRAY_CheckForApplicationUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_CheckForApplicationUpdateToolStripMenuItem.Click

        ' The whole update check is passed on to CHECKSZSVERSIONS; the menu item adds no checks of
        ' its own.
        CHECKSZSVERSIONS()

    End Sub

    ''' <summary>
    ''' Restores the window from the tray. WindowState is set to Normal before Show so the window is
    ''' not shown still minimized, and ShowInTaskbar is turned back on to undo the minimize-to-tray
    ''' hide.
    ''' </summary>
    Private Sub RestoreAPPDCSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_RestoreApplicationWindowToolStripMenuItem.Click

        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
        Me.Show()
        Me.Focus()
        ' The location is set after Show and Focus, so a restored window always lands at screen
        ' point (10,10), wherever it was before.
        Me.Location = New Point(10, 10)

    End Sub

    ''' <summary>
    ''' The tray menu item and MetroSetSwitch_MIN_TO_TRAY hold the same setting and are kept in step
    ''' by hand. The branch reads the item's Checked value as it was before this click and flips
    ''' both controls together.
    ''' </summary>
    Private Sub SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Click

        If SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Checked = True Then

            MetroSetSwitch_MIN_TO_TRAY.Switched = False
            SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Checked = False

        Else

            MetroSetSwitch_MIN_TO_TRAY.Switched = True
            SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Checked = True

        End If

        ' Visibility changes at once only while the window is minimized. If the window is Normal,
        ' toggling updates the two controls and nothing else on screen.
        If Me.WindowState = FormWindowState.Minimized Then

            ' The switch is read here rather than the menu item; both were just set to the same
            ' value, so either would give the same result.
            If MetroSetSwitch_MIN_TO_TRAY.Switched = True Then

                Me.ShowInTaskbar = False
                Me.Hide()

            Else

                Me.ShowInTaskbar = True
                Me.Show()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Application.Restart shuts the process down and starts a new instance, so any unsaved
    ''' in-memory state is lost. The slot handlers below save settings right away, so their values
    ''' survive.
    ''' </summary>
    Private Sub RestartApplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_RestartApplicationToolStripMenuItem.Click
        Application.Restart()
    End Sub

    Private Sub QuitApplicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_CloseApplicationToolStripMenuItem.Click
        ' Application.Exit closes all forms and ends the message loops.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Opens the tray context menu and expands the build submenu in one step, so the caller lands
    ''' directly on the build list. SHOWPRESETMENU does the same for the preset submenu.
    ''' </summary>
    Private Sub SHOWBUILDMENU()

        MetroSetContextMenuStrip_SystemTray.Show()
        SYSTRAY_SelectBuildToolStripMenuItem.ShowDropDown()

    End Sub

    Private Sub SHOWPRESETMENU()

        MetroSetContextMenuStrip_SystemTray.Show()
        SYSTRAY_SelectPresetToolStripMenuItem.ShowDropDown()

    End Sub

    ''' <summary>
    ''' Slot 1 install-path browse. Cancelling the dialog leaves both the field and the stored
    ''' setting unchanged.
    ''' </summary>
    Private Sub Button_HOME_SLOT1_PATH_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT1_PATH.Click

        FolderBrowserDialog1.Description = "Browse for DCS Install Folder"

        ' Only the slot 1 browse starts at the application folder. The other browse handlers leave
        ' SelectedPath as it was, so their dialog opens at the last folder chosen.
        FolderBrowserDialog1.SelectedPath = Application.StartupPath

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT1_BUILDPATH = FolderBrowserDialog1.SelectedPath

            ' The setting is saved before FOLDER_SCAN_AND_VERIFY runs, so the new path is already
            ' stored when the scan starts.
            My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
            My.Settings.Save()

            FOLDER_SCAN_AND_VERIFY()

        End If

        ' The dialog is shared, so the description is blanked after use; the next handler then
        ' shows only its own description.
        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' A right-click offers typed entry of the path instead of browsing. The typed text is stored
    ''' as entered; no existence check is made here.
    ''' </summary>
    Private Sub Button_HOME_SLOT1_PATH_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT1_PATH.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' Both branches show the same prompt and differ only in the prefilled text: the
            ' placeholder when unset, otherwise the current path.
            If SLOT1_BUILDPATH = "Not Configured" Then

                SLOT1_BUILDPATH = InputBox("Enter a Build Path For Slot #1", "Slot #1 Build Path Alternate Entry", "Not Configured")

            Else

                SLOT1_BUILDPATH = InputBox("Enter a Build Path For Slot #1", "Slot #1 Build Path Altername Entry", SLOT1_BUILDPATH)

            End If

            ' InputBox returns an empty string on Cancel as well as on blank input. Either way the
            ' slot goes back to "Not Configured", even if it held a path before.
            If SLOT1_BUILDPATH = "" Then

                SLOT1_BUILDPATH = "Not Configured"

            End If

            My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
            My.Settings.Save()

            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Resets slot 1's install path to the unset marker, stores and saves it, then rescans with the
    ''' path cleared.
    ''' </summary>
    Private Sub Button_HOME_SLOT1_PATH_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT1_PATH_CLR.Click

        SLOT1_BUILDPATH = "Not Configured"
        My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Slot 1 saved-games browse. It has the same flow as the install-path browse, but writes
    ''' SLOT1_SGPATH and the SLOT1_SG_PATH setting.
    ''' </summary>
    Private Sub Button_HOME_SLOT1_SAVE_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT1_SAVE.Click

        FolderBrowserDialog1.Description = "Browse for DCS User Profile / Saved Games Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT1_SGPATH = FolderBrowserDialog1.SelectedPath

            My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
            My.Settings.Save()

            FOLDER_SCAN_AND_VERIFY()

        End If

        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' Typed entry of the saved-games path. Cancel or an empty answer gives "Not Configured", as
    ''' with the install path.
    ''' </summary>
    Private Sub Button_HOME_SLOT1_SAVE_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT1_SAVE.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            If SLOT1_SGPATH = "Not Configured" Then

                SLOT1_SGPATH = InputBox("Enter a Saved Games Path For Slot #1", "Slot #1 Saved Games Path Alternate Entry", "Not Configured")

            Else

                SLOT1_SGPATH = InputBox("Enter a Saved Games Path For Slot #1", "Slot #1 Saved Games Path Altername Entry", SLOT1_SGPATH)

            End If

            If SLOT1_SGPATH = "" Then

                SLOT1_SGPATH = "Not Configured"

            End If

            My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Clears slot 1's saved-games path to the marker and rescans.
    ''' </summary>
    Private Sub Button_HOME_SLOT1_SAVE_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT1_SAVE_CLR.Click

        SLOT1_SGPATH = "Not Configured"
        My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Edits slot 1's display name. An empty name is first replaced by the placeholder, so the next
    ''' test sees only the placeholder or a real name.
    ''' </summary>
    Private Sub Button_HOME_SLOT1_NAME_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT1_NAME.Click

        If SLOT1_BUILDNAME = "" Then
            SLOT1_BUILDNAME = "SIM BUILD SLOT #1"
        End If

        If SLOT1_BUILDNAME = "SIM BUILD SLOT #1" Then

            ' If the current name is the placeholder, the prompt is prefilled with the
            ' placeholder, and every re-prompt after an over-long entry starts from the
            ' placeholder again.
            SLOT1_BUILDNAME = InputBox("Enter a Build Name For Slot #1, 45 Char Limit.", "Slot #1 Build Name", "SIM BUILD SLOT #1")

            ' Count is the character count of the string. For example, a 50-character entry shows
            ' the warning and asks again; this repeats until the entry has 45 characters or fewer.
            While SLOT1_BUILDNAME.Count > 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT1_BUILDNAME = InputBox("Enter a Build Name For Slot #1, 45 Char Limit.", "Slot #1 Build Name", "SIM BUILD SLOT #1")
            End While

        Else

            If SLOT1_BUILDNAME.Count > 0 Then

                SLOT1_BUILDNAME = InputBox("Enter a Build Name For Slot #1, 45 Char Limit.", "Slot #1 Build Name", SLOT1_BUILDNAME)

                ' When the loop re-prompts here, it prefills the rejected text, so the user can
                ' trim it rather than retype it.
                While SLOT1_BUILDNAME.Count > 45
                    MessageBox.Show("Build Name cannot exceed 45 characters")
                    SLOT1_BUILDNAME = InputBox("Enter a Build Name For Slot #1, 45 Char Limit.", "Slot #1 Build Name", SLOT1_BUILDNAME)
                End While

            End If

        End If

        ' A cancelled or blank prompt returns "", which is turned back into the placeholder, so an
        ' empty name is never stored.
        If SLOT1_BUILDNAME = "" Then
            SLOT1_BUILDNAME = "SIM BUILD SLOT #1"
        End If
        My.Settings.SLOT1_NAME = SLOT1_BUILDNAME
        My.Settings.Save()
        ' The slot button shows six lines, each indented three spaces: name, sim and updater
        ' status, platform and branch, the two versions, sim path and SG path. Only the name has
        ' changed here; the other values are whatever the fields already hold.
        Button_SLOT1.Text = "   " & SLOT1_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT1_STATUS & ", Updater Status: " & SLOT1_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT1_PLATFORM & ", Branch: " & SLOT1_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT1_BUILDVERSION & ", Updater Version : " & SLOT1_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT1_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT1_SGPATH
        ' SG_SCAN and BUILD_NAMES_UPDATE run after the setting is saved, so both see the new name
        ' in the field and in My.Settings.
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

    ''' <summary>
    ''' Resets slot 1's name to the placeholder and refreshes the button and dependent views, in the
    ''' same order as the edit handler.
    ''' </summary>
    Private Sub Button_HOME_SLOT1_NAME_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT1_NAME_CLR.Click

        SLOT1_BUILDNAME = "SIM BUILD SLOT #1"
        My.Settings.SLOT1_NAME = SLOT1_BUILDNAME
        My.Settings.Save()
        Button_SLOT1.Text = "   " & SLOT1_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT1_STATUS & ", Updater Status: " & SLOT1_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT1_PLATFORM & ", Branch: " & SLOT1_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT1_BUILDVERSION & ", Updater Version : " & SLOT1_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT1_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT1_SGPATH
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

    ''' <summary>
    ''' Slot 2 install-path browse. It matches slot 1 except that it sets no starting folder, so the
    ''' dialog opens at the last folder chosen.
    ''' </summary>
    Private Sub Button_HOME_SLOT2_PATH_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT2_PATH.Click

        FolderBrowserDialog1.Description = "Browse for DCS Install Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT2_BUILDPATH = FolderBrowserDialog1.SelectedPath

            My.Settings.SLOT2_MN_PATH = SLOT2_BUILDPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' Typed install path for slot 2. Cancel or blank input becomes "Not Configured".
    ''' </summary>
    Private Sub Button_HOME_SLOT2_PATH_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT2_PATH.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            If SLOT2_BUILDPATH = "Not Configured" Then

                SLOT2_BUILDPATH = InputBox("Enter a Build Path For Slot #2", "Slot #2 Build Path Alternate Entry", "Not Configured")

            Else

                SLOT2_BUILDPATH = InputBox("Enter a Build Path For Slot #2", "Slot #2 Build Path Altername Entry", SLOT2_BUILDPATH)

            End If

            If SLOT2_BUILDPATH = "" Then

                SLOT2_BUILDPATH = "Not Configured"

            End If

            My.Settings.SLOT2_MN_PATH = SLOT2_BUILDPATH
            My.Settings.Save()

            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Clears slot 2's install path and rescans.
    ''' </summary>
    Private Sub Button_HOME_SLOT2_PATH_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT2_PATH_CLR.Click

        SLOT2_BUILDPATH = "Not Configured"
        My.Settings.SLOT2_MN_PATH = SLOT2_BUILDPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Slot 2 saved-games browse. Cancelling changes nothing.
    ''' </summary>
    Private Sub Button_HOME_SLOT2_SAVE_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT2_SAVE.Click

        FolderBrowserDialog1.Description = "Browse for DCS User Profile / Saved Games Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT2_SGPATH = FolderBrowserDialog1.SelectedPath

            My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' Typed saved-games path for slot 2, with the same empty-to-marker rule.
    ''' </summary>
    Private Sub Button_HOME_SLOT2_SAVE_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT2_SAVE.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            If SLOT2_SGPATH = "Not Configured" Then

                SLOT2_SGPATH = InputBox("Enter a Saved Games Path For Slot #2", "Slot #2 Saved Games Path Alternate Entry", "Not Configured")

            Else

                SLOT2_SGPATH = InputBox("Enter a Saved Games Path For Slot #2", "Slot #2 Saved Games Path Altername Entry", SLOT2_SGPATH)

            End If

            If SLOT2_SGPATH = "" Then

                SLOT2_SGPATH = "Not Configured"

            End If

            My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Clears slot 2's saved-games path and rescans.
    ''' </summary>
    Private Sub Button_HOME_SLOT2_SAVE_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT2_SAVE_CLR.Click

        SLOT2_SGPATH = "Not Configured"
        My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Slot 2 name editor. It follows the slot 1 logic: fill in the placeholder when empty, prompt,
    ''' and re-prompt while the entry is over 45 characters.
    ''' </summary>
    Private Sub Button_HOME_SLOT2_NAME_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT2_NAME.Click

        If SLOT2_BUILDNAME = "" Then
            SLOT2_BUILDNAME = "SIM BUILD SLOT #2"
        End If

        If SLOT2_BUILDNAME = "SIM BUILD SLOT #2" Then

            ' Re-prompts in this branch start again from the placeholder text.
            SLOT2_BUILDNAME = InputBox("Enter a Build Name For Slot #2, 45 Char Limit.", "Slot #2 Build Name", "SIM BUILD SLOT #2")

            While SLOT2_BUILDNAME.Count > 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT2_BUILDNAME = InputBox("Enter a Build Name For Slot #2, 45 Char Limit.", "Slot #2 Build Name", "SIM BUILD SLOT #2")
            End While

        Else

            If SLOT2_BUILDNAME.Count > 0 Then

                ' Re-prompts in this branch prefill the rejected name so it can be shortened.
                SLOT2_BUILDNAME = InputBox("Enter a Build Name For Slot #2, 45 Char Limit.", "Slot #2 Build Name", SLOT2_BUILDNAME)

                While SLOT2_BUILDNAME.Count > 45

                    MessageBox.Show("Build Name cannot exceed 45 characters")
                    SLOT2_BUILDNAME = InputBox("Enter a Build Name For Slot #2, 45 Char Limit.", "Slot #2 Build Name", SLOT2_BUILDNAME)

                End While

            End If

        End If

        ' This slot 2 handler also replaces an empty slot 1 name with the slot 1 placeholder. The
        ' change stays in the field only; slot 1's setting is not saved here.
        If SLOT1_BUILDNAME = "" Then
            SLOT1_BUILDNAME = "SIM BUILD SLOT #1"
        End If
        If SLOT2_BUILDNAME = "" Then
            SLOT2_BUILDNAME = "SIM BUILD SLOT #2"
        End If
        My.Settings.SLOT2_NAME = SLOT2_BUILDNAME
        My.Settings.Save()
        ' Rebuilds slot 2's six-line button summary, laid out the same way as slot 1's.
        Button_SLOT2.Text = "   " & SLOT2_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT2_STATUS & ", Updater Status: " & SLOT2_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT2_PLATFORM & ", Branch: " & SLOT2_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT2_BUILDVERSION & ", Updater Version : " & SLOT2_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT2_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT2_SGPATH
        ' Runs after the save, as in slot 1, so the scans see the new name.
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

    ''' <summary>
    ''' Resets slot 2's name to its placeholder, saves it, and refreshes the button and dependent
    ''' views.
    ''' </summary>
    Private Sub Button_HOME_SLOT2_NAME_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT2_NAME_CLR.Click

        SLOT2_BUILDNAME = "SIM BUILD SLOT #2"
        My.Settings.SLOT2_NAME = SLOT2_BUILDNAME
        My.Settings.Save()
        Button_SLOT2.Text = "   " & SLOT2_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT2_STATUS & ", Updater Status: " & SLOT2_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT2_PLATFORM & ", Branch: " & SLOT2_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT2_BUILDVERSION & ", Updater Version : " & SLOT2_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT2_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT2_SGPATH
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

    ''' <summary>
    ''' Slot 3 install-path browse. It starts at the last folder chosen, and Cancel leaves the path
    ''' unchanged.
    ''' </summary>
    Private Sub Button_HOME_SLOT3_PATH_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT3_PATH.Click

        FolderBrowserDialog1.Description = "Browse for DCS Install Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT3_BUILDPATH = FolderBrowserDialog1.SelectedPath

            My.Settings.SLOT3_MN_PATH = SLOT3_BUILDPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' Typed install path for slot 3. InputBox's empty result on Cancel resets the slot to "Not
    ''' Configured".
    ''' </summary>
    Private Sub Button_HOME_SLOT3_PATH_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT3_PATH.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            If SLOT3_BUILDPATH = "Not Configured" Then

                SLOT3_BUILDPATH = InputBox("Enter a Build Path For Slot #3", "Slot #3 Build Path Alternate Entry", "Not Configured")

            Else

                SLOT3_BUILDPATH = InputBox("Enter a Build Path For Slot #3", "Slot #3 Build Path Altername Entry", SLOT3_BUILDPATH)

            End If

            If SLOT3_BUILDPATH = "" Then

                SLOT3_BUILDPATH = "Not Configured"

            End If

            My.Settings.SLOT3_MN_PATH = SLOT3_BUILDPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Clears slot 3's install path, saves it, and rescans.
    ''' </summary>
    Private Sub Button_HOME_SLOT3_PATH_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT3_PATH_CLR.Click

        SLOT3_BUILDPATH = "Not Configured"
        My.Settings.SLOT3_MN_PATH = SLOT3_BUILDPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Slot 3 saved-games browse, stored under SLOT3_SG_PATH before the rescan.
    ''' </summary>
    Private Sub Button_HOME_SLOT3_SAVE_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT3_SAVE.Click

        FolderBrowserDialog1.Description = "Browse for DCS User Profile / Saved Games Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT3_SGPATH = FolderBrowserDialog1.SelectedPath

            My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' Typed saved-games path for slot 3. Cancel or blank input stores the unset marker, and the
    ''' scan then runs with that marker.
    ''' </summary>
    Private Sub Button_HOME_SLOT3_SAVE_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT3_SAVE.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            If SLOT3_SGPATH = "Not Configured" Then

                SLOT3_SGPATH = InputBox("Enter a Saved Games Path For Slot #3", "Slot #3 Saved Games Path Alternate Entry", "Not Configured")

            Else

                SLOT3_SGPATH = InputBox("Enter a Saved Games Path For Slot #3", "Slot #3 Saved Games Path Altername Entry", SLOT3_SGPATH)

            End If

            If SLOT3_SGPATH = "" Then

                SLOT3_SGPATH = "Not Configured"

            End If

            My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

End Class
