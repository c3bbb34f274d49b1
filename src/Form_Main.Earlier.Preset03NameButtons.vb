' Lets the user rename or reset the third preset for whichever build slot is checked on the home
' menu. Each slot keeps its own string field and matching My.Settings entry, while four on-screen
' labels are shared by all slots. The rename handler prompts with InputBox, re-prompts while the
' name is over 15 characters and falls back to "Preset #3" when the result is empty. It then saves
' the setting and copies the name to the preset button, the import button and two menu items. The
' reset handler writes "Preset #3" through the same setting and labels without prompting. Both
' handlers end by calling PresetSelect.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Six independent If blocks, one per slot menu item, follow the same steps. They are not
    ''' chained with ElseIf, so every checked item is handled in slot order, and the shared button
    ''' and menu texts end up with the name from the last one handled.
    ''' </summary>
    Private Sub PRESET_03_NAME_Click(sender As Object, e As EventArgs) Handles PRESET_03_NAME.Click

        If HOME_SLOT1BUILDToolStripMenuItem1.Checked Then

            ' An empty field is treated as the default name, so the prompt below starts from
            ' either "Preset #3" or a custom name. A field holding Nothing also compares equal to
            ' "" in Visual Basic and takes this path.
            If SLOT01_PRESET03_NAME = "" Then
                SLOT01_PRESET03_NAME = "Preset #3"
            End If

            ' A default name is offered as "Preset #3" in the prompt. Any other name falls to the
            ' ElseIf branch, where the current text is offered for editing.
            If SLOT01_PRESET03_NAME = "Preset #3" Then
                SLOT01_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #3, 15 Char Limit.", "Slot #1 - Preset #3 Name", "Preset #3")
                ' Count here is the LINQ character count of the string. A 15-character name
                ' passes, while a 16-character one shows the warning and prompts again, with no
                ' limit on retries.
                While SLOT01_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    ' This retry prefills "Preset #3" rather than the rejected text, so the
                    ' over-long entry is discarded.
                    SLOT01_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #3, 15 Char Limit", "Slot #1 - Preset #3 Name", "Preset #3")
                End While
            ElseIf SLOT01_PRESET03_NAME.Count > 0 Then
                ' Reached for any non-default name, since the empty case was replaced with "Preset
                ' #3" above.
                SLOT01_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #3, 15 Char Limit", "Slot #1 - Preset #3 Name", SLOT01_PRESET03_NAME)
                While SLOT01_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    ' Here the retry prefills the rejected text, because the field already holds
                    ' it. For example, a 20-character entry reappears in full so the user can trim
                    ' it.
                    SLOT01_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #3, 15 Char Limit", "Slot #1 - Preset #3 Name", SLOT01_PRESET03_NAME)
                End While
            End If

            ' InputBox returns an empty string on Cancel or blank input, so either action ends
            ' with "Preset #3". Cancelling a rename of a custom name therefore resets it rather
            ' than keeping the old name.
            If SLOT01_PRESET03_NAME = "" Then
                SLOT01_PRESET03_NAME = "Preset #3"
            End If

            ' The name goes to this slot's own setting and is persisted at once by Save, before
            ' any label changes.
            My.Settings.SLOT1_PRESET03_NAME = SLOT01_PRESET03_NAME
            My.Settings.Save()
            ' These four controls are shared by every slot; only the field and the setting differ
            ' from block to block.
            Button_PRESET_03.Text = SLOT01_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT01_PRESET03_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT01_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT01_PRESET03_NAME

        End If

        ' Slot 2 repeats the slot 1 steps with its own field and SLOT2 setting.
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked Then

            If SLOT02_PRESET03_NAME = "" Then
                SLOT02_PRESET03_NAME = "Preset #3"
            End If

            If SLOT02_PRESET03_NAME = "Preset #3" Then
                SLOT02_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #3, 15 Char Limit.", "Slot #2 - Preset #3 Name", "Preset #3")
                While SLOT02_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT02_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #3 , 15 Char Limit", "Slot #2 - Preset #3 Name", "Preset #3")
                End While
            ElseIf SLOT02_PRESET03_NAME.Count > 0 Then
                SLOT02_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #3, 15 Char Limit", "Slot #2 - Preset #3 Name", SLOT02_PRESET03_NAME)
                While SLOT02_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT02_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #3, 15 Char Limit", "Slot #2 - Preset #3 Name", SLOT02_PRESET03_NAME)
                End While
            End If

            If SLOT02_PRESET03_NAME = "" Then
                SLOT02_PRESET03_NAME = "Preset #3"
            End If

            ' Each slot writes only its own setting, so renaming preset 3 here leaves the names
            ' saved for the other slots unchanged.
            My.Settings.SLOT2_PRESET03_NAME = SLOT02_PRESET03_NAME
            My.Settings.Save()
            Button_PRESET_03.Text = SLOT02_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT02_PRESET03_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT02_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT02_PRESET03_NAME

        End If

        ' Slots 3 to 6 follow the same pattern. Their prompt wording varies slightly, which has no
        ' effect on the stored name or the 15-character rule.
        If HOME_SLOT3BUILDToolStripMenuItem1.Checked Then

            If SLOT03_PRESET03_NAME = "" Then
                SLOT03_PRESET03_NAME = "Preset #3"
            End If

            If SLOT03_PRESET03_NAME = "Preset #3" Then
                SLOT03_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #3 - Preset #3, 15 Char Limit.", "Slot #3 - Preset #3 Name", "Preset #3")
                While SLOT03_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT03_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #3 Preset #3, 15 Char Limit", "Slot #3 - Preset #3 Name", "Preset #3")
                End While
            ElseIf SLOT03_PRESET03_NAME.Count > 0 Then
                SLOT03_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #3 Preset #3, 15 Char Limit.", "Slot #3 - Preset #3 Name", SLOT03_PRESET03_NAME)
                While SLOT03_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT03_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #3 - Preset #3, 15 Char Limit", "Slot #3 - Preset #3 Name", SLOT03_PRESET03_NAME)
                End While
            End If

            If SLOT03_PRESET03_NAME = "" Then
                SLOT03_PRESET03_NAME = "Preset #3"
            End If

            My.Settings.SLOT3_PRESET03_NAME = SLOT03_PRESET03_NAME
            My.Settings.Save()
            Button_PRESET_03.Text = SLOT03_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT03_PRESET03_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT03_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT03_PRESET03_NAME

        End If

        If HOME_SLOT4BUILDToolStripMenuItem1.Checked Then

            If SLOT04_PRESET03_NAME = "" Then
                SLOT04_PRESET03_NAME = "Preset #3"
            End If

            If SLOT04_PRESET03_NAME = "Preset #3" Then
                SLOT04_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #3, 15 Char Limit.", "Slot #4 - Preset #3 Name", "Preset #3")
                While SLOT04_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT04_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #3, 15 Char Limit", "Slot #4 - Preset #3 Name", "Preset #3")
                End While
            ElseIf SLOT04_PRESET03_NAME.Count > 0 Then
                SLOT04_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #3, 15 Char Limit.", "Slot #4 - Preset #3 Name", SLOT04_PRESET03_NAME)
                While SLOT04_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT04_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #3, 15 Char Limit", "Slot #4 - Preset #3 Name", SLOT04_PRESET03_NAME)
                End While
            End If

            If SLOT04_PRESET03_NAME = "" Then
                SLOT04_PRESET03_NAME = "Preset #3"
            End If

            My.Settings.SLOT4_PRESET03_NAME = SLOT04_PRESET03_NAME
            My.Settings.Save()
            Button_PRESET_03.Text = SLOT04_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT04_PRESET03_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT04_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT04_PRESET03_NAME

        End If

        If HOME_SLOT5BUILDToolStripMenuItem1.Checked Then

            If SLOT05_PRESET03_NAME = "" Then
                SLOT05_PRESET03_NAME = "Preset #3"
            End If

            If SLOT05_PRESET03_NAME = "Preset #3" Then
                SLOT05_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #3, 15 Char Limit.", "Slot #5 - Preset #3 Name", "Preset #3")
                While SLOT05_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT05_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #3, 15 Char Limit", "Slot #5 - Preset #3 Name", "Preset #3")
                End While
            ElseIf SLOT05_PRESET03_NAME.Count > 0 Then
                SLOT05_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #3, 15 Char Limit.", "Slot #5 - Preset #3 Name", SLOT05_PRESET03_NAME)
                While SLOT05_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT05_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #3, 15 Char Limit", "Slot #5 - Preset #3 Name", SLOT05_PRESET03_NAME)
                End While
            End If

            If SLOT05_PRESET03_NAME = "" Then
                SLOT05_PRESET03_NAME = "Preset #3"
            End If

            My.Settings.SLOT5_PRESET03_NAME = SLOT05_PRESET03_NAME
            My.Settings.Save()
            Button_PRESET_03.Text = SLOT05_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT05_PRESET03_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT05_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT05_PRESET03_NAME

        End If

        ' Slot 6 is the last block, so when it is checked its name is the one left on the shared
        ' controls.
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked Then

            If SLOT06_PRESET03_NAME = "" Then
                SLOT06_PRESET03_NAME = "Preset #3"
            End If

            If SLOT06_PRESET03_NAME = "Preset #3" Then
                SLOT06_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #3, 15 Char Limit.", "Slot #6 - Preset #3 Name", "Preset #3")
                While SLOT06_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT06_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #3, 15 Char Limit", "Slot #6 - Preset #3 Name", "Preset #3")
                End While
            ElseIf SLOT06_PRESET03_NAME.Count > 0 Then
                SLOT06_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #3, 15 Char Limit.", "Slot #6 - Preset #3 Name", SLOT06_PRESET03_NAME)
                While SLOT06_PRESET03_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT06_PRESET03_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #3, 15 Char Limit", "Slot #6 - Preset #3 Name", SLOT06_PRESET03_NAME)
                End While
            End If

            If SLOT06_PRESET03_NAME = "" Then
                SLOT06_PRESET03_NAME = "Preset #3"
            End If

            My.Settings.SLOT6_PRESET03_NAME = SLOT06_PRESET03_NAME
            My.Settings.Save()
            Button_PRESET_03.Text = SLOT06_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT06_PRESET03_NAME
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT06_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT06_PRESET03_NAME

        End If

        ' PresetSelect runs once after all slot blocks, even when no slot item is checked and
        ' nothing was prompted or saved.
        PresetSelect()

    End Sub

    ''' <summary>
    ''' Resets the third preset's name to "Preset #3" for each checked slot, without a prompt. It
    ''' uses the same field, setting and four controls as the rename handler, so the buttons show
    ''' the default at once and the default is kept after a restart.
    ''' </summary>
    Private Sub PRESET_03_NAME_CLR_Click(sender As Object, e As EventArgs) Handles PRESET_03_NAME_CLR.Click

        ' As in the rename handler, these are separate Ifs, so every checked slot is reset, not
        ' just the first.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked Then
            SLOT01_PRESET03_NAME = "Preset #3"
            Button_PRESET_03.Text = SLOT01_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT01_PRESET03_NAME
            ' Here the labels are set before the setting is saved. The order has no effect, since
            ' the setting is taken from the field and not from any label.
            My.Settings.SLOT1_PRESET03_NAME = SLOT01_PRESET03_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT01_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT01_PRESET03_NAME
        End If

        If HOME_SLOT2BUILDToolStripMenuItem1.Checked Then
            SLOT02_PRESET03_NAME = "Preset #3"
            Button_PRESET_03.Text = SLOT02_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT02_PRESET03_NAME
            My.Settings.SLOT2_PRESET03_NAME = SLOT02_PRESET03_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT02_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT02_PRESET03_NAME
        End If

        If HOME_SLOT3BUILDToolStripMenuItem1.Checked Then
            SLOT03_PRESET03_NAME = "Preset #3"
            Button_PRESET_03.Text = SLOT03_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT03_PRESET03_NAME
            My.Settings.SLOT3_PRESET03_NAME = SLOT03_PRESET03_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT03_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT03_PRESET03_NAME
        End If

        If HOME_SLOT4BUILDToolStripMenuItem1.Checked Then
            SLOT04_PRESET03_NAME = "Preset #3"
            Button_PRESET_03.Text = SLOT04_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT04_PRESET03_NAME
            My.Settings.SLOT4_PRESET03_NAME = SLOT04_PRESET03_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT04_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT04_PRESET03_NAME
        End If

        If HOME_SLOT5BUILDToolStripMenuItem1.Checked Then
            SLOT05_PRESET03_NAME = "Preset #3"
            Button_PRESET_03.Text = SLOT05_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT05_PRESET03_NAME
            My.Settings.SLOT5_PRESET03_NAME = SLOT05_PRESET03_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT05_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT05_PRESET03_NAME
        End If

        ' Slot 6 is handled last, so when it is checked its default name is what the shared
        ' controls show.
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked Then
            SLOT06_PRESET03_NAME = "Preset #3"
            Button_PRESET_03.Text = SLOT06_PRESET03_NAME
            Button_PRESET_IMPORT_03.Text = SLOT06_PRESET03_NAME
            My.Settings.SLOT6_PRESET03_NAME = SLOT06_PRESET03_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_03_MenuItem.Text = SLOT06_PRESET03_NAME
            PRESET_03_MenuItem.Text = SLOT06_PRESET03_NAME
        End If

        ' As in the rename handler, PresetSelect follows the resets and runs even when no slot
        ' item is checked.
        PresetSelect()


    End Sub


End Class
