' Saves a preset name entered in the master preset menu under one build slot and one preset
' position, and wires the default-preset button on the home screen. The slot is taken from the
' first checked of the twelve BUILDS_MENU_SLOT check controls, and the preset from the code held
' in MASTER_PRESET_MENU_FOCUS. The name in MASTER_PRESET_MENU_NAME is copied into a matching form
' field and a matching application setting, and then the settings are written to disk. Callers
' must set both MASTER_PRESET_MENU_NAME and MASTER_PRESET_MENU_FOCUS before calling
' MASTER_PRESET_MENU_SAVE_NAMES, because the method reads them as they are and checks neither one.
Imports System.Drawing.Drawing2D
Imports MetroSet_UI.Forms
Imports MetroSet_UI
Imports System.Linq.Expressions

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Works as a two-level lookup: the outer ElseIf chain picks one of 12 slots and the inner
    ''' chain picks one of 6 presets, so 72 field and setting pairs can be reached. Only one pair is
    ''' written per call. For example, with slot 03 checked and focus "PR-04", only
    ''' SLOT03_PRESET04_NAME and My.Settings.SLOT3_PRESET04_NAME change. If no slot is checked, or
    ''' the focus matches none of the six codes, nothing is assigned, but the settings are still
    ''' saved at the end.
    ''' </summary>
    Private Sub MASTER_PRESET_MENU_SAVE_NAMES()
        '#__SLOT PRESET NAME VARIABLE SAVE__#
        If BUILDS_MENU_SLOT_01.Checked = True Then
            ' The focus is compared by exact string equality against "PR-01" through "PR-05" and
            ' "PR-VR". A value of Nothing or any other string falls through every branch and
            ' leaves this slot's names unchanged.
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                ' The form field and the setting receive the same value, so the name the form
                ' shows in this session matches the one that will be loaded from settings later.
                ' Changing only one of the two would let them drift apart.
                Me.SLOT01_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                ' Setting keys for slots 1 to 9 use an unpadded slot number (SLOT1_...), while the
                ' form fields use a padded one (SLOT01_...). Keep this naming in mind when adding
                ' or renaming a slot.
                My.Settings.SLOT1_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT01_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT1_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT01_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT1_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT01_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT1_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT01_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT1_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT01_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT1_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT02_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                ' Here slot 2 maps to the setting SLOT2_... but to the field SLOT02_..., following
                ' the same padding rule as slot 1.
                My.Settings.SLOT2_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT02_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT2_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT02_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT2_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT02_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT2_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT02_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT2_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT02_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT2_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT03_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT3_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT03_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT3_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT03_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT3_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT03_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT3_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT03_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT3_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT03_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT3_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT04_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT4_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT04_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT4_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT04_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT4_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT04_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT4_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT04_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT4_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT04_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT4_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT05_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT5_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT05_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT5_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT05_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT5_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT05_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT5_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT05_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT5_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT05_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT5_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT06_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT6_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT06_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT6_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT06_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT6_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT06_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT6_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT06_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT6_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT06_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT6_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT07_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT7_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT07_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT7_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT07_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT7_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT07_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT7_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT07_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT7_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT07_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT7_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT08_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT8_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT08_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT8_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT08_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT8_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT08_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT8_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT08_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT8_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT08_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT8_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT09_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT9_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT09_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT9_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT09_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT9_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT09_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT9_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT09_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT9_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT09_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT9_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT10_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                ' For example, slot 10 with focus "PR-01" writes My.Settings.SLOT10_PRESET01_NAME,
                ' whose prefix is the same as the field on the line above.
                My.Settings.SLOT10_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT10_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT10_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT10_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT10_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT10_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT10_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT10_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT10_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT10_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT10_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT11_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT11_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT11_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT11_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT11_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT11_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT11_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT11_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT11_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT11_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                Me.SLOT11_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT11_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            If MASTER_PRESET_MENU_FOCUS = "PR-01" Then
                Me.SLOT12_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT12_PRESET01_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-02" Then
                Me.SLOT12_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT12_PRESET02_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-03" Then
                Me.SLOT12_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT12_PRESET03_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-04" Then
                Me.SLOT12_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT12_PRESET04_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-05" Then
                Me.SLOT12_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT12_PRESET05_NAME = Me.MASTER_PRESET_MENU_NAME
            ElseIf MASTER_PRESET_MENU_FOCUS = "PR-VR" Then
                ' Last reachable assignment pair: slot 12 combined with the "PR-VR" preset.
                Me.SLOT12_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
                My.Settings.SLOT12_PRESETVR_NAME = Me.MASTER_PRESET_MENU_NAME
            End If
        End If
        ' Runs on every call, whatever branch was taken, including calls that assigned nothing.
        ' My.Settings.Save writes every changed user-scoped setting, so it also persists any other
        ' setting values changed elsewhere since the last save.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Handles a click on HOME_PRESET_DEF. It ignores sender and e and passes control straight to
    ''' PRESET_SELECT_DEF. It has no link to the name-saving method above and touches neither
    ''' MASTER_PRESET_MENU_NAME nor MASTER_PRESET_MENU_FOCUS directly.
    ''' </summary>
    Private Sub Button_PRESET_DEF_Click(sender As Object, e As EventArgs) Handles HOME_PRESET_DEF.Click
        PRESET_SELECT_DEF()
    End Sub

End Class
