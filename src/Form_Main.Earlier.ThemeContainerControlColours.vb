' Applies the current theme's colours to each control directly inside SetContainer, choosing which
' properties to set from the control's runtime type, then gives the theme menu entries fixed
' colours. Every colour except the menu ones is read from the form's THEME_ fields, so this must
' run after those fields hold the chosen theme's values, or the controls are repainted with the
' previous theme. Controls of types not tested here keep their colours.
Imports MetroSet_UI.Controls

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    Private Sub SET_THEME_GLOBAL_PROPERTIES()

        ' Only the direct children of SetContainer are enumerated, so controls nested inside a
        ' panel or group within it are not recoloured. The tests are separate If blocks rather
        ' than ElseIf, so a control that passes more than one test gets each matching block in
        ' order, and a later block overwrites properties set by an earlier one.
        For Each _item As Control In SetContainer.Controls
            If TypeOf _item Is Label Then
                Dim metro As Label = CType(_item, Label)
                metro.ForeColor = THEME_TEXT_COLOR
            End If

            If TypeOf _item Is TextBox Then
                Dim metro As TextBox = CType(_item, TextBox)
                metro.BackColor = THEME_BACKGROUND_MAIN_COLOR
                metro.ForeColor = THEME_TEXT_COLOR
            End If

            If TypeOf _item Is ListBox Then
                Dim metro As ListBox = CType(_item, ListBox)
                metro.BackColor = THEME_BACKGROUND_MAIN_COLOR
                metro.ForeColor = THEME_TEXT_COLOR
            End If

            ' The FlatAppearance colours only show when the button's FlatStyle is Flat. With other
            ' styles, only ForeColor and BackColor have a visible effect.
            If TypeOf _item Is Button Then
                Dim metro As Button = CType(_item, Button)
                metro.ForeColor = THEME_BUTTON_TEXT_COLOR 'default font color
                metro.BackColor = THEME_BUTTON_MAIN_COLOR 'default background color
                CType(_item, Button).FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
                CType(_item, Button).FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
                ' Pressing a button briefly shows the main background colour, so it looks sunk
                ' into the form.
                CType(_item, Button).FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR
            End If

            If TypeOf _item Is CheckBox Then
                Dim metro As CheckBox = CType(_item, CheckBox)
                metro.ForeColor = THEME_BUTTON_TEXT_COLOR 'default font color
                metro.BackColor = THEME_BUTTON_MAIN_COLOR 'default background color
                ' As with Button, these FlatAppearance colours only render for a flat-styled
                ' CheckBox, and CheckedBackColor applies to button-appearance check boxes when
                ' they are checked.
                CType(_item, CheckBox).FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
                CType(_item, CheckBox).FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR
                CType(_item, CheckBox).FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR
                CType(_item, CheckBox).FlatAppearance.CheckedBackColor = THEME_CHECKBOX_MAIN_COLOR
            End If

            If TypeOf _item Is MetroSet_UI.Controls.MetroSetLabel Then
                Dim metro As MetroSetLabel = CType(_item, MetroSetLabel)
                metro.ForeColor = THEME_TEXT_COLOR
            End If

            If TypeOf _item Is MetroSet_UI.Controls.MetroSetDivider Then
                Dim metro As MetroSetDivider = CType(_item, MetroSetDivider)
                metro.ForeColor = THEME_TEXT_COLOR
            End If

            If TypeOf _item Is MetroSet_UI.Controls.MetroSetProgressBar Then
                ' Setting the border to the background colour makes the bar's outline blend into
                ' the surrounding area.
                CType(_item, MetroSetProgressBar).BorderColor = THEME_BACKGROUND_MAIN_COLOR
                CType(_item, MetroSetProgressBar).ProgressColor = THEME_PROGRESS_BAR_COLOR
            End If

            If TypeOf _item Is MetroSet_UI.Controls.MetroSetCheckBox Then
                CType(_item, MetroSetCheckBox).ForeColor = THEME_TEXT_COLOR
                CType(_item, MetroSetCheckBox).CheckSignColor = THEME_CHECKBOX_CHECK_COLOR
                CType(_item, MetroSetCheckBox).BorderColor = THEME_TEXT_COLOR
                CType(_item, MetroSetCheckBox).BackgroundColor = THEME_CHECKBOX_MAIN_COLOR

            End If

            If TypeOf _item Is MetroSet_UI.Controls.MetroSetComboBox Then
                CType(_item, MetroSetComboBox).BorderColor = THEME_TEXT_COLOR

                ' The selected entry swaps roles: its text uses the background colour over the
                ' selection colour, so it reads as inverted against the list.
                CType(_item, MetroSetComboBox).SelectedItemForeColor = THEME_BACKGROUND_MAIN_COLOR
                CType(_item, MetroSetComboBox).SelectedItemBackColor = THEME_CONTROL_SELECTED_COLOR

                CType(_item, MetroSetComboBox).ForeColor = THEME_TEXT_COLOR
                CType(_item, MetroSetComboBox).ArrowColor = THEME_TEXT_COLOR
                CType(_item, MetroSetComboBox).BackgroundColor = THEME_BACKGROUND_MAIN_COLOR

                ' Only the disabled back colour differs from the normal state. Disabled text and
                ' border keep the normal text colour.
                CType(_item, MetroSetComboBox).DisabledBackColor = THEME_BUTTON_DISABLED_COLOR
                CType(_item, MetroSetComboBox).DisabledForeColor = THEME_TEXT_COLOR
                CType(_item, MetroSetComboBox).DisabledBorderColor = THEME_TEXT_COLOR
            End If

            If TypeOf _item Is MetroSet_UI.Controls.MetroSetSwitch Then
                CType(_item, MetroSetSwitch).CheckColor = THEME_SWITCH_ON_COLOR
                CType(_item, MetroSetSwitch).UnCheckColor = THEME_SWITCH_OFF_COLOR
                CType(_item, MetroSetSwitch).SymbolColor = THEME_SWITCH_SYMBOL_COLOR
                CType(_item, MetroSetSwitch).BorderColor = THEME_SWITCH_BORDER_COLOR

                ' All three disabled colours share one value, so a disabled switch looks the same
                ' whether it is on or off.
                CType(_item, MetroSetSwitch).DisabledCheckColor = THEME_SWITCH_DISABLED_COLOR
                CType(_item, MetroSetSwitch).DisabledUnCheckColor = THEME_SWITCH_DISABLED_COLOR
                CType(_item, MetroSetSwitch).DisabledBorderColor = THEME_SWITCH_DISABLED_COLOR
            End If

            If TypeOf _item Is MetroSet_UI.Controls.MetroSetTrackBar Then
                CType(_item, MetroSetTrackBar).HandlerColor = THEME_TRACKBAR_HANDLE_COLOR
                CType(_item, MetroSetTrackBar).ValueColor = THEME_TRACKBAR_VALUE_COLOR
                CType(_item, MetroSetTrackBar).BackgroundColor = THEME_TRACKBAR_BACKGROUND_COLOR

                ' As with the switch, one shared disabled colour flattens the whole track bar into
                ' a single tone when disabled.
                CType(_item, MetroSetTrackBar).DisabledHandlerColor = THEME_TRACKBAR_DISABLED_COLOR
                CType(_item, MetroSetTrackBar).DisabledValueColor = THEME_TRACKBAR_DISABLED_COLOR
                CType(_item, MetroSetTrackBar).DisabledBackColor = THEME_TRACKBAR_DISABLED_COLOR
            End If
        Next

        ' These menu colours are constants that do not depend on the THEME_ fields, so each entry
        ' keeps the same look whichever theme is active. Three-argument FromArgb values are fully
        ' opaque.
        THEME_LIGHT_ToolStripMenuItem.BackColor = Color.White
        THEME_DARK_ToolStripMenuItem.BackColor = Color.FromArgb(30, 30, 30)
        THEME_MSNEDTR_ToolStripMenuItem.BackColor = Color.FromArgb(45, 62, 80)
        THEME_SOFTBLUE_ToolStripMenuItem.BackColor = Color.FromArgb(191, 205, 219)
        THEME_ARMY_ToolStripMenuItem.BackColor = Color.FromArgb(114, 119, 122)
        THEME_STEEL_ToolStripMenuItem.BackColor = Color.FromArgb(192, 192, 192)
        THEME_USN_ToolStripMenuItem.BackColor = Color.FromArgb(31, 58, 125)
        THEME_USAF_ToolStripMenuItem.BackColor = Color.FromArgb(0, 47, 136)
        ' TRON and MATRIX share the same black background and are told apart only by the
        ' foreground colours set below.
        THEME_TRON_ToolStripMenuItem.BackColor = Color.FromArgb(0, 0, 0)
        THEME_USNF_ToolStripMenuItem.BackColor = Color.FromArgb(72, 72, 72)
        THEME_TEAMRED_ToolStripMenuItem.BackColor = Color.FromArgb(102, 27, 28)
        THEME_MATRIX_ToolStripMenuItem.BackColor = Color.FromArgb(0, 0, 0)

        ' Foreground colours follow the same per-entry pattern. Each entry's text colour is chosen
        ' against that entry's own background above, not against the active theme.
        THEME_LIGHT_ToolStripMenuItem.ForeColor = Color.FromArgb(47, 47, 47)
        THEME_DARK_ToolStripMenuItem.ForeColor = Color.FromArgb(170, 170, 170)
        THEME_MSNEDTR_ToolStripMenuItem.ForeColor = Color.FromArgb(110, 120, 135)
        THEME_SOFTBLUE_ToolStripMenuItem.ForeColor = Color.Black
        THEME_ARMY_ToolStripMenuItem.ForeColor = Color.FromArgb(172, 174, 173)
        THEME_STEEL_ToolStripMenuItem.ForeColor = Color.FromArgb(47, 47, 47)
        THEME_USN_ToolStripMenuItem.ForeColor = Color.FromArgb(250, 177, 22)
        THEME_USAF_ToolStripMenuItem.ForeColor = Color.FromArgb(255, 255, 255)
        THEME_TRON_ToolStripMenuItem.ForeColor = Color.FromArgb(41, 201, 252)
        THEME_MATRIX_ToolStripMenuItem.ForeColor = Color.FromArgb(92, 198, 90)
        THEME_USNF_ToolStripMenuItem.ForeColor = Color.FromArgb(196, 196, 196)
        THEME_TEAMRED_ToolStripMenuItem.ForeColor = Color.FromArgb(255, 255, 255)

    End Sub

End Class
