' Makes one slot the current build. Each SLOTn_BUILD_SELECT writes all twelve BUILDS_MENU_SLOT
' check marks and all twelve FORM_MINI slot button images, giving slot n the check and
' THEME_PRESET_ICON. It then calls BUILD_SELECT. The slot Click handlers call these only for a
' slot that is unchecked and only when none of T1 to T6 is alive. They depend on the single check
' mark left behind: a later click on a checked slot means de-select, and the MT toggle stores its
' mode for the first checked slot it finds.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "SLOT SELECTORS 1-10"
    ''' <summary>
    ''' Same pattern as slot 11: slot 1 becomes the only checked menu item and the only
    ''' compact-window button with the icon, then BUILD_SELECT runs. Slots 2 to 10 below do the same.
    ''' </summary>
    Sub SLOT1_BUILD_SELECT()
        ' Each item is written explicitly instead of clearing only the previous slot, so the
        ' result is one check mark whatever state came before. A stale second check would make a
        ' later click on that slot de-select it.
        BUILDS_MENU_SLOT_01.Checked = True
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        ' THEME_PRESET_ICON marks the selected slot on the compact window, and Nothing clears the
        ' mark from every other button, so the icon shows the same slot the menu does.
        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        ' BUILD_SELECT runs after both the check marks and the icons are in place, so any code it
        ' triggers that reads BUILDS_MENU_SLOT_xx.Checked, such as the MT toggle handler, finds
        ' the new slot.
        BUILD_SELECT()
    End Sub
    Sub SLOT2_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = True
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        ' Button 1 loses the icon here even if it never had it, which keeps the write pattern
        ' identical across selectors.
        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        BUILD_SELECT()
    End Sub
    Sub SLOT3_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = True
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        BUILD_SELECT()
    End Sub
    ''' <summary>
    ''' Slot 4 is the last slot handled before the BUILDS SLOTS 05-12 region of click handlers.
    ''' </summary>
    Sub SLOT4_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = True
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        BUILD_SELECT()
    End Sub
    Sub SLOT5_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = True
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        BUILD_SELECT()
    End Sub
    ''' <summary>
    ''' Slot 6 is the last slot whose default name is SIM BUILD SLOT in
    ''' MASTER_BUILD_MENU_SLOT_NAME_SET. Selection itself does not depend on that name.
    ''' </summary>
    Sub SLOT6_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = True
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        BUILD_SELECT()
    End Sub
    ''' <summary>
    ''' Slot 7 is the first server slot by default name, but the selector treats it exactly like the
    ''' SIM slots.
    ''' </summary>
    Sub SLOT7_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = True
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        BUILD_SELECT()
    End Sub
    ''' <summary>
    ''' If slot 8 is already checked when this runs, the writes repeat the same values and
    ''' BUILD_SELECT still runs again.
    ''' </summary>
    Sub SLOT8_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = True
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        BUILD_SELECT()
    End Sub
    ''' <summary>
    ''' Slot 9 selection. After this runs, toggling multi-threading stores its mode in
    ''' SLOT9_MT_MODE, because slot 9 is then the only checked item in the toggle's chain.
    ''' </summary>
    Sub SLOT9_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = True
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        BUILD_SELECT()
    End Sub
    ''' <summary>
    ''' Slot 10 is the last selector in this region. Its name has no underscore before the number,
    ''' while the menu item it checks is BUILDS_MENU_SLOT_10.
    ''' </summary>
    Sub SLOT10_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = True
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
        ' Button 10 is given the icon, and buttons 11 and 12 beyond it are still cleared, so no
        ' slot after this one keeps a mark.
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        ' BUILD_SELECT is the last step here too, so the menu checks and icons match before it
        ' starts.
        BUILD_SELECT()
    End Sub

#End Region

End Class
