' Handles the main form's local-source menus. The click handlers for slots 9 to 12 and the clear
' item copy a slot's build name and path into the shared LOCAL_SOURCE_NAME and LOCAL_SOURCE_PATH
' fields, then hand off to LOCAL_SOURCE_SELECT, so those fields must be set before that call. The
' settings menu's hover handlers record the slot under the pointer and its stored path, then run
' MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK. Two backup routines rename an existing
' dcs_local_source.txt to a timestamped name in one of two build folders, and a clear-all item
' resets every slot to "Not Configured" and redraws its menu label.
Imports Newtonsoft.Json
Imports MetroSet_UI.Forms
Imports System.IO
Imports System.Security.Permissions
Imports System.Math
Imports System.Management
Imports MetroSet_UI.Extender
Imports Microsoft.VisualBasic.FileIO

Partial Public Class FORM_MAIN
    Inherits MetroSetForm
    ''' <summary>
    ''' The slot 9 to 12 click handlers copy these build values as they stand, so an unset field
    ''' reaches LOCAL_SOURCE_SELECT as Nothing.
    ''' </summary>
    Public SLOT9_BUILDPATH As String
    Public SLOT9_BUILDNAME As String
    Public SLOT11_BUILDPATH As String
    Public SLOT11_BUILDNAME As String
    Public SLOT12_BUILDPATH As String
    Public SLOT12_BUILDNAME As String
    ''' <summary>
    ''' These two fields are declared without a type, so they hold Object. The handlers store either
    ''' a slot's build strings or the literal "Not Configured" in them.
    ''' </summary>
    Public LOCAL_SOURCE_PATH
    Public LOCAL_SOURCE_NAME
    ''' <summary>
    ''' Each slot keeps its own local source name and path for the settings menu labels. The
    ''' clear-all handler overwrites every pair, and the hover handlers read only the path half.
    ''' </summary>
    Public SLOT1_LOCAL_SOURCE_PATH
    Public SLOT1_LOCAL_SOURCE_NAME
    Public SLOT2_LOCAL_SOURCE_PATH
    Public SLOT2_LOCAL_SOURCE_NAME
    Public SLOT3_LOCAL_SOURCE_PATH
    Public SLOT3_LOCAL_SOURCE_NAME
    Public SLOT4_LOCAL_SOURCE_NAME
    Public SLOT5_LOCAL_SOURCE_PATH
    Public SLOT5_LOCAL_SOURCE_NAME
    Public SLOT6_LOCAL_SOURCE_PATH
    Public SLOT6_LOCAL_SOURCE_NAME
    Public SLOT7_LOCAL_SOURCE_PATH
    Public SLOT7_LOCAL_SOURCE_NAME
    Public SLOT8_LOCAL_SOURCE_PATH
    Public SLOT8_LOCAL_SOURCE_NAME
    Public SLOT9_LOCAL_SOURCE_PATH
    Public SLOT9_LOCAL_SOURCE_NAME
    Public SLOT10_LOCAL_SOURCE_PATH
    Public SLOT10_LOCAL_SOURCE_NAME
    Public SLOT11_LOCAL_SOURCE_PATH
    Public SLOT11_LOCAL_SOURCE_NAME
    Public SLOT12_LOCAL_SOURCE_PATH
    Public SLOT12_LOCAL_SOURCE_NAME
    ''' <summary>
    ''' Holds the path of the slot most recently hovered in the settings menu and is set just before
    ''' MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK runs. It keeps the last hovered slot whether or not
    ''' that slot is then clicked.
    ''' </summary>
    Public MASTER_BUILD_SELECTION_LOCALSOURCE_PATH As String

    ''' <summary>
    ''' LOCAL_SOURCE_SELECT takes no arguments, so the chosen slot reaches it through these two
    ''' fields. Calling it before the assignments would leave it with the previous slot's values.
    ''' </summary>
    Private Sub LOCAL_SOURCE_MENU_SLOT_09_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_09.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #9 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT9_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT9_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    ''' <summary>
    ''' Slot 10 follows the same sequence as slot 9, and only the log text and the source fields
    ''' differ among these four handlers.
    ''' </summary>
    Private Sub LOCAL_SOURCE_MENU_SLOT_010_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_10.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #10 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT10_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT10_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_011_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_11.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #11 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT11_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT11_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub LOCAL_SOURCE_MENU_SLOT_012_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_12.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #12 LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = SLOT12_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT12_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    ''' <summary>
    ''' Clearing stores the literal "Not Configured" in both fields and still calls
    ''' LOCAL_SOURCE_SELECT. That routine therefore receives the same text the clear-all item writes
    ''' into every slot.
    ''' </summary>
    Private Sub LOCAL_SOURCE_MENU_SLOT_CLEAR_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_MENU_SLOT_CLEAR.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "CLEAR LOCAL SOURCE SELECTED")
        LOCAL_SOURCE_NAME = "Not Configured"
        LOCAL_SOURCE_PATH = "Not Configured"
        LOCAL_SOURCE_SELECT()
    End Sub
    ''' <summary>
    ''' Renames dcs_local_source.txt inside SELECTED_BUILDPATH instead of copying it. After a
    ''' successful rename the original name is free for a new file.
    ''' </summary>
    Private Sub BACKUP_LOCAL_SOURCE()
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing up old Local Source File")
            Dim NEW_LOCAL_SOURCE_NAME = "dcs_local_source.txt"
            ' Inserts an underscore and the current local time before the extension, giving
            ' dcs_local_source_MMddyyyy_HHmmss.txt on a 24-hour clock. Because the stamp goes down
            ' only to seconds, two backups in the same second produce the same target name.
            NEW_LOCAL_SOURCE_NAME = NEW_LOCAL_SOURCE_NAME.Replace(".txt", "_" + DateTime.Now.ToString("MMddyyyy_HHmmss") + ".txt")
            ' The Visual Basic Rename throws when the source file is absent or the target already
            ' exists. A folder without the file, or a repeat within the same second, therefore
            ' lands in the Catch.
            Rename(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_BUILDPATH & "\" & NEW_LOCAL_SOURCE_NAME)
        Catch ex As Exception
            ' Every failure is reduced to this one warning line and the exception is discarded.
            ' The caller gets no signal and carries on whether or not the old file was moved.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Backup old Options.lua")
        End Try
    End Sub
    ''' <summary>
    ''' Identical to BACKUP_LOCAL_SOURCE except that the folder comes from SELECTED_BUILDPATH_NOW.
    ''' The choice of routine decides which build folder's file is renamed.
    ''' </summary>
    Private Sub BACKUP_LOCAL_SOURCE_NOW()
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing up old Local Source File")
            Dim NEW_LOCAL_SOURCE_NAME = "dcs_local_source.txt"
            NEW_LOCAL_SOURCE_NAME = NEW_LOCAL_SOURCE_NAME.Replace(".txt", "_" + DateTime.Now.ToString("MMddyyyy_HHmmss") + ".txt")
            Rename(SELECTED_BUILDPATH_NOW & "\dcs_local_source.txt", SELECTED_BUILDPATH_NOW & "\" & NEW_LOCAL_SOURCE_NAME)
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Backup old Options.lua")
        End Try
    End Sub
    ''' <summary>
    ''' Hovering, not clicking, sets the selected slot: the tag "SLOT1" and slot 1's stored path go
    ''' into form-level fields. MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK takes no arguments, so it sees
    ''' the slot only through those fields.
    ''' </summary>
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT01_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT01.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT1"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT1_LOCAL_SOURCE_PATH
        ' The two assignments must come first, or the check would see the previously hovered slot.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT02_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT02.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT2"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT2_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT03_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT03.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT3"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT3_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT04_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT04.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT4"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT4_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT05_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT05.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT5"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT5_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT06_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT06.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT6"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT6_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT07_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT07.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT7"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT7_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT08_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT08.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT8"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT8_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT09_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT09.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT9"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT9_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    ''' <summary>
    ''' The tags written by these handlers run "SLOT1" through "SLOT12", without the leading zero
    ''' used in the control names SLOT01 to SLOT09.
    ''' </summary>
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT010_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT10.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT10"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT10_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT011_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT11.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT11"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT11_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_SLOT012_MouseHover(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_SLOT12.MouseHover
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT12"
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT12_LOCAL_SOURCE_PATH
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
    End Sub
    ''' <summary>
    ''' Resets all twelve slots in one pass and leaves LOCAL_SOURCE_NAME and LOCAL_SOURCE_PATH as
    ''' "Not Configured". Unlike the single clear item, it does not call LOCAL_SOURCE_SELECT.
    ''' </summary>
    Private Sub LOCAL_SOURCE_SETTINGS_MENU_CLEARALL_Click(sender As Object, e As EventArgs) Handles LOCAL_SOURCE_SETTINGS_MENU_CLEARALL.Click
        LOCAL_SOURCE_NAME = "Not Configured"
        LOCAL_SOURCE_PATH = "Not Configured"
        ' Each slot takes the text through LOCAL_SOURCE_NAME and LOCAL_SOURCE_PATH rather than
        ' from a literal, so the two assignments above must stay first.
        SLOT1_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT1_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        ' The label has three lines: the heading, the name, then the path. A cleared slot shows
        ' "Slot #1 Local Source:" followed by "Not Configured" twice.
        LOCAL_SOURCE_SETTINGS_MENU_SLOT01.Text = "Slot #1 Local Source: " & Environment.NewLine & SLOT1_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT1_LOCAL_SOURCE_PATH
        SLOT2_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT2_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT02.Text = "Slot #2 Local Source: " & Environment.NewLine & SLOT2_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT2_LOCAL_SOURCE_PATH
        SLOT3_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT3_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT03.Text = "Slot #3 Local Source: " & Environment.NewLine & SLOT3_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT3_LOCAL_SOURCE_PATH
        SLOT4_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT4_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT04.Text = "Slot #4 Local Source: " & Environment.NewLine & SLOT4_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT4_LOCAL_SOURCE_PATH
        SLOT5_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT5_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT05.Text = "Slot #5 Local Source: " & Environment.NewLine & SLOT5_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT5_LOCAL_SOURCE_PATH
        SLOT6_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT6_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT06.Text = "Slot #6 Local Source: " & Environment.NewLine & SLOT6_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT6_LOCAL_SOURCE_PATH
        SLOT7_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT7_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT07.Text = "Slot #7 Local Source: " & Environment.NewLine & SLOT7_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT7_LOCAL_SOURCE_PATH
        SLOT8_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT8_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT08.Text = "Slot #8 Local Source: " & Environment.NewLine & SLOT8_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT8_LOCAL_SOURCE_PATH
        SLOT9_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT9_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT09.Text = "Slot #9 Local Source: " & Environment.NewLine & SLOT9_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT9_LOCAL_SOURCE_PATH
        SLOT10_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT10_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT10.Text = "Slot #10 Local Source: " & Environment.NewLine & SLOT10_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT10_LOCAL_SOURCE_PATH
        SLOT11_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT11_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT11.Text = "Slot #11 Local Source: " & Environment.NewLine & SLOT11_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT11_LOCAL_SOURCE_PATH
        ' Slots are handled in order 1 to 12 with the same three steps. A further slot would need
        ' its own field pair, a label line here, and matching click and hover handlers.
        SLOT12_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
        SLOT12_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
        LOCAL_SOURCE_SETTINGS_MENU_SLOT12.Text = "Slot #12 Local Source: " & Environment.NewLine & SLOT12_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT12_LOCAL_SOURCE_PATH
    End Sub
End Class
