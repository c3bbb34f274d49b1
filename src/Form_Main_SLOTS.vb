' Renames or resets the first preset of whichever build slot is checked in the HOME menu. Both
' click handlers test six slot menu items one after another in separate If blocks. For each
' checked slot they update that slot's SLOTnn_PRESET01_NAME field, copy it into the matching
' My.Settings entry and save it, then show it on the main preset button, the import button, the
' tray menu item and the preset menu item. The rename handler first gets a name through InputBox
' with a 15 character limit. Both handlers end by calling PresetSelect once, after all the slot
' blocks.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'PRESET MANAGEMENT

    Private Sub PRESET_01_NAME_Click(sender As Object, e As EventArgs) Handles PRESET_01_NAME.Click
        ' Each slot is tested on its own rather than with ElseIf. If more than one slot menu item
        ' were checked, each would prompt in turn, and the four controls would end up showing the
        ' last checked slot's name.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked Then
            ' In Visual Basic, comparing with "" is also true for Nothing. An unset or blank name
            ' is turned into the default here, and then always takes the first branch below.
            If SLOT01_PRESET01_NAME = "" Then
                SLOT01_PRESET01_NAME = "Preset #1"
            End If

            ' A name still at the default opens the prompt with "Preset #1" filled in. Any custom
            ' name goes to the ElseIf instead, which fills in the current name so the user can
            ' edit it.
            If SLOT01_PRESET01_NAME = "Preset #1" Then
                ' InputBox returns an empty string when the user presses Cancel or clears the box;
                ' the check after the If block turns that back into the default.
                SLOT01_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #1, 15 Char Limit.", "Slot #1 - Preset #1 Name", "Preset #1")
                ' Count here counts the characters of the string, so names of up to 15 characters
                ' pass. For example, a 16 character entry such as "Living Room Mix!" shows the
                ' warning and prompts again. The loop ends only on 15 characters or fewer, which
                ' includes the empty result from Cancel.
                While SLOT01_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    ' The retry prompt in this branch is filled with "Preset #1" again, not with
                    ' the rejected text.
                    SLOT01_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #1, 15 Char Limit", "Slot #1 - Preset #1 Name", "Preset #1")
                End While
            ElseIf SLOT01_PRESET01_NAME.Count > 0 Then
                SLOT01_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #1, 15 Char Limit", "Slot #1 - Preset #1 Name", SLOT01_PRESET01_NAME)
                While SLOT01_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    ' At this point the variable still holds the rejected, too long entry. The
                    ' retry prompt is filled with it, so the user can shorten it instead of typing
                    ' it again.
                    SLOT01_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #1, 15 Char Limit", "Slot #1 - Preset #1 Name", SLOT01_PRESET01_NAME)
                End While
            End If

            ' Keeps the rule that a stored or displayed preset name is never empty: a cancelled or
            ' blank entry falls back to "Preset #1".
            If SLOT01_PRESET01_NAME = "" Then
                SLOT01_PRESET01_NAME = "Preset #1"
            End If

            ' Each slot has its own settings key, so renaming preset 1 in slot 1 leaves the other
            ' slots' names unchanged. Save writes the change at once, so it is still there after a
            ' restart.
            My.Settings.SLOT1_PRESET01_NAME = SLOT01_PRESET01_NAME
            My.Settings.Save()

            ' The same name goes to all four places where preset 1 appears, so they stay in step
            ' whichever control the user looks at.
            Button_PRESET_01.Text = SLOT01_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT01_PRESET01_NAME
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT01_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT01_PRESET01_NAME
        End If

        ' Slot 2 repeats the slot 1 steps with its own field and settings key, and writes to the
        ' same four controls.
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked Then
            If SLOT02_PRESET01_NAME = "" Then
                SLOT02_PRESET01_NAME = "Preset #1"
            End If

            If SLOT02_PRESET01_NAME = "Preset #1" Then
                SLOT02_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #1, 15 Char Limit.", "Slot #2 - Preset #1 Name", "Preset #1")
                While SLOT02_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT02_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #1 , 15 Char Limit", "Slot #2 - Preset #1 Name", "Preset #1")
                End While
            ElseIf SLOT02_PRESET01_NAME.Count > 0 Then
                SLOT02_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #1, 15 Char Limit", "Slot #2 - Preset #1 Name", SLOT02_PRESET01_NAME)
                While SLOT02_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT02_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #1, 15 Char Limit", "Slot #2 - Preset #1 Name", SLOT02_PRESET01_NAME)
                End While
            End If

            If SLOT02_PRESET01_NAME = "" Then
                SLOT02_PRESET01_NAME = "Preset #1"
            End If

            My.Settings.SLOT2_PRESET01_NAME = SLOT02_PRESET01_NAME
            My.Settings.Save()

            Button_PRESET_01.Text = SLOT02_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT02_PRESET01_NAME
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT02_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT02_PRESET01_NAME
        End If

        ' Slot 3 follows the same sequence; only the field, the settings key and the prompt text
        ' differ.
        If HOME_SLOT3BUILDToolStripMenuItem1.Checked Then
            If SLOT03_PRESET01_NAME = "" Then
                SLOT03_PRESET01_NAME = "Preset #1"
            End If

            If SLOT03_PRESET01_NAME = "Preset #1" Then
                SLOT03_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #3 - Preset #1, 15 Char Limit.", "Slot #3 - Preset #1 Name", "Preset #1")
                While SLOT03_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT03_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #3 Preset #1, 15 Char Limit", "Slot #3 - Preset #1 Name", "Preset #1")
                End While
            ElseIf SLOT03_PRESET01_NAME.Count > 0 Then
                SLOT03_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #3 Preset #1, 15 Char Limit.", "Slot #3 - Preset #1 Name", SLOT03_PRESET01_NAME)
                While SLOT03_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT03_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #3 - Preset #1, 15 Char Limit", "Slot #3 - Preset #1 Name", SLOT03_PRESET01_NAME)
                End While
            End If

            If SLOT03_PRESET01_NAME = "" Then
                SLOT03_PRESET01_NAME = "Preset #1"
            End If

            My.Settings.SLOT3_PRESET01_NAME = SLOT03_PRESET01_NAME
            My.Settings.Save()

            Button_PRESET_01.Text = SLOT03_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT03_PRESET01_NAME
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT03_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT03_PRESET01_NAME
        End If

        ' Slot 4 follows the same sequence with its own field and SLOT4 settings key.
        If HOME_SLOT4BUILDToolStripMenuItem1.Checked Then
            If SLOT04_PRESET01_NAME = "" Then
                SLOT04_PRESET01_NAME = "Preset #1"
            End If

            If SLOT04_PRESET01_NAME = "Preset #1" Then
                SLOT04_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #1, 15 Char Limit.", "Slot #4 - Preset #1 Name", "Preset #1")
                While SLOT04_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT04_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #1, 15 Char Limit", "Slot #4 - Preset #1 Name", "Preset #1")
                End While
            ElseIf SLOT04_PRESET01_NAME.Count > 0 Then
                SLOT04_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #1, 15 Char Limit.", "Slot #4 - Preset #1 Name", SLOT04_PRESET01_NAME)
                While SLOT04_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT04_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #1, 15 Char Limit", "Slot #4 - Preset #1 Name", SLOT04_PRESET01_NAME)
                End While
            End If

            If SLOT04_PRESET01_NAME = "" Then
                SLOT04_PRESET01_NAME = "Preset #1"
            End If

            My.Settings.SLOT4_PRESET01_NAME = SLOT04_PRESET01_NAME
            My.Settings.Save()

            Button_PRESET_01.Text = SLOT04_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT04_PRESET01_NAME
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT04_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT04_PRESET01_NAME
        End If

        ' Slot 5 follows the same sequence with its own field and SLOT5 settings key.
        If HOME_SLOT5BUILDToolStripMenuItem1.Checked Then
            If SLOT05_PRESET01_NAME = "" Then
                SLOT05_PRESET01_NAME = "Preset #1"
            End If

            If SLOT05_PRESET01_NAME = "Preset #1" Then
                SLOT05_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #1, 15 Char Limit.", "Slot #5 - Preset #1 Name", "Preset #1")
                While SLOT05_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT05_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #1, 15 Char Limit", "Slot #5 - Preset #1 Name", "Preset #1")
                End While
            ElseIf SLOT05_PRESET01_NAME.Count > 0 Then
                SLOT05_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #1, 15 Char Limit.", "Slot #5 - Preset #1 Name", SLOT05_PRESET01_NAME)
                While SLOT05_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT05_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #1, 15 Char Limit", "Slot #5 - Preset #1 Name", SLOT05_PRESET01_NAME)
                End While
            End If

            If SLOT05_PRESET01_NAME = "" Then
                SLOT05_PRESET01_NAME = "Preset #1"
            End If

            My.Settings.SLOT5_PRESET01_NAME = SLOT05_PRESET01_NAME
            My.Settings.Save()

            Button_PRESET_01.Text = SLOT05_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT05_PRESET01_NAME
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT05_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT05_PRESET01_NAME
        End If

        ' Slot 6 is the last block, so if several slots are checked, its name is the one left on
        ' the controls.
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked Then
            If SLOT06_PRESET01_NAME = "" Then
                SLOT06_PRESET01_NAME = "Preset #1"
            End If

            If SLOT06_PRESET01_NAME = "Preset #1" Then
                SLOT06_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #1, 15 Char Limit.", "Slot #6 - Preset #1 Name", "Preset #1")
                While SLOT06_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT06_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #1, 15 Char Limit", "Slot #6 - Preset #1 Name", "Preset #1")
                End While
            ElseIf SLOT06_PRESET01_NAME.Count > 0 Then
                SLOT06_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #1, 15 Char Limit.", "Slot #6 - Preset #1 Name", SLOT06_PRESET01_NAME)
                While SLOT06_PRESET01_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT06_PRESET01_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #1, 15 Char Limit", "Slot #6 - Preset #1 Name", SLOT06_PRESET01_NAME)
                End While
            End If

            If SLOT06_PRESET01_NAME = "" Then
                SLOT06_PRESET01_NAME = "Preset #1"
            End If

            My.Settings.SLOT6_PRESET01_NAME = SLOT06_PRESET01_NAME
            My.Settings.Save()

            Button_PRESET_01.Text = SLOT06_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT06_PRESET01_NAME
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT06_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT06_PRESET01_NAME
        End If

        ' Runs once after the slot blocks, whether or not any slot was checked or a name changed.
        PresetSelect()
    End Sub
    ''' <summary>
    ''' Sets preset 1's name for each checked slot back to "Preset #1" without asking. It uses the
    ''' same field, settings key and four controls as the rename handler.
    ''' </summary>
    Private Sub PRESET_01_NAME_CLR_Click(sender As Object, e As EventArgs) Handles PRESET_01_NAME_CLR.Click
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked Then
            ' The field is set first because both the controls and the settings entry copy from
            ' it. Here the controls are updated before the save, which only changes the order
            ' compared with the rename handler.
            SLOT01_PRESET01_NAME = "Preset #1"
            Button_PRESET_01.Text = SLOT01_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT01_PRESET01_NAME
            My.Settings.SLOT1_PRESET01_NAME = SLOT01_PRESET01_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT01_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT01_PRESET01_NAME
        End If

        ' Slot 2 reset, the same steps with the slot 2 field and SLOT2 settings key.
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked Then
            SLOT02_PRESET01_NAME = "Preset #1"
            Button_PRESET_01.Text = SLOT02_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT02_PRESET01_NAME
            My.Settings.SLOT2_PRESET01_NAME = SLOT02_PRESET01_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT02_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT02_PRESET01_NAME
        End If

        If HOME_SLOT3BUILDToolStripMenuItem1.Checked Then
            SLOT03_PRESET01_NAME = "Preset #1"
            Button_PRESET_01.Text = SLOT03_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT03_PRESET01_NAME
            My.Settings.SLOT3_PRESET01_NAME = SLOT03_PRESET01_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT03_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT03_PRESET01_NAME
        End If

        ' Slot 4 reset, the same steps with the slot 4 field and SLOT4 settings key.
        If HOME_SLOT4BUILDToolStripMenuItem1.Checked Then
            SLOT04_PRESET01_NAME = "Preset #1"
            Button_PRESET_01.Text = SLOT04_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT04_PRESET01_NAME
            My.Settings.SLOT4_PRESET01_NAME = SLOT04_PRESET01_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT04_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT04_PRESET01_NAME
        End If

        If HOME_SLOT5BUILDToolStripMenuItem1.Checked Then
            SLOT05_PRESET01_NAME = "Preset #1"
            Button_PRESET_01.Text = SLOT05_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT05_PRESET01_NAME
            My.Settings.SLOT5_PRESET01_NAME = SLOT05_PRESET01_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT05_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT05_PRESET01_NAME
        End If

        ' Slot 6 is again the last block, so its default name is what the controls show if several
        ' slots are checked.
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked Then
            SLOT06_PRESET01_NAME = "Preset #1"
            Button_PRESET_01.Text = SLOT06_PRESET01_NAME
            Button_PRESET_IMPORT_01.Text = SLOT06_PRESET01_NAME
            My.Settings.SLOT6_PRESET01_NAME = SLOT06_PRESET01_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_01_MenuItem.Text = SLOT06_PRESET01_NAME
            PRESET_01_MenuItem.Text = SLOT06_PRESET01_NAME
        End If

        ' As in the rename handler, called once after all the slot blocks, even when no slot is
        ' checked.
        PresetSelect()
    End Sub
End Class
