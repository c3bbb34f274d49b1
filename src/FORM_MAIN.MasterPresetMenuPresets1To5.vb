' Handles mouse presses on the five home-screen preset buttons, and the five handlers differ only
' in their preset number. Every press records which button was hit in MASTER_PRESET_MENU_FOCUS. It
' also copies two values into shared form fields: the stored name of that preset for the first
' checked of the twelve BUILDS_MENU_SLOT items, and the fixed default "Preset #n". A right press
' then puts those values into the captions of the rename and restore items of MASTER_PRESET_MENU
' and shows the menu at the pointer. A left press writes "Preset #n" into the checked slot's
' SETPRESET field and calls the matching PRESET_SELECT_0n. The shared name fields are overwritten
' by whichever button was pressed last, so they describe the most recent press, or an earlier one
' when no slot item is checked.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Fires for any mouse button over HOME_PRESET_01. The button is inspected only after the
    ''' shared fields are updated, so a middle or extra button still changes the focus and name
    ''' fields without opening the menu or selecting a preset.
    ''' </summary>
    Private Sub MASTER_PRESET_MENU_SLOT01_INFO(sender As Object, e As MouseEventArgs) Handles HOME_PRESET_01.MouseDown
        ' Set first and for every button, so the focus moves to this preset even when no slot item
        ' is checked and the name fields below are left unchanged.
        MASTER_PRESET_MENU_FOCUS = "PR-01"

        ' The If/ElseIf chain stops at the first checked slot, testing 01 through 12. If several
        ' are checked, the lowest number wins. If none is checked, both name fields keep whatever
        ' the previous press stored. Example: with only slot 3 checked, the chain fails two tests,
        ' matches the third and reads SLOT03_PRESET01_NAME.
        If BUILDS_MENU_SLOT_01.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT01_PRESET01_NAME
            ' The default label is identical in every branch. Only the source of the custom name
            ' depends on the slot.
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT02_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT03_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT04_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT05_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT06_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT07_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT08_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT09_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT10_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT11_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT12_PRESET01_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #1"
        End If

        ' Both tests use equality, so a press whose Button value combines more than one flag
        ' matches neither branch and only the state above changes.
        If e.Button = MouseButtons.Right Then
            ' The log entry is plain concatenation of CUR_DATE, TIME and CAT_APP with no separator
            ' added here, and it is written before the menu appears.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Preset Menu")
            ' Both captions show the current name with the default in parentheses. Example: with
            ' slot 3 checked and SLOT03_PRESET01_NAME holding "Assault", this caption becomes
            ' "Assault (Preset #1) | Rename Preset".
            MASTER_PRESET_MENU_RENAME.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Rename Preset"
            MASTER_PRESET_MENU_RESTORE.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Restore Default Name"
            ' Cursor.Position is read at this moment, so the menu opens at the pointer's current
            ' screen position.
            MASTER_PRESET_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' The left-press path repeats the same slot order as the name lookup, so the slot
            ' whose name was read is the one that receives the selection. The target fields use
            ' single-digit slot numbers such as SLOT1_SETPRESET, while the name fields use two
            ' digits.
            If BUILDS_MENU_SLOT_01.Checked = True Then
                SLOT1_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
                SLOT2_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
                SLOT3_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
                SLOT4_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
                SLOT5_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
                SLOT6_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
                SLOT7_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
                SLOT8_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
                SLOT9_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
                SLOT10_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
                SLOT11_SETPRESET = "Preset #1"
            ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
                SLOT12_SETPRESET = "Preset #1"
            End If

            ' Writes the application's user settings to storage after the slot's selection is
            ' assigned and before PRESET_SELECT_01 runs.
            My.Settings.Save()
            ' Called even when no slot item was checked and no SETPRESET field changed.
            PRESET_SELECT_01()
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the preset 1 handler, but bound to HOME_PRESET_02, with focus "PR-02", the
    ''' PRESET02 name fields and the default "Preset #2".
    ''' </summary>
    Private Sub MASTER_PRESET_MENU_SLOT02_INFO(sender As Object, e As MouseEventArgs) Handles HOME_PRESET_02.MouseDown
        MASTER_PRESET_MENU_FOCUS = "PR-02"

        ' First checked slot wins. With none checked, MASTER_PRESET_MENU_NAME and
        ' MASTER_PRESET_MENU_DEFAULT_NAME stay as the last press left them, so a right press would
        ' caption the menu with those earlier values.
        If BUILDS_MENU_SLOT_01.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT01_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT02_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT03_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT04_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT05_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT06_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT07_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT08_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT09_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT10_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT11_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT12_PRESET02_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #2"
        End If

        ' Only a right press opens the menu, and only a left press selects. Any other button
        ' leaves just the focus and name fields updated.
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Preset Menu")
            MASTER_PRESET_MENU_RENAME.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Rename Preset"
            ' Example: with slot 12 checked and SLOT12_PRESET02_NAME holding "Ranged", this
            ' caption reads "Ranged (Preset #2) | Restore Default Name".
            MASTER_PRESET_MENU_RESTORE.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Restore Default Name"
            MASTER_PRESET_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' Assigns "Preset #2" to the checked slot's SETPRESET field. This handler has no
            ' My.Settings.Save call between the assignment and the selection call.
            If BUILDS_MENU_SLOT_01.Checked = True Then
                SLOT1_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
                SLOT2_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
                SLOT3_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
                SLOT4_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
                SLOT5_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
                SLOT6_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
                SLOT7_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
                SLOT8_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
                SLOT9_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
                SLOT10_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
                SLOT11_SETPRESET = "Preset #2"
            ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
                SLOT12_SETPRESET = "Preset #2"
            End If

            ' Called after the assignment, whether or not any slot item matched.
            PRESET_SELECT_02()
        End If

    End Sub

    ''' <summary>
    ''' Same flow for HOME_PRESET_03, with focus "PR-03", the PRESET03 name fields and the default
    ''' "Preset #3".
    ''' </summary>
    Private Sub MASTER_PRESET_MENU_SLOT03_INFO(sender As Object, e As MouseEventArgs) Handles HOME_PRESET_03.MouseDown
        MASTER_PRESET_MENU_FOCUS = "PR-03"

        ' The slot order must stay the same as in the left-press chain below, or the captioned
        ' name and the slot that receives the selection could diverge when several slot items are
        ' checked.
        If BUILDS_MENU_SLOT_01.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT01_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT02_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT03_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT04_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT05_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT06_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT07_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT08_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT09_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT10_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT11_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT12_PRESET03_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #3"
        End If

        ' The menu captions are rebuilt on every right press, so they always reflect the name
        ' fields as set just above.
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Preset Menu")
            MASTER_PRESET_MENU_RENAME.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Rename Preset"
            MASTER_PRESET_MENU_RESTORE.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Restore Default Name"
            ' Shown at the pointer's screen position at the time of the press.
            MASTER_PRESET_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' Example: with slot 7 checked, only SLOT7_SETPRESET becomes "Preset #3", and the
            ' other eleven slot fields are untouched.
            If BUILDS_MENU_SLOT_01.Checked = True Then
                SLOT1_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
                SLOT2_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
                SLOT3_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
                SLOT4_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
                SLOT5_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
                SLOT6_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
                SLOT7_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
                SLOT8_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
                SLOT9_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
                SLOT10_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
                SLOT11_SETPRESET = "Preset #3"
            ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
                SLOT12_SETPRESET = "Preset #3"
            End If

            ' Runs after the slot field is written, for every left press on this button.
            PRESET_SELECT_03()
        End If

    End Sub

    ''' <summary>
    ''' Same flow for HOME_PRESET_04, with focus "PR-04", the PRESET04 name fields and the default
    ''' "Preset #4".
    ''' </summary>
    Private Sub MASTER_PRESET_MENU_SLOT04_INFO(sender As Object, e As MouseEventArgs) Handles HOME_PRESET_04.MouseDown
        MASTER_PRESET_MENU_FOCUS = "PR-04"

        ' A slot later in the chain is read only when every earlier slot item is unchecked. For
        ' example, SLOT10_PRESET04_NAME is used only if slots 01 through 09 are all unchecked and
        ' slot 10 is checked.
        If BUILDS_MENU_SLOT_01.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT01_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT02_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT03_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT04_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT05_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT06_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT07_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT08_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT09_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT10_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT11_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT12_PRESET04_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #4"
        End If

        ' The log entry and both captions are produced only on a right press, and the name fields
        ' were already overwritten regardless of the button.
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Preset Menu")
            ' Example: with slot 1 checked and SLOT01_PRESET04_NAME holding "Preset #4", the
            ' caption is "Preset #4 (Preset #4) | Rename Preset", because the custom and default
            ' names are shown side by side even when equal.
            MASTER_PRESET_MENU_RENAME.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Rename Preset"
            MASTER_PRESET_MENU_RESTORE.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Restore Default Name"
            MASTER_PRESET_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' Writes "Preset #4" into the checked slot's field, using the same first-checked rule
            ' as the name lookup.
            If BUILDS_MENU_SLOT_01.Checked = True Then
                SLOT1_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
                SLOT2_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
                SLOT3_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
                SLOT4_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
                SLOT5_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
                SLOT6_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
                SLOT7_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
                SLOT8_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
                SLOT9_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
                SLOT10_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
                SLOT11_SETPRESET = "Preset #4"
            ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
                SLOT12_SETPRESET = "Preset #4"
            End If

            ' Called after the slot field is assigned, including when no slot item was checked.
            PRESET_SELECT_04()
        End If

    End Sub

    ''' <summary>
    ''' Same flow for HOME_PRESET_05, with focus "PR-05", the PRESET05 name fields and the default
    ''' "Preset #5".
    ''' </summary>
    Private Sub MASTER_PRESET_MENU_SLOT05_INFO(sender As Object, e As MouseEventArgs) Handles HOME_PRESET_05.MouseDown
        MASTER_PRESET_MENU_FOCUS = "PR-05"

        ' Twelve branches map the checked slot to its PRESET05 name field. Slot 05 with preset 05
        ' reads SLOT05_PRESET05_NAME, and with no slot checked, neither name field is assigned.
        If BUILDS_MENU_SLOT_01.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT01_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT02_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT03_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT04_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT05_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT06_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT07_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT08_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT09_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT10_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT11_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT12_PRESET05_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "Preset #5"
        End If

        ' Equality on e.Button decides between opening the menu and selecting. The focus "PR-05"
        ' is already set in both cases.
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Preset Menu")
            ' Both captions share the same prefix, built from the name and default chosen above,
            ' and differ only in the trailing action text.
            MASTER_PRESET_MENU_RENAME.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Rename Preset"
            MASTER_PRESET_MENU_RESTORE.Text = MASTER_PRESET_MENU_NAME & " (" & MASTER_PRESET_MENU_DEFAULT_NAME & ")" & " | " & "Restore Default Name"
            ' Opens the menu at the pointer after both captions are set, so it never shows
            ' captions left over from another preset.
            MASTER_PRESET_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' Example: with slot 11 checked, SLOT11_SETPRESET becomes "Preset #5" and the chain
            ' stops there.
            If BUILDS_MENU_SLOT_01.Checked = True Then
                SLOT1_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
                SLOT2_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
                SLOT3_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
                SLOT4_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
                SLOT5_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
                SLOT6_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
                SLOT7_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
                SLOT8_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
                SLOT9_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
                SLOT10_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
                SLOT11_SETPRESET = "Preset #5"
            ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
                SLOT12_SETPRESET = "Preset #5"
            End If

            ' Runs last, after the checked slot's field is assigned, and is reached on every left
            ' press on this button.
            PRESET_SELECT_05()
        End If

    End Sub

End Class
