' Four routines switch the application's look between Light, Dark, Mission Editor and Soft Blue.
' Each one first writes a start line to TextBox_LOG_NEWUI and updates the theme label. It then
' assigns every color and icon field for its theme and picks a MetroSet style. Only after all of
' that does it call SET_THEME_GLOBAL, and it finishes by logging a completion line. The fields are
' shared form state, so a field that one routine leaves unassigned keeps whatever value the
' previously run theme gave it.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Shows the active theme name in the app settings area; each of the four routines overwrites
    ''' its text before assigning any colors.
    ''' </summary>
    Friend WithEvents MetroSetLabel_APPSETTINGS_THEME As MetroSet_UI.Controls.MetroSetLabel

    '\\==========[GUI THEMES]==========//
    'BUTONS
    'CHECKBOXES
    'SWITCHES
    'TRACKBARS

    'Tool Bar
    Dim THEME_UPDATE_ICON_PROCESS
    ''' <summary>
    ''' These fields are declared without a type, so they are Object and hold whichever My.Resources
    ''' image the last theme routine assigned.
    ''' </summary>
    Dim THEME_SERVER_ICON_PROCESS
    Dim THEME_SCANNER_ICON
    Dim THEME_BUILDS_HIGLIGHT

    'Misc App Icons
    Dim THEME_REFRSH_ICON
    Dim THEME_SAVE_ICON
    Dim THEME_BACKUP_ICON

    'Theme Mgr

    'Online status Icons
    Dim THEME_NETWORK_CONNECTED
    Dim THEME_NETWORK_NOTCONNECTED
    ''' <summary>
    ''' All four routines assign the same _DEF image to each online status icon, so these do not
    ''' vary with the theme.
    ''' </summary>
    Dim THEME_ED_SERVER_ONLINE
    Dim THEME_SZS_SERVER_ONLINE

#Region "GUI THEMES"
    ''' <summary>
    ''' Light theme: a white background, near-black text and the 65,177,225 blue accent used for
    ''' selection, progress, checks, switches and trackbar values.
    ''' </summary>
    Private Sub SET_THEME_LIGHT()
        ' NewLine comes before the entry, so each log message starts on its own line and is
        ' prefixed with the date, time and category text.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Light")
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Light"

        THEME_TEXT_COLOR = Color.FromArgb(47, 47, 47)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.White
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(65, 177, 225)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(65, 177, 225)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(238, 238, 238)
        ' Copies the text color set a few lines above, so button text always matches the theme's
        ' text color; this must stay after THEME_TEXT_COLOR is assigned.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(170, 170, 170)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(200, 200, 200)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(238, 238, 238)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(65, 177, 225)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(92, 92, 92)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(165, 159, 147)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(65, 177, 225)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(155, 155, 155)

        ' The four-argument FromArgb takes alpha first: 200 of 255 is about 78% opaque. The
        ' disabled-on color's alpha of 100 gives about 39%, so it shows as a faded accent blue.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(100, 65, 177, 225)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(65, 177, 225)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(205, 205, 205)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(180, 180, 180)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(235, 235, 235)

        ' Mirrors the text color into a second field, so both names hold the same value after the
        ' switch.
        ThemeTextColor = THEME_TEXT_COLOR

        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_DEF
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_DEF
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_DEF
        THEME_SZS_SERVER_ONLINE = My.Resources.ICON_SZS_SERVER_ONLINE_DEF
        'TOOLBAR
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_LIGHT
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_LIGHT
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_LIGHT
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_LIGHT
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_LIGHT
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_LIGHT
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_LIGHT
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_LIGHT
        'PRESET
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        ' The builds highlight image is identical in every theme routine.
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight
        'MISC APP
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_DEF
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_DEF
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_DEF
        'THEME MANAGER
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Light

        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_DEF

        ' Every field above is assigned before this call, so anything it reads from them belongs
        ' to the Light theme and not to the previous one.
        SET_THEME_GLOBAL()

        'MT MODE ENABLED CHECKBOX
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(106, 163, 230)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Light")
    End Sub

    ''' <summary>
    ''' Dark theme: a 30,30,30 background with light gray text. It keeps the Light accent blue and
    ''' Light's switch disabled colors.
    ''' </summary>
    Private Sub SET_THEME_DARK()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Dark")
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Dark"

        THEME_TEXT_COLOR = Color.FromArgb(170, 170, 170)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(30, 30, 30)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(65, 177, 225)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(65, 177, 225)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(30, 30, 30)
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(170, 170, 170)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(75, 75, 75)
        ' These checkbox values never take effect, because both checkbox fields are reassigned
        ' further down, before SET_THEME_GLOBAL runs.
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
        ' The trackbar background and disabled colors are the same gray (90,90,90), so disabled
        ' trackbars look like the empty track.
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(90, 90, 90)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(180, 180, 180)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(90, 90, 90)

        ThemeTextColor = THEME_TEXT_COLOR

        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_DEF
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_DEF
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_DEF
        THEME_SZS_SERVER_ONLINE = My.Resources.ICON_SZS_SERVER_ONLINE_DEF
        'TOOLBAR
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_DARK
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_DARK
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_DARK
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_DARK
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_DARK
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_DARK
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_DARK
        ' The scanner icon is assigned last in the toolbar group here; the order of these
        ' assignments does not matter, because all of them come before SET_THEME_GLOBAL.
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_DARK
        'PRESET
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight
        'MISC APP
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_DEF
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_DEF
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_DEF
        'THEME MANAGER
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Dark

        ' This replaces the 238,238,238 checkbox color set earlier, giving Dark the same checkbox
        ' colors as Mission Editor.
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(106, 163, 230)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(200, 215, 213)

        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_DEF

        SET_THEME_GLOBAL()


        ' The completion line is logged only after SET_THEME_GLOBAL returns, so an exception there
        ' would leave only the "Changing" entry.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Dark")
    End Sub

    ''' <summary>
    ''' Mission Editor theme: blue-gray tones with a 106,163,230 accent. It never assigns
    ''' THEME_SWITCH_DISABLED_ON_COLOR or THEME_SWITCH_DISABLED_OFF_COLOR, so those keep the
    ''' previous theme's values (or their defaults if no theme has run yet).
    ''' </summary>
    Private Sub SET_THEME_ED_MSN_EDITOR()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Mission Editor")
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Mission Editor"

        THEME_TEXT_COLOR = Color.FromArgb(110, 120, 135)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(81, 87, 87)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(45, 62, 80)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(102, 166, 193)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(24, 80, 127)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(36, 46, 56)
        ' Button text again follows the theme text color (110,120,135) set just above.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(32, 44, 56)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(55, 70, 85)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(106, 163, 230)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(200, 215, 213)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(138, 144, 156)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(106, 163, 230)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(36, 46, 56)
        ' Uses three-argument FromArgb, so this disabled color is fully opaque, unlike the
        ' alpha-200 value used by the other three themes.
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(38, 52, 65)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(106, 163, 230)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(36, 46, 56)
        ' The handle color equals the checkbox check color (200,215,213), so the light accent
        ' matches across both control types.
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(200, 215, 213)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(38, 52, 65)

        ThemeTextColor = THEME_TEXT_COLOR

        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_DEF
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_DEF
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_DEF
        THEME_SZS_SERVER_ONLINE = My.Resources.ICON_SZS_SERVER_ONLINE_DEF
        'TOOLBAR
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_MSN_EDTR
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_MSN
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_MSN_EDTR
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_MSN_EDTR
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_MSN_EDTR
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_MSN_EDTR
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_MSN_EDTR
        ' This theme has its own icon set for all eight toolbar images.
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_MSN
        'PRESET
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight
        'MISC APP
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_DEF
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_DEF
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_DEF
        'THEME MANAGER
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom

        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_DEF

        SET_THEME_GLOBAL()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Mission Editor")
    End Sub

    ''' <summary>
    ''' Soft Blue theme: a pale blue background with black text. It reuses the Light toolbar icons
    ''' and Light's switch disabled colors.
    ''' </summary>
    Private Sub SET_THEME_SOFT_BLUE()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Soft Blue")
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Soft Blue"

        ' Color.Black here also becomes the button text color through the copy three lines below.
        THEME_TEXT_COLOR = Color.Black
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(191, 205, 219)
        ' The selected-control color equals the button main color (100,125,150), so selected
        ' controls and buttons share one tone.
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

        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(100, 65, 177, 225)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(200, 205, 205, 205)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(65, 177, 225)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(130, 150, 165)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(100, 125, 150)
        ' The disabled trackbar color is the same 235,235,235 as the Light theme's, not a blue
        ' tone.
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(235, 235, 235)

        ThemeTextColor = THEME_TEXT_COLOR

        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_DEF
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_DEF
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_DEF
        THEME_SZS_SERVER_ONLINE = My.Resources.ICON_SZS_SERVER_ONLINE_DEF
        'TOOLBAR
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_LIGHT
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_LIGHT
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_LIGHT
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_LIGHT
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_LIGHT
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_LIGHT
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_LIGHT
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_LIGHT
        'PRESET
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight
        'MISC APP
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_DEF
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_DEF
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_DEF
        'THEME MANAGER
        THEME_STYLE_MANAGER = MetroSet_UI.Enums.Style.Custom

        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_DEF

        SET_THEME_GLOBAL()

        'MT MODE ENABLED CHECKBOX
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(106, 163, 230)

        ' Closes the pair of log entries opened at the start of the routine.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Soft Blue")
    End Sub



#End Region


End Class
