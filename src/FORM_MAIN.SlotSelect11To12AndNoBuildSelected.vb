' Handles build-slot selection for the main form. Each slot selector unchecks the other
' BUILDS_MENU_SLOT items and checks its own, shows THEME_PRESET_ICON on only the matching
' FORM_MINI slot button, and then calls BUILD_SELECT. The click handlers for slots one to four do
' nothing but log while any of T1 through T6 reports IsAlive. Otherwise they use the item's
' current Checked value as a toggle: an unchecked slot is selected, and a checked one is cleared
' through NoBuildSelected. NoBuildSelected puts the form, the mini form, the stored paths and the
' size totals back into the no-build state, then reruns the dependent scans.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "SLOT SELECTORS"
    ''' <summary>
    ''' Every other slot is cleared before slot 11 is checked, so the twelve separate items behave
    ''' like a radio group. The mini form's icons follow the same one-of-twelve rule.
    ''' </summary>
    Sub SLOT11_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = True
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
        FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
        FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = THEME_PRESET_ICON
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing

        ' BUILD_SELECT is called last, so the main menu and the mini form already show slot 11 as
        ' the only selection when it runs.
        BUILD_SELECT()
    End Sub
    ''' <summary>
    ''' Same pattern as SLOT11_BUILD_SELECT, with slot 12 as the single checked item and the only
    ''' mini button with an icon.
    ''' </summary>
    Sub SLOT12_BUILD_SELECT()
        BUILDS_MENU_SLOT_01.Checked = False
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
        BUILDS_MENU_SLOT_12.Checked = True

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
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
        FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = THEME_PRESET_ICON

        BUILD_SELECT()
    End Sub
    ''' <summary>
    ''' Returns the form to its no-build state: flag, labels, paths, highlights, launch buttons,
    ''' slot marks, multithread toggle, locale labels and size totals. The scan, editor-disable and
    ''' chart routines then run against those reset values. The slot click handlers call it when an
    ''' already checked slot is clicked.
    ''' </summary>
    Sub NoBuildSelected()
        ' BUILD_SELECTED holds the text "False" rather than a Boolean, so any comparison against
        ' it must use the same string.
        BUILD_SELECTED = "False"
        SYSTEM_TRAY_SELECTED_BUILD.Text = "SELECTED BUILD: NO BUILD SELECTED"
        SYSTEM_TRAY_SELECTED_BUILD_VERSION.Text = "SELECTED BUILD VERSION: NO BUILD SELECTED"
        HOME_BUILDS.Text = "No Build Selected (Click Here to Select A Build)"
        ' Both paths fall back to USER_PROFILE_DEF_PATH instead of being emptied, so code that
        ' reads them after a de-selection still gets a usable path.
        SELECTED_BUILDPATH = USER_PROFILE_DEF_PATH
        SELECTED_SAVEGPATH = USER_PROFILE_DEF_PATH
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Visible = False
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Visible = False
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Visible = False
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Visible = False
        ' The hidden highlights are also moved back to Top = 26, so their position is reset along
        ' with their visibility.
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Top = 26
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Top = 26
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Top = 26
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Top = 26
        ' Launch is hidden on both the main form and the mini form, so the two stay in step.
        HOME_LAUNCH.Visible = False
        FORM_MINI.MINI_HOME_LAUNCH_BUTTON.Visible = False
        BUILDS_MENU_SLOT_01.Checked = False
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

        FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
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

        ' Tag is set together with Checked, so code that reads either the Tag or the check state
        ' sees the multithread mode as disabled.
        HOME_MT_MODE_TOGGLE.Checked = False
        HOME_MT_MODE_TOGGLE.Tag = "MT_DISABLED"

        ' Each log line is built as a newline, CUR_DATE, TIME, a category constant and the
        ' message, so entries from this routine match the format used by the click handlers.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "No Build Selected")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Not Detected")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Set PRESET to DEFAULT")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")

        ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "N/A"
        ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "No Build Selected"

        HOME_MT_MODE_TOGGLE.Checked = False
        HOME_MT_MODE_TOGGLE.Tag = "MT_DISABLED"

        ' These calls come after the labels, toggle and slot marks above have been reset, so they
        ' see the cleared selection.
        MODULE_SCAN_AND_VERIFY()
        PRESET_EDITOR_DISABLE()
        SERVER_OPTIONS_EDITOR_DISABLE()
        ADV_LAUNCH_SCAN()


        ' All build and saved-game totals are zeroed before the three chart scans below. Those
        ' scans therefore run after the reset rather than on the previous build's figures.
        BUILD_TOTAL_CORE_SIZE = 0.0
        BUILD_TOTAL_AIRCRAFT = 0.0
        BUILD_TOTAL_TERRAIN = 0.0
        BUILD_TOTAL_TECH = 0.0
        BUILD_TOTAL_CAMPAIGN = 0.0
        SG_CONFIG_SIZE = 0
        SG_SHADER_SIZE = 0
        SG_LOGS_SIZE = 0

        SG_MISS_SIZE = 0
        SG_SCRSHT_SIZE = 0
        SG_TRACK_SIZE = 0
        SG_LIVERY_SIZE = 0
        SG_USERMODS_SIZE = 0

        SCAN_BUILD_DETAILS_CHART()
        SCAN_USER_DETAILS_CHART()
        SCAN_PRESET_RESOURCE_DETAILS_CHART()

        ' Only the routine for the tab currently on screen is called; neither control routine runs
        ' while another tab is selected.
        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
            ADV_LAUNCH_CONTROL()
        End If
        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_SERVER_SETTINGS Then
            SERVER_OPTIONS_EDITOR_CONTROL()
        End If

    End Sub

#End Region

#Region "BUIlD SLOTS"


    ''' <summary>
    ''' The handlers for slots 1 to 4 share one shape: a guard on T1 through T6, then a toggle on
    ''' the item's own Checked value.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_01.Click

        ' If any of T1 through T6 reports IsAlive, the click only writes three log lines and
        ' leaves the selection unchanged. The Or operator evaluates all six IsAlive checks.
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            ' Checked is read before anything here changes it. With slot 1 unchecked, the click
            ' logs the choice and calls SLOT1_BUILD_SELECT. If slot 1 is already checked, the
            ' click runs NoBuildSelected instead, which unchecks all twelve items.
            If BUILDS_MENU_SLOT_01.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #1 SELECTED")

                SLOT1_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #1 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same guard and toggle as slot 1, applied to slot 2 and SLOT2_BUILD_SELECT.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_02_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_02.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            ' An unchecked slot 2 is selected; a checked one is cleared through NoBuildSelected.
            If BUILDS_MENU_SLOT_02.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #2 SELECTED")
                SLOT2_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #2 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same guard and toggle as slot 1, applied to slot 3 and SLOT3_BUILD_SELECT.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_03_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_03.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            ' Clicking slot 3 while slot 2 is checked still takes this branch, because only slot
            ' 3's own Checked value is tested.
            If BUILDS_MENU_SLOT_03.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #3 SELECTED")
                SLOT3_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #3 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same guard and toggle as slot 1, applied to slot 4 and SLOT4_BUILD_SELECT.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_04_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_04.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            ' A second click on slot 4 after selecting it finds Checked set and falls through to
            ' NoBuildSelected.
            If BUILDS_MENU_SLOT_04.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #4 SELECTED")
                SLOT4_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #4 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

#End Region

End Class
