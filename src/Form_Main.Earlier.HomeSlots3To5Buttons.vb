' Handles the home-screen buttons that set up build slots 3 to 5: the slot 3 saved-games clear and
' name buttons, and the install path, saved-games path and name buttons for slots 4 and 5. Each
' handler writes the new value to the slot's field, copies it into My.Settings and saves at once,
' then runs a refresh. Path changes call FOLDER_SCAN_AND_VERIFY. Name changes rebuild the slot
' button's caption and then call SG_SCAN and BUILD_NAMES_UPDATE. "Not Configured" marks an unset
' path and "SIM BUILD SLOT #n" is a slot's default name. The handlers share FolderBrowserDialog1
' and the per-slot fields.
Imports System.IO
Imports MetroSet_UI
Imports Newtonsoft.Json
Imports System.Management

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The six status fields are declared without a type, so they are Object. Here they are only
    ''' read, when they are joined into the slot captions, where Nothing renders as an empty string,
    ''' e.g. "Sim Status: , Updater Status: ".
    ''' </summary>
    Dim SLOT3_STATUS
    Dim SLOT4_STATUS
    Dim SLOT5_STATUS
    Dim SLOT3_UPDATER_STATUS
    Dim SLOT4_UPDATER_STATUS
    Dim SLOT5_UPDATER_STATUS


    ''' <summary>
    ''' The field is set before the setting, so the field and My.Settings both hold the "Not
    ''' Configured" marker by the time FOLDER_SCAN_AND_VERIFY runs.
    ''' </summary>
    Private Sub Button_HOME_SLOT3_SAVE_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT3_SAVE_CLR.Click

        SLOT3_SGPATH = "Not Configured"
        My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
        My.Settings.Save()

        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Prompts for slot 3's display name, limited to 45 characters, then saves it, rebuilds the
    ''' slot caption and refreshes.
    ''' </summary>
    Private Sub Button_HOME_SLOT3_NAME_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT3_NAME.Click

        ' VB string equality treats Nothing as equal to "", so an unset name is also replaced by
        ' the default here, which sends it down the first branch.
        If SLOT3_BUILDNAME = "" Then
            SLOT3_BUILDNAME = "SIM BUILD SLOT #3"
        End If

        If SLOT3_BUILDNAME = "SIM BUILD SLOT #3" Then
            SLOT3_BUILDNAME = InputBox("Enter a Build Name For Slot #3, 45 Char Limit.", "Slot #3 Build Name", "SIM BUILD SLOT #3")
            ' Count is the LINQ character count of the string. A 50-character entry shows the
            ' message and prompts again, and this branch offers the default name rather than the
            ' rejected text. Cancel returns "", which has 0 characters and ends the loop.
            Do Until SLOT3_BUILDNAME.Count <= 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT3_BUILDNAME = InputBox("Enter a Build Name For Slot #3, 45 Char Limit.", "Slot #3 Build Name", "SIM BUILD SLOT #3")
            Loop


        ElseIf SLOT3_BUILDNAME.Count > 0 Then
            ' This branch is reached for any custom name, because the empty case was replaced
            ' above. The current name is offered as the default so the user can edit it.
            SLOT3_BUILDNAME = InputBox("Enter a Build Name For Slot #3, 45 Char Limit.", "Slot #3 Build Name", SLOT3_BUILDNAME)
            Do Until SLOT3_BUILDNAME.Count <= 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                ' Here the new prompt shows the too-long text itself, so the user can trim it
                ' instead of retyping it.
                SLOT3_BUILDNAME = InputBox("Enter a Build Name For Slot #3, 45 Char Limit.", "Slot #3 Build Name", SLOT3_BUILDNAME)
            Loop
        End If

        ' Cancel, or clearing the box, leaves "" after the prompt. This puts the default name
        ' back, so an empty name is never saved.
        If SLOT3_BUILDNAME = "" Then
            SLOT3_BUILDNAME = "SIM BUILD SLOT #3"
        End If

        If SLOT3_BUILDNAME = "" Then
            SLOT3_BUILDNAME = "SIM BUILD SLOT #3"
        End If


        My.Settings.SLOT3_NAME = SLOT3_BUILDNAME
        My.Settings.Save()
        ' The caption has six lines, each indented by three spaces: name, sim and updater status,
        ' platform and branch, the two versions, sim path and saved-games path. For example, an
        ' unset saved-games path gives the last line "   SG Path: Not Configured".
        Button_SLOT3.Text = "   " & SLOT3_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT3_STATUS & ", Updater Status: " & SLOT3_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT3_PLATFORM & ", Branch: " & SLOT3_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT3_BUILDVERSION & ", Updater Version : " & SLOT3_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT3_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT3_SGPATH
        ' SG_SCAN and BUILD_NAMES_UPDATE run in this order, only after the new name is already
        ' saved and the caption is set.
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

    ''' <summary>
    ''' Puts back slot 3's default name without prompting, then follows the same save, caption and
    ''' refresh steps as the name button.
    ''' </summary>
    Private Sub Button_HOME_SLOT3_NAME_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT3_NAME_CLR.Click

        SLOT3_BUILDNAME = "SIM BUILD SLOT #3"
        My.Settings.SLOT3_NAME = SLOT3_BUILDNAME
        My.Settings.Save()
        Button_SLOT3.Text = "   " & SLOT3_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT3_STATUS & ", Updater Status: " & SLOT3_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT3_PLATFORM & ", Branch: " & SLOT3_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT3_BUILDVERSION & ", Updater Version : " & SLOT3_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT3_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT3_SGPATH
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

    ''' <summary>
    ''' A left click picks slot 4's install folder through the shared FolderBrowserDialog1. If the
    ''' dialog is cancelled, nothing is saved or rescanned.
    ''' </summary>
    Private Sub Button_HOME_SLOT4_PATH_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT4_PATH.Click

        FolderBrowserDialog1.Description = "Browse for DCS Install Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT4_BUILDPATH = FolderBrowserDialog1.SelectedPath
            My.Settings.SLOT4_MN_PATH = SLOT4_BUILDPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

        ' The description is cleared after each use, whether or not OK was pressed, because the
        ' other path buttons reuse the same dialog instance with their own descriptions.
        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' A right click lets the path be typed instead of browsed. A left press does nothing here and
    ''' is left to the Click handler.
    ''' </summary>
    Private Sub Button_HOME_SLOT4_PATH_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT4_PATH.MouseDown

        If e.Button = MouseButtons.Right Then

            ' The two prompts differ only in their default text: the marker when the path is
            ' unset, or else the current path for editing.
            If SLOT4_BUILDPATH = "Not Configured" Then
                SLOT4_BUILDPATH = InputBox("Enter a Build Path For Slot #4", "Slot #4 Build Path Alternate Entry", "Not Configured")
            Else
                SLOT4_BUILDPATH = InputBox("Enter a Build Path For Slot #4", "Slot #4 Build Path Altername Entry", SLOT4_BUILDPATH)
            End If

            ' InputBox returns "" on Cancel or empty input, and both map back to the marker.
            ' Unlike the dialog, Cancel here still saves and rescans. Typed text is stored as it
            ' is, with no check that the folder exists.
            If SLOT4_BUILDPATH = "" Then
                SLOT4_BUILDPATH = "Not Configured"
            End If

            My.Settings.SLOT4_MN_PATH = SLOT4_BUILDPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Resets slot 4's install path to the marker without asking, then saves and rescans.
    ''' </summary>
    Private Sub Button_HOME_SLOT4_PATH_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT4_PATH_CLR.Click

        SLOT4_BUILDPATH = "Not Configured"
        My.Settings.SLOT4_MN_PATH = SLOT4_BUILDPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Uses the same shared dialog as the install-path button, with its own description, to pick
    ''' slot 4's saved-games folder.
    ''' </summary>
    Private Sub Button_HOME_SLOT4_SAVE_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT4_SAVE.Click

        FolderBrowserDialog1.Description = "Browse for DCS User Profile / Saved Games Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT4_SGPATH = FolderBrowserDialog1.SelectedPath
            My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' Typed entry for slot 4's saved-games path. Cancel or empty input becomes "Not Configured",
    ''' as with the install path.
    ''' </summary>
    Private Sub Button_HOME_SLOT4_SAVE_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT4_SAVE.MouseDown

        If e.Button = MouseButtons.Right Then

            If SLOT4_SGPATH = "Not Configured" Then
                SLOT4_SGPATH = InputBox("Enter a Saved Games Path For Slot #4", "Slot #4 Saved Games Path Alternate Entry", "Not Configured")
            Else
                SLOT4_SGPATH = InputBox("Enter a Saved Games Path For Slot #4", "Slot #4 Saved Games Path Altername Entry", SLOT4_SGPATH)
            End If

            If SLOT4_SGPATH = "" Then
                SLOT4_SGPATH = "Not Configured"
            End If

            My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Resets slot 4's saved-games path to the marker, then saves and rescans.
    ''' </summary>
    Private Sub Button_HOME_SLOT4_SAVE_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT4_SAVE_CLR.Click

        SLOT4_SGPATH = "Not Configured"
        My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Follows the same rules as slot 3's name button: a 45-character limit, the default "SIM BUILD
    ''' SLOT #4", and an empty result turned back into the default.
    ''' </summary>
    Private Sub Button_HOME_SLOT4_NAME_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT4_NAME.Click

        If SLOT4_BUILDNAME = "" Then
            SLOT4_BUILDNAME = "SIM BUILD SLOT #4"
        End If

        If SLOT4_BUILDNAME = "SIM BUILD SLOT #4" Then
            SLOT4_BUILDNAME = InputBox("Enter a Build Name For Slot #4, 45 Char Limit.", "Slot #4 Build Name", "SIM BUILD SLOT #4")
            Do Until SLOT4_BUILDNAME.Count <= 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT4_BUILDNAME = InputBox("Enter a Build Name For Slot #4, 45 Char Limit.", "Slot #4 Build Name", "SIM BUILD SLOT #4")
            Loop


        ElseIf SLOT4_BUILDNAME.Count > 0 Then
            SLOT4_BUILDNAME = InputBox("Enter a Build Name For Slot #4, 45 Char Limit.", "Slot #4 Build Name", SLOT4_BUILDNAME)
            Do Until SLOT4_BUILDNAME.Count <= 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT4_BUILDNAME = InputBox("Enter a Build Name For Slot #4, 45 Char Limit.", "Slot #4 Build Name", SLOT4_BUILDNAME)
            Loop
        End If

        If SLOT4_BUILDNAME = "" Then
            SLOT4_BUILDNAME = "SIM BUILD SLOT #4"
        End If

        If SLOT4_BUILDNAME = "" Then
            SLOT4_BUILDNAME = "SIM BUILD SLOT #4"
        End If

        My.Settings.SLOT4_NAME = SLOT4_BUILDNAME
        My.Settings.Save()
        ' Uses the same six-line caption layout as slot 3, built from slot 4's fields.
        Button_SLOT4.Text = "   " & SLOT4_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT4_STATUS & ", Updater Status: " & SLOT4_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT4_PLATFORM & ", Branch: " & SLOT4_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT4_BUILDVERSION & ", Updater Version : " & SLOT4_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT4_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT4_SGPATH
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

    ''' <summary>
    ''' Resets slot 4's name to its default, then saves, rebuilds the caption and refreshes in the
    ''' same order as the name button.
    ''' </summary>
    Private Sub Button_HOME_SLOT4_NAME_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT4_NAME_CLR.Click

        SLOT4_BUILDNAME = "SIM BUILD SLOT #4"
        My.Settings.SLOT4_NAME = SLOT4_BUILDNAME
        My.Settings.Save()
        Button_SLOT4.Text = "   " & SLOT4_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT4_STATUS & ", Updater Status: " & SLOT4_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT4_PLATFORM & ", Branch: " & SLOT4_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT4_BUILDVERSION & ", Updater Version : " & SLOT4_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT4_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT4_SGPATH
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

    ''' <summary>
    ''' Dialog-based choice of slot 5's install folder. Nothing changes unless OK is pressed.
    ''' </summary>
    Private Sub Button_HOME_SLOT5_PATH_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT5_PATH.Click

        FolderBrowserDialog1.Description = "Browse for DCS Install Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT5_BUILDPATH = FolderBrowserDialog1.SelectedPath
            My.Settings.SLOT5_MN_PATH = SLOT5_BUILDPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' Right-click typed entry for slot 5's install path, using the same marker handling as slot 4.
    ''' </summary>
    Private Sub Button_HOME_SLOT5_PATH_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT5_PATH.MouseDown

        If e.Button = MouseButtons.Right Then

            If SLOT5_BUILDPATH = "Not Configured" Then
                SLOT5_BUILDPATH = InputBox("Enter a Build Path For Slot #5", "Slot #5 Build Path Alternate Entry", "Not Configured")
            Else
                SLOT5_BUILDPATH = InputBox("Enter a Build Path For Slot #5", "Slot #5 Build Path Altername Entry", SLOT5_BUILDPATH)
            End If

            If SLOT5_BUILDPATH = "" Then
                SLOT5_BUILDPATH = "Not Configured"
            End If

            My.Settings.SLOT5_MN_PATH = SLOT5_BUILDPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Resets slot 5's install path to the marker, then saves and rescans.
    ''' </summary>
    Private Sub Button_HOME_SLOT5_PATH_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT5_PATH_CLR.Click

        SLOT5_BUILDPATH = "Not Configured"
        My.Settings.SLOT5_MN_PATH = SLOT5_BUILDPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Dialog-based choice of slot 5's saved-games folder. The description is cleared afterwards
    ''' for the next user of the shared dialog.
    ''' </summary>
    Private Sub Button_HOME_SLOT5_SAVE_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT5_SAVE.Click

        FolderBrowserDialog1.Description = "Browse for DCS User Profile / Saved Games Folder"

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            SLOT5_SGPATH = FolderBrowserDialog1.SelectedPath
            My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

        FolderBrowserDialog1.Description = ""

    End Sub

    ''' <summary>
    ''' Right-click typed entry for slot 5's saved-games path. An empty result is stored as "Not
    ''' Configured".
    ''' </summary>
    Private Sub Button_HOME_SLOT5_SAVE_MouseDown(sender As Object, e As MouseEventArgs) Handles Button_HOME_SLOT5_SAVE.MouseDown

        If e.Button = MouseButtons.Right Then

            If SLOT5_SGPATH = "Not Configured" Then
                SLOT5_SGPATH = InputBox("Enter a Saved Games Path For Slot #5", "Slot #5 Saved Games Path Alternate Entry", "Not Configured")
            Else
                SLOT5_SGPATH = InputBox("Enter a Saved Games Path For Slot #5", "Slot #5 Saved Games Path Altername Entry", SLOT5_SGPATH)
            End If

            If SLOT5_SGPATH = "" Then
                SLOT5_SGPATH = "Not Configured"
            End If

            My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()

        End If

    End Sub

    ''' <summary>
    ''' Resets slot 5's saved-games path to the marker, then saves and rescans.
    ''' </summary>
    Private Sub Button_HOME_SLOT5_SAVE_CLR_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT5_SAVE_CLR.Click

        SLOT5_SGPATH = "Not Configured"
        My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Slot 5's name prompt keeps the same 45-character loop, default name and empty-name fallback
    ''' as slots 3 and 4.
    ''' </summary>
    Private Sub Button_HOME_SLOT5_NAME_Click(sender As Object, e As EventArgs) Handles Button_HOME_SLOT5_NAME.Click


        If SLOT5_BUILDNAME = "" Then
            SLOT5_BUILDNAME = "SIM BUILD SLOT #5"
        End If

        If SLOT5_BUILDNAME = "SIM BUILD SLOT #5" Then
            SLOT5_BUILDNAME = InputBox("Enter a Build Name For Slot #5, 45 Char Limit.", "Slot #5 Build Name", "SIM BUILD SLOT #5")
            Do Until SLOT5_BUILDNAME.Count <= 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT5_BUILDNAME = InputBox("Enter a Build Name For Slot #5, 45 Char Limit.", "Slot #5 Build Name", "SIM BUILD SLOT #5")
            Loop


        ElseIf SLOT5_BUILDNAME.Count > 0 Then
            SLOT5_BUILDNAME = InputBox("Enter a Build Name For Slot #5, 45 Char Limit.", "Slot #5 Build Name", SLOT5_BUILDNAME)
            Do Until SLOT5_BUILDNAME.Count <= 45
                MessageBox.Show("Build Name cannot exceed 45 characters")
                SLOT5_BUILDNAME = InputBox("Enter a Build Name For Slot #5, 45 Char Limit.", "Slot #5 Build Name", SLOT5_BUILDNAME)
            Loop
        End If

        If SLOT5_BUILDNAME = "" Then
            SLOT5_BUILDNAME = "SIM BUILD SLOT #5"
        End If

        If SLOT5_BUILDNAME = "" Then
            SLOT5_BUILDNAME = "SIM BUILD SLOT #5"
        End If


        My.Settings.SLOT5_NAME = SLOT5_BUILDNAME
        My.Settings.Save()
        ' Rebuilds slot 5's caption before SG_SCAN and BUILD_NAMES_UPDATE run, matching the order
        ' used for the other slots.
        Button_SLOT5.Text = "   " & SLOT5_BUILDNAME & Environment.NewLine & "   Sim Status: " & SLOT5_STATUS & ", Updater Status: " & SLOT5_UPDATER_STATUS & Environment.NewLine & "   Platform: " & SLOT5_PLATFORM & ", Branch: " & SLOT5_BRANCH & Environment.NewLine & "   Sim Version : " & SLOT5_BUILDVERSION & ", Updater Version : " & SLOT5_UPDATERVERSION & Environment.NewLine & "   Sim Path: " & SLOT5_BUILDPATH & Environment.NewLine & "   SG Path: " & SLOT5_SGPATH
        SG_SCAN()
        BUILD_NAMES_UPDATE()

    End Sub

End Class
