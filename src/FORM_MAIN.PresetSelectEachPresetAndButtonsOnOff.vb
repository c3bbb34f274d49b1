' Keeps the preset menu, the home preset buttons and the per-slot preset labels in step. Each
' PRESET_SELECT_ routine checks one of the seven preset menu items and unchecks the rest, runs
' PresetSelect, records a label for the first checked build slot and then saves the settings.
' DefaultPresetSet falls back to the default preset by way of PRESET_SELECT_DEF.
' PRESET_BUTTONS_OFF and PRESET_BUTTONS_ON disable or enable the seven home preset buttons and
' hide or show the six non-default menu items, and PRESET_BUTTONS_OFF also returns to the default
' preset when a build is selected.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.Win32
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Selects the default preset. Unlike the numbered and VR routines, it calls PresetSelect only
    ''' when BUILD_SELECTED is the string "True"; otherwise it only writes a log line, and
    ''' APP_STARTUP decides which message that is.
    ''' </summary>
    Private Sub PRESET_SELECT_DEF()

        'PRESET SELECTION
        PRESETS_MENU_PRESET_DEF.Checked = True
        ' All seven menu items are written on every call, so exactly one stays checked whatever
        ' was checked before.
        PRESETS_MENU_PRESET_VR.Checked = False
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False

        ' APP_STARTUP and BUILD_SELECTED are compared as text, so only the exact string "True"
        ' takes these branches.
        If APP_STARTUP = "True" Then
            If BUILD_SELECTED = "True" Then
                ' Both outer branches call PresetSelect in the same way when a build is selected,
                ' so APP_STARTUP only changes the message logged when no build is selected.
                PresetSelect()
            Else
                ' Each log entry starts on a new line and is built from the date, the time and a
                ' category prefix, followed by the message.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Resetting Preset Back to Default Selection")
            End If

        Else
            If BUILD_SELECTED = "True" Then
                PresetSelect()
            Else
                ' Logged with the warning category when no build is selected outside startup.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "No Build Selected, Skipping Preset Scan")
            End If
        End If

        ' The ElseIf chain updates only the first checked slot, tested in order 1 to 12. For
        ' example, with slots 3 and 7 both checked only SLOT3_SETPRESET becomes "Default", and
        ' with no slot checked no slot value changes.
        If BUILDS_MENU_SLOT_01.Checked = True Then
            SLOT1_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            SLOT2_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            SLOT3_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            SLOT4_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            SLOT5_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            SLOT6_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            SLOT7_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            SLOT8_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            SLOT9_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            SLOT10_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            SLOT11_SETPRESET = "Default"
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            SLOT12_SETPRESET = "Default"
        End If

        ' Runs even when no slot was updated, and comes after the slot assignment so the settings
        ' are saved with any change it made.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Selects preset 1. It calls PresetSelect without checking BUILD_SELECTED, then stores "Preset
    ''' #1" for the first checked slot.
    ''' </summary>
    Private Sub PRESET_SELECT_01()

        'PRESET SELECTION
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False
        PRESETS_MENU_PRESET_01.Checked = True
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False

        ' Called after the menu checks are updated, so the new selection is already in place when
        ' PresetSelect runs.
        PresetSelect()

        ' Same first-checked-slot rule as in PRESET_SELECT_DEF: only one slot value can change per
        ' call.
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

        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same steps as PRESET_SELECT_01, with preset 2 checked and "Preset #2" stored.
    ''' </summary>
    Private Sub PRESET_SELECT_02()

        'PRESET SELECTION
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = True
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False

        PresetSelect()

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

        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same steps as PRESET_SELECT_01, with preset 3 checked and "Preset #3" stored.
    ''' </summary>
    Private Sub PRESET_SELECT_03()

        'PRESET SELECTION
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = True
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False

        PresetSelect()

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

        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same steps as PRESET_SELECT_01, with preset 4 checked and "Preset #4" stored.
    ''' </summary>
    Private Sub PRESET_SELECT_04()

        'PRESET SELECTION
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = True
        PRESETS_MENU_PRESET_05.Checked = False

        PresetSelect()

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

        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same steps as PRESET_SELECT_01, with preset 5 checked and "Preset #5" stored.
    ''' </summary>
    Private Sub PRESET_SELECT_05()

        'PRESET SELECTION
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = True

        PresetSelect()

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

        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same steps as PRESET_SELECT_01, with the VR item checked and "VR Headset" stored.
    ''' </summary>
    Private Sub PRESET_SELECT_VR()

        'PRESET SELECTION
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = True
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False

        PresetSelect()

        If BUILDS_MENU_SLOT_01.Checked = True Then
            SLOT1_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            SLOT2_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            SLOT3_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            SLOT4_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            SLOT5_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            SLOT6_SETPRESET = "VR Headset"

        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            SLOT7_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            SLOT8_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            SLOT9_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            SLOT10_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            SLOT11_SETPRESET = "VR Headset"
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            SLOT12_SETPRESET = "VR Headset"
        End If

        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Resets the menu to the default preset, shows its name in HOME_PRESETS, then hands over to
    ''' PRESET_SELECT_DEF for the slot label and the save.
    ''' </summary>
    Private Sub DefaultPresetSet()
        PRESETS_MENU_PRESET_DEF.Checked = True
        PRESETS_MENU_PRESET_VR.Checked = False
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False

        ' The label takes the default item's own text. The following call also unchecks
        ' PRESETS_MENU_PRESET_05, which the lines above leave alone, and may run PresetSelect
        ' depending on BUILD_SELECTED.
        HOME_PRESETS.Text = "Selected Preset: " + PRESETS_MENU_PRESET_DEF.Text
        PRESET_SELECT_DEF()

    End Sub

    ''' <summary>
    ''' Locks the preset choice. It disables every home preset button and hides all menu items
    ''' except the default one.
    ''' </summary>
    Private Sub PRESET_BUTTONS_OFF()

        ' The Integer 0 is converted to Boolean False for Enabled. The default button is disabled
        ' along with the others.
        HOME_PRESET_DEF.Enabled = 0
        HOME_PRESET_VR.Enabled = 0
        HOME_PRESET_01.Enabled = 0
        HOME_PRESET_02.Enabled = 0
        HOME_PRESET_03.Enabled = 0
        HOME_PRESET_04.Enabled = 0
        HOME_PRESET_05.Enabled = 0

        ' The default menu item is not hidden, so it is the only preset still reachable from the
        ' menu.
        PRESETS_MENU_PRESET_VR.Visible = False
        PRESETS_MENU_PRESET_01.Visible = False
        PRESETS_MENU_PRESET_02.Visible = False
        PRESETS_MENU_PRESET_03.Visible = False
        PRESETS_MENU_PRESET_04.Visible = False
        PRESETS_MENU_PRESET_05.Visible = False

        ' BUILD_SELECTED is compared with the Boolean True here, but with the string "True"
        ' elsewhere in this file. When this holds, DefaultPresetSet may already run PresetSelect
        ' through PRESET_SELECT_DEF, and the next line runs it again.
        If BUILD_SELECTED = True Then
            DefaultPresetSet()
            PresetSelect()
        End If

    End Sub

    ''' <summary>
    ''' Reverses the enabling and visibility changes of PRESET_BUTTONS_OFF only. It changes no check
    ''' state and does not call PresetSelect, so whichever preset is checked stays selected.
    ''' </summary>
    Private Sub PRESET_BUTTONS_ON()

        ' The Integer 1 is converted to Boolean True for Enabled.
        HOME_PRESET_DEF.Enabled = 1
        HOME_PRESET_VR.Enabled = 1
        HOME_PRESET_01.Enabled = 1
        HOME_PRESET_02.Enabled = 1
        HOME_PRESET_03.Enabled = 1
        HOME_PRESET_04.Enabled = 1
        HOME_PRESET_05.Enabled = 1

        ' Only the six non-default items need to be shown again, since PRESET_BUTTONS_OFF never
        ' hides the default item.
        PRESETS_MENU_PRESET_VR.Visible = True
        PRESETS_MENU_PRESET_01.Visible = True
        PRESETS_MENU_PRESET_02.Visible = True
        PRESETS_MENU_PRESET_03.Visible = True
        PRESETS_MENU_PRESET_04.Visible = True
        PRESETS_MENU_PRESET_05.Visible = True

    End Sub

End Class
