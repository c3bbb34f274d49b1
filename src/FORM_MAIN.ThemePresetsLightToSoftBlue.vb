' Five preset routines switch the main form between the Light, Dark, Mission Editor, Master Chief
' 117 and Soft Blue looks. Each one runs the same steps in order. It logs a start entry, labels
' the settings page and fills the shared THEME_* color fields plus the icon and MetroSet style. It
' then calls SET_THEME_GLOBAL, sets the chart palettes and highlight label colors directly, and
' logs completion. The THEME_* fields are form-level state shared by all presets, so a field a
' preset does not assign keeps the value left by the preset that ran before it.
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

#Region "Theme Management"
    ''' <summary>
    ''' Applies the Light preset: a white background, dark gray text and a blue accent of 65,177,225
    ''' for selection, progress, switches, trackbar values and highlights. It is the only preset
    ''' that also recolors a checkbox on FORM_MINI.
    ''' </summary>
    Private Sub SET_THEME_LIGHT()
        ' The start entry is written before any color changes, so if a later step throws, the log
        ' shows a "Changing Theme" entry with no matching "Theme Changed" entry.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Light")

        'Set Selected Theme Text on Settings Page
        SETTINGS_APP_THEME.Text = "Selected Theme: Light"

        'Define Theme and Color Variables
        THEME_TEXT_COLOR = Color.FromArgb(47, 47, 47)
        ' Colors built from three arguments are fully opaque; in this routine only the three
        ' switch disabled entries below pass a leading alpha value.
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.White
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(65, 177, 225)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(65, 177, 225)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(238, 238, 238)
        ' Copies the text color assigned just above, so this line must stay after THEME_TEXT_COLOR
        ' or buttons would get the previous preset's text color.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(170, 170, 170)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(200, 200, 200)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(238, 238, 238)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(65, 177, 225)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(92, 92, 92)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(165, 159, 147)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(65, 177, 225)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(155, 155, 155)
        ' Four-argument FromArgb takes alpha first, so 200 of 255 gives a mostly opaque light
        ' gray. The alpha of 100 on the next line draws the blue accent at about 39 percent
        ' opacity (100 / 255).
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(100, 65, 177, 225)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(65, 177, 225)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(205, 205, 205)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(180, 180, 180)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(235, 235, 235)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(65, 177, 225)
        ' ThemeTextColor is given the same value as THEME_TEXT_COLOR, so both names hold 47,47,47
        ' after this line.
        ThemeTextColor = THEME_TEXT_COLOR
        ' The green channel comes from the WM_NCLBUTTONDBLCLK field rather than a literal, so
        ' changing that field changes this color in every preset that uses it. Color.FromArgb
        ' throws ArgumentException if any component falls outside 0 to 255.
        THEME_UPDATE_BACKGROUND = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        ' Update text reuses the background color, White here, so it must be assigned after
        ' THEME_BACKGROUND_MAIN_COLOR.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        ' Light and Dark pass the matching MetroSet Style value, while the other three presets
        ' pass Style.Custom.
        THEME_STYLE_MANAGER = Style.Light

        'Set All Theme Elements
        SET_THEME_GLOBAL()
        ' These palettes and the ForeColor values below are set after SET_THEME_GLOBAL, so they
        ' stand even if the global routine assigns something else to the same controls.
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        ' The four build highlight labels get the accent as a literal instead of reading
        ' THEME_HIGHLIGHTED_CONTROL, although both hold 65,177,225 in this preset.
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)

        ' Only Light and Soft Blue set this checked back color. After a switch to Dark, Mission
        ' Editor or Master Chief 117, the toggle keeps whatever color it had before.
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        ' The other four presets leave this FORM_MINI checkbox at whatever checked color it
        ' already has.
        FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.FlatAppearance.CheckedBackColor = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)

        'Log Changed Theme to Log Textbox
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Light")
    End Sub

    ''' <summary>
    ''' Applies the Dark preset: background and buttons at 30,30,30 with light gray text, keeping
    ''' the blue accent 65,177,225 that Light uses for selection, progress and switches.
    ''' </summary>
    Private Sub SET_THEME_DARK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Dark")

        'Set Selected Theme Text on Settings Page
        SETTINGS_APP_THEME.Text = "Selected Theme: Dark"

        'Define Theme and Color Variables
        THEME_TEXT_COLOR = Color.FromArgb(170, 170, 170)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(30, 30, 30)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(65, 177, 225)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(65, 177, 225)
        ' The button main color equals the background color in this preset, and hover lightens it
        ' to 75,75,75.
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(30, 30, 30)
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(170, 170, 170)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(75, 75, 75)
        ' Both checkbox values here are overwritten later in this block before SET_THEME_GLOBAL
        ' runs, so the later assignments are the ones in effect.
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(238, 238, 238)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(65, 177, 225)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(92, 92, 92)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(165, 159, 147)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(65, 177, 225)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(155, 155, 155)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(100, 65, 177, 225)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(65, 177, 225)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(90, 90, 90)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(180, 180, 180)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(90, 90, 90)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(65, 177, 225)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        ' Update text takes the dark background 30,30,30 and is drawn against the
        ' THEME_UPDATE_BACKGROUND color set just above.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        THEME_STYLE_MANAGER = Style.Dark
        ' Replaces the checkbox colors assigned earlier in this routine with the Mission Editor
        ' checkbox values, with the green channel again taken from WM_NCLBUTTONDBLCLK.
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(200, 215, 213)

        'Set All Theme Elements
        SET_THEME_GLOBAL()
        ' Dark keeps the Pastel palette and the blue highlight labels from Light. It does not
        ' touch HOME_MT_MODE_TOGGLE or FORM_MINI, which keep their current checked colors.
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)

        'Log Changed Theme to Log Textbox
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Dark")
    End Sub

    ''' <summary>
    ''' Applies the Mission Editor preset: a slate-blue background of 45,62,80 with muted blue-gray
    ''' text and darker button shades.
    ''' </summary>
    Private Sub SET_THEME_ED_MSN_EDITOR()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Mission Editor")

        'Set Selected Theme Text on Settings Page
        SETTINGS_APP_THEME.Text = "Selected Theme: Mission Editor"

        'Define Theme and Color Variables
        THEME_TEXT_COLOR = Color.FromArgb(110, 120, 135)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(81, 87, 87)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(45, 62, 80)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(102, 166, 193)
        ' The progress bar uses a dark blue 24,80,127 rather than the 65,177,225 used by Light,
        ' Dark and Soft Blue.
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(24, 80, 127)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(36, 46, 56)
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(32, 44, 56)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(55, 70, 85)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(200, 215, 213)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(138, 144, 156)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(36, 46, 56)
        ' This preset assigns neither THEME_SWITCH_DISABLED_ON_COLOR nor
        ' THEME_SWITCH_DISABLED_OFF_COLOR, so those two fields keep whatever the previously
        ' applied preset left in them.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(38, 52, 65)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(36, 46, 56)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(200, 215, 213)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(38, 52, 65)
        ' The highlighted-control color stays at the common accent 65,177,225, while switch-on and
        ' trackbar values use the color whose green channel comes from WM_NCLBUTTONDBLCLK.
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(65, 177, 225)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        THEME_STYLE_MANAGER = Style.Custom

        'Set All Theme Elements
        SET_THEME_GLOBAL()
        ' Charts switch to the Excel palette for this preset, while the highlight labels below
        ' still use 65,177,225.
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Excel

        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)

        'Log Changed Theme to Log Textbox
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Mission Editor")
    End Sub

    ''' <summary>
    ''' Applies the Master Chief 117 preset: an olive background of 80,90,40 and light gray text. A
    ''' gold accent of 180,150,60 is used for selection, checkbox fill, trackbar values, highlights
    ''' and the update background.
    ''' </summary>
    Private Sub SET_THEME_MASTERCHIEF_117()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Master Chief 117")

        'Set Selected Theme Text on Settings Page
        SETTINGS_APP_THEME.Text = "Selected Theme: Master Chief 117"

        'Define Theme and Color Variables
        THEME_TEXT_COLOR = Color.FromArgb(190, 190, 190)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(81, 87, 87)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(80, 90, 40)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(180, 150, 60)
        ' The progress bar reuses the text color 190,190,190 instead of the gold accent.
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(190, 190, 190)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(75, 75, 70)
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(50, 60, 30)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(95, 95, 90)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(180, 150, 60)
        ' The checkbox check color matches the button main color 75,75,70 and sits on the gold
        ' checkbox fill, the reverse of Light, where the check uses the accent.
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(75, 75, 70)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(190, 190, 190)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(60, 70, 35)
        ' Switch-on reuses the button hover color 95,95,90, and switch-off and switch-disabled
        ' reuse the button disabled color 50,60,30. Changing either button shade therefore means
        ' editing these lines too.
        THEME_SWITCH_ON_COLOR = Color.FromArgb(95, 95, 90)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(50, 60, 30)
        ' Like Mission Editor, this preset leaves THEME_SWITCH_DISABLED_ON_COLOR and
        ' THEME_SWITCH_DISABLED_OFF_COLOR at whatever the previous preset set.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(50, 60, 30)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(180, 150, 60)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(75, 75, 70)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(190, 190, 190)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(50, 60, 30)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(180, 150, 60)
        ' This is the only preset whose update background does not use WM_NCLBUTTONDBLCLK for
        ' green; it reuses the gold accent instead.
        THEME_UPDATE_BACKGROUND = Color.FromArgb(180, 150, 60)
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR
        ' This is the only preset that assigns PRESET_ACTIVE_NAVY; the other four assign
        ' PRESET_ACTIVE_DEF.
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_NAVY
        THEME_STYLE_MANAGER = Style.Custom

        'Set All Theme Elements
        SET_THEME_GLOBAL()
        ' The SeaGreen chart palette and gold highlight labels are set after SET_THEME_GLOBAL, and
        ' the label color matches THEME_HIGHLIGHTED_CONTROL for this preset.
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.SeaGreen
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.SeaGreen
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.SeaGreen
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.SeaGreen
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.SeaGreen

        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(180, 150, 60)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(180, 150, 60)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(180, 150, 60)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(180, 150, 60)

        'Log Changed Theme to Log Textbox
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Master Chief 117")
    End Sub

    ''' <summary>
    ''' Applies the Soft Blue preset: a light blue-gray background of 191,205,219 with dark gray
    ''' text, steel-blue buttons of 100,125,150 and the same blue accent as Light.
    ''' </summary>
    Private Sub SET_THEME_SOFT_BLUE()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Soft Blue")

        'Set Selected Theme Text on Settings Page
        SETTINGS_APP_THEME.Text = "Selected Theme: Soft Blue"

        'Define Theme and Color Variables
        THEME_TEXT_COLOR = Color.FromArgb(64, 64, 64)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(191, 205, 219)
        ' Selected controls and buttons share 100,125,150, and several switch, checkbox and
        ' trackbar fields share 130,150,165. Changing one of these shades usually means editing
        ' several lines.
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(100, 125, 150)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(65, 177, 225)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(100, 125, 150)
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(130, 150, 165)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(153, 180, 209)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(130, 150, 165)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(65, 177, 225)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(100, 125, 150)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(130, 150, 165)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(65, 177, 225)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(130, 150, 165)
        ' The three disabled switch values are the same as in Light: a gray at alpha 200 and the
        ' accent at alpha 100.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(100, 65, 177, 225)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(65, 177, 225)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(130, 150, 165)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(100, 125, 150)
        ' The disabled trackbar color 235,235,235 is also the Light value and is lighter than this
        ' preset's background of 191,205,219.
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(235, 235, 235)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(65, 177, 225)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        ' Soft Blue uses Style.Custom even though it is a light scheme, unlike Light, which passes
        ' Style.Light.
        THEME_STYLE_MANAGER = Style.Custom

        'Set All Theme Elements
        SET_THEME_GLOBAL()
        ' These palettes and the highlight colors below run after SET_THEME_GLOBAL, like in the
        ' other presets.
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)

        ' Sets only the main form's toggle; unlike Light, it leaves FORM_MINI's checkbox at its
        ' previous checked color.
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(106, WM_NCLBUTTONDBLCLK, 230)

        'Log Changed Theme to Log Textbox
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Soft Blue")
    End Sub

#End Region
End Class
