' Applies the shared theme to the compact FORM_MINI window and rebuilds the icon and caption of
' its twelve build-slot buttons. SET_THEME_MINI reads the main form's THEME_* colour fields, the
' THEME name, THEME_PRESET_ICON, the BUILDS_MENU_SLOT_nn check marks and the SLOTn_* strings. It
' writes FORM_MINI's control properties and also the shared MINI_SLOTn_NAME, MINI_SLOTn_BRANCH and
' ICON_PRESET_SEL fields. Nothing here reloads the theme or slot data, so those fields must
' already hold current values when it is called. Last, the MT-mode checkbox on the mini window is
' mirrored from HOME_MT_MODE_TOGGLE and focus moves to the mini window.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Assumes the theme colours, the theme name and the SLOTn_BUILDNAME and SLOTn_BRANCH strings
    ''' are already set; the slot strings must not be Nothing because Contains is called on them
    ''' directly. The steps after the loop depend on its result, so they stay below it.
    ''' </summary>
    Public Sub SET_THEME_MINI()
        ' The loop variable c is never read, so each pass repeats the same assignments and the
        ' outcome is the same as a single pass. If FORM_MINI has no child controls, the body runs
        ' zero times and only the checkbox sync and focus steps after Next take effect.
        For Each c As Control In FORM_MINI.Controls
            ' SetContainer is a shared field, and it points at the mini form before the
            ' global-properties call further down runs.
            SetContainer = FORM_MINI

            ' The form itself uses the main text and background colours, and the MetroSet-specific
            ' HeaderColor, BackgroundColor and TextColor are set alongside the standard ForeColor
            ' and BackColor.
            FORM_MINI.HeaderColor = THEME_TEXT_COLOR
            FORM_MINI.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR
            FORM_MINI.ForeColor = THEME_TEXT_COLOR
            FORM_MINI.BackColor = THEME_BACKGROUND_MAIN_COLOR
            FORM_MINI.TextColor = THEME_TEXT_COLOR

            ' The launcher flow panel and the client/server build tabs get the main background so
            ' no default control colour shows through.
            FORM_MINI.MINI_FLOW_SIM_LAUNCHERS.BackColor = THEME_BACKGROUND_MAIN_COLOR

            FORM_MINI.MINI_TABCONTROL_BUILDS.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR
            FORM_MINI.MINI_TAB_CONTROL_BUILDS_CLIENT.BaseColor = THEME_BACKGROUND_MAIN_COLOR
            FORM_MINI.MINI_TAB_CONTROL_BUILDS_SERVER.BaseColor = THEME_BACKGROUND_MAIN_COLOR

            ' Runs after the container colours are set and before the button-specific colours
            ' below, so any button colours it assigns are overridden by the lines that follow.
            SET_THEME_GLOBAL_PROPERTIES()

            ' Each launch, maintenance and slot button uses the same four-property pattern: border
            ' and text in the button text colour, fill in the button main colour, and hover in the
            ' hover colour. The FlatAppearance values only show when a button's FlatStyle is Flat.
            FORM_MINI.MINI_HOME_LAUNCH_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_LAUNCH_VR_ON_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_VR_ON_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_VR_ON_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_VR_ON_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_LAUNCH_VR_OFF_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_VR_OFF_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_VR_OFF_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_LAUNCH_VR_OFF_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            ' This ForeColor is replaced after the loop, where it is chosen from the toggle's
            ' checked state, so changing it here has no lasting effect.
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.BackColor = THEME_BUTTON_MAIN_COLOR
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            ' Pressing the checkbox shows the window background rather than the hover colour.
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR

            ' The checked fill depends on the exact THEME name string rather than on a theme
            ' colour field, so a theme added elsewhere needs a branch here or it falls through to
            ' the default at the end.
            If THEME = "Light" Then
                ' Light, Dark and ED MSN EDITOR all resolve to the same purple, so changing one of
                ' them means editing each of the three branches.
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(106, &HA3, 230)) 'DCS LOGO PURPLE
            ElseIf THEME = "Dark" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(106, &HA3, 230)) 'DCS LOGO PURPLE
            ElseIf THEME = "ED MSN EDITOR" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(106, &HA3, 230)) 'DCS LOGO PURPLE
            ElseIf THEME = "SOFT BLUE" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(&H41, &HB1, &HE1)) 'SOFT BLUE
            ElseIf THEME = "Army" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(79, 78, 83)) 'ARMY GREEN
            ElseIf THEME = "STEEL" Then
                ' Color.FromArgb with three arguments takes red, green and blue with full opacity.
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(47, 47, 47)) 'STEEL BLACK
            ElseIf THEME = "TRON" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(41, 201, 252)) 'TRON BLUE
            ElseIf THEME = "Navy" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(250, 177, 22)) 'BRIGHT NAVY 6
            ElseIf THEME = "USAF" Then
                ' USAF and TEAM RED both use plain white for the checked fill.
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(255, 255, 255))
            ElseIf THEME = "MATRIX" Then
                ' MATRIX and MASTERCHIEF 117 share the same green value.
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(&H5C, &HC6, &H5A))
            ElseIf THEME = "MASTERCHIEF 117" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(&H5C, &HC6, &H5A))
            ElseIf THEME = "USNF" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(&HCF, &HAB, &H25))
            ElseIf THEME = "TEAM RED" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(255, 255, 255))
            ElseIf THEME = "TPS" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(&H56, &H63, &H6B))
            ElseIf THEME = "ED_LAUNCHER" Then
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = (Color.FromArgb(39, 39, 39))
            Else
                ' Any THEME value not matched above, including an empty one, uses the theme's own
                ' checkbox colour.
                FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = THEME_CHECKBOX_MAIN_COLOR
            End If

            ' The update, repair, clean, dedicated-server, server-GUI and model-viewer buttons
            ' follow the same four-property pattern as the launch buttons.
            FORM_MINI.MINI_HOME_UPDATE_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_UPDATE_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_UPDATE_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_UPDATE_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_REPAIR_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_REPAIR_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_REPAIR_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_REPAIR_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_CLEAN_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_CLEAN_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_CLEAN_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_CLEAN_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_DEDSERV_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_DEDSERV_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_DEDSERV_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_DEDSERV_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_DEDSERV_GUI_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_DEDSERV_GUI_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_DEDSERV_GUI_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_DEDSERV_GUI_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_MODELVIEWER_BUTTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_MODELVIEWER_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_MODELVIEWER_BUTTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_MODELVIEWER_BUTTON.BackColor = THEME_BUTTON_MAIN_COLOR

            ' The twelve slot buttons follow the same pattern. Their Image and Text are set
            ' further down, after every button has its colours.
            FORM_MINI.MINI_HOME_SLOT1_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT1_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT1_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT1_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT2_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT2_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT2_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT2_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT3_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT3_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT3_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT3_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT4_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT4_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT4_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT4_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT5_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT5_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT5_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT5_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT6_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT6_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT6_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT6_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT7_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT7_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT7_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT7_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT8_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT8_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT8_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT8_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT9_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT9_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT9_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT9_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT10_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT10_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT10_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT10_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT11_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT11_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT11_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT11_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            FORM_MINI.MINI_HOME_SLOT12_BUTON.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT12_BUTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
            FORM_MINI.MINI_HOME_SLOT12_BUTON.ForeColor = THEME_BUTTON_TEXT_COLOR
            FORM_MINI.MINI_HOME_SLOT12_BUTON.BackColor = THEME_BUTTON_MAIN_COLOR

            ' The selected preset icon is recorded in the shared ICON_PRESET_SEL field from the
            ' current theme icon.
            ICON_PRESET_SEL = THEME_PRESET_ICON

            ' The close button keeps a transparent fill and a fixed red hover that does not change
            ' with the theme.
            FORM_MINI.MINI_HOME_CLOSE_BUTTON.ForeColor = THEME_TEXT_COLOR
            FORM_MINI.MINI_HOME_CLOSE_BUTTON.BackColor = Color.Transparent
            FORM_MINI.MINI_HOME_CLOSE_BUTTON.FlatAppearance.MouseOverBackColor = (Color.FromArgb(&HB7, &H28, &H28)) 'MATERIAL RED
            ' The minimize and mini buttons, unlike close, hover in the theme hover colour.
            FORM_MINI.MINI_HOME_MINIMIZE_BUTTON.ForeColor = THEME_TEXT_COLOR
            FORM_MINI.MINI_HOME_MINIMIZE_BUTTON.BackColor = Color.Transparent
            FORM_MINI.MINI_HOME_MINIMIZE_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR

            FORM_MINI.MINI_HOME_MINI_BUTTON.ForeColor = THEME_TEXT_COLOR
            FORM_MINI.MINI_HOME_MINI_BUTTON.BackColor = Color.Transparent
            FORM_MINI.MINI_HOME_MINI_BUTTON.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR


            ' A slot button shows the theme preset icon only while its matching
            ' BUILDS_MENU_SLOT_nn item is checked.
            If BUILDS_MENU_SLOT_01.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = THEME_PRESET_ICON
            Else
                ' Setting Nothing removes an icon left over from an earlier call, so unchecking a
                ' slot and re-theming clears it.
                FORM_MINI.MINI_HOME_SLOT1_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_02.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT2_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_03.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT3_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_04.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT4_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_05.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT5_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_06.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT6_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_07.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT7_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_08.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT8_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_09.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT9_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_10.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT10_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_11.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT11_BUTON.Image = Nothing
            End If
            If BUILDS_MENU_SLOT_12.Checked = True Then
                FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = THEME_PRESET_ICON
            Else
                FORM_MINI.MINI_HOME_SLOT12_BUTON.Image = Nothing
            End If

            ' The caption name is the build name with its slot prefix stripped. For example, "SIM
            ' BUILD SLOT #01 - Stable" becomes "Stable". Replace removes every occurrence of the
            ' prefix, not just the first one.
            If SLOT1_BUILDNAME.Contains("SIM BUILD SLOT #01 - ") Then
                MINI_SLOT1_NAME = SLOT1_BUILDNAME.Replace("SIM BUILD SLOT #01 - ", "")
            ElseIf SLOT1_BUILDNAME.Length < 20 Then
                MINI_SLOT1_NAME = SLOT1_BUILDNAME
            End If
            ' In Visual Basic, comparing Nothing with "" is True, so an unset field also gets the
            ' default "SLOT #01 BUILD". Slots 1 to 5 apply their default immediately after their
            ' own name is derived.
            If MINI_SLOT1_NAME = "" Then : MINI_SLOT1_NAME = "SLOT #01 BUILD" : End If
            ' Slots 2 to 6 repeat the slot 1 logic, each with its own two-digit "SIM BUILD SLOT
            ' #nn - " prefix.
            If SLOT2_BUILDNAME.Contains("SIM BUILD SLOT #02 - ") Then
                MINI_SLOT2_NAME = SLOT2_BUILDNAME.Replace("SIM BUILD SLOT #02 - ", "")
            ElseIf SLOT2_BUILDNAME.Length < 20 Then
                MINI_SLOT2_NAME = SLOT2_BUILDNAME
            End If
            If MINI_SLOT2_NAME = "" Then : MINI_SLOT2_NAME = "SLOT #02 BUILD" : End If
            If SLOT3_BUILDNAME.Contains("SIM BUILD SLOT #03 - ") Then
                MINI_SLOT3_NAME = SLOT3_BUILDNAME.Replace("SIM BUILD SLOT #03 - ", "")
            ElseIf SLOT3_BUILDNAME.Length < 20 Then
                MINI_SLOT3_NAME = SLOT3_BUILDNAME
            End If
            If MINI_SLOT3_NAME = "" Then : MINI_SLOT3_NAME = "SLOT #03 BUILD" : End If
            If SLOT4_BUILDNAME.Contains("SIM BUILD SLOT #04 - ") Then
                MINI_SLOT4_NAME = SLOT4_BUILDNAME.Replace("SIM BUILD SLOT #04 - ", "")
            ElseIf SLOT4_BUILDNAME.Length < 20 Then
                MINI_SLOT4_NAME = SLOT4_BUILDNAME
            End If
            If MINI_SLOT4_NAME = "" Then : MINI_SLOT4_NAME = "SLOT #04 BUILD" : End If
            If SLOT5_BUILDNAME.Contains("SIM BUILD SLOT #05 - ") Then
                MINI_SLOT5_NAME = SLOT5_BUILDNAME.Replace("SIM BUILD SLOT #05 - ", "")
            ElseIf SLOT5_BUILDNAME.Length < 20 Then
                MINI_SLOT5_NAME = SLOT5_BUILDNAME
            End If
            If MINI_SLOT5_NAME = "" Then : MINI_SLOT5_NAME = "SLOT #05 BUILD" : End If
            If SLOT6_BUILDNAME.Contains("SIM BUILD SLOT #06 - ") Then
                MINI_SLOT6_NAME = SLOT6_BUILDNAME.Replace("SIM BUILD SLOT #06 - ", "")
            ElseIf SLOT6_BUILDNAME.Length < 20 Then
                MINI_SLOT6_NAME = SLOT6_BUILDNAME
            End If
            ' Slots 7 to 12 look for a "SERVER BUILD SLOT" prefix instead of "SIM BUILD SLOT". The
            ' prefix-or-short-name rule and the stale-value case are the same as for slots 1 to 6.
            If SLOT7_BUILDNAME.Contains("SERVER BUILD SLOT #07 - ") Then
                MINI_SLOT7_NAME = SLOT7_BUILDNAME.Replace("SERVER BUILD SLOT #07 - ", "")
            ElseIf SLOT7_BUILDNAME.Length < 20 Then
                MINI_SLOT7_NAME = SLOT7_BUILDNAME
            End If
            If SLOT8_BUILDNAME.Contains("SERVER BUILD SLOT #08 - ") Then
                MINI_SLOT8_NAME = SLOT8_BUILDNAME.Replace("SERVER BUILD SLOT #08 - ", "")
            ElseIf SLOT8_BUILDNAME.Length < 20 Then
                MINI_SLOT8_NAME = SLOT8_BUILDNAME
            End If
            If SLOT9_BUILDNAME.Contains("SERVER BUILD SLOT #09 - ") Then
                MINI_SLOT9_NAME = SLOT9_BUILDNAME.Replace("SERVER BUILD SLOT #09 - ", "")
            ElseIf SLOT9_BUILDNAME.Length < 20 Then
                MINI_SLOT9_NAME = SLOT9_BUILDNAME
            End If
            ' For slots 10 to 12, the prefix literal is written with a leading zero before the two
            ' digits, as "#010", "#011" and "#012". Only names that contain that exact text are
            ' stripped; other names go through the length test instead.
            If SLOT10_BUILDNAME.Contains("SERVER BUILD SLOT #010 - ") Then
                MINI_SLOT10_NAME = SLOT10_BUILDNAME.Replace("SERVER BUILD SLOT #010 - ", "")
            ElseIf SLOT10_BUILDNAME.Length < 20 Then
                MINI_SLOT10_NAME = SLOT10_BUILDNAME
            End If
            If SLOT11_BUILDNAME.Contains("SERVER BUILD SLOT #011 - ") Then
                MINI_SLOT11_NAME = SLOT11_BUILDNAME.Replace("SERVER BUILD SLOT #011 - ", "")
            ElseIf SLOT11_BUILDNAME.Length < 20 Then
                MINI_SLOT11_NAME = SLOT11_BUILDNAME
            End If
            If SLOT12_BUILDNAME.Contains("SERVER BUILD SLOT #012 - ") Then
                MINI_SLOT12_NAME = SLOT12_BUILDNAME.Replace("SERVER BUILD SLOT #012 - ", "")
            ElseIf SLOT12_BUILDNAME.Length < 20 Then
                MINI_SLOT12_NAME = SLOT12_BUILDNAME
            End If

            ' Defaults for slots 6 to 12 are applied together here. Each check touches only its
            ' own field, so grouping them after all the derivations gives the same result as
            ' applying each one right after its slot.
            If MINI_SLOT6_NAME = "" Then : MINI_SLOT6_NAME = "SLOT #06 BUILD" : End If
            If MINI_SLOT7_NAME = "" Then : MINI_SLOT7_NAME = "SLOT #07 BUILD" : End If
            If MINI_SLOT8_NAME = "" Then : MINI_SLOT8_NAME = "SLOT #08 BUILD" : End If
            If MINI_SLOT9_NAME = "" Then : MINI_SLOT9_NAME = "SLOT #09 BUILD" : End If
            If MINI_SLOT10_NAME = "" Then : MINI_SLOT10_NAME = "SLOT #10 BUILD" : End If
            If MINI_SLOT11_NAME = "" Then : MINI_SLOT11_NAME = "SLOT #11 BUILD" : End If
            If MINI_SLOT12_NAME = "" Then : MINI_SLOT12_NAME = "SLOT #12 BUILD" : End If

            ' A branch that contains "Dedicated Server" loses the word "Dedicated ", so "OpenBeta
            ' Dedicated Server" becomes "OpenBeta Server". Any other branch is copied unchanged.
            ' Unlike the name, the branch field is assigned on every path, so no stale value
            ' survives.
            If SLOT1_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT1_BRANCH = SLOT1_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT1_BRANCH = SLOT1_BRANCH : End If
            If SLOT2_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT2_BRANCH = SLOT2_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT2_BRANCH = SLOT2_BRANCH : End If
            If SLOT3_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT3_BRANCH = SLOT3_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT3_BRANCH = SLOT3_BRANCH : End If
            If SLOT4_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT4_BRANCH = SLOT4_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT4_BRANCH = SLOT4_BRANCH : End If
            If SLOT5_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT5_BRANCH = SLOT5_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT5_BRANCH = SLOT5_BRANCH : End If
            If SLOT6_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT6_BRANCH = SLOT6_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT6_BRANCH = SLOT6_BRANCH : End If
            If SLOT7_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT7_BRANCH = SLOT7_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT7_BRANCH = SLOT7_BRANCH : End If
            If SLOT8_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT8_BRANCH = SLOT8_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT8_BRANCH = SLOT8_BRANCH : End If
            If SLOT9_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT9_BRANCH = SLOT9_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT9_BRANCH = SLOT9_BRANCH : End If
            If SLOT10_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT10_BRANCH = SLOT10_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT10_BRANCH = SLOT10_BRANCH : End If
            If SLOT11_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT11_BRANCH = SLOT11_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT11_BRANCH = SLOT11_BRANCH : End If
            If SLOT12_BRANCH.Contains("Dedicated Server") Then
                MINI_SLOT12_BRANCH = SLOT12_BRANCH.Replace("Dedicated ", "")
            Else : MINI_SLOT12_BRANCH = SLOT12_BRANCH : End If

            ' An empty or Nothing branch is shown as "Not Detected" so the Branch line of the
            ' caption is never blank.
            If MINI_SLOT1_BRANCH = "" Then : MINI_SLOT1_BRANCH = "Not Detected" : End If
            If MINI_SLOT2_BRANCH = "" Then : MINI_SLOT2_BRANCH = "Not Detected" : End If
            If MINI_SLOT3_BRANCH = "" Then : MINI_SLOT3_BRANCH = "Not Detected" : End If
            If MINI_SLOT4_BRANCH = "" Then : MINI_SLOT4_BRANCH = "Not Detected" : End If
            If MINI_SLOT5_BRANCH = "" Then : MINI_SLOT5_BRANCH = "Not Detected" : End If
            If MINI_SLOT6_BRANCH = "" Then : MINI_SLOT6_BRANCH = "Not Detected" : End If
            If MINI_SLOT7_BRANCH = "" Then : MINI_SLOT7_BRANCH = "Not Detected" : End If
            If MINI_SLOT8_BRANCH = "" Then : MINI_SLOT8_BRANCH = "Not Detected" : End If
            If MINI_SLOT9_BRANCH = "" Then : MINI_SLOT9_BRANCH = "Not Detected" : End If
            If MINI_SLOT10_BRANCH = "" Then : MINI_SLOT10_BRANCH = "Not Detected" : End If
            If MINI_SLOT11_BRANCH = "" Then : MINI_SLOT11_BRANCH = "Not Detected" : End If
            If MINI_SLOT12_BRANCH = "" Then : MINI_SLOT12_BRANCH = "Not Detected" : End If


            ' Each slot caption has four lines: the short name, then Platform, Branch and Version.
            ' Platform and version are used raw with no fallback; a Nothing value joined with &
            ' becomes an empty string, so that line ends after its label.
            FORM_MINI.MINI_HOME_SLOT1_BUTON.Text = MINI_SLOT1_NAME & Environment.NewLine & "Platform: " & SLOT1_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT1_BRANCH & Environment.NewLine & "Version: " & SLOT1_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT2_BUTON.Text = MINI_SLOT2_NAME & Environment.NewLine & "Platform: " & SLOT2_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT2_BRANCH & Environment.NewLine & "Version: " & SLOT2_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT3_BUTON.Text = MINI_SLOT3_NAME & Environment.NewLine & "Platform: " & SLOT3_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT3_BRANCH & Environment.NewLine & "Version: " & SLOT3_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT4_BUTON.Text = MINI_SLOT4_NAME & Environment.NewLine & "Platform: " & SLOT4_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT4_BRANCH & Environment.NewLine & "Version: " & SLOT4_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT5_BUTON.Text = MINI_SLOT5_NAME & Environment.NewLine & "Platform: " & SLOT5_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT5_BRANCH & Environment.NewLine & "Version: " & SLOT5_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT6_BUTON.Text = MINI_SLOT6_NAME & Environment.NewLine & "Platform: " & SLOT6_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT6_BRANCH & Environment.NewLine & "Version: " & SLOT6_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT7_BUTON.Text = MINI_SLOT7_NAME & Environment.NewLine & "Platform: " & SLOT7_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT7_BRANCH & Environment.NewLine & "Version: " & SLOT7_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT8_BUTON.Text = MINI_SLOT8_NAME & Environment.NewLine & "Platform: " & SLOT8_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT8_BRANCH & Environment.NewLine & "Version: " & SLOT8_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT9_BUTON.Text = MINI_SLOT9_NAME & Environment.NewLine & "Platform: " & SLOT9_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT9_BRANCH & Environment.NewLine & "Version: " & SLOT9_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT10_BUTON.Text = MINI_SLOT10_NAME & Environment.NewLine & "Platform: " & SLOT10_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT10_BRANCH & Environment.NewLine & "Version: " & SLOT10_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT11_BUTON.Text = MINI_SLOT11_NAME & Environment.NewLine & "Platform: " & SLOT11_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT11_BRANCH & Environment.NewLine & "Version: " & SLOT11_BUILDVERSION
            FORM_MINI.MINI_HOME_SLOT12_BUTON.Text = MINI_SLOT12_NAME & Environment.NewLine & "Platform: " & SLOT12_PLATFORM & Environment.NewLine & "Branch: " & MINI_SLOT12_BRANCH & Environment.NewLine & "Version: " & SLOT12_BUILDVERSION

        Next

        ' This runs once after the loop, whether or not the loop ran. The mini checkbox copies the
        ' main toggle's CheckState, so both windows show the same MT-mode state.
        FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.CheckState = HOME_MT_MODE_TOGGLE.CheckState
        ' When checked, the text switches to the background colour so it stands out against the
        ' checked fill chosen above. When unchecked, it uses the normal text colour. This replaces
        ' the button text colour set inside the loop.
        If HOME_MT_MODE_TOGGLE.Checked = True Then
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.ForeColor = THEME_BACKGROUND_MAIN_COLOR
        Else
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.ForeColor = THEME_TEXT_COLOR
        End If
        ' The caption is copied from the main toggle, so any wording change on the main form
        ' carries over to the mini window on the next call.
        FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.Text = HOME_MT_MODE_TOGGLE.Text

        ' Focus moves to the mini window once all of its controls have been updated.
        FORM_MINI.Focus()

    End Sub


End Class
