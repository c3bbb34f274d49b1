' Handles the VR preset button on the home screen and the rename and restore actions of the preset
' context menu. A mouse-down on the button sets three shared fields: a focus code, the stored name
' for whichever build slot is checked, and a default name. A right click then opens the context
' menu, with its items labelled from those fields. A left click marks the checked slot's preset as
' VR and applies it. The rename and restore methods read the same fields, so they depend on the
' mouse-down handler having run first; each writes the resulting name to the matching controls and
' then saves and refreshes.
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports System.Management
Imports System.Threading.Thread
Imports System.Net.Dns
Imports Microsoft.Win32

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Name currently shown for the focused preset, copied from the checked slot's stored VR name.
    ''' The rename method overwrites it with the user's input.
    ''' </summary>
    Private MASTER_PRESET_MENU_NAME As String
    ''' <summary>
    ''' Fallback name used when the stored name is empty and by restore. The VR handler sets it to
    ''' "VR Headset" whichever slot is checked.
    ''' </summary>
    Private MASTER_PRESET_MENU_DEFAULT_NAME As String
    ''' <summary>
    ''' Code that picks which home button and presets-menu item rename and restore will update;
    ''' those methods match "PR-DF", "PR-01" to "PR-05" and "PR-VR".
    ''' </summary>
    Private MASTER_PRESET_MENU_FOCUS As String




    'FUNCTION FOR MASTER PRESET MENU


    Private Sub MASTER_PRESET_MENU_SLOTVR_INFO(sender As Object, e As MouseEventArgs) Handles HOME_PRESET_VR.MouseDown

        ' Set for both mouse buttons, before the slot lookup, so a later menu action targets the
        ' VR controls.
        MASTER_PRESET_MENU_FOCUS = "PR-VR"

        ' Slots are tested from 01 to 12 and the first checked one wins. If none is checked, both
        ' name fields keep whatever an earlier click left in them. Example: with slot 03 checked,
        ' the name becomes SLOT03_PRESETVR_NAME.
        If BUILDS_MENU_SLOT_01.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT01_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT02_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT03_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT04_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT05_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT06_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT07_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT08_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT09_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT10_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT11_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            MASTER_PRESET_MENU_NAME = SLOT12_PRESETVR_NAME
            MASTER_PRESET_MENU_DEFAULT_NAME = "VR Headset"
        End If


        ' A right click only opens the menu; it does not change any slot's preset.
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Preset Menu")

            ' Example: a stored name "Quest" gives "Quest (VR Headset) | Rename Preset". An empty
            ' stored name gives " (VR Headset) | Rename Preset".
            MASTER_PRESET_MENU_RENAME.Text = MASTER_PRESET_MENU_NAME + " (" + MASTER_PRESET_MENU_DEFAULT_NAME + ")" + " | Rename Preset"
            MASTER_PRESET_MENU_RESTORE.Text = MASTER_PRESET_MENU_NAME + " (" + MASTER_PRESET_MENU_DEFAULT_NAME + ")" + " | Restore Default Name"

            ' The menu opens at the cursor's screen position.
            MASTER_PRESET_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then


            ' A left click records "Preset VR" for the checked slot only. With no slot checked,
            ' nothing is recorded, but PRESET_SELECT_VR below still runs.
            If BUILDS_MENU_SLOT_01.Checked = True Then
                SLOT1_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
                SLOT2_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
                SLOT3_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
                SLOT4_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
                SLOT5_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
                SLOT6_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
                SLOT7_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
                SLOT8_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
                SLOT9_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
                SLOT10_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
                SLOT11_SETPRESET = "Preset VR"
            ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
                SLOT12_SETPRESET = "Preset VR"
            End If

            PRESET_SELECT_VR()

        End If

    End Sub

    ''' <summary>
    ''' Asks the user for a new name for the focused preset, keeps it to at most 15 characters,
    ''' writes it to both matching controls, then saves and refreshes.
    ''' </summary>
    Private Sub MASTER_PRESET_MENU_RENAME_FUNCTION()

        ' An empty stored name is treated as the default, so the first branch below runs and the
        ' prompt is prefilled with the default.
        If MASTER_PRESET_MENU_NAME = "" Then
            MASTER_PRESET_MENU_NAME = MASTER_PRESET_MENU_DEFAULT_NAME
        End If

        ' Name from before the prompt, kept so that the empty-result check below can put it back.
        Dim MASTER_PRESET_MENU_PREVIOUS_NAME As String = MASTER_PRESET_MENU_NAME

        ' The two branches differ only in what the prompt is prefilled with: the default name
        ' here, or the current custom name in the ElseIf.
        If MASTER_PRESET_MENU_NAME = MASTER_PRESET_MENU_DEFAULT_NAME Then

            MASTER_PRESET_MENU_NAME = InputBox("Enter a Preset Name For Build Slot #1 - " + MASTER_PRESET_MENU_DEFAULT_NAME + ", 15 Char Limit.", "Build Slot #1 - " + MASTER_PRESET_MENU_DEFAULT_NAME + "Name", MASTER_PRESET_MENU_DEFAULT_NAME)

            ' Count counts the string's characters, so a 16-character entry brings up the message
            ' and a new prompt. Cancel returns "", which has a count of 0 and ends the loop.
            While MASTER_PRESET_MENU_NAME.Count > 15
                MessageBox.Show("Preset Name cannot exceed 15 characters")
                MASTER_PRESET_MENU_NAME = InputBox("Enter a Preset Name For Build Slot #1 - " + MASTER_PRESET_MENU_DEFAULT_NAME + ", 15 Char Limit.", "Build Slot #1 - " + MASTER_PRESET_MENU_DEFAULT_NAME + "Name", MASTER_PRESET_MENU_DEFAULT_NAME)
            End While

        ElseIf MASTER_PRESET_MENU_NAME.Count > 0 Then

            MASTER_PRESET_MENU_NAME = InputBox("Enter a Preset Name For Build Slot #1 - " + MASTER_PRESET_MENU_DEFAULT_NAME + ", 15 Char Limit.", "Build Slot #1 - " + MASTER_PRESET_MENU_DEFAULT_NAME + "Name", MASTER_PRESET_MENU_NAME)

            While MASTER_PRESET_MENU_NAME.Count > 15
                MessageBox.Show("Preset Name cannot exceed 15 characters")
                MASTER_PRESET_MENU_NAME = InputBox("Enter a Preset Name For Build Slot #1 - " + MASTER_PRESET_MENU_DEFAULT_NAME + ", 15 Char Limit.", "Build Slot #1 - " + MASTER_PRESET_MENU_DEFAULT_NAME + "Name", MASTER_PRESET_MENU_NAME)
            End While

        End If

        ' InputBox returns "" on Cancel or on empty input. This check turns both back into the
        ' name held before the prompt, so cancelling the prompt keeps a custom name.
        If MASTER_PRESET_MENU_NAME = "" Then
            MASTER_PRESET_MENU_NAME = MASTER_PRESET_MENU_PREVIOUS_NAME
        End If


        ' A second fallback to the default. It applies when the name from before the prompt was
        ' itself empty.
        If MASTER_PRESET_MENU_NAME = "" Then
            MASTER_PRESET_MENU_NAME = MASTER_PRESET_MENU_DEFAULT_NAME
        End If


        ' The home button and the presets-menu item receive the same text so that the two stay in
        ' step. A focus code not listed here changes no control, but the save below still runs.
        If MASTER_PRESET_MENU_FOCUS = "PR-DF" Then
            HOME_PRESET_DEF.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_DEF.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-01" Then
            HOME_PRESET_01.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_01.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
            HOME_PRESET_02.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_02.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
            HOME_PRESET_03.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_03.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
            HOME_PRESET_04.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_04.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
            HOME_PRESET_05.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_05.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
            HOME_PRESET_VR.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_VR.Text = MASTER_PRESET_MENU_NAME
        End If

        ' Runs on every path, including a cancelled prompt, so an unchanged name is saved again as
        ' well.
        MASTER_PRESET_MENU_SAVE_NAMES()
        PresetSelect()
    End Sub

    ''' <summary>
    ''' Resets the focused preset to its default name without prompting. It then updates the same
    ''' controls and makes the same save and refresh calls as rename.
    ''' </summary>
    Private Sub MASTER_PRESET_MENU_RESTORE_FUNCTIONk()

        MASTER_PRESET_MENU_NAME = MASTER_PRESET_MENU_DEFAULT_NAME

        If MASTER_PRESET_MENU_NAME = "" Then
            MASTER_PRESET_MENU_NAME = MASTER_PRESET_MENU_DEFAULT_NAME
        End If

        ' This focus-to-control mapping repeats the one in the rename method; when a preset is
        ' added, both need the new case.
        If MASTER_PRESET_MENU_FOCUS = "PR-DF" Then
            HOME_PRESET_DEF.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_DEF.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-01" Then
            HOME_PRESET_01.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_01.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
            HOME_PRESET_02.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_02.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
            HOME_PRESET_03.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_03.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
            HOME_PRESET_04.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_04.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
            HOME_PRESET_05.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_05.Text = MASTER_PRESET_MENU_NAME

        ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
            HOME_PRESET_VR.Text = MASTER_PRESET_MENU_NAME
            PRESETS_MENU_PRESET_VR.Text = MASTER_PRESET_MENU_NAME
        End If

        ' Called after the control text is set, in the same order as in rename.
        MASTER_PRESET_MENU_SAVE_NAMES()
        PresetSelect()
    End Sub
End Class
