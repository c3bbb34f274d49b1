' Lets the user set, type in, clear and open the folders tied to twelve numbered build slots: each
' slot has a sim install path and a user-profile path. The handlers that change a path branch on
' the string MASTER_BUILD_SELECTION ("SLOT-01" to "SLOT-12"). They write the new value to the
' slot's form field and to the matching My.Settings entry, so the field and the saved setting hold
' the same text. They then persist the settings with My.Settings.Save and call
' FOLDER_SCAN_AND_VERIFY, in that order, after the fields are updated. The literal "Not
' Configured" is the shared marker for a slot with no path, and the clear and manual-entry
' handlers produce it. The open-folder handler does not read the slot fields; it uses
' MASTER_BUILD_SELECTION_SIM_PATH.
Imports System.IO
Imports System.IO.Directory
Imports System.IO.Path
Imports Newtonsoft.Json
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'Simple Public Variables:
    'Global Strings For Storing Build Paths:
    Public SLOT8_SGPATH As String
    ''' <summary>
    ''' Profile (SG) path for slot 12. Only the profile browse handler below assigns it, always
    ''' together with My.Settings.SLOT12_SG_PATH, so the two hold the same string after a browse.
    ''' </summary>
    Public SLOT12_SGPATH As String
    ''' <summary>
    ''' Picks the sim install folder for the selected slot with the shared FOLDER_DIALOG_MAIN. Only
    ''' an OK result changes anything, so Cancel leaves the field, the setting and the scan
    ''' untouched.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SIM_PATH_BROWSE_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_SIM_PATH_BROWSE.Click
        ' The build menu is closed before the modal dialog is shown. The profile browse handler
        ' below does not close it.
        MASTER_BUILD_MENU.Close()
        FOLDER_DIALOG_MAIN.Description = "Browse for DCS Install Folder"
        ' The dialog opens at the application's startup folder, not at the slot's current path.
        FOLDER_DIALOG_MAIN.SelectedPath = System.Windows.Forms.Application.StartupPath
        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            'UPDATE BUILD PATH AND CONFIG FILE:
            If MASTER_BUILD_SELECTION = "SLOT-01" Then
                SLOT1_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
                SLOT2_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT2_MN_PATH = SLOT2_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
                SLOT3_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT3_MN_PATH = SLOT3_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
                SLOT4_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT4_MN_PATH = SLOT4_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
                SLOT5_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT5_MN_PATH = SLOT5_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
                SLOT6_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT6_MN_PATH = SLOT6_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
                SLOT7_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT7_MN_PATH = SLOT7_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
                SLOT8_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT8_MN_PATH = SLOT8_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
                SLOT9_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT9_MN_PATH = SLOT9_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
                SLOT10_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT10_MN_PATH = SLOT10_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
                SLOT11_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT11_MN_PATH = SLOT11_BUILDPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
                SLOT12_BUILDPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT12_MN_PATH = SLOT12_BUILDPATH
            End If
            ' Save runs once after the If chain, covering whichever slot was written. The scan is
            ' called after the field assignment, so it sees the new path.
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()
        End If
        ' FOLDER_DIALOG_MAIN is shared with the profile browse handler, which sets its own
        ' Description. Clearing it here on both the OK and Cancel paths keeps this caption from
        ' remaining on the dialog object.
        FOLDER_DIALOG_MAIN.Description = ""
    End Sub


    ''' <summary>
    ''' Lets the user type the sim path for the selected slot through an InputBox. Unlike the browse
    ''' handler, this handler always saves settings and rescans, even if the text did not change.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SIM_PATH_MANUAL_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_SIM_PATH_MANUAL.Click
        ' Each slot branch has two cases. If the slot holds the "Not Configured" marker, the box
        ' is prefilled with that marker and its result is stored as is. Otherwise the box is
        ' prefilled with the current path, and the entry is passed to PATH_OR_CURRENT with the
        ' current path; its return value becomes the new path.
        If MASTER_BUILD_SELECTION = "SLOT-01" Then
            If SLOT1_BUILDPATH = "Not Configured" Then
                ' Example: slot 1 is unset and the user presses OK without editing. The stored
                ' value is the literal "Not Configured" again, because that was the prefilled
                ' text.
                SLOT1_BUILDPATH = InputBox("Enter a Build Path For Slot #1", "Slot #1 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT1_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #1", "Slot #1 Build Path Altername Entry",
                                   SLOT1_BUILDPATH), SLOT1_BUILDPATH)
            End If
            ' InputBox returns an empty string both when the user clears the text and when they
            ' press Cancel, so either way a configured path is kept and an unset slot stays Not
            ' Configured rather than an empty path.
            If SLOT1_BUILDPATH = "" Then
                SLOT1_BUILDPATH = "Not Configured"
            End If
            ' The setting is assigned in every slot-1 pass, changed or not. The empty-to-marker
            ' step above guarantees that an empty string never reaches My.Settings.
            My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
            ' Slots 2 to 12 repeat the slot-1 pattern with their own field and setting. An edit to
            ' one branch has to be mirrored in the other eleven, or the slots will behave
            ' differently.
            If SLOT2_BUILDPATH = "Not Configured" Then
                SLOT2_BUILDPATH = InputBox("Enter a Build Path For Slot #2", "Slot #2 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT2_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #2", "Slot #2 Build Path Altername Entry",
                                   SLOT2_BUILDPATH), SLOT2_BUILDPATH)
            End If
            If SLOT2_BUILDPATH = "" Then
                SLOT2_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT2_MN_PATH = SLOT2_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
            If SLOT3_BUILDPATH = "Not Configured" Then
                SLOT3_BUILDPATH = InputBox("Enter a Build Path For Slot #3", "Slot #3 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT3_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #3", "Slot #3 Build Path Altername Entry",
                                   SLOT3_BUILDPATH), SLOT3_BUILDPATH)
            End If
            If SLOT3_BUILDPATH = "" Then
                SLOT3_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT3_MN_PATH = SLOT3_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
            If SLOT4_BUILDPATH = "Not Configured" Then
                SLOT4_BUILDPATH = InputBox("Enter a Build Path For Slot #4", "Slot #4 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT4_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #4", "Slot #4 Build Path Altername Entry",
                                   SLOT4_BUILDPATH), SLOT4_BUILDPATH)
            End If
            If SLOT4_BUILDPATH = "" Then
                SLOT4_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT4_MN_PATH = SLOT4_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
            If SLOT5_BUILDPATH = "Not Configured" Then
                SLOT5_BUILDPATH = InputBox("Enter a Build Path For Slot #5", "Slot #5 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT5_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #5", "Slot #5 Build Path Altername Entry",
                                   SLOT5_BUILDPATH), SLOT5_BUILDPATH)
            End If
            If SLOT5_BUILDPATH = "" Then
                SLOT5_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT5_MN_PATH = SLOT5_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
            If SLOT6_BUILDPATH = "Not Configured" Then
                SLOT6_BUILDPATH = InputBox("Enter a Build Path For Slot #6", "Slot #6 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT6_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #6", "Slot #6 Build Path Altername Entry",
                                   SLOT6_BUILDPATH), SLOT6_BUILDPATH)
            End If
            If SLOT6_BUILDPATH = "" Then
                SLOT6_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT6_MN_PATH = SLOT6_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
            If SLOT7_BUILDPATH = "Not Configured" Then
                SLOT7_BUILDPATH = InputBox("Enter a Build Path For Slot #7", "Slot #7 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT7_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #7", "Slot #7 Build Path Altername Entry",
                                   SLOT7_BUILDPATH), SLOT7_BUILDPATH)
            End If
            If SLOT7_BUILDPATH = "" Then
                SLOT7_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT7_MN_PATH = SLOT7_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
            If SLOT8_BUILDPATH = "Not Configured" Then
                SLOT8_BUILDPATH = InputBox("Enter a Build Path For Slot #8", "Slot #8 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT8_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #8", "Slot #8 Build Path Altername Entry",
                                   SLOT8_BUILDPATH), SLOT8_BUILDPATH)
            End If
            If SLOT8_BUILDPATH = "" Then
                SLOT8_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT8_MN_PATH = SLOT8_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
            If SLOT9_BUILDPATH = "Not Configured" Then
                SLOT9_BUILDPATH = InputBox("Enter a Build Path For Slot #9", "Slot #9 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT9_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #9", "Slot #9 Build Path Altername Entry",
                                   SLOT9_BUILDPATH), SLOT9_BUILDPATH)
            End If
            If SLOT9_BUILDPATH = "" Then
                SLOT9_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT9_MN_PATH = SLOT9_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
            If SLOT10_BUILDPATH = "Not Configured" Then
                SLOT10_BUILDPATH = InputBox("Enter a Build Path For Slot #10", "Slot #10 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT10_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #10", "Slot #10 Build Path Altername Entry",
                                   SLOT10_BUILDPATH), SLOT10_BUILDPATH)
            End If
            If SLOT10_BUILDPATH = "" Then
                SLOT10_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT10_MN_PATH = SLOT10_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
            If SLOT11_BUILDPATH = "Not Configured" Then
                SLOT11_BUILDPATH = InputBox("Enter a Build Path For Slot #11", "Slot #11 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT11_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #11", "Slot #11 Build Path Altername Entry",
                                   SLOT11_BUILDPATH), SLOT11_BUILDPATH)
            End If
            If SLOT11_BUILDPATH = "" Then
                SLOT11_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT11_MN_PATH = SLOT11_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
            If SLOT12_BUILDPATH = "Not Configured" Then
                SLOT12_BUILDPATH = InputBox("Enter a Build Path For Slot #12", "Slot #12 Build Path Alternate Entry",
                                   "Not Configured")
            Else
                SLOT12_BUILDPATH = PATH_OR_CURRENT(InputBox("Enter a Build Path For Slot #12", "Slot #12 Build Path Altername Entry",
                                   SLOT12_BUILDPATH), SLOT12_BUILDPATH)
            End If
            If SLOT12_BUILDPATH = "" Then
                SLOT12_BUILDPATH = "Not Configured"
            End If
            My.Settings.SLOT12_MN_PATH = SLOT12_BUILDPATH
        End If
        ' One Save covers the whole If chain. It also runs when the selection matched no slot, in
        ' which case nothing was changed.
        My.Settings.Save()
        ' The rescan follows the Save, so it runs on the persisted values.
        FOLDER_SCAN_AND_VERIFY()
    End Sub

    ''' <summary>
    ''' Resets the selected slot's sim path to the "Not Configured" marker, with no confirmation.
    ''' This is the same value the manual-entry and open-folder handlers test for as "unset". The
    ''' slot's profile (SG) path is left as it is.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SIM_PATH_CLEAR_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_SIM_PATH_CLEAR.Click
        If MASTER_BUILD_SELECTION = "SLOT-01" Then
            SLOT1_BUILDPATH = "Not Configured"
            ' The field and the setting both receive the marker, so after a restart the slot still
            ' reads as unset.
            My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
            SLOT2_BUILDPATH = "Not Configured"
            My.Settings.SLOT2_MN_PATH = SLOT2_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
            SLOT3_BUILDPATH = "Not Configured"
            My.Settings.SLOT3_MN_PATH = SLOT3_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
            SLOT4_BUILDPATH = "Not Configured"
            My.Settings.SLOT4_MN_PATH = SLOT4_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
            SLOT5_BUILDPATH = "Not Configured"
            My.Settings.SLOT5_MN_PATH = SLOT5_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
            SLOT6_BUILDPATH = "Not Configured"
            My.Settings.SLOT6_MN_PATH = SLOT6_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
            SLOT7_BUILDPATH = "Not Configured"
            My.Settings.SLOT7_MN_PATH = SLOT7_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
            SLOT8_BUILDPATH = "Not Configured"
            My.Settings.SLOT8_MN_PATH = SLOT8_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
            SLOT9_BUILDPATH = "Not Configured"
            My.Settings.SLOT9_MN_PATH = SLOT9_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
            SLOT10_BUILDPATH = "Not Configured"
            My.Settings.SLOT10_MN_PATH = SLOT10_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
            SLOT11_BUILDPATH = "Not Configured"
            My.Settings.SLOT11_MN_PATH = SLOT11_BUILDPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
            SLOT12_BUILDPATH = "Not Configured"
            My.Settings.SLOT12_MN_PATH = SLOT12_BUILDPATH
        End If
        ' Saved and rescanned even when the selection matched no branch.
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()
    End Sub

    ''' <summary>
    ''' Opens the selected build's sim folder in the shell, using MASTER_BUILD_SELECTION_SIM_PATH
    ''' rather than a SLOTn_BUILDPATH field.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SIM_PATH_NAVIGATE_Click(Sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Click
        ' VB's And does not short-circuit, so DirectoryExists is evaluated even when the path is
        ' the marker. The folder is opened only when both tests pass.
        If MASTER_BUILD_SELECTION_SIM_PATH <> "Not Configured" And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
            ' Log lines begin with a newline and then the CUR_DATE, TIME and CAT_APP prefixes, so
            ' each message starts on its own line in the home log.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Selected Build's Sim Folder")
            ' Process.Start on a directory path opens that folder through the Windows shell.
            Process.Start(MASTER_BUILD_SELECTION_SIM_PATH)
        ElseIf MASTER_BUILD_SELECTION_SIM_PATH = "Not Configured" And Not My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Selected Build's Sim Folder Not Set")
        End If
    End Sub

    ''' <summary>
    ''' Picks the user-profile (saved games) folder for the selected slot. It uses the same
    ''' dialog-then-branch pattern as the sim browse handler, but writes SLOTn_SGPATH and the
    ''' SLOTn_SG_PATH setting instead of the build path.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_BROWSE_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_BROWSE.Click
        FOLDER_DIALOG_MAIN.Description = "Browse for DCS User Profile / Saved Games Folder"
        ' The dialog starts at the current user's profile folder from
        ' Environment.SpecialFolder.UserProfile, not at the slot's current value.
        FOLDER_DIALOG_MAIN.SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        ' As in the sim browse handler, only an OK result writes, saves and rescans. Cancel leaves
        ' everything unchanged.
        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            'UPDATE BUILD PATH AND CONFIG FILE:
            If MASTER_BUILD_SELECTION = "SLOT-01" Then
                SLOT1_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
                SLOT2_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
                SLOT3_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
                SLOT4_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
                SLOT5_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
                SLOT6_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
                SLOT7_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT7_SG_PATH = SLOT7_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
                SLOT8_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT8_SG_PATH = SLOT8_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
                SLOT9_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT9_SG_PATH = SLOT9_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
                SLOT10_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT10_SG_PATH = SLOT10_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
                SLOT11_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT11_SG_PATH = SLOT11_SGPATH
            ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
                SLOT12_SGPATH = FOLDER_DIALOG_MAIN.SelectedPath
                My.Settings.SLOT12_SG_PATH = SLOT12_SGPATH
            End If
            ' Save then rescan, in the same order as the sim path handlers, so the scan sees the
            ' new profile path.
            My.Settings.Save()
            FOLDER_SCAN_AND_VERIFY()
        End If
        ' Clears the caption on the OK and Cancel paths alike, so this caption does not remain on
        ' the shared FOLDER_DIALOG_MAIN.
        FOLDER_DIALOG_MAIN.Description = ""
    End Sub


End Class
