' Supplies four colour presets for the main form: Steel, TPS Grey, Team Red and Classic USNF. Each
' preset method logs that it is starting, updates the settings label, and writes the same set of
' shared theme fields declared here and in the rest of the class. It then calls SET_THEME_GLOBAL,
' and after that sets chart palettes and a few home-page controls directly. The fields are
' assigned before that call so that anything it reads from them already holds the new preset.
' Because every preset overwrites the same fields, whichever preset ran last decides the stored
' theme.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Holds a copy of THEME_TEXT_COLOR. Each preset assigns it only after THEME_TEXT_COLOR has
    ''' been set, so both always match once a preset method returns.
    ''' </summary>
    Dim ThemeTextColor
    ''' <summary>
    ''' Declared without an As clause, so these fields are typed Object and hold boxed Color values
    ''' or, for THEME_PRESET_ICON, a resource object.
    ''' </summary>
    Dim THEME_DISABLE_FORE_COLOR
    Dim THEME_SWITCH_DISABLED_ON_COLOR
    Dim THEME_SWITCH_DISABLED_OFF_COLOR
    Dim THEME_PRESET_ICON
    ''' <summary>
    ''' Public so code outside the form can read the chosen style; each preset in this file sets it
    ''' to MetroSet_UI.Enums.Style.Custom.
    ''' </summary>
    Public THEME_STYLE_MANAGER
    Dim THEME_UPDATE_BACKGROUND
    Dim THEME_UPDATE_TEXT

    ''' <summary>
    ''' Build highlight labels on the home page. Each preset gives all four the same ForeColor after
    ''' SET_THEME_GLOBAL has run.
    ''' </summary>
    Friend WithEvents HOME_BUILD_HIGHLIGHT_LEFT_CLIENT As Label
    Friend WithEvents HOME_BUILD_HIGHLIGHT_RIGHT_SERVER As Label
    Friend WithEvents HOME_BUILD_HIGHLIGHT_LEFT_SERVER As Label
    Friend WithEvents HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT As Label


    ''' <summary>
    ''' Light grey preset: dark text (47,47,47) on a (192,192,192) background, with a grayscale
    ''' chart palette.
    ''' </summary>
    Private Sub SET_THEME_STEEL()

        ' Paired with the "Theme Changed" entry at the end of the method. A "Changing" line with
        ' no matching "Changed" line means the method stopped partway through.
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Steel")
        SETTINGS_APP_THEME.Text = "Selected Theme: Steel"
        THEME_TEXT_COLOR = Color.FromArgb(47, 47, 47)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(192, 192, 192)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(150, 150, 150)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(47, 47, 47)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(150, 150, 150)
        ' This has to stay below the THEME_TEXT_COLOR assignment. If it were moved above it, it
        ' would copy the previous preset's text colour instead.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(225, 225, 225)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(175, 175, 175)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(192, 192, 192)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(47, 47, 47)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(75, 75, 75)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(75, 75, 75)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(110, 110, 110)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(150, 150, 150)
        ' The four-argument FromArgb takes alpha first, so this is (75,75,75) at alpha 75. That is
        ' about 75/255 ≈ 29% opacity, which makes disabled switches look faded rather than a solid
        ' grey.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(75, 75, 75, 75)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(75, 75, 75, 75)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(75, 75, 75, 75)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(110, 110, 110)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(150, 150, 150)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(75, 75, 75)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(75, 75, 75)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(238, 238, 238)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(110, 110, 110)
        ' Update text reuses the background colour (192,192,192) over a darker (110,110,110)
        ' update background. This depends on THEME_BACKGROUND_MAIN_COLOR already being set above.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR
        THEME_PRESET_ICON = My.Resources.Resources.PRESET_ACTIVE_STEEL
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom
        ' Every theme field must be assigned before this call. The statements after it are
        ' specific to this preset and come last, so this method's own writes to those properties
        ' are the final ones it makes.
        SET_THEME_GLOBAL()

        ' The same palette is applied to all five charts so they match one another.
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale


        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(71, 71, 71)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(71, 71, 71)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(71, 71, 71)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(71, 71, 71)


        ' Only the checked back colour of the toggle is set here. This preset leaves the toggle's
        ' other colours to SET_THEME_GLOBAL.
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(110, 110, 110)


        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Steel")

    End Sub

    ''' <summary>
    ''' Blue-grey preset built around (86,99,107). That value serves as the text, disabled-text,
    ''' selection, progress, switch border, trackbar value and update background colour.
    ''' </summary>
    Private Sub SET_THEME_TPSGREY()

        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to TPS Grey")
        SETTINGS_APP_THEME.Text = "Selected Theme: TPS Grey"
        THEME_TEXT_COLOR = Color.FromArgb(86, 99, 107)
        ' Disabled text uses the same colour as normal text in this preset, so the disabled state
        ' is not shown through text colour.
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(86, 99, 107)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(150, 160, 169)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(86, 99, 107)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(86, 99, 107)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(132, 145, 153)
        ' Depends on THEME_TEXT_COLOR set on the line above, for the same ordering reason as in
        ' the Steel preset.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(121, 132, 140)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(170, 182, 192)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(192, 192, 192)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(86, 99, 107)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(86, 99, 107)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(86, 99, 107)
        ' Switches here use a light on-colour (220,220,220) over a (150,150,150) off-colour. That
        ' is the reverse of Steel, where the on-colour (110,110,110) is darker than the
        ' off-colour.
        THEME_SWITCH_ON_COLOR = Color.FromArgb(220, 220, 220)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(150, 150, 150)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(75, 75, 75, 75)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(75, 75, 75, 75)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(75, 75, 75, 75)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(86, 99, 107)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(150, 150, 150)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(75, 75, 75)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(75, 75, 75)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(238, 238, 238)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(86, 99, 107)
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR
        THEME_PRESET_ICON = My.Resources.Resources.PRESET_ACTIVE_TPS
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom
        SET_THEME_GLOBAL()

        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale


        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(86, 99, 107)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(86, 99, 107)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(86, 99, 107)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(86, 99, 107)


        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(86, 99, 107)


        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to TPS Grey")

    End Sub

    ''' <summary>
    ''' Dark red preset with light text (238,238,238). Unlike the other presets, its disabled switch
    ''' colours are semi-transparent reds and its charts use the Fire palette.
    ''' </summary>
    Private Sub SET_THEME_TEAMRED()

        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Team Red")
        SETTINGS_APP_THEME.Text = "Selected Theme: Team Red"
        THEME_TEXT_COLOR = Color.FromArgb(238, 238, 238)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(62, 0, 0)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(102, 27, 28)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(248, 0, 0)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(238, 238, 238)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(83, 21, 22)
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(62, 0, 0)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(186, 0, 0)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(83, 21, 22)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(238, 238, 238)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(18, 21, 28)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(18, 21, 28)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(248, 0, 0)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(124, 0, 0)
        ' Alpha is 50, about 20% opacity. Each disabled switch colour keeps the hue of its enabled
        ' counterpart, so (50,248,0,0) is a faint version of the (248,0,0) on-colour.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(50, 62, 0, 0)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(50, 248, 0, 0)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(50, 124, 0, 0)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(248, 0, 0)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(124, 0, 0)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(18, 21, 28)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(75, 75, 75)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(238, 0, 0)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(225, 0, 0)
        ' Unlike the other three presets, update text here takes the text colour (238,238,238)
        ' rather than the background. Light text on the (225,0,0) update background stays
        ' readable.
        THEME_UPDATE_TEXT = THEME_TEXT_COLOR
        ThemeTextColor = THEME_TEXT_COLOR
        ' The preset icon is assigned from a resource, as in the other presets.
        THEME_PRESET_ICON = My.Resources.Resources.PRESET_ACTIVE_USAF
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom
        SET_THEME_GLOBAL()

        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Fire
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Fire
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Fire
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Fire
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Fire

        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(238, 0, 0)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(238, 0, 0)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(238, 0, 0)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(238, 0, 0)


        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(225, 0, 0)


        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Team Red")

    End Sub


    ''' <summary>
    ''' Dark preset with a (72,72,72) background, green buttons, gold accents (216,174,53) and a
    ''' blue (35,80,150) trackbar handle. It is the only preset here that also restyles the launch
    ''' buttons and the full toggle.
    ''' </summary>
    Private Sub SET_THEME_USNF()

        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Classic USNF")
        SETTINGS_APP_THEME.Text = "Selected Theme: Classic USNF"
        THEME_TEXT_COLOR = Color.FromArgb(196, 196, 196)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(72, 72, 72)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(207, 171, 37)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(196, 196, 196)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(34, 96, 56)
        ' Button text has its own green tint instead of copying THEME_TEXT_COLOR as the other
        ' presets do. So changing the text colour here does not affect buttons.
        THEME_BUTTON_TEXT_COLOR = Color.FromArgb(139, 170, 146)
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(10, 36, 26)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(22, 62, 40)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(59, 23, 3)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(207, 171, 37)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(196, 196, 196)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(150, 150, 150)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(216, 174, 53)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(20, 20, 20)
        ' All three disabled switch colours are opaque here, because the three-argument FromArgb
        ' sets alpha to 255.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(20, 20, 20)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(60, 60, 60)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(20, 20, 20)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(216, 174, 53)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(150, 150, 150)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(35, 80, 150)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(75, 75, 75)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(255, 255, 255)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(216, 174, 53)
        ' Update text takes the background (72,72,72), giving dark text on the gold update
        ' background.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR
        THEME_PRESET_ICON = My.Resources.Resources.PRESET_ACTIVE_USAF
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom
        SET_THEME_GLOBAL()

        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel


        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(255, 255, 255)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(255, 255, 255)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(255, 255, 255)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(255, 255, 255)


        ' The launch and toggle colours below are set only by this preset. The other presets do
        ' not write these properties, so any change to them when switching away has to come from
        ' SET_THEME_GLOBAL.
        HOME_LAUNCH.BackColor = Color.FromArgb(35, 80, 150)
        HOME_LAUNCH.FlatAppearance.BorderColor = Color.FromArgb(20, 55, 110)
        HOME_LAUNCH.FlatAppearance.MouseOverBackColor = Color.FromArgb(20, 55, 110)
        ' Pressing a launch button shows the main background (72,72,72), read from the field
        ' assigned earlier in this method.
        HOME_LAUNCH.FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR


        HOME_LAUNCH_VR_ON.BackColor = Color.FromArgb(35, 80, 150)
        HOME_LAUNCH_VR_ON.FlatAppearance.BorderColor = Color.FromArgb(20, 55, 110)
        HOME_LAUNCH_VR_ON.FlatAppearance.MouseOverBackColor = Color.FromArgb(20, 55, 110)
        HOME_LAUNCH_VR_ON.FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR


        HOME_LAUNCH_VR_OFF.BackColor = Color.FromArgb(35, 80, 150)
        HOME_LAUNCH_VR_OFF.FlatAppearance.BorderColor = Color.FromArgb(20, 55, 110)
        HOME_LAUNCH_VR_OFF.FlatAppearance.MouseOverBackColor = Color.FromArgb(20, 55, 110)
        HOME_LAUNCH_VR_OFF.FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR


        HOME_MT_MODE_TOGGLE.BackColor = Color.FromArgb(35, 80, 150)
        ' Black text is set explicitly so the toggle stays readable on both its blue back colour
        ' and its gold checked colour.
        HOME_MT_MODE_TOGGLE.ForeColor = Color.Black
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(216, 174, 53)
        HOME_MT_MODE_TOGGLE.FlatAppearance.BorderColor = Color.FromArgb(20, 55, 110)

        ' Written last, so it appears only after every control override above has been applied.
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Classic USNF")

    End Sub

End Class
