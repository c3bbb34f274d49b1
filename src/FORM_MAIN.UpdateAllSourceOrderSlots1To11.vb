' Shows the Update All slot-order menu and handles hovers and clicks on its slot entries, passing
' every selection through shared form fields rather than arguments. The build-order button click
' first fills blank slot names and paths with "Not Configured", then writes a three-line caption
' for each slot into the menu items and pops the menu up relative to the button. Hovering a
' settings-menu entry records that slot's id and update-all source path, then runs
' MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK. Clicking a slot-menu entry logs the choice, stores that
' build slot's name, path and a BUILDnn tag, then calls UPDATE_ALL_SLOT_SELECT with no arguments,
' so the fields carry the selection to it.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Captions are rebuilt from the fields on every click, so changes made to the slot fields
    ''' elsewhere show up the next time the menu opens.
    ''' </summary>
    Private Sub UPDATE_ALL_SOURCE_ORDER_Click(Sender As Object, E As EventArgs) Handles ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON.Click

        ' Blank values are overwritten in the fields themselves, not only in the captions, so
        ' after the first click other code reading these fields sees "Not Configured" instead of
        ' an empty string. VB string equality treats Nothing as equal to "", so unset fields are
        ' replaced as well.
        If SLOT1_UPDATE_ALL_SOURCE_NAME = "" Then SLOT1_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT1_UPDATE_ALL_SOURCE_PATH = "" Then SLOT1_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT2_UPDATE_ALL_SOURCE_NAME = "" Then SLOT2_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT2_UPDATE_ALL_SOURCE_PATH = "" Then SLOT2_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT3_UPDATE_ALL_SOURCE_NAME = "" Then SLOT3_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT3_UPDATE_ALL_SOURCE_PATH = "" Then SLOT3_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT4_UPDATE_ALL_SOURCE_NAME = "" Then SLOT4_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT4_UPDATE_ALL_SOURCE_PATH = "" Then SLOT4_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT5_UPDATE_ALL_SOURCE_NAME = "" Then SLOT5_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT5_UPDATE_ALL_SOURCE_PATH = "" Then SLOT5_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT6_UPDATE_ALL_SOURCE_NAME = "" Then SLOT6_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT6_UPDATE_ALL_SOURCE_PATH = "" Then SLOT6_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT7_UPDATE_ALL_SOURCE_NAME = "" Then SLOT7_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT7_UPDATE_ALL_SOURCE_PATH = "" Then SLOT7_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT8_UPDATE_ALL_SOURCE_NAME = "" Then SLOT8_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT8_UPDATE_ALL_SOURCE_PATH = "" Then SLOT8_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT9_UPDATE_ALL_SOURCE_NAME = "" Then SLOT9_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT9_UPDATE_ALL_SOURCE_PATH = "" Then SLOT9_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT10_UPDATE_ALL_SOURCE_NAME = "" Then SLOT10_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT10_UPDATE_ALL_SOURCE_PATH = "" Then SLOT10_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT11_UPDATE_ALL_SOURCE_NAME = "" Then SLOT11_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT11_UPDATE_ALL_SOURCE_PATH = "" Then SLOT11_UPDATE_ALL_SOURCE_PATH = "Not Configured"
        If SLOT12_UPDATE_ALL_SOURCE_NAME = "" Then SLOT12_UPDATE_ALL_SOURCE_NAME = "Not Configured"
        If SLOT12_UPDATE_ALL_SOURCE_PATH = "" Then SLOT12_UPDATE_ALL_SOURCE_PATH = "Not Configured"

        ' The header ends with two newlines, and each slot caption below is three lines; for
        ' example, slot 1 with name "A" and path "C:\x" renders as "UPDATE ALL SLOT 01: ", then
        ' "A", then "C:\x".
        UPDATE_ALL_SETTINGS_MENU_HEADER.Text = "Set Update All Slot Order:" + Environment.NewLine + Environment.NewLine
        ' Slot numbers in captions are zero-padded (01 to 12), unlike the unpadded "SLOTn" ids
        ' that the hover handlers store.
        UPDATE_ALL_SETTINGS_MENU_SLOT01.Text = ("UPDATE ALL SLOT 01: " + Environment.NewLine) & SLOT1_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT1_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT02.Text = ("UPDATE ALL SLOT 02: " + Environment.NewLine) & SLOT2_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT2_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT03.Text = ("UPDATE ALL SLOT 03: " + Environment.NewLine) & SLOT3_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT3_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT04.Text = ("UPDATE ALL SLOT 04: " + Environment.NewLine) & SLOT4_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT4_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT05.Text = ("UPDATE ALL SLOT 05: " + Environment.NewLine) & SLOT5_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT5_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT06.Text = ("UPDATE ALL SLOT 06: " + Environment.NewLine) & SLOT6_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT6_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT07.Text = ("UPDATE ALL SLOT 07: " + Environment.NewLine) & SLOT7_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT7_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT08.Text = ("UPDATE ALL SLOT 08: " + Environment.NewLine) & SLOT8_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT8_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT09.Text = ("UPDATE ALL SLOT 09: " + Environment.NewLine) & SLOT9_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT9_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT10.Text = ("UPDATE ALL SLOT 10: " + Environment.NewLine) & SLOT10_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT10_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT11.Text = ("UPDATE ALL SLOT 11: " + Environment.NewLine) & SLOT11_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT11_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_SLOT12.Text = ("UPDATE ALL SLOT 12: " + Environment.NewLine) & SLOT12_UPDATE_ALL_SOURCE_NAME & Environment.NewLine & SLOT12_UPDATE_ALL_SOURCE_PATH
        UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.Text = "Clear / Reset Slot Order" + Environment.NewLine + Environment.NewLine

        ' The first Show is immediately undone by Hide, so only the third call leaves the menu
        ' visible, at the anchored position.
        UPDATE_ALL_SETTINGS_MENU.Show()
        UPDATE_ALL_SETTINGS_MENU.Hide()
        ' The point is given relative to the button: 10 pixels right and 550 pixels up, so moving
        ' the button moves where the menu appears.
        UPDATE_ALL_SETTINGS_MENU.Show(ADV_UPD_OPTIONS_BUILD_ORDER_BUTTON, New Point(10, -550))

    End Sub

    ''' <summary>
    ''' Click on slot 1 of the slot menu; the handler's only outputs are the log line and the three
    ''' UPDATE_ALL_MASTER_SLOT_* fields.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT01_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT01.Click
        ' Each entry starts on a new line and is prefixed by CUR_DATE, TIME and CAT_USR joined
        ' with no separator between them.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #1 SELECTED")
        ' Name and path come from the build-slot fields (SLOT1_BUILDNAME and SLOT1_BUILDPATH), not
        ' from the SLOT1_UPDATE_ALL_SOURCE_* fields shown in the settings-menu captions.
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT1_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT1_BUILDPATH
        ' The tag is zero-padded to two digits (BUILD01 to BUILD11), while the hover ids are not
        ' (SLOT1 to SLOT11).
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD01"
        ' All three fields must be assigned before this call, because it takes no arguments;
        ' moving it up would hand it the previous selection's values.
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Fires on mere hover over settings entry 1, so just sweeping the pointer across entries
    ''' rewrites the shared selection fields without any click.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT01_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT01.MouseHover
        ' Ids are unpadded, for example "SLOT1" or "SLOT11".
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT1"
        ' This is the same field the click handlers write, so whichever event ran last decides its
        ' value; after the build-order click it may hold "Not Configured".
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT1_UPDATE_ALL_SOURCE_PATH
        ' Called only after both fields are set, so the check sees this slot's id and path.
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 2 click: same flow as slot 1, taking SLOT2_BUILDNAME and SLOT2_BUILDPATH and tagging
    ''' BUILD02.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT02_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT02.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #2 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT2_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT2_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD02"
        UPDATE_ALL_SLOT_SELECT()

    End Sub

    ''' <summary>
    ''' Slot 2 hover: stores "SLOT2" and SLOT2_UPDATE_ALL_SOURCE_PATH before the check.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT02_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT02.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT2"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT2_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 3 click, tagging BUILD03.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT03_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT03.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #3 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT3_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT3_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD03"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Example: hovering entry 3 leaves "SLOT3" and SLOT3_UPDATE_ALL_SOURCE_PATH in the fields; a
    ''' later slot-3 click replaces the path with SLOT3_BUILDPATH and sets "BUILD03".
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT03_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT03.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT3"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT3_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 4 click: log, copy the SLOT4 build fields, tag BUILD04, then select.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT04_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT04.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #4 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT4_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT4_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD04"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 4 hover: stores "SLOT4" and its update-all source path.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT04_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT04.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT4"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT4_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 5 click, tagging BUILD05; assignments still precede UPDATE_ALL_SLOT_SELECT.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT05_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT05.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #5 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT5_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT5_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD05"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 5 hover: stores "SLOT5" and SLOT5_UPDATE_ALL_SOURCE_PATH.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT05_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT05.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT5"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT5_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 6 click, tagging BUILD06.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT06_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT06.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #6 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT6_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT6_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD06"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 6 hover: stores "SLOT6" and its update-all source path before the check.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT06_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT06.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT6"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT6_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 7 click, tagging BUILD07 from the SLOT7 build fields.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT07_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT07.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #7 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT7_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT7_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD07"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 7 hover: stores "SLOT7" and SLOT7_UPDATE_ALL_SOURCE_PATH.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT07_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT07.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT7"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT7_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 8 click, tagging BUILD08.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT08_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT08.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #8 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT8_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT8_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD08"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 8 hover: stores "SLOT8" and its update-all source path.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT08_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT08.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT8"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT8_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 9 click, tagging BUILD09; the last tag whose padding adds a leading zero.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT09_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT09.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #9 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT9_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT9_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD09"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 9 hover: stores "SLOT9" and SLOT9_UPDATE_ALL_SOURCE_PATH.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT09_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT09.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT9"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT9_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 10 click: the tag needs no padding, giving "BUILD10", and the log reads "UPDATE SLOT
    ''' #10 SELECTED".
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT010_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT10.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #10 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT10_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT10_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD10"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 10 hover: stores "SLOT10", so the id gets longer here while the tag format stays two
    ''' digits.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT010_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT10.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT10"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT10_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

    ''' <summary>
    ''' Slot 11 click, copying the SLOT11 build fields and tagging BUILD11 before the select call.
    ''' </summary>
    Private Sub UPDATE_ALL_SLOT_MENU_SLOT011_Click(sender As Object, e As EventArgs) Handles UPDATE_ALL_SLOT_MENU_SLOT11.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATE SLOT #11 SELECTED")
        UPDATE_ALL_MASTER_SLOT_NAME = SLOT11_BUILDNAME
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT11_BUILDPATH
        UPDATE_ALL_MASTER_SLOT_BUILD = "BUILD11"
        UPDATE_ALL_SLOT_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 11 hover: stores "SLOT11" and SLOT11_UPDATE_ALL_SOURCE_PATH, which may be "Not
    ''' Configured" if it was blank when the menu was built.
    ''' </summary>
    Private Sub UPDATE_ALL_SETTINGS_MENU_SLOT011_MouseHover(sender As Object, e As EventArgs) Handles UPDATE_ALL_SETTINGS_MENU_SLOT11.MouseHover
        UPDATE_ALL_MASTER_SELECTED_SOURCE = "SLOT11"
        UPDATE_ALL_MASTER_SLOT_PATH = SLOT11_UPDATE_ALL_SOURCE_PATH
        MASTER_BUILD_MENU_UPDATE_ALL_SLOT_CHECK()
    End Sub

End Class
