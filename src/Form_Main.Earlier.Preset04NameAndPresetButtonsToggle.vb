' Renames or resets the fourth user preset for whichever build slot is checked on the home menu,
' and switches the whole group of preset controls off or on. A rename prompts with InputBox, keeps
' asking until the text is at most 15 characters, and falls back to "Preset #4" when the result is
' empty. The name is then saved to My.Settings and copied to four captions: the preset button, the
' import button, the tray menu item and the main menu item. Rename and reset both end by calling
' PresetSelect. PRESET_BUTTONS_OFF disables and hides the custom preset controls and, when
' BUILD_SELECTED is set, forces the default preset. PRESET_BUTTONS_ON only re-enables and reveals
' them.
Imports System.Management
Imports System.IO.Compression
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Forms
Imports System.Security.Cryptography


Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' The six slot blocks are separate If statements, not ElseIf, so each checked slot item runs
    ''' its own prompt in turn. If more than one were checked, the four shared captions would end up
    ''' showing the last slot's name.
    ''' </summary>
    Private Sub PRESET_04_NAME_Click(sender As Object, e As EventArgs) Handles PRESET_04_NAME.Click
        ' Slot 1 is handled first.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked Then
            ' A blank stored name is first turned into the default. This sends it into the default
            ' branch below, so the dialog opens with "Preset #4" rather than an empty box.
            If SLOT01_PRESET04_NAME = "" Then SLOT01_PRESET04_NAME = "Preset #4"

            ' While the name is still the default, the dialog is seeded with "Preset #4". Every
            ' custom name takes the ElseIf branch instead and is offered for editing.
            If SLOT01_PRESET04_NAME = "Preset #4" Then
                ' InputBox returns an empty string when the user cancels or clears the field. That
                ' case is caught after the branches, not here.
                SLOT01_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #4, 15 Char Limit.", "Slot #1 - Preset #4 Name", "Preset #4")
                ' Count on a String counts its characters. For example, a 16 character entry shows
                ' the message and asks again, while a 15 character entry ends the loop.
                While SLOT01_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    ' The re-prompt in this branch is seeded with "Preset #4" again, so the text
                    ' the user just typed is not shown back to them.
                    SLOT01_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #4, 15 Char Limit", "Slot #1 - Preset #4 Name", "Preset #4")
                End While
            ElseIf SLOT01_PRESET04_NAME.Count > 0 Then
                ' At this point the name cannot be empty because of the earlier reset, so this
                ' branch covers every non-default name and opens the dialog with it.
                SLOT01_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #4, 15 Char Limit", "Slot #1 - Preset #4 Name", SLOT01_PRESET04_NAME)
                While SLOT01_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    ' The re-prompt here is seeded with the variable, which now holds the rejected
                    ' long entry. The user can trim that text instead of retyping it.
                    SLOT01_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #4, 15 Char Limit", "Slot #1 - Preset #4 Name", SLOT01_PRESET04_NAME)
                End While
            End If
            ' Restores the default after a cancel or a cleared field, so the saved setting and the
            ' captions are never blank.
            If SLOT01_PRESET04_NAME = "" Then SLOT01_PRESET04_NAME = "Preset #4"
            ' The field is SLOT01_PRESET04_NAME but the setting key is SLOT1_PRESET04_NAME. Any
            ' new slot must follow the same pairing.
            My.Settings.SLOT1_PRESET04_NAME = SLOT01_PRESET04_NAME
            ' Saving right away makes the name persist even if the application later closes
            ' without saving settings.
            My.Settings.Save()
            ' All four captions take the same name, so the buttons, the tray menu and the main
            ' menu stay in agreement.
            Button_PRESET_04.Text = SLOT01_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT01_PRESET04_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT01_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT01_PRESET04_NAME
        End If
        ' Slot 2 repeats the slot 1 steps using SLOT02_PRESET04_NAME and the setting
        ' SLOT2_PRESET04_NAME. Any change to the flow has to be made in all six blocks.
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked Then
            If SLOT02_PRESET04_NAME = "" Then SLOT02_PRESET04_NAME = "Preset #4"

            If SLOT02_PRESET04_NAME = "Preset #4" Then
                SLOT02_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #4, 15 Char Limit.", "Slot #2 - Preset #4 Name", "Preset #4")
                While SLOT02_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT02_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #4 , 15 Char Limit", "Slot #2 - Preset #4 Name", "Preset #4")
                End While
            ElseIf SLOT02_PRESET04_NAME.Count > 0 Then
                SLOT02_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #4, 15 Char Limit", "Slot #2 - Preset #4 Name", SLOT02_PRESET04_NAME)
                While SLOT02_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT02_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #4, 15 Char Limit", "Slot #2 - Preset #4 Name", SLOT02_PRESET04_NAME)
                End While
            End If
            If SLOT02_PRESET04_NAME = "" Then SLOT02_PRESET04_NAME = "Preset #4"
            My.Settings.SLOT2_PRESET04_NAME = SLOT02_PRESET04_NAME
            My.Settings.Save()
            Button_PRESET_04.Text = SLOT02_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT02_PRESET04_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT02_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT02_PRESET04_NAME
        End If
        ' Slot 3 follows the same steps with its own field and setting SLOT3_PRESET04_NAME.
        If HOME_SLOT3BUILDToolStripMenuItem1.Checked Then
            If SLOT03_PRESET04_NAME = "" Then SLOT03_PRESET04_NAME = "Preset #4"

            If SLOT03_PRESET04_NAME = "Preset #4" Then
                SLOT03_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #3 - Preset #4, 15 Char Limit.", "Slot #3 - Preset #4 Name", "Preset #4")
                While SLOT03_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT03_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #3 Preset #4, 15 Char Limit", "Slot #3 - Preset #4 Name", "Preset #4")
                End While
            ElseIf SLOT03_PRESET04_NAME.Count > 0 Then
                SLOT03_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #3 Preset #4, 15 Char Limit.", "Slot #3 - Preset #4 Name", SLOT03_PRESET04_NAME)
                While SLOT03_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT03_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #3 - Preset #4, 15 Char Limit", "Slot #3 - Preset #4 Name", SLOT03_PRESET04_NAME)
                End While
            End If
            If SLOT03_PRESET04_NAME = "" Then SLOT03_PRESET04_NAME = "Preset #4"
            My.Settings.SLOT3_PRESET04_NAME = SLOT03_PRESET04_NAME
            My.Settings.Save()
            Button_PRESET_04.Text = SLOT03_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT03_PRESET04_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT03_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT03_PRESET04_NAME
        End If
        ' Slot 4 follows the same steps with setting SLOT4_PRESET04_NAME.
        If HOME_SLOT4BUILDToolStripMenuItem1.Checked Then
            If SLOT04_PRESET04_NAME = "" Then SLOT04_PRESET04_NAME = "Preset #4"

            If SLOT04_PRESET04_NAME = "Preset #4" Then
                SLOT04_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #4, 15 Char Limit.", "Slot #4 - Preset #4 Name", "Preset #4")
                While SLOT04_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT04_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #4, 15 Char Limit", "Slot #4 - Preset #4 Name", "Preset #4")
                End While
            ElseIf SLOT04_PRESET04_NAME.Count > 0 Then
                SLOT04_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #4, 15 Char Limit.", "Slot #4 - Preset #4 Name", SLOT04_PRESET04_NAME)
                While SLOT04_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT04_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #4, 15 Char Limit", "Slot #4 - Preset #4 Name", SLOT04_PRESET04_NAME)
                End While
            End If
            If SLOT04_PRESET04_NAME = "" Then SLOT04_PRESET04_NAME = "Preset #4"
            My.Settings.SLOT4_PRESET04_NAME = SLOT04_PRESET04_NAME
            My.Settings.Save()
            Button_PRESET_04.Text = SLOT04_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT04_PRESET04_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT04_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT04_PRESET04_NAME
        End If
        ' Slot 5 follows the same steps with setting SLOT5_PRESET04_NAME.
        If HOME_SLOT5BUILDToolStripMenuItem1.Checked Then
            If SLOT05_PRESET04_NAME = "" Then SLOT05_PRESET04_NAME = "Preset #4"

            If SLOT05_PRESET04_NAME = "Preset #4" Then
                SLOT05_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #4, 15 Char Limit.", "Slot #5 - Preset #4 Name", "Preset #4")
                While SLOT05_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT05_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #4, 15 Char Limit", "Slot #5 - Preset #4 Name", "Preset #4")
                End While
            ElseIf SLOT05_PRESET04_NAME.Count > 0 Then
                SLOT05_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #4, 15 Char Limit.", "Slot #5 - Preset #4 Name", SLOT05_PRESET04_NAME)
                While SLOT05_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT05_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #4, 15 Char Limit", "Slot #5 - Preset #4 Name", SLOT05_PRESET04_NAME)
                End While
            End If
            If SLOT05_PRESET04_NAME = "" Then SLOT05_PRESET04_NAME = "Preset #4"
            My.Settings.SLOT5_PRESET04_NAME = SLOT05_PRESET04_NAME
            My.Settings.Save()
            Button_PRESET_04.Text = SLOT05_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT05_PRESET04_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT05_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT05_PRESET04_NAME
        End If
        ' Slot 6 follows the same steps with setting SLOT6_PRESET04_NAME.
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked Then
            If SLOT06_PRESET04_NAME = "" Then SLOT06_PRESET04_NAME = "Preset #4"

            If SLOT06_PRESET04_NAME = "Preset #4" Then
                SLOT06_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #4, 15 Char Limit.", "Slot #6 - Preset #4 Name", "Preset #4")
                While SLOT06_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT06_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #4, 15 Char Limit", "Slot #6 - Preset #4 Name", "Preset #4")
                End While
            ElseIf SLOT06_PRESET04_NAME.Count > 0 Then
                SLOT06_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #4, 15 Char Limit.", "Slot #6 - Preset #4 Name", SLOT06_PRESET04_NAME)
                While SLOT06_PRESET04_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT06_PRESET04_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #4, 15 Char Limit", "Slot #6 - Preset #4 Name", SLOT06_PRESET04_NAME)
                End While
            End If
            If SLOT06_PRESET04_NAME = "" Then SLOT06_PRESET04_NAME = "Preset #4"
            My.Settings.SLOT6_PRESET04_NAME = SLOT06_PRESET04_NAME
            My.Settings.Save()
            Button_PRESET_04.Text = SLOT06_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT06_PRESET04_NAME
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT06_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT06_PRESET04_NAME
        End If
        ' Runs after the captions are updated. It is called even when no slot item was checked and
        ' no name changed.
        PresetSelect()
    End Sub

    ''' <summary>
    ''' Resets the preset 4 name for the checked slot to "Preset #4" without asking for
    ''' confirmation. Like the rename handler, each slot block is its own If.
    ''' </summary>
    Private Sub PRESET_04_NAME_CLR_Click(sender As Object, e As EventArgs) Handles PRESET_04_NAME_CLR.Click
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked Then
            ' The default is written straight into the field, so the next rename click takes the
            ' default branch and seeds its dialog with "Preset #4".
            SLOT01_PRESET04_NAME = "Preset #4"
            Button_PRESET_04.Text = SLOT01_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT01_PRESET04_NAME
            ' In this handler the setting is saved after the two buttons are updated but before
            ' the two menu items. If Save throws, the buttons already show the default while the
            ' menu items keep the old name.
            My.Settings.SLOT1_PRESET04_NAME = SLOT01_PRESET04_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT01_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT01_PRESET04_NAME
        End If
        ' Slot 2 resets its own field and setting SLOT2_PRESET04_NAME in the same order.
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked Then
            SLOT02_PRESET04_NAME = "Preset #4"
            Button_PRESET_04.Text = SLOT02_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT02_PRESET04_NAME
            My.Settings.SLOT2_PRESET04_NAME = SLOT02_PRESET04_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT02_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT02_PRESET04_NAME
        End If
        ' Slot 3 follows the same steps with setting SLOT3_PRESET04_NAME.
        If HOME_SLOT3BUILDToolStripMenuItem1.Checked Then
            SLOT03_PRESET04_NAME = "Preset #4"
            Button_PRESET_04.Text = SLOT03_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT03_PRESET04_NAME
            My.Settings.SLOT3_PRESET04_NAME = SLOT03_PRESET04_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT03_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT03_PRESET04_NAME
        End If
        ' Slot 4 follows the same steps with setting SLOT4_PRESET04_NAME.
        If HOME_SLOT4BUILDToolStripMenuItem1.Checked Then
            SLOT04_PRESET04_NAME = "Preset #4"
            Button_PRESET_04.Text = SLOT04_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT04_PRESET04_NAME
            My.Settings.SLOT4_PRESET04_NAME = SLOT04_PRESET04_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT04_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT04_PRESET04_NAME
        End If
        ' Slot 5 follows the same steps with setting SLOT5_PRESET04_NAME.
        If HOME_SLOT5BUILDToolStripMenuItem1.Checked Then
            SLOT05_PRESET04_NAME = "Preset #4"
            Button_PRESET_04.Text = SLOT05_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT05_PRESET04_NAME
            My.Settings.SLOT5_PRESET04_NAME = SLOT05_PRESET04_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT05_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT05_PRESET04_NAME
        End If
        ' Slot 6 follows the same steps with setting SLOT6_PRESET04_NAME.
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked Then
            SLOT06_PRESET04_NAME = "Preset #4"
            Button_PRESET_04.Text = SLOT06_PRESET04_NAME
            Button_PRESET_IMPORT_04.Text = SLOT06_PRESET04_NAME
            My.Settings.SLOT6_PRESET04_NAME = SLOT06_PRESET04_NAME
            My.Settings.Save()
            SYSTRAY_PRESET_04_MenuItem.Text = SLOT06_PRESET04_NAME
            PRESET_04_MenuItem.Text = SLOT06_PRESET04_NAME
        End If
        ' Called after the reset, just as the rename handler ends, so both paths finish the same
        ' way.
        PresetSelect()
    End Sub
    ''' <summary>
    ''' Makes the default preset the only checked entry in both the main menu and the tray menu. It
    ''' then sets the selection caption and calls PRESET_SELECT_DEF.
    ''' </summary>
    Private Sub DefaultPresetSet()

        ' Each of the six entries is set explicitly, so exactly one stays checked whatever was
        ' checked before.
        PRESET_DF_MenuItem.Checked = True
        PRESET_VR_MenuItem.Checked = False
        PRESET_01_MenuItem.Checked = False
        PRESET_02_MenuItem.Checked = False
        PRESET_03_MenuItem.Checked = False
        PRESET_04_MenuItem.Checked = False

        ' The tray menu gets the same six check states so the two menus match.
        SYSTRAY_PRESET_DF_MenuItem.Checked = True
        SYSTRAY_PRESET_VR_MenuItem.Checked = False
        SYSTRAY_PRESET_01_MenuItem.Checked = False
        SYSTRAY_PRESET_02_MenuItem.Checked = False
        SYSTRAY_PRESET_03_MenuItem.Checked = False
        SYSTRAY_PRESET_04_MenuItem.Checked = False

        ' The caption is built from the menu item's current text rather than a fixed string, so it
        ' follows whatever that item shows.
        Button_PRESETS.Text = "Selected Preset: " + PRESET_DF_MenuItem.Text
        PRESET_SELECT_DEF()
    End Sub

    ''' <summary>
    ''' Disables all six preset buttons and hides the VR and custom preset entries in both menus.
    ''' The default entries are left visible, so the default preset remains listed.
    ''' </summary>
    Private Sub PRESET_BUTTONS_OFF()
        Button_PRESET_DEF.Enabled = False
        Button_PRESET_VR.Enabled = False
        Button_PRESET_01.Enabled = False
        Button_PRESET_02.Enabled = False
        Button_PRESET_03.Enabled = False
        Button_PRESET_04.Enabled = False

        SYSTRAY_PRESET_01_MenuItem.Visible = False
        SYSTRAY_PRESET_02_MenuItem.Visible = False
        SYSTRAY_PRESET_03_MenuItem.Visible = False
        SYSTRAY_PRESET_04_MenuItem.Visible = False
        SYSTRAY_PRESET_VR_MenuItem.Visible = False

        PRESET_01_MenuItem.Visible = False
        PRESET_02_MenuItem.Visible = False
        PRESET_03_MenuItem.Visible = False
        PRESET_04_MenuItem.Visible = False
        PRESET_VR_MenuItem.Visible = False


        ' Disabling the name and clear controls keeps the rename and reset handlers from running
        ' while presets are off.
        PRESET_01_NAME.Enabled = False
        PRESET_02_NAME.Enabled = False
        PRESET_03_NAME.Enabled = False
        PRESET_04_NAME.Enabled = False

        PRESET_01_NAME_CLR.Enabled = False
        PRESET_02_NAME_CLR.Enabled = False
        PRESET_03_NAME_CLR.Enabled = False
        PRESET_04_NAME_CLR.Enabled = False

        ' The highlight tile is made visible here even though the preset buttons are disabled.
        MetroSetTile_PRESET_HIGHLIGHT.Visible = True


        ' The tile is placed at fixed coordinates, Top 22 and Left 522, no matter where it was
        ' before.
        MetroSetTile_PRESET_HIGHLIGHT.Top = 22
        MetroSetTile_PRESET_HIGHLIGHT.Left = 522

        ' When BUILD_SELECTED is true, the selection is forced back to the default and then
        ' applied through PresetSelect. When it is false, the menu check states and the caption
        ' are left unchanged.
        If BUILD_SELECTED Then
            DefaultPresetSet()
            PresetSelect()
        End If


    End Sub

    ''' <summary>
    ''' Re-enables and reveals exactly the controls PRESET_BUTTONS_OFF disabled or hid. It does not
    ''' move the highlight tile or change the selected preset, so a default set by
    ''' PRESET_BUTTONS_OFF stays selected until the user picks another.
    ''' </summary>
    Private Sub PRESET_BUTTONS_ON()
        Button_PRESET_DEF.Enabled = True
        Button_PRESET_VR.Enabled = True
        Button_PRESET_01.Enabled = True
        Button_PRESET_02.Enabled = True
        Button_PRESET_03.Enabled = True
        Button_PRESET_04.Enabled = True

        ' The tray and main menu custom entries come back together, keeping both menus in step.
        SYSTRAY_PRESET_01_MenuItem.Visible = True
        SYSTRAY_PRESET_02_MenuItem.Visible = True
        SYSTRAY_PRESET_03_MenuItem.Visible = True
        SYSTRAY_PRESET_04_MenuItem.Visible = True
        SYSTRAY_PRESET_VR_MenuItem.Visible = True

        PRESET_01_MenuItem.Visible = True
        PRESET_02_MenuItem.Visible = True
        PRESET_03_MenuItem.Visible = True
        PRESET_04_MenuItem.Visible = True
        PRESET_VR_MenuItem.Visible = True


        ' Turning the name and clear controls back on lets the preset 4 rename and reset handlers
        ' run again.
        PRESET_01_NAME.Enabled = True
        PRESET_02_NAME.Enabled = True
        PRESET_03_NAME.Enabled = True
        PRESET_04_NAME.Enabled = True

        PRESET_01_NAME_CLR.Enabled = True
        PRESET_02_NAME_CLR.Enabled = True
        PRESET_03_NAME_CLR.Enabled = True
        PRESET_04_NAME_CLR.Enabled = True
    End Sub

End Class
