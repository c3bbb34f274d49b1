' Handles the profile-path menu for the selected build slot. A manual prompt and a clear command
' each write one of twelve slot path fields and its matching setting, then save settings and call
' FOLDER_SCAN_AND_VERIFY. Five navigate commands open the selected build's profile folder, its
' DCS.log, or its Logs, Screenshots or Tracks subfolder. MASTER_BUILD_SELECTION picks the slot for
' the write handlers by exact match against "SLOT-01" through "SLOT-12", while the navigate
' handlers read MASTER_BUILD_SELECTION_PROFILE_PATH instead of the slot fields. Both groups use
' the text "Not Configured" as the marker for an unset path.
Imports System.IO
Imports MetroSet_UI.Enums
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Prompts for the selected slot's Saved Games path, keeps the current value on an empty answer
    ''' (the unset marker when unset), then stores, saves and rescans. The twelve branches differ only in slot number and
    ''' must be kept in step.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_MANUAL_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_MANUAL.Click

        ' Each branch compares the selection text exactly, so a value outside SLOT-01 to SLOT-12
        ' changes no slot but still falls through to the save and rescan at the end.
        If MASTER_BUILD_SELECTION = "SLOT-01" Then
            ' An unset slot is prompted with the marker itself as the default text, so pressing OK
            ' without editing writes "Not Configured" straight back; an emptied box or Cancel is
            ' left to the empty check below.
            If SLOT1_SGPATH = "Not Configured" Then
                SLOT1_SGPATH = InputBox("Enter a Saved Games Path For Slot #1", "Slot #1 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                ' A configured slot routes the answer through PATH_OR_CURRENT, so an empty answer
                ' already comes back as the old path here; for example with "D:\SG\DCS" stored,
                ' Cancel gives "" and the slot keeps "D:\SG\DCS". Any non-empty text, even a
                ' single space, is stored exactly as typed, with no trimming or existence check.
                SLOT1_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #1", "Slot #1 Saved Games Path Altername Entry", SLOT1_SGPATH), SLOT1_SGPATH) ' Gathers Path For User's Profile Items
            End If

            ' InputBox returns "" both when the box is emptied and when Cancel is pressed. Either
            ' action therefore keeps a configured path, and leaves an unset slot unset.
            If SLOT1_SGPATH = "" Then
                SLOT1_SGPATH = "Not Configured"
            End If

            ' Only the in-memory setting changes here; it reaches disk through the single
            ' My.Settings.Save call after all the branches.
            My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
            ' Each later branch pairs SLOTn_SGPATH with My.Settings.SLOTn_SG_PATH of the same n,
            ' and a mismatched number would write this slot's path into another slot's setting.
            If SLOT2_SGPATH = "Not Configured" Then
                SLOT2_SGPATH = InputBox("Enter a Saved Games Path For Slot #2", "Slot #2 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT2_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #2", "Slot #2 Saved Games Path Altername Entry", SLOT2_SGPATH), SLOT2_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT2_SGPATH = "" Then
                SLOT2_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
            If SLOT3_SGPATH = "Not Configured" Then
                SLOT3_SGPATH = InputBox("Enter a Saved Games Path For Slot #3", "Slot #3 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT3_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #3", "Slot #3 Saved Games Path Altername Entry", SLOT3_SGPATH), SLOT3_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT3_SGPATH = "" Then
                SLOT3_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
            If SLOT4_SGPATH = "Not Configured" Then
                SLOT4_SGPATH = InputBox("Enter a Saved Games Path For Slot #4", "Slot #4 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT4_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #4", "Slot #4 Saved Games Path Altername Entry", SLOT4_SGPATH), SLOT4_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT4_SGPATH = "" Then
                SLOT4_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
            If SLOT5_SGPATH = "Not Configured" Then
                SLOT5_SGPATH = InputBox("Enter a Saved Games Path For Slot #5", "Slot #5 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT5_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #5", "Slot #5 Saved Games Path Altername Entry", SLOT5_SGPATH), SLOT5_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT5_SGPATH = "" Then
                SLOT5_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
            If SLOT6_SGPATH = "Not Configured" Then
                SLOT6_SGPATH = InputBox("Enter a Saved Games Path For Slot #6", "Slot #6 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT6_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #6", "Slot #6 Saved Games Path Altername Entry", SLOT6_SGPATH), SLOT6_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT6_SGPATH = "" Then
                SLOT6_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
            If SLOT7_SGPATH = "Not Configured" Then
                SLOT7_SGPATH = InputBox("Enter a Saved Games Path For Slot #7", "Slot #7 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT7_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #7", "Slot #7 Saved Games Path Altername Entry", SLOT7_SGPATH), SLOT7_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT7_SGPATH = "" Then
                SLOT7_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT7_SG_PATH = SLOT7_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
            If SLOT8_SGPATH = "Not Configured" Then
                SLOT8_SGPATH = InputBox("Enter a Saved Games Path For Slot #8", "Slot #8 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT8_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #8", "Slot #8 Saved Games Path Altername Entry", SLOT8_SGPATH), SLOT8_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT8_SGPATH = "" Then
                SLOT8_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT8_SG_PATH = SLOT8_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
            If SLOT9_SGPATH = "Not Configured" Then
                SLOT9_SGPATH = InputBox("Enter a Saved Games Path For Slot #9", "Slot #9 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT9_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #9", "Slot #9 Saved Games Path Altername Entry", SLOT9_SGPATH), SLOT9_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT9_SGPATH = "" Then
                SLOT9_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT9_SG_PATH = SLOT9_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
            If SLOT10_SGPATH = "Not Configured" Then
                SLOT10_SGPATH = InputBox("Enter a Saved Games Path For Slot #10", "Slot #10 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT10_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #10", "Slot #10 Saved Games Path Altername Entry", SLOT10_SGPATH), SLOT10_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT10_SGPATH = "" Then
                SLOT10_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT10_SG_PATH = SLOT10_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
            If SLOT11_SGPATH = "Not Configured" Then
                SLOT11_SGPATH = InputBox("Enter a Saved Games Path For Slot #11", "Slot #11 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT11_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #11", "Slot #11 Saved Games Path Altername Entry", SLOT11_SGPATH), SLOT11_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT11_SGPATH = "" Then
                SLOT11_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT11_SG_PATH = SLOT11_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
            If SLOT12_SGPATH = "Not Configured" Then
                SLOT12_SGPATH = InputBox("Enter a Saved Games Path For Slot #12", "Slot #12 Saved Games Path Alternate Entry", "Not Configured") ' Gathers Path For User's Profile Items
            Else
                SLOT12_SGPATH = PATH_OR_CURRENT(InputBox("Enter a Saved Games Path For Slot #12", "Slot #12 Saved Games Path Altername Entry", SLOT12_SGPATH), SLOT12_SGPATH) ' Gathers Path For User's Profile Items
            End If

            If SLOT12_SGPATH = "" Then
                SLOT12_SGPATH = "Not Configured"
            End If


            My.Settings.SLOT12_SG_PATH = SLOT12_SGPATH
        End If

        ' One Save covers whichever branch ran, and it comes before FOLDER_SCAN_AND_VERIFY so the
        ' stored settings already hold the new path when the rescan is called.
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Resets the selected slot to the unset marker with no prompt, then saves and rescans in the
    ''' same order as the manual entry; the next manual prompt for that slot then takes its unset
    ''' branch.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_CLEAR_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Click
        If MASTER_BUILD_SELECTION = "SLOT-01" Then
            SLOT1_SGPATH = "Not Configured"
            ' The field and the setting get the same value, so the in-memory slot and the stored
            ' setting agree before Save runs.
            My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
            SLOT2_SGPATH = "Not Configured"
            My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
            SLOT3_SGPATH = "Not Configured"
            My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
            SLOT4_SGPATH = "Not Configured"
            My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
            SLOT5_SGPATH = "Not Configured"
            My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
            SLOT6_SGPATH = "Not Configured"
            My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
            SLOT7_SGPATH = "Not Configured"
            My.Settings.SLOT7_SG_PATH = SLOT7_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
            SLOT8_SGPATH = "Not Configured"
            My.Settings.SLOT8_SG_PATH = SLOT8_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
            SLOT9_SGPATH = "Not Configured"
            My.Settings.SLOT9_SG_PATH = SLOT9_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
            SLOT10_SGPATH = "Not Configured"
            My.Settings.SLOT10_SG_PATH = SLOT10_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
            SLOT11_SGPATH = "Not Configured"
            My.Settings.SLOT11_SG_PATH = SLOT11_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
            SLOT12_SGPATH = "Not Configured"
            My.Settings.SLOT12_SG_PATH = SLOT12_SGPATH
        End If

        ' Save and rescan run even when no slot matched the selection.
        My.Settings.Save()
        FOLDER_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Opens the profile folder only when the path is set and the directory exists. Because And
    ''' evaluates both sides, DirectoryExists is also called with the marker text. A set path whose
    ''' directory is absent matches neither branch, so the click logs nothing.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE_Click(Sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Click

        If Not (MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured") And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_PROFILE_PATH) = True Then
            ' Each log entry starts on a new line with CUR_DATE, TIME and CAT_APP as its prefix,
            ' and is written before Process.Start is called.
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Selected Build's User Profile Folder")
            Process.Start(MASTER_BUILD_SELECTION_PROFILE_PATH)
        ElseIf MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured" And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_PROFILE_PATH) = False Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Selected Build's User Profile Folder Not Set")
        End If

    End Sub

    ''' <summary>
    ''' Builds the log path by appending "/Logs/" and "DCS.log" to the profile path, so "D:\SG\DCS"
    ''' becomes "D:\SG\DCS/Logs/DCS.log", which Windows accepts with the mixed slashes. The same
    ''' string is checked and then passed to Process.Start, so the two must stay identical.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_DCS_LOG_NAVIGATE_Click(Sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_DCS_LOG_NAVIGATE.Click

        If Not (MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured") And My.Computer.FileSystem.FileExists(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Logs/" & "DCS.log") = True Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Selected Build's DCS.log")
            Process.Start(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Logs/" & "DCS.log")
        ElseIf MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured" And My.Computer.FileSystem.FileExists(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Logs/" & "DCS.log") = False Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Selected Build's User Profile Folder Not Set")
        End If

    End Sub

    ''' <summary>
    ''' Follows the profile-folder pattern, checking and opening the Logs subfolder with a trailing
    ''' slash.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_LOGS_NAVIGATE_Click(Sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_LOGS_NAVIGATE.Click

        If Not (MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured") And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Logs/") = True Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Selected Build's Logs Folder")
            Process.Start(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Logs/")
        ElseIf MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured" And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Logs/") = False Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Selected Build's User Profile Folder Not Set")
        End If

    End Sub

    ''' <summary>
    ''' Follows the profile-folder pattern for the Screenshots subfolder; a set profile without that
    ''' folder logs nothing.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_SCREENSHOTS_NAVIGATE_Click(Sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_SCREENSHOTS_NAVIGATE.Click

        If Not (MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured") And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Screenshots/") = True Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Selected Build's Screenshots Folder")
            Process.Start(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Screenshots/")
        ElseIf MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured" And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Screenshots/") = False Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Selected Build's User Profile Folder Not Set")
        End If

    End Sub

    ''' <summary>
    ''' Follows the profile-folder pattern for the Tracks subfolder, opening the path only after
    ''' DirectoryExists confirms it.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_TRACKS_NAVIGATE_Click(Sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_TRACKS_NAVIGATE.Click

        If Not (MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured") And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Tracks/") = True Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Selected Build's Tracks Folder")
            Process.Start(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Tracks/")
        ElseIf MASTER_BUILD_SELECTION_PROFILE_PATH = "Not Configured" And My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_PROFILE_PATH & "/Tracks") = False Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Selected Build's User Profile Folder Not Set")
        End If

    End Sub

    ''' <summary>
    ''' Returns the prompt's answer, or the current value when the answer is empty.
    ''' </summary>
    Private Function PATH_OR_CURRENT(ANSWER As String, CURRENT As String) As String
        ' Only the exact empty string counts as no answer, which is what InputBox returns both for
        ' Cancel and for a cleared box; whitespace such as " " is returned as the answer.
        If ANSWER = "" Then
            Return CURRENT
        End If
        Return ANSWER
    End Function


End Class
