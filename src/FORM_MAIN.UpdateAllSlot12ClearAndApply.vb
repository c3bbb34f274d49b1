' Lets the user choose, for each of twelve update-all slots, which build source that slot points
' to, and keeps each choice in public per-slot fields and in the slot's settings menu caption.
' Hovering a settings menu slot records the target slot, and clicking a source menu item loads a
' build's name, path and tag into three shared master fields. UPDATE_ALL_SLOT_SELECT then checks
' that the path is an existing folder, and APPLY_UPDATE_ALL_SOURCE copies the master fields into
' the target slot. The target comes from the last hover, so the hover has to come before the
' click. A separate command resets all twelve slots at once.
Imports System.Net.Sockets
Imports System.IO
Imports System.ServiceProcess
Imports Microsoft.VisualBasic.Devices
Imports System.Management
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Text.Encoding
Imports MetroSet_UI
Imports System.Xml.Serialization
Imports System.Security.Permissions


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'MAIN FORM - UPDATE ALL BUTTON ASSIGNMENT TO SELECT SOURCE FROM MENU ITEM
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT012_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT12.Click
        ' Handles a click on the slot 12 source item: it loads build 12 into the master fields and
        ' applies it to whichever slot was last hovered, which need not be slot 12.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #12 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT12_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT12_BUILDPATH
        ' The build tag is a fixed string, not read from the build's settings, so each source
        ' item's handler must carry its own number here.
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD12"
        UPDATE_ALL_SLOT_SELECT()
    End Sub
    'MAIN FORM TOOLBAR UPDATE ALL SETTINGS MENU SLOT MENU ITEM MOUSEOVER SELECT CONTROLLING SLOT
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT012_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT12.MouseHover
        ' Hovering chooses the destination for the next source click. APPLY_UPDATE_ALL_SOURCE
        ' matches this exact string, so it must stay in the form "SLOT" plus a number from 1 to 12
        ' with no leading zero.
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT12"
        ' Puts slot 12's currently stored path into the shared master path field, so the check
        ' called next sees what slot 12 holds now. A later source click overwrites this field
        ' again.
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT12_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub
    'MAIN FORM - UPDATE ALL BUTTON ASSIGNMENT TO CLEAR SOURCE FROM MENU ITEM
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT_CLEAR_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT_CLEAR.Click
        ' Clearing goes through the same select-and-apply path as a real source, so only the
        ' last-hovered slot is reset, and its caption is rebuilt to show "Not Configured" twice.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT CLEARED")
        UPDATE_ALL_MASTER_SLOT_NAME = "Not Configured"
        UPDATE_ALL_MASTER_SLOT_PATH = "Not Configured"
        UPDATE_ALL_MASTER_SLOT_BUILD = "Not Configured"
        ' "Not Configured" is passed as a folder path. Whether or not the existence test passes,
        ' UPDATE_ALL_SLOT_SELECT applies the same three "Not Configured" values, so the result is
        ' the same either way.
        UPDATE_ALL_SLOT_SELECT()
    End Sub

    'UPDATE ALL BUTTON SETTINGS MENU - CLEAR SLOTS
    Private Sub UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.Click
        ' Resets the name, path and build of all twelve slots in one step. It does not touch the
        ' selected target slot, the master fields or the menu captions directly; any refresh is
        ' left to UPDATE_ALL_NAMES_UPDATE.
        SLOT1_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT1_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT1_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT2_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT2_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT2_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT3_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT3_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT3_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT4_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT4_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT4_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT5_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT5_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT5_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT6_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT6_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT6_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT7_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT7_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT7_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT8_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT8_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT8_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT9_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT9_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT9_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT10_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT10_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT10_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT11_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT11_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT11_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        SLOT12_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        SLOT12_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        SLOT12_UPDATE_ALL_SOURCE_BUILD = "Not Configured"
        ' Runs only after all thirty-six fields are reset, so it sees every slot in the cleared
        ' state.
        UPDATE_ALL_NAMES_UPDATE()
    End Sub

    'SLOT SELECT
    Public UPDATE_ALL_MASTER_SELECTED_SOURCE
    ''' <summary>
    ''' These master fields are declared without a type, so they are Object. Together they act as a
    ''' scratch area that holds one pending selection between a menu event and
    ''' APPLY_UPDATE_ALL_SOURCE.
    ''' </summary>
    Public UPDATE_ALL_MASTER_SLOT_NAME
    Public UPDATE_ALL_MASTER_SLOT_PATH
    Public UPDATE_ALL_MASTER_SLOT_BUILD
    ''' <summary>
    ''' Checks the pending source before it is stored. A path that is not an existing folder is
    ''' replaced by "Not Configured", so a slot never keeps a missing folder from this route. Either
    ''' way, the selection is then applied to the target slot.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_SELECT()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Scanning For Slot Source Selection")
        ' CStr converts the untyped master path before the check. The test only asks whether the
        ' folder exists, not whether it holds a usable build.
        If My.Computer.FileSystem.DirectoryExists(CStr(UPDATE_ALL_MASTER_SLOT_PATH)) Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Slot Source Path Valid")
            APPLY_UPDATE_ALL_SOURCE()
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Slot Source Path Not Valid")
            ' All three master values are reset, not only the path, so the slot's name and build
            ' tag cannot point to a folder that failed the check.
            UPDATE_ALL_MASTER_SLOT_NAME = "Not Configured"
            UPDATE_ALL_MASTER_SLOT_PATH = "Not Configured"
            UPDATE_ALL_MASTER_SLOT_BUILD = "Not Configured"
            ' Applying still happens on failure, which deliberately overwrites the target slot's
            ' previous, possibly valid choice with "Not Configured".
            APPLY_UPDATE_ALL_SOURCE()
        End If
    End Sub

    'GLOBAL UPDATE ALL SOURCE SELECT TO GLOBALS
    Public SLOT1_UPDATE_ALL_SOURCE_NAME
    ''' <summary>
    ''' Per-slot storage for the chosen source, as untyped Object fields. Slot N's name, path and
    ''' build are written together by APPLY_UPDATE_ALL_SOURCE and reset together by the clear-slots
    ''' command, so the three fields of a slot stay consistent.
    ''' </summary>
    Public SLOT1_UPDATE_ALL_SOURCE_PATH
    Public SLOT2_UPDATE_ALL_SOURCE_NAME
    Public SLOT2_UPDATE_ALL_SOURCE_PATH
    Public SLOT3_UPDATE_ALL_SOURCE_NAME
    Public SLOT3_UPDATE_ALL_SOURCE_PATH
    Public SLOT4_UPDATE_ALL_SOURCE_NAME
    Public SLOT4_UPDATE_ALL_SOURCE_PATH
    Public SLOT5_UPDATE_ALL_SOURCE_NAME
    Public SLOT5_UPDATE_ALL_SOURCE_PATH
    Public SLOT6_UPDATE_ALL_SOURCE_NAME
    Public SLOT6_UPDATE_ALL_SOURCE_PATH
    Public SLOT7_UPDATE_ALL_SOURCE_NAME
    Public SLOT7_UPDATE_ALL_SOURCE_PATH
    Public SLOT8_UPDATE_ALL_SOURCE_NAME
    Public SLOT8_UPDATE_ALL_SOURCE_PATH
    Public SLOT9_UPDATE_ALL_SOURCE_NAME
    Public SLOT9_UPDATE_ALL_SOURCE_PATH
    Public SLOT10_UPDATE_ALL_SOURCE_NAME
    Public SLOT10_UPDATE_ALL_SOURCE_PATH
    Public SLOT11_UPDATE_ALL_SOURCE_NAME
    Public SLOT11_UPDATE_ALL_SOURCE_PATH
    Public SLOT12_UPDATE_ALL_SOURCE_NAME
    Public SLOT12_UPDATE_ALL_SOURCE_PATH
    ''' <summary>
    ''' Build tags of the form "BUILD" plus the source number, such as "BUILD12", or "Not
    ''' Configured" after a clear or a failed path check.
    ''' </summary>
    Public SLOT1_UPDATE_ALL_SOURCE_BUILD
    Public SLOT2_UPDATE_ALL_SOURCE_BUILD
    Public SLOT3_UPDATE_ALL_SOURCE_BUILD
    Public SLOT4_UPDATE_ALL_SOURCE_BUILD
    Public SLOT5_UPDATE_ALL_SOURCE_BUILD
    Public SLOT6_UPDATE_ALL_SOURCE_BUILD
    Public SLOT7_UPDATE_ALL_SOURCE_BUILD
    Public SLOT8_UPDATE_ALL_SOURCE_BUILD
    Public SLOT9_UPDATE_ALL_SOURCE_BUILD
    Public SLOT10_UPDATE_ALL_SOURCE_BUILD
    Public SLOT11_UPDATE_ALL_SOURCE_BUILD
    Public SLOT12_UPDATE_ALL_SOURCE_BUILD


    'SLOT SELECTION TO MULTI SOURCE OUTPUT SELECT
    Private Sub APPLY_UPDATE_ALL_SOURCE()
        ' Copies the pending master selection into the one slot named by
        ' UPDATE_ALL_MASTER_SELECTED_SOURCE. If that field holds none of "SLOT1" to "SLOT12", for
        ' example because no slot was hovered yet, no branch matches and nothing changes.
        If UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT1" Then
            SLOT1_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT1_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT1_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            ' The caption shows only the name and path on separate lines, not the build tag. For
            ' example, a valid build 3 applied to slot 1 shows "Selected Source:", then build 3's
            ' name, then its folder.
            UPDATE_ALL_SETTINGS_MENU_SLOT01.Text = "Selected Source: " & Environment.NewLine & SLOT1_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT1_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT2" Then
            SLOT2_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT2_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT2_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT02.Text = "Selected Source: " & Environment.NewLine & SLOT2_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT2_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT3" Then
            SLOT3_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT3_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT3_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT03.Text = "Selected Source: " & Environment.NewLine & SLOT3_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT3_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT4" Then
            SLOT4_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT4_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT4_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT04.Text = "Selected Source: " & Environment.NewLine & SLOT4_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT4_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT5" Then
            SLOT5_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT5_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT5_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT05.Text = "Selected Source: " & Environment.NewLine & SLOT5_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT5_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT6" Then
            SLOT6_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT6_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT6_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT06.Text = "Selected Source: " & Environment.NewLine & SLOT6_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT6_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT7" Then
            SLOT7_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT7_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT7_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT07.Text = "Selected Source: " & Environment.NewLine & SLOT7_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT7_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT8" Then
            SLOT8_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT8_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT8_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT08.Text = "Selected Source: " & Environment.NewLine & SLOT8_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT8_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT9" Then
            SLOT9_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT9_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT9_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT09.Text = "Selected Source: " & Environment.NewLine & SLOT9_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT9_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT10" Then
            SLOT10_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT10_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT10_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT10.Text = "Selected Source: " & Environment.NewLine & SLOT10_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT10_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT11" Then
            SLOT11_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT11_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT11_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            UPDATE_ALL_SETTINGS_MENU_SLOT11.Text = "Selected Source: " & Environment.NewLine & SLOT11_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT11_UPDATE_ALL_SOURCE_PATH
        ElseIf UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT12" Then
            SLOT12_UPDATE_ALL_SOURCE_NAME = UPDATE_ALL_MASTER_SLOT_NAME
            SLOT12_UPDATE_ALL_SOURCE_PATH = UPDATE_ALL_MASTER_SLOT_PATH
            SLOT12_UPDATE_ALL_SOURCE_BUILD = UPDATE_ALL_MASTER_SLOT_BUILD
            ' Every branch follows the same pattern, so adding a thirteenth slot needs its own
            ' fields, a branch here, a hover handler that sets "SLOT13" and a line in the
            ' clear-slots command.
            UPDATE_ALL_SETTINGS_MENU_SLOT12.Text = "Selected Source: " & Environment.NewLine & SLOT12_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT12_UPDATE_ALL_SOURCE_PATH
        End If
    End Sub
End Class
