' Five preset routines on the main form each switch the UI to one fixed color scheme. Every
' routine runs the same sequence: log the start, update the settings label, load the shared
' THEME_* color fields, store a preset icon and the Custom MetroSet style, call SET_THEME_GLOBAL,
' then set chart palettes and a few hard-coded control colors, and finally log completion. The
' THEME_* fields are form-level state. Each routine assigns all of them before the global call, so
' that call runs only once every field holds the new preset's values. The chart and highlight
' steps come after the global call, so their values are the ones left in place when a routine
' returns.
Imports System.Drawing.Text
Imports System.Runtime.CompilerServices

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'SET UP DATA VARIABLE FOR LATER USE'

    'DEFINE THEME COLOR VARIABLES'


    Private Sub SET_THEME_ARMY()

        'SETTINGS LOGGING'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Army")
        'SETTINGS PAGE'
        SETTINGS_APP_THEME.Text = "Selected Theme: Army Olive"

        'DEFINE THEME COLORS'
        THEME_TEXT_COLOR = Color.FromArgb(172, 174, 173)
        ' The disabled foreground, disabled button, disabled switch and disabled trackbar colors
        ' all use the gray 150,150,150. Each line holds its own literal, so changing one disabled
        ' shade here leaves the others unchanged.
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(150, 150, 150)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(94, 103, 109)
        ' The selected-control and progress-bar colors repeat the text color literal 172,174,173
        ' rather than referencing THEME_TEXT_COLOR, so editing the text color alone leaves these
        ' two unchanged.
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(172, 174, 173)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(172, 174, 173)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(93, 97, 99)
        ' Color is a structure, so this copies the text color value assigned just above. It must
        ' stay after that assignment, or buttons would take the previous preset's text color.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(150, 150, 150)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(107, 107, 107)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(114, 119, 122)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(79, 78, 83)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(79, 78, 83)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(207, 206, 204)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(111, 117, 111)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(150, 150, 150)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(207, 206, 204)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(111, 117, 111)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(79, 78, 83)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(150, 150, 150)
        ' The highlighted-control color is nearly black here (25,28,32), darker than the
        ' 94,103,109 main background, whereas the other four presets use lighter values for it.
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(25, 28, 32)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(207, 206, 204)
        ' Update text takes the main background value, so for this preset it becomes 94,103,109
        ' drawn on the 207,206,204 update background. It depends on the background having been set
        ' earlier in the routine.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ' ThemeTextColor is a separate field given the same value as THEME_TEXT_COLOR. Every
        ' preset sets both, so a new preset that skipped this line would leave the previous
        ' theme's value in it.
        ThemeTextColor = THEME_TEXT_COLOR

        'DEFINE THEME PRESET ICON & STYLE MANAGER'
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_ARMY
        ' The style is stored in a field rather than applied here. All five presets store Custom,
        ' so only the icon, colors, palettes and labels differ between them.
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom

        'CALL GLOBAL SET THEME SUB'
        SET_THEME_GLOBAL()


        'SET CHART PALETTES'
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        ' Army, Blue Angels and Tron give all five charts the Pastel palette, while the two Air
        ' Force presets use Excel. The palette is a built-in DataVisualization color set and is
        ' not derived from the theme fields.
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        'APPLY BASE COLORS TO CONTROLS'
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(207, 206, 204)
        ' The four build highlight labels get the literal 207,206,204, the same value as
        ' THEME_SWITCH_ON_COLOR and THEME_UPDATE_BACKGROUND in this preset. They are not linked,
        ' so editing those fields will not move these labels.
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(207, 206, 204)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(207, 206, 204)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(207, 206, 204)
        ' FlatAppearance.CheckedBackColor is the fill a flat button-style toggle shows while
        ' checked. Every preset sets it explicitly, since nothing else in these routines touches
        ' it.
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(207, 206, 204)


        'LOG THEME CHANGE'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Army")

    End Sub
    ''' <summary>
    ''' The Blue Angels preset uses 250,177,22 text and accents on a 31,58,125 background. It keeps
    ''' the same step order as the Army routine, so the global call sees a fully populated palette.
    ''' </summary>
    Private Sub SET_THEME_NAVY()

        'SETTINGS LOGGING'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Blue Angels")
        'SETTINGS PAGE'
        SETTINGS_APP_THEME.Text = "Selected Theme: Blue Angels"

        'DEFINE THEME COLORS'
        THEME_TEXT_COLOR = Color.FromArgb(250, 177, 22)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(60, 70, 95)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(250, 177, 22)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(250, 177, 22)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        ' Copies the 250,177,22 text color into the button text field; it must follow the text
        ' color assignment for the same reason as in the Army routine.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(60, 70, 95)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(20, 40, 95)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(250, 177, 22)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(238, 238, 238)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(250, 177, 22)
        ' The switch off state and the trackbar background share 130,110,65, so off switches and
        ' the empty part of a trackbar use one tone.
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(130, 110, 65)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(60, 70, 95)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(250, 177, 22)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(130, 110, 65)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(238, 238, 238)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(60, 70, 95)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(238, 238, 238)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(250, 177, 22)
        ' Resolves to 31,58,125, which is also the button and checkbox fill in this preset, drawn
        ' on the 250,177,22 update background.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR

        'DEFINE THEME PRESET ICON & STYLE MANAGER'
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_NAVY
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom

        'CALL GLOBAL SET THEME SUB'
        SET_THEME_GLOBAL()


        'SET CHART PALETTES'
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        'APPLY BASE COLORS TO CONTROLS'
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(250, 177, 22)
        ' The highlight labels and the toggle's checked fill reuse the literal 250,177,22, which
        ' matches THEME_TEXT_COLOR's value but is not linked to it.
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(250, 177, 22)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(250, 177, 22)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(250, 177, 22)
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(250, 177, 22)

        'LOG THEME CHANGE'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Blue Angels")

    End Sub
    ''' <summary>
    ''' The Tron preset puts 41,201,252 text and accents on a dark 15,15,30 background. Its disabled
    ''' foreground, 236,142,55, is the only warm tone among the presets' disabled colors.
    ''' </summary>
    Private Sub SET_THEME_TRON()

        'SETTINGS LOGGING'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Tron")
        'SETTINGS PAGE'
        SETTINGS_APP_THEME.Text = "Selected Theme: Tron"

        'DEFINE THEME COLORS'
        THEME_TEXT_COLOR = Color.FromArgb(41, 201, 252)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(236, 142, 55)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(15, 15, 30)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(41, 201, 252)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(41, 201, 252)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(33, 73, 85)
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(0, 33, 39)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(25, 55, 65)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(7, 27, 34)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(41, 201, 252)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(0, 41, 55)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(0, 33, 39)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(41, 201, 252)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(33, 73, 85)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(38, 52, 65)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(41, 201, 252)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(33, 73, 85)
        ' The trackbar handle, 68,210,255, is set a little brighter than the 41,201,252 accent
        ' used for the trackbar value.
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(68, 210, 255)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(38, 52, 65)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(240, 240, 240)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(33, 105, 145)
        ' Resolves to the near-black 15,15,30 background, drawn on the 33,105,145 update
        ' background.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR

        'DEFINE THEME PRESET ICON & STYLE MANAGER'
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_USAF
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom

        'CALL GLOBAL SET THEME SUB'
        SET_THEME_GLOBAL()

        'SET CHART PALETTES'
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        'APPLY BASE COLORS TO CONTROLS'
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(65, 177, 225)
        ' Unlike the other presets, the toggle's checked fill here differs from the highlight
        ' labels. The labels use 65,177,225, while the toggle uses 33,105,145, the same value as
        ' THEME_UPDATE_BACKGROUND.
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(33, 105, 145)

        'LOG THEME CHANGE'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Tron")


    End Sub
    ''' <summary>
    ''' The Air Force Blue preset uses white text and accents on a 0,47,136 background. It and the
    ''' Thunderbirds preset are the two that switch the charts to the Excel palette.
    ''' </summary>
    Private Sub SET_THEME_USAF()

        'SETTINGS LOGGING'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Air Force Blue")
        'SETTINGS PAGE'
        SETTINGS_APP_THEME.Text = "Selected Theme: Airforce Blue"

        'DEFINE THEME COLORS AND DEFAULT VALUES'
        THEME_TEXT_COLOR = Color.FromArgb(255, 255, 255)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(15, 40, 90)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(0, 47, 136)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(255, 255, 255)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(255, 255, 255)
        ' Buttons and checkboxes use 31,58,125, the same value as the Blue Angels background and
        ' button fill, while this preset's main background is 0,47,136.
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(15, 40, 90)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(20, 40, 95)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(255, 255, 255)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(238, 238, 238)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(255, 255, 255)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(154, 154, 154)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(110, 110, 110)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(255, 255, 255)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(111, 117, 111)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(238, 238, 238)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(110, 110, 110)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(65, 177, 225)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(255, 255, 255)
        ' Resolves to 0,47,136, so update text is dark blue on the 255,255,255 update background.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR

        'DEFINE THEME PRESET ICON & STYLE MANAGER'
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_USAF
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom

        'CALL GLOBAL SET THEME SUB'
        SET_THEME_GLOBAL()

        'SET CHART PALETTES'
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        ' Excel replaces Pastel here. Each preset sets all five charts, so switching from any
        ' theme leaves no chart on the old palette.
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Excel

        'APPLY BASE COLORS TO CONTROLS'
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(255, 255, 255)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(255, 255, 255)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(255, 255, 255)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(255, 255, 255)
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(255, 255, 255)

        'LOG THEME CHANGE'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Air Force Blue")


    End Sub
    ''' <summary>
    ''' The Thunderbirds preset is the only light scheme. It uses 25,25,25 text on a 240,240,240
    ''' background, 225,28,36 buttons and switches, and 0,52,113 for selection and highlights. Its
    ''' steps follow the same order as the other presets.
    ''' </summary>
    Private Sub SET_THEME_USAF_TB()

        'SETTINGS LOGGING'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Thunderbirds")
        'SETTINGS PAGE'
        SETTINGS_APP_THEME.Text = "Selected Theme: Thunderbirds"

        'DEFINE THEME COLORS AND DEFAULT VALUES'
        THEME_TEXT_COLOR = Color.FromArgb(25, 25, 25)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(200, 200, 200)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(240, 240, 240)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(0, 52, 113)
        ' The progress bar takes the dark text value 25,25,25 rather than the 0,52,113 selection
        ' color. In the other four presets, the progress color equals the selection color.
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(25, 25, 25)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(225, 28, 36)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(225, 28, 36)
        ' Button text becomes the dark 25,25,25, drawn on the 225,28,36 button fill.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(10, 40, 30)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(150, 15, 15)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(0, 52, 113)
        ' The check mark takes the light background value 240,240,240, which places it on the
        ' 0,52,113 checkbox fill.
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(240, 240, 240)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(0, 52, 113)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(0, 30, 60)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(225, 28, 36)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(150, 15, 15)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(110, 110, 110)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(225, 28, 36)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(150, 15, 15)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(0, 52, 113)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(110, 110, 110)
        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(65, 177, 225)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(0, 52, 113)
        ' The background is light in this preset, so update text resolves to light 240,240,240 on
        ' the 0,52,113 update background. The other four presets do the reverse, with dark text on
        ' a lighter update fill.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR

        'DEFINE THEME PRESET ICON & STYLE MANAGER'
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_STEEL
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom

        'CALL GLOBAL SET THEME SUB'
        SET_THEME_GLOBAL()


        'SET CHART PALETTES'
        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Excel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Excel

        'APPLY BASE COLORS TO CONTROLS'
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(0, 52, 113)
        ' The highlight labels and the toggle all use 0,52,113, the same value as
        ' THEME_CONTROL_SELECTED_COLOR in this preset, though written as separate literals.
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(0, 52, 113)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(0, 52, 113)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(0, 52, 113)
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(0, 52, 113)

        'LOG THEME CHANGE'
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Thunderbirds")


    End Sub


End Class
