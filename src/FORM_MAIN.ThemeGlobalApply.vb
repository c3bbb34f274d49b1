' Applies the current colour theme to the main form, to panels picked out by substrings of their
' Name, to its tab controls and to one tab control on the mini form. SET_THEME_GLOBAL loads the
' theme values and the style-manager theme first. It then makes four separate tab-order passes
' over every control, each matching its own kind of panel. Matched containers reach the shared
' helpers through the SetContainer field rather than a parameter, so that field is assigned just
' before each helper call. Form-wide settings, the preset icon and the HOME_MT_MODE_TOGGLE colour
' are applied last.
Imports System.Runtime.InteropServices
Imports MetroSet_UI.Forms
Imports DCS_Updater_GUI_Utility.FORM_MAIN
Imports MetroSet_UI.Components
Imports MetroSet_UI.Controls
Imports Newtonsoft.Json
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32
Imports System.Management

Partial Public Class FORM_MAIN

    ''' <summary>
    ''' The order of steps matters: SET_THEME_COLORS runs before any THEME_* value is read, the
    ''' per-panel passes come next, and the form-wide settings come after them.
    ''' </summary>
    Public Sub SET_THEME_GLOBAL()

        SET_THEME_COLORS()

        ' The style manager takes the theme file and the same THEME_STYLE_MANAGER value that each
        ' tab control's Style receives further down.
        Me.STYLE_MANAGER_MAIN.SetTheme(ThemePath)
        Me.STYLE_MANAGER_MAIN.Style = THEME_STYLE_MANAGER

        ' GetNextControl(…, True) walks the form's controls in tab order and descends into
        ' containers, so nested panels are reached too. The loop ends when it returns Nothing
        ' after the last control.
        Dim ctlModule As Control = Me.GetNextControl(Me, True)
        Do While ctlModule IsNot Nothing

            ' GO THROUGH MODULE INFORMATION PANEL
            If (TypeOf ctlModule Is Panel AndAlso ctlModule.Name.Contains("MODULE_INFO_PANEL")) Or ctlModule.Name.Contains("MODULES_PANEL") Then

                ' By the parentheses above, only MODULE_INFO_PANEL requires a Panel; any control
                ' whose Name contains MODULES_PANEL also matches. SetContainer is set first
                ' because the two helpers below take no arguments and work on whichever container
                ' it holds.
                SetContainer = ctlModule
                SET_THEME_GLOBAL_PROPERTIES()
                SET_THEME_INSTALLED_ICON()

                ' Only the container's direct children are visited, so labels nested deeper are
                ' not recoloured by this loop.
                For Each y As Control In SetContainer.Controls

                    ' These label colours are fixed, not taken from the theme: category labels get
                    ' white, title labels light grey (247,247,247), both with the same blue text.
                    ' The four tests are independent Ifs, so a control matching two of them ends
                    ' with the later block's colours.
                    If TypeOf y Is MetroSetLabel AndAlso y.Name.Contains("LABEL_CATEGORY") Then

                        CType(y, MetroSetLabel).ForeColor = Color.FromArgb(51, 86, 132)
                        CType(y, MetroSetLabel).BackColor = Color.White

                    End If

                    If TypeOf y Is MetroSetLabel AndAlso y.Name.Contains("LABEL_TITLE") Then

                        CType(y, MetroSetLabel).ForeColor = Color.FromArgb(51, 86, 132)
                        CType(y, MetroSetLabel).BackColor = Color.FromArgb(247, 247, 247)

                    End If

                    If TypeOf y Is Label AndAlso y.Name.Contains("LABEL_TITLE") Then

                        CType(y, Label).ForeColor = Color.FromArgb(51, 86, 132)
                        CType(y, Label).BackColor = Color.FromArgb(247, 247, 247)

                    End If

                    If TypeOf y Is Label AndAlso y.Name.Contains("LABEL_CATEGORY") Then

                        CType(y, Label).ForeColor = Color.FromArgb(51, 86, 132)
                        CType(y, Label).BackColor = Color.White

                    End If

                Next

            End If

            If TypeOf ctlModule Is Panel AndAlso ctlModule.Name.Contains("HOME_UPDATE_AVAILABLE_PANEL_") Then

                SetContainer = ctlModule
                SET_THEME_GLOBAL_PROPERTIES()
                SET_THEME_INSTALLED_ICON()

                ' Set after the helpers run, so this highlighted colour is the one that remains
                ' even if the helpers also set the panel background.
                ctlModule.BackColor = CType(THEME_HIGHLIGHTED_CONTROL, Color)

                For Each q As Control In SetContainer.Controls

                    ' Only labels named with the HOME_UPDATE_AVAILABLE_LABEL_ prefix get the
                    ' update text and background colours; other children keep the helpers'
                    ' styling.
                    If TypeOf q Is Label AndAlso q.Name.Contains("HOME_UPDATE_AVAILABLE_LABEL_") Then

                        CType(q, Label).ForeColor = CType(THEME_UPDATE_TEXT, Color)
                        CType(q, Label).BackColor = CType(THEME_UPDATE_BACKGROUND, Color)

                    End If

                Next

            End If

            ctlModule = Me.GetNextControl(ctlModule, True)
        Loop

        ' Each pass restarts from the form, so the passes are independent. Their order decides
        ' which colour wins when one control matches more than one pass.
        Dim ctlTextBox As Control = Me.GetNextControl(Me, True)
        Do While ctlTextBox IsNot Nothing

            ' METROSET MESSAGEBOX
            If TypeOf ctlTextBox Is Panel AndAlso ctlTextBox.Name.Contains("PANELTEXTBOX_") Then

                SetContainer = ctlTextBox
                SET_THEME_GLOBAL_PROPERTIES()

                If TypeOf ctlTextBox Is Panel AndAlso ctlTextBox.Name.Contains("PANELTEXTBOX_") Then


                    ' These panels take the theme's text colour as their background, not a
                    ' background colour.
                    ctlTextBox.BackColor = CType(THEME_TEXT_COLOR, Color)

                End If
            End If

            ctlTextBox = Me.GetNextControl(ctlTextBox, True)
        Loop

        Dim ctlFlow As Control = Me.GetNextControl(Me, True)
        Do While ctlFlow IsNot Nothing

            ' MAIN FLOW PANELS
            If TypeOf ctlFlow Is Panel AndAlso ctlFlow.Name.Contains("FLOW_PANEL_") Then

                ' FLOW_PANEL_ panels only get the main background; their children are left as they
                ' are here.
                ctlFlow.BackColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)

            End If

            If TypeOf ctlFlow Is Panel AndAlso ctlFlow.Name.Contains("HOME_FLOW_") Then

                ctlFlow.BackColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)

                ' Only direct children of HOME_FLOW_ panels are styled, with separate handling for
                ' Button, CheckBox and MetroSetDivider.
                For Each z As Control In ctlFlow.Controls

                    If TypeOf z Is Button Then

                        CType(z, Button).ForeColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
                        CType(z, Button).BackColor = CType(THEME_BUTTON_MAIN_COLOR, Color)
                        CType(z, Button).FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
                        CType(z, Button).FlatAppearance.MouseOverBackColor = CType(THEME_BUTTON_HOVER_COLOR, Color)
                        ' A pressed button shows the main background colour, and its border uses
                        ' the text colour.
                        CType(z, Button).FlatAppearance.MouseDownBackColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)

                    End If

                    If TypeOf z Is CheckBox Then

                        CType(z, CheckBox).ForeColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
                        CType(z, CheckBox).BackColor = CType(THEME_BUTTON_MAIN_COLOR, Color)
                        CType(z, CheckBox).FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
                        CType(z, CheckBox).FlatAppearance.MouseOverBackColor = CType(THEME_BUTTON_HOVER_COLOR, Color)
                        CType(z, CheckBox).FlatAppearance.MouseDownBackColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
                        ' These FlatAppearance values only show when the control's FlatStyle is
                        ' Flat. CheckedBackColor is the fill used while the box is checked.
                        CType(z, CheckBox).FlatAppearance.CheckedBackColor = CType(THEME_CHECKBOX_MAIN_COLOR, Color)

                    End If

                    If TypeOf z Is MetroSetDivider Then

                        CType(z, MetroSetDivider).ForeColor = CType(THEME_TEXT_COLOR, Color)

                    End If


                Next

            End If

            ctlFlow = Me.GetNextControl(ctlFlow, True)
        Loop

        Dim ctlTab As Control = Me.GetNextControl(Me, True)
        Do While ctlTab IsNot Nothing

            ' TAB PANELS
            If (TypeOf ctlTab Is Panel AndAlso ctlTab.Name.Contains("TAB_CONTROL_")) Or ctlTab.Name.Contains("TABCONTROL_") Then

                ' Same parenthesis rule as the module pass: TABCONTROL_ matches any control type,
                ' while TAB_CONTROL_ needs a Panel. The background is set before the helper runs,
                ' so the helper's value wins if it also sets one.
                ctlTab.BackColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
                SetContainer = ctlTab
                SET_THEME_GLOBAL_PROPERTIES()


            End If

            ctlTab = Me.GetNextControl(ctlTab, True)
        Loop

        ' The loop variable x is never used. The body therefore runs identically once per direct
        ' child of the form, and not at all if the form has none.
        For Each x As Control In Me.Controls

            ' This time the form itself is the container. HeaderColor, BackgroundColor and
            ' TextColor are assigned before SET_THEME_GLOBAL_PROPERTIES runs.
            SetContainer = Me
            HeaderColor = CType(THEME_TEXT_COLOR, Color)
            BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            Me.ForeColor = CType(THEME_TEXT_COLOR, Color)
            Me.BackColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TextColor = CType(THEME_TEXT_COLOR, Color)

            SET_THEME_GLOBAL_PROPERTIES()

            ICON_PRESET_SEL = THEME_PRESET_ICON

            HOME_CLOSE_BUTTON.ForeColor = CType(THEME_TEXT_COLOR, Color)
            HOME_CLOSE_BUTTON.BackColor = Color.Transparent
            ' The close button hovers in a fixed red (183,40,40) in every theme, while the other
            ' title-bar buttons hover in THEME_BUTTON_HOVER_COLOR.
            HOME_CLOSE_BUTTON.FlatAppearance.MouseOverBackColor = Color.FromArgb(183, 40, 40)

            HOME_HELP_BUTTON.ForeColor = CType(THEME_TEXT_COLOR, Color)
            HOME_HELP_BUTTON.BackColor = Color.Transparent
            HOME_HELP_BUTTON.FlatAppearance.MouseOverBackColor = CType(THEME_BUTTON_HOVER_COLOR, Color)

            HOME_USER_SETTINGS_BUTTON.ForeColor = CType(THEME_TEXT_COLOR, Color)
            HOME_USER_SETTINGS_BUTTON.BackColor = Color.Transparent
            HOME_USER_SETTINGS_BUTTON.FlatAppearance.MouseOverBackColor = CType(THEME_BUTTON_HOVER_COLOR, Color)

            HOME_MINIMIZE_BUTTON.ForeColor = CType(THEME_TEXT_COLOR, Color)
            HOME_MINIMIZE_BUTTON.BackColor = Color.Transparent
            HOME_MINIMIZE_BUTTON.FlatAppearance.MouseOverBackColor = CType(THEME_BUTTON_HOVER_COLOR, Color)

            HOME_MINI_BUTTON.ForeColor = CType(THEME_TEXT_COLOR, Color)
            HOME_MINI_BUTTON.BackColor = Color.Transparent
            HOME_MINI_BUTTON.FlatAppearance.MouseOverBackColor = CType(THEME_BUTTON_HOVER_COLOR, Color)

            ' Each tab control gets the same four settings, with UnselectedTextColor given the
            ' same text colour as ForeColor.
            TAB_CONTROL_MAIN.Style = THEME_STYLE_MANAGER
            TAB_CONTROL_MAIN.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TAB_CONTROL_MAIN.ForeColor = CType(THEME_TEXT_COLOR, Color)
            TAB_CONTROL_MAIN.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)

            TAB_CONTROL_MODULES.Style = THEME_STYLE_MANAGER
            TAB_CONTROL_MODULES.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TAB_CONTROL_MODULES.ForeColor = CType(THEME_TEXT_COLOR, Color)
            TAB_CONTROL_MODULES.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)

            TAB_CONTROL_BUILD_MGMNT.Style = THEME_STYLE_MANAGER
            TAB_CONTROL_BUILD_MGMNT.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TAB_CONTROL_BUILD_MGMNT.ForeColor = CType(THEME_TEXT_COLOR, Color)
            TAB_CONTROL_BUILD_MGMNT.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)

            TAB_CONTROL_OPTIONS_EDITOR.Style = THEME_STYLE_MANAGER
            TAB_CONTROL_OPTIONS_EDITOR.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TAB_CONTROL_OPTIONS_EDITOR.ForeColor = CType(THEME_TEXT_COLOR, Color)
            TAB_CONTROL_OPTIONS_EDITOR.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)


            TAB_CONTROL_BUILDS.Style = THEME_STYLE_MANAGER
            TAB_CONTROL_BUILDS.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TAB_CONTROL_BUILDS.ForeColor = CType(THEME_TEXT_COLOR, Color)
            TAB_CONTROL_BUILDS.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)

            TAB_CONTROL_INFORMATION.Style = THEME_STYLE_MANAGER
            TAB_CONTROL_INFORMATION.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TAB_CONTROL_INFORMATION.ForeColor = CType(THEME_TEXT_COLOR, Color)
            TAB_CONTROL_INFORMATION.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)

            TAB_CONTROL_VERSIONS_SERVERS.Style = THEME_STYLE_MANAGER
            TAB_CONTROL_VERSIONS_SERVERS.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TAB_CONTROL_VERSIONS_SERVERS.ForeColor = CType(THEME_TEXT_COLOR, Color)
            TAB_CONTROL_VERSIONS_SERVERS.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)


            TAB_CONTROL_LAUNCHERS.Style = THEME_STYLE_MANAGER
            TAB_CONTROL_LAUNCHERS.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            TAB_CONTROL_LAUNCHERS.ForeColor = CType(THEME_TEXT_COLOR, Color)
            TAB_CONTROL_LAUNCHERS.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)

            ' The mini form's builds tab control is themed from here as well, so it follows the
            ' same theme as the main form's tabs.
            FORM_MINI.MINI_TABCONTROL_BUILDS.Style = THEME_STYLE_MANAGER
            FORM_MINI.MINI_TABCONTROL_BUILDS.BackgroundColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)
            FORM_MINI.MINI_TABCONTROL_BUILDS.ForeColor = CType(THEME_TEXT_COLOR, Color)
            FORM_MINI.MINI_TABCONTROL_BUILDS.UnselectedTextColor = CType(THEME_TEXT_COLOR, Color)

        Next

        ' xx is unused, so the preset check below simply repeats once per child of
        ' TAB_CONTROL_MAIN_HOME and is skipped if that tab has no children.
        For Each xx As Control In TAB_CONTROL_MAIN_HOME.Controls

            ' The ElseIf chain gives the icon to the first checked menu item only. For example,
            ' with PRESET_DEF unchecked and both 02 and 03 checked, only HOME_PRESET_02 changes.
            ' If none is checked, no image changes, and other presets' images are never reset
            ' here.
            If PRESETS_MENU_PRESET_DEF.Checked = True Then

                HOME_PRESET_DEF.Image = THEME_PRESET_ICON

            ElseIf PRESETS_MENU_PRESET_VR.Checked = True Then

                HOME_PRESET_VR.Image = THEME_PRESET_ICON

            ElseIf PRESETS_MENU_PRESET_01.Checked = True Then

                HOME_PRESET_01.Image = THEME_PRESET_ICON

            ElseIf PRESETS_MENU_PRESET_02.Checked = True Then

                HOME_PRESET_02.Image = THEME_PRESET_ICON

            ElseIf PRESETS_MENU_PRESET_03.Checked = True Then

                HOME_PRESET_03.Image = THEME_PRESET_ICON

            ElseIf PRESETS_MENU_PRESET_04.Checked = True Then

                HOME_PRESET_04.Image = THEME_PRESET_ICON

            ElseIf PRESETS_MENU_PRESET_05.Checked = True Then

                HOME_PRESET_05.Image = THEME_PRESET_ICON

            End If

        Next

        ' When checked, the toggle's text uses the background colour; when unchecked, it uses the
        ' text colour. The state is read only at this call, so later toggling is not handled here.
        If HOME_MT_MODE_TOGGLE.Checked = True Then

            HOME_MT_MODE_TOGGLE.ForeColor = CType(THEME_BACKGROUND_MAIN_COLOR, Color)

        Else

            HOME_MT_MODE_TOGGLE.ForeColor = CType(THEME_TEXT_COLOR, Color)

        End If

        For Each miniform As Control In FORM_MINI.Controls

        Next

    End Sub

End Class
