' Restyles the main form with one of four palettes (Steel, Team Red, Classic USNF, Army). Each
' setter fills the form's shared THEME_ color and image fields, calls SET_THEME_GLOBAL, and then
' applies a few control-specific overrides. Every setter runs in the same order: a "Changing
' Theme" log entry, the settings label, the colors, ThemeTextColor, the My.Resources images,
' SET_THEME_GLOBAL, the overrides, and a closing "Theme Changed" log entry. All four assign the
' same set of THEME_ fields, so switching themes replaces every one of them. Only the USNF setter
' recolors the three launch buttons directly.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared without a type, so it is an Object field. Each setter stores its theme's
    ''' server-online image here, and the field stays Nothing until one of them runs.
    ''' </summary>
    Dim THEME_TELDEVIK_SERVER_ONLINE

    'SET APPLICATION THEME - STEEL

    Private Sub SET_THEME_STEEL()

        ' The NewLine prefix puts each log entry on its own line, followed by the date, time and
        ' category prefixes. An empty log box therefore begins with a blank line.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Steel")

        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Steel"
        THEME_TEXT_COLOR = Color.FromArgb(47, 47, 47)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(192, 192, 192)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(150, 150, 150)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(47, 47, 47)

        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(150, 150, 150)
        ' This must come after THEME_TEXT_COLOR is assigned above. Otherwise button text would
        ' keep the previous theme's text color instead of Steel's (47, 47, 47).
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(225, 225, 225)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(175, 175, 175)

        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(192, 192, 192)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(47, 47, 47)

        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(75, 75, 75)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(75, 75, 75)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(110, 110, 110)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(150, 150, 150)
        ' The four-argument FromArgb takes alpha first, so these disabled switch colors are gray
        ' 75 at alpha 75, about 29% opaque (75/255). Every other color in this setter is fully
        ' opaque.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(75, 75, 75, 75)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(75, 75, 75, 75)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(75, 75, 75, 75)

        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(110, 110, 110)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(150, 150, 150)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(75, 75, 75)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(75, 75, 75)

        ' Color is a structure, so this copies the value. A later change to THEME_TEXT_COLOR does
        ' not reach ThemeTextColor unless this line runs again.
        ThemeTextColor = THEME_TEXT_COLOR

        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_STEEL
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_STEEL
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_STEEL
        THEME_TELDEVIK_SERVER_ONLINE = My.Resources.ICON_TELDEVIK_SERVER_ONLINE_STEEL
        ' Steel mixes image sets: update, repair, clean, server, model viewer and scanner use the
        ' _LIGHT resources, while the rest use the _STEEL ones.
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_LIGHT
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_STEEL
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_LIGHT
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_LIGHT
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_LIGHT
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_LIGHT
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_LIGHT
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_LIGHT
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_STEEL
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight_STEEL
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_STEEL
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_STEEL
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_STEEL
        ' All four setters choose the Custom MetroSet style, so the palette comes from these
        ' fields rather than a built-in style.
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom
        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_STEEL

        ' Runs after every color and image field has been assigned, so the shared routine sees
        ' only Steel values and no leftovers from the previous theme.
        SET_THEME_GLOBAL()

        'SET CHECKBOX ELEMENTS FOR CHECKBOX MTHREAD
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(110, 110, 110)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Steel")


    End Sub

    'SET APPLICATION THEME - TEAM RED

    Private Sub SET_THEME_TEAMRED()

        ' Team Red uses the same log, label, fields, call and override sequence as Steel. Only the
        ' values differ.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Team Red")

        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Team Red"
        THEME_TEXT_COLOR = Color.FromArgb(255, 255, 255)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(62, 0, 0)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(102, 27, 28)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(248, 0, 0)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(255, 255, 255)

        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(83, 21, 22)
        ' Same ordering rule as in Steel: button text picks up white (255, 255, 255) only because
        ' THEME_TEXT_COLOR was set two groups earlier.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(62, 0, 0)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(186, 0, 0)

        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(83, 21, 22)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(255, 255, 255)

        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(18, 21, 28)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(18, 21, 28)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(248, 0, 0)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(124, 0, 0)
        ' Alpha is the first argument: 50 of 255 is about 20% opacity. The disabled switch colors
        ' are faint versions of the dark red 62, the on-red 248 and the off-red 124.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(50, 62, 0, 0)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(50, 248, 0, 0)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(50, 124, 0, 0)

        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(248, 0, 0)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(124, 0, 0)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(18, 21, 28)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(75, 75, 75)

        ThemeTextColor = THEME_TEXT_COLOR


        'SET CUSTOM ICONS FOR APPLICATION FOR CURRENT THEME CONFIGURATION
        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_USAF
        ' Team Red draws every icon from the _USAF resources, the same images the Classic USNF
        ' setter uses apart from the builds highlight.
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_USAF
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_USAF
        THEME_TELDEVIK_SERVER_ONLINE = My.Resources.ICON_TELDEVIK_SERVER_ONLINE_USAF
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_USAF
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_USAF
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_USAF
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_USAF
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_USAF
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_USAF
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_USAF
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_USAF
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_USAF
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight_USAF
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_USAF
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_USAF
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_USAF
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom
        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_USAF

        ' Called only after the Team Red colors and images are in place, as in every setter.
        SET_THEME_GLOBAL()

        'SET CHECKBOX ELEMENTS FOR CHECKBOX MTHREAD
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(225, 0, 0)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Team Red")


    End Sub

    'SET APPLICATION THEME - NAVY USNF

    Private Sub SET_THEME_USNF()

        ' USNF is the only setter that, after SET_THEME_GLOBAL, also restyles the launch buttons
        ' and the MT checkbox's back, fore and border colors.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Classic USNF")

        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Classic USNF"
        THEME_TEXT_COLOR = Color.FromArgb(196, 196, 196)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(72, 72, 72)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(207, 171, 37)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(196, 196, 196)

        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(34, 96, 56)
        ' Unlike the other three themes, button text here has its own green-gray value rather than
        ' copying THEME_TEXT_COLOR. Button disabled and hover share (22, 62, 40).
        THEME_BUTTON_TEXT_COLOR = Color.FromArgb(139, 170, 146)
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(22, 62, 40)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(22, 62, 40)

        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(59, 23, 3)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(207, 171, 37)

        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(196, 196, 196)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(150, 150, 150)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(216, 174, 53)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(20, 20, 20)
        ' These are three-argument calls, so the disabled switch colors are fully opaque, unlike
        ' the translucent Steel and Team Red ones.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(20, 20, 20)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(60, 60, 60)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(20, 20, 20)

        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(216, 174, 53)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(150, 150, 150)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(35, 80, 150)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(75, 75, 75)

        ThemeTextColor = THEME_TEXT_COLOR

        'SET CUSTOM ICONS FOR APPLICATION FOR CURRENT THEME CONFIGURATION
        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_USAF
        ' Apart from the builds highlight below, these are the same _USAF images that Team Red
        ' assigns.
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_USAF
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_USAF
        THEME_TELDEVIK_SERVER_ONLINE = My.Resources.ICON_TELDEVIK_SERVER_ONLINE_USAF
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_USAF
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_USAF
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_USAF
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_USAF
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_USAF
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_USAF
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_USAF
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_USAF
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_USAF
        ' The one image that differs from Team Red: the _USN builds highlight replaces _USAF.
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight_USN
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_USAF
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_USAF
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_USAF
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom
        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_USAF

        ' The launch-button and checkbox colors below come after this call so that they are the
        ' values left on those controls.
        SET_THEME_GLOBAL()

        'SET CUSTOM COLORS FOR SELECT BUTTONS ON THEME

        Button_HOME_LAUNCH.BackColor = Color.FromArgb(35, 80, 150)
        ' The border matches the hover fill (20, 55, 110), so on mouse-over the flat border blends
        ' into the button.
        Button_HOME_LAUNCH.FlatAppearance.BorderColor = Color.FromArgb(20, 55, 110)
        Button_HOME_LAUNCH.FlatAppearance.MouseOverBackColor = Color.FromArgb(20, 55, 110)
        ' THEME_BACKGROUND_MAIN_COLOR was set earlier in this method, so pressing shows (72, 72,
        ' 72), the USNF background.
        Button_HOME_LAUNCH.FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR

        Button_HOME_LAUNCH_VR_ON.BackColor = Color.FromArgb(35, 80, 150)
        Button_HOME_LAUNCH_VR_ON.FlatAppearance.BorderColor = Color.FromArgb(20, 55, 110)
        Button_HOME_LAUNCH_VR_ON.FlatAppearance.MouseOverBackColor = Color.FromArgb(20, 55, 110)
        Button_HOME_LAUNCH_VR_ON.FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR

        Button_HOME_LAUNCH_VR_OFF.BackColor = Color.FromArgb(35, 80, 150)
        Button_HOME_LAUNCH_VR_OFF.FlatAppearance.BorderColor = Color.FromArgb(20, 55, 110)
        Button_HOME_LAUNCH_VR_OFF.FlatAppearance.MouseOverBackColor = Color.FromArgb(20, 55, 110)
        Button_HOME_LAUNCH_VR_OFF.FlatAppearance.MouseDownBackColor = THEME_BACKGROUND_MAIN_COLOR

        CheckBox_MT_MODE_ENABLE.BackColor = Color.FromArgb(35, 80, 150)
        ' A fixed black rather than a theme field, so this checkbox's text stays black on its blue
        ' (35, 80, 150) back color.
        CheckBox_MT_MODE_ENABLE.ForeColor = Color.Black
        ' The gold (216, 174, 53) matches THEME_SWITCH_ON_COLOR and THEME_TRACKBAR_VALUE_COLOR, so
        ' checked state reads like an on switch.
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(216, 174, 53)
        CheckBox_MT_MODE_ENABLE.FlatAppearance.BorderColor = Color.FromArgb(20, 55, 110)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Classic USNF")


    End Sub

    'SET FORM THEME SETTINGS - ARMY

    Private Sub SET_THEME_ARMY()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Army")

        ' The label says "Army Olive" while both log entries say "Army".
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Army Olive"
        THEME_TEXT_COLOR = Color.FromArgb(172, 174, 173)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(150, 150, 150)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(94, 103, 109)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(172, 174, 173)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(172, 174, 173)

        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(93, 97, 99)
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
        ' Both disabled switch states reuse THEME_SWITCH_DISABLED_COLOR, which must already be
        ' assigned on the line above. Here that value is opaque gray 150.
        THEME_SWITCH_DISABLED_ON_COLOR = THEME_SWITCH_DISABLED_COLOR
        THEME_SWITCH_DISABLED_OFF_COLOR = THEME_SWITCH_DISABLED_COLOR

        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(207, 206, 204)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(111, 117, 111)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(79, 78, 83)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(150, 150, 150)


        ' Army's selected-control and progress-bar colors equal this text color, (172, 174, 173).
        ThemeTextColor = THEME_TEXT_COLOR

        'SET CUSTOM ICONS FOR APPLICATION FOR CURRENT THEME CONFIGURATION
        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_ARMY
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_ARMY
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_ARMY
        THEME_TELDEVIK_SERVER_ONLINE = My.Resources.ICON_TELDEVIK_SERVER_ONLINE_ARMY
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_ARMY
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_ARMY
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_ARMY
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_ARMY
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_ARMY
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_ARMY
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_ARMY
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_ARMY
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_ARMY
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight_ARMY
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_ARMY
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_ARMY
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_ARMY
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom
        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_ARMY

        ' As in the other setters, every Army field is assigned before the shared routine runs.
        SET_THEME_GLOBAL()

        'SET CHECKBOX ELEMENTS FOR CHECKBOX MTHREAD
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(207, 206, 204)

        ' The closing entry is written only after SET_THEME_GLOBAL and the override have run, so
        ' it marks the end of the whole switch.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Army")

    End Sub

End Class
