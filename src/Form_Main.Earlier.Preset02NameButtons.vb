Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Prompts for a new name for Preset #2 of the checked slot, limits it to 15 characters, saves
    ''' it, and pushes it to the buttons and menus. Each slot is a separate If, not ElseIf. So every
    ''' checked slot item gets its own prompt and save, and the shared controls end up showing the
    ''' last slot handled.
    ''' </summary>
    Private Sub PRESET_02_NAME_Click(sender As Object, e As EventArgs) Handles PRESET_02_NAME.Click
        'SLOT 1 
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then

            'Check Preset Name For No Entry
            If SLOT01_PRESET02_NAME = "" Then
                ' VB string "=" treats Nothing as equal to "", so an unset name also becomes the
                ' default here. After this step the name is never empty. That keeps the later
                ' Count calls off a Nothing value, and it makes the ElseIf below true for any name
                ' that is not the default.
                SLOT01_PRESET02_NAME = "Preset #2"
            End If
            Dim SLOT01_PRESET02_PREV As String = SLOT01_PRESET02_NAME
            'Check Preset Name for Default
            If SLOT01_PRESET02_NAME = "Preset #2" Then
                'Assign New Name
                SLOT01_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #2, 15 Char Limit.", "Slot #1 - Preset #2 Name", "Preset #2")
                'Check For Name Length Corrections
                While SLOT01_PRESET02_NAME.Count > 15
                    ' The loop only ends once the text is 15 characters or fewer. A cancelled
                    ' InputBox returns "", which has a count of 0, so Cancel also ends the loop.
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    ' A retry from the default branch pre-fills "Preset #2" again, so the rejected
                    ' text is not offered for trimming.
                    SLOT01_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #2, 15 Char Limit", "Slot #1 - Preset #2 Name", "Preset #2")
                End While

            ElseIf SLOT01_PRESET02_NAME.Count > 0 Then
                'Assign New Name
                SLOT01_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #2, 15 Char Limit", "Slot #1 - Preset #2 Name", SLOT01_PRESET02_NAME)
                'Check For Name Length Corrections
                While SLOT01_PRESET02_NAME.Count > 15
                    ' Count on a String counts Char values, so a character outside the Basic
                    ' Multilingual Plane uses two of the 15.
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    ' This retry pre-fills the rejected text itself. For example, a 16-character
                    ' entry comes back so the user can shorten it by one character.
                    SLOT01_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #1 - Preset #2, 15 Char Limit", "Slot #1 - Preset #2 Name", SLOT01_PRESET02_NAME)
                End While
            End If
            'Check Preset Name For No Entry
            If SLOT01_PRESET02_NAME = "" Then
                ' InputBox returns "" both for a blank entry and for Cancel. Either way the slot
                ' keeps the name it had before the dialog opened, which is "Preset #2" when no
                ' custom name was set.
                SLOT01_PRESET02_NAME = SLOT01_PRESET02_PREV
            End If
            'Save New Name
            My.Settings.SLOT1_PRESET02_NAME = SLOT01_PRESET02_NAME
            ' Save writes the settings out now. Assigning the setting without it would keep the
            ' change only in memory until some later Save.
            My.Settings.Save()
            'Update Screen
            Button_PRESET_02.Text = SLOT01_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT01_PRESET02_NAME
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT01_PRESET02_NAME
            ' The tray and form menu items get the same text as the two buttons, so all four
            ' places that show Preset #2 match after a rename.
            PRESET_02_MenuItem.Text = SLOT01_PRESET02_NAME
        End If

        'SLOT 2 
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then


            'Check Preset Name For No Entry
            If SLOT02_PRESET02_NAME = "" Then
                ' Slots 2 to 6 repeat the slot 1 steps against their own field and settings entry.
                ' A change to one block has to be made in all six to keep the slots consistent.
                SLOT02_PRESET02_NAME = "Preset #2"
            End If
            Dim SLOT02_PRESET02_PREV As String = SLOT02_PRESET02_NAME
            'Check Preset Name for Default
            If SLOT02_PRESET02_NAME = "Preset #2" Then
                'Assign New Name
                SLOT02_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #2, 15 Char Limit.", "Slot #2 - Preset #2 Name", "Preset #2")
                'Check For Name Length Corrections
                While SLOT02_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT02_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #2 , 15 Char Limit", "Slot #2 - Preset #2 Name", "Preset #2")
                End While

            ElseIf SLOT02_PRESET02_NAME.Count > 0 Then
                'Assign New Name
                SLOT02_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #2, 15 Char Limit", "Slot #2 - Preset #2 Name", SLOT02_PRESET02_NAME)
                'Check For Name Length Corrections
                While SLOT02_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT02_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #2 - Preset #2, 15 Char Limit", "Slot #2 - Preset #2 Name", SLOT02_PRESET02_NAME)
                End While
            End If
            'Check Preset Name For No Entry
            If SLOT02_PRESET02_NAME = "" Then
                SLOT02_PRESET02_NAME = SLOT02_PRESET02_PREV
            End If
            'Save New Name
            My.Settings.SLOT2_PRESET02_NAME = SLOT02_PRESET02_NAME
            My.Settings.Save()
            'Update Screen
            Button_PRESET_02.Text = SLOT02_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT02_PRESET02_NAME
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT02_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT02_PRESET02_NAME
        End If

        'SLOT 3 
        If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then


            'Check Preset Name For No Entry
            If SLOT03_PRESET02_NAME = "" Then
                SLOT03_PRESET02_NAME = "Preset #2"
            End If
            Dim SLOT03_PRESET02_PREV As String = SLOT03_PRESET02_NAME
            'Check Preset Name for Default
            If SLOT03_PRESET02_NAME = "Preset #2" Then
                'Assign New Name
                SLOT03_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #3 - Preset #2, 15 Char Limit.", "Slot #3 - Preset #2 Name", "Preset #2")
                'Check For Name Length Corrections
                While SLOT03_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT03_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #3 Preset #2, 15 Char Limit", "Slot #3 - Preset #2 Name", "Preset #2")
                End While

            ElseIf SLOT03_PRESET02_NAME.Count > 0 Then
                'Assign New Name
                SLOT03_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #3 Preset #2, 15 Char Limit.", "Slot #3 - Preset #2 Name", SLOT03_PRESET02_NAME)
                'Check For Name Length Corrections
                While SLOT03_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT03_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #3 - Preset #2, 15 Char Limit", "Slot #3 - Preset #2 Name", SLOT03_PRESET02_NAME)
                End While
            End If
            'Check Preset Name For No Entry
            If SLOT03_PRESET02_NAME = "" Then
                SLOT03_PRESET02_NAME = SLOT03_PRESET02_PREV
            End If
            'Save New Name
            My.Settings.SLOT3_PRESET02_NAME = SLOT03_PRESET02_NAME
            My.Settings.Save()
            'Update Screen
            Button_PRESET_02.Text = SLOT03_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT03_PRESET02_NAME
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT03_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT03_PRESET02_NAME
        End If

        'SLOT 4
        If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then


            'Check Preset Name For No Entry
            If SLOT04_PRESET02_NAME = "" Then
                SLOT04_PRESET02_NAME = "Preset #2"
            End If
            Dim SLOT04_PRESET02_PREV As String = SLOT04_PRESET02_NAME
            'Check Preset Name for Default
            If SLOT04_PRESET02_NAME = "Preset #2" Then
                'Assign New Name
                SLOT04_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #2, 15 Char Limit.", "Slot #4 - Preset #2 Name", "Preset #2")
                'Check For Name Length Corrections
                While SLOT04_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT04_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #2, 15 Char Limit", "Slot #4 - Preset #2 Name", "Preset #2")
                End While

            ElseIf SLOT04_PRESET02_NAME.Count > 0 Then
                'Assign New Name
                SLOT04_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #2, 15 Char Limit.", "Slot #4 - Preset #2 Name", SLOT04_PRESET02_NAME)
                'Check For Name Length Corrections
                While SLOT04_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT04_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #4 - Preset #2, 15 Char Limit", "Slot #4 - Preset #2 Name", SLOT04_PRESET02_NAME)
                End While
            End If
            'Check Preset Name For No Entry
            If SLOT04_PRESET02_NAME = "" Then
                SLOT04_PRESET02_NAME = SLOT04_PRESET02_PREV
            End If
            'Save New Name
            My.Settings.SLOT4_PRESET02_NAME = SLOT04_PRESET02_NAME
            My.Settings.Save()
            'Update Screen
            Button_PRESET_02.Text = SLOT04_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT04_PRESET02_NAME
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT04_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT04_PRESET02_NAME
        End If

        'SLOT 5
        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then

            'Check Preset Name For No Entry
            If SLOT05_PRESET02_NAME = "" Then
                SLOT05_PRESET02_NAME = "Preset #2"
            End If
            Dim SLOT05_PRESET02_PREV As String = SLOT05_PRESET02_NAME
            'Check Preset Name for Default
            If SLOT05_PRESET02_NAME = "Preset #2" Then
                'Assign New Name
                SLOT05_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #2, 15 Char Limit.", "Slot #5 - Preset #2 Name", "Preset #2")
                'Check For Name Length Corrections
                While SLOT05_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT05_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #2, 15 Char Limit", "Slot #5 - Preset #2 Name", "Preset #2")
                End While

            ElseIf SLOT05_PRESET02_NAME.Count > 0 Then
                'Assign New Name
                SLOT05_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #2, 15 Char Limit.", "Slot #5 - Preset #2 Name", SLOT05_PRESET02_NAME)
                'Check For Name Length Corrections
                While SLOT05_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT05_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #5 - Preset #2, 15 Char Limit", "Slot #5 - Preset #2 Name", SLOT05_PRESET02_NAME)
                End While
            End If
            'Check Preset Name For No Entry
            If SLOT05_PRESET02_NAME = "" Then
                SLOT05_PRESET02_NAME = SLOT05_PRESET02_PREV
            End If
            'Save New Name
            My.Settings.SLOT5_PRESET02_NAME = SLOT05_PRESET02_NAME
            My.Settings.Save()
            'Update Screen
            Button_PRESET_02.Text = SLOT05_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT05_PRESET02_NAME
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT05_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT05_PRESET02_NAME
        End If

        'SLOT 6
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then


            'Check Preset Name For No Entry
            If SLOT06_PRESET02_NAME = "" Then
                SLOT06_PRESET02_NAME = "Preset #2"
            End If
            Dim SLOT06_PRESET02_PREV As String = SLOT06_PRESET02_NAME
            'Check Preset Name for Default
            If SLOT06_PRESET02_NAME = "Preset #2" Then
                'Assign New Name
                SLOT06_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #2, 15 Char Limit.", "Slot #6 - Preset #2 Name", "Preset #2")
                'Check For Name Length Corrections
                While SLOT06_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT06_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #2, 15 Char Limit", "Slot #6 - Preset #2 Name", "Preset #2")
                End While

            ElseIf SLOT06_PRESET02_NAME.Count > 0 Then
                'Assign New Name
                SLOT06_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #2, 15 Char Limit.", "Slot #6 - Preset #2 Name", SLOT06_PRESET02_NAME)
                'Check For Name Length Corrections
                While SLOT06_PRESET02_NAME.Count > 15
                    MessageBox.Show("Preset Name cannot exceed 15 characters")
                    SLOT06_PRESET02_NAME = InputBox("Enter a Preset Name For Slot #6 - Preset #2, 15 Char Limit", "Slot #6 - Preset #2 Name", SLOT06_PRESET02_NAME)
                End While
            End If
            'Check Preset Name For No Entry
            If SLOT06_PRESET02_NAME = "" Then
                SLOT06_PRESET02_NAME = SLOT06_PRESET02_PREV
            End If
            'Save New Name
            My.Settings.SLOT6_PRESET02_NAME = SLOT06_PRESET02_NAME
            My.Settings.Save()
            'Update Screen
            Button_PRESET_02.Text = SLOT06_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT06_PRESET02_NAME
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT06_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT06_PRESET02_NAME
        End If

        ' Runs once after all six slot blocks, including when no slot item is checked and no name
        ' was changed.
        Call PresetSelect()


    End Sub


    ''' <summary>
    ''' Sets the checked slot's Preset #2 name back to "Preset #2" with no prompt. It then saves it
    ''' and updates the same four controls as the rename handler. As there, each slot is a separate
    ''' If, so every checked slot is reset.
    ''' </summary>
    Private Sub PRESET_02_NAME_CLR_Click(sender As Object, e As EventArgs) Handles PRESET_02_NAME_CLR.Click

        'SLOT 1
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            'Assign New Name
            SLOT01_PRESET02_NAME = "Preset #2"
            'Update Screen
            Button_PRESET_02.Text = SLOT01_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT01_PRESET02_NAME
            ' Assign To Save 
            My.Settings.SLOT1_PRESET02_NAME = SLOT01_PRESET02_NAME
            My.Settings.Save()
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT01_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT01_PRESET02_NAME
        End If

        'SLOT 2 
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then

            'Assign New Name
            SLOT02_PRESET02_NAME = "Preset #2"
            'Update Screen
            Button_PRESET_02.Text = SLOT02_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT02_PRESET02_NAME
            ' Assign To Save 
            My.Settings.SLOT2_PRESET02_NAME = SLOT02_PRESET02_NAME
            My.Settings.Save()
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT02_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT02_PRESET02_NAME
        End If

        'SLOT 3 
        If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then

            'Assign New Name
            SLOT03_PRESET02_NAME = "Preset #2"
            'Update Screen
            Button_PRESET_02.Text = SLOT03_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT03_PRESET02_NAME
            ' Assign To Save 
            My.Settings.SLOT3_PRESET02_NAME = SLOT03_PRESET02_NAME
            My.Settings.Save()
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT03_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT03_PRESET02_NAME
        End If

        'SLOT 4
        If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then

            'Assign New Name
            SLOT04_PRESET02_NAME = "Preset #2"
            'Update Screen
            Button_PRESET_02.Text = SLOT04_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT04_PRESET02_NAME
            ' Assign To Save 
            My.Settings.SLOT4_PRESET02_NAME = SLOT04_PRESET02_NAME
            My.Settings.Save()
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT04_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT04_PRESET02_NAME
        End If

        'SLOT 5
        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then

            'Assign New Name
            SLOT05_PRESET02_NAME = "Preset #2"
            'Update Screen
            Button_PRESET_02.Text = SLOT05_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT05_PRESET02_NAME
            ' Assign To Save 
            My.Settings.SLOT5_PRESET02_NAME = SLOT05_PRESET02_NAME
            My.Settings.Save()
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT05_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT05_PRESET02_NAME
        End If

        'SLOT 6
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then

            'Assign New Name
            SLOT06_PRESET02_NAME = "Preset #2"
            'Update Screen
            Button_PRESET_02.Text = SLOT06_PRESET02_NAME
            Button_PRESET_IMPORT_02.Text = SLOT06_PRESET02_NAME
            ' Assign To Save 
            My.Settings.SLOT6_PRESET02_NAME = SLOT06_PRESET02_NAME
            My.Settings.Save()
            'SystrayMenu_Update
            SYSTRAY_PRESET_02_MenuItem.Text = SLOT06_PRESET02_NAME
            PRESET_02_MenuItem.Text = SLOT06_PRESET02_NAME
        End If
        ' As in the rename handler, this runs once after the slot blocks, also when no slot item
        ' is checked.
        Call PresetSelect()

    End Sub


End Class
