Imports System.Drawing.Color
Imports MetroSet_UI
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Controls
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports System.Net.NetworkInformation
Imports System.Management

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Theme Management"
#End Region

    ''' <summary>
    ''' Order matters here: log the start, set the label, fill every THEME_ field, call
    ''' SET_THEME_GLOBAL, then set the MT mode checkbox colour and log completion. The checkbox
    ''' colour is set after SET_THEME_GLOBAL, so this value is the one left in place even if the
    ''' global call also sets it.
    ''' </summary>
    Private Sub SET_THEME_NAVY()

        '-----------------------------SET THEME LOG CHANGES-----------------------------
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Navy")
        ' The label and the log entries use different names for this theme (Blue Angels and Navy),
        ' so search for both when renaming it.
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Blue Angels"

        '---------------------------SET THEME COLOR VARIABLES---------------------------

        '1 TEXT FORECOLOR
        THEME_TEXT_COLOR = Color.FromArgb(250, 177, 22)
        '2 DISABLED COLOR
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(60, 70, 95)
        '3 BACKGROUND COLOR
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        '4 CONTROLBOX SELECTED COLOR
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(250, 177, 22)
        '5 PROGRESS BAR COLOR
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(250, 177, 22)
        '6 BUTTON MAIN COLOR
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        '7 BUTTON TEXT COLOR
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        '8 BUTTON DISABLED COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(60, 70, 95)
        '9 BUTTON HOVER COLOR
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(20, 40, 95)
        '10 CHECKBOX MAIN COLOR
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        '11 CHECKBOX CHECK COLOR
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(250, 177, 22)
        '12 SWITCH SYMBOL COLOR
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(238, 238, 238)
        '13 SWITCH BORDER COLOR
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        '14 SWITCH ON COLOR
        THEME_SWITCH_ON_COLOR = Color.FromArgb(250, 177, 22)
        '15 SWITCH OFF COLOR
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(130, 110, 65)
        '16 SWITCH DISABLED COLOR
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(60, 70, 95)
        '17 TRACKBAR VALUE COLOR
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(250, 177, 22)
        '18 TRACKBAR BACKGROUND COLOR
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(130, 110, 65)
        '19 TRACKBAR HANDLE COLOR
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(238, 238, 238)
        '20 TRACKBAR DISABLED COLOR
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(60, 70, 95)
        '21 THEME TEXT COLOR
        ThemeTextColor = THEME_TEXT_COLOR


        '------------------------------------ICON MANAGEMENT----------------------------
        '1- NETWORK CONNECTED ICON
        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_USN
        '2- NETWORK NOT CONNECTED ICON
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_USN
        '3- ED SERVER ONLINE ICON
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_USN
        '4- SZS SERVER ONLINE ICON
        THEME_SZS_SERVER_ONLINE = My.Resources.ICON_SZS_SERVER_ONLINE_USN
        '5- UPDATE ICON
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_USN
        '6- UPDATE PROCESS ICON
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_USN
        '7- REPAIR ICON
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_USN
        '8- CLEAN ICON
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_USN
        '9- DEDIADEDSERVER ICON
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_USN
        '10- DEDIADEDSERVER PROCESS ICON
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_USN
        '11- MODELVIEWER ICON
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_USN
        '12- SAVEGAME SCANNER ICON
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_USN
        '13- PRESET ICON
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_NAVY
        '14- BUILDS_HIGHLIGHT ICON
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight_USN
        '15- REFRESH ICON
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_USN
        '16- SAVE ICON
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_USN
        '17- DCS_BACKUP_ICON
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_USN
        '18-STYLE MANAGER ENUM
        THEME_STYLE_MANAGER = Style.Custom
        '19-MODULE INSTALLLED
        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_USN


        '----------------------------CHANGING THEME-------------------------------------
        SET_THEME_GLOBAL()

        '--------------------DECLARING ADDITIONAL COLORS NOT TRIGGERED BY BUTTON----------
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(130, 110, 65)

        '-----------------------------SET THEME LOG CHANGES-----------------------------
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Navy")
    End Sub
    ''' <summary>
    ''' Unlike the other themes, Tron uses the shared _DEF resources for the network, server-online,
    ''' preset, refresh, save, backup and module-installed icons, and the unsuffixed
    ''' Builds_Highlight. Editing those default images changes Tron as well.
    ''' </summary>
    Private Sub SET_THEME_TRON()

        '-----------------------------SET THEME LOG CHANGES-----------------------------
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Tron")
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Tron"

        '---------------------------SET THEME COLOR VARIABLES---------------------------

        '1 TEXT FORECOLOR
        THEME_TEXT_COLOR = Color.FromArgb(41, 201, 252)
        '2 DISABLED COLOR
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(236, 142, 55)
        '3 BACKGROUND COLOR
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(0, 0, 0)
        '4 CONTROLBOX SELECTED COLOR
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(41, 201, 252)
        '5 PROGRESS BAR COLOR
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(41, 201, 252)
        '6 BUTTON MAIN COLOR
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(33, 73, 85)
        '7 BUTTON TEXT COLOR
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        '8 BUTTON DISABLED COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(0, 33, 39)
        '9 BUTTON HOVER COLOR
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(25, 55, 65)
        '10 CHECKBOX MAIN COLOR
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(7, 27, 34)
        '11 CHECKBOX CHECK COLOR
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(41, 201, 252)
        '12 SWITCH SYMBOL COLOR
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(0, 41, 55)
        '13 SWITCH BORDER COLOR
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(0, 33, 39)
        '14 SWITCH ON COLOR
        THEME_SWITCH_ON_COLOR = Color.FromArgb(41, 201, 252)
        '15 SWITCH OFF COLOR
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(33, 73, 85)
        '16 SWITCH DISABLED COLOR
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(38, 52, 65)
        '17 TRACKBAR VALUE COLOR
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(41, 201, 252)
        '18 TRACKBAR BACKGROUND COLOR
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(33, 73, 85)
        '19 TRACKBAR HANDLE COLOR
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(68, 210, 255)
        '20 TRACKBAR DISABLED COLOR
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(38, 52, 65)
        '21 THEME TEXT COLOR
        ThemeTextColor = THEME_TEXT_COLOR

        '------------------------------------ICON MANAGEMENT---------------------------------
        '1- NETWORK CONNECTED ICON
        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_DEF
        '2- NETWORK NOT CONNECTED ICON
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_DEF
        '3- ED SERVER ONLINE ICON
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_DEF
        '4- SZS SERVER ONLINE ICON
        THEME_SZS_SERVER_ONLINE = My.Resources.ICON_SZS_SERVER_ONLINE_DEF
        '5- UPDATE ICON
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_TRON
        '6- UPDATE PROCESS ICON
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_TRON
        '7- REPAIR ICON
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_TRON
        '8- CLEAN ICON
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_TRON
        '9- DEDIADEDSERVER ICON
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_TRON
        '10- DEDIADEDSERVER PROCESS ICON
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_TRON
        '11- MODELVIEWER ICON
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_TRON
        '12- SAVEGAME SCANNER ICON
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_TRON
        '13- PRESET ICON
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_DEF
        '14- BUILDS_HIGHLIGHT ICON
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight
        '15- REFRESH ICON
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_DEF
        '16- SAVE ICON
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_DEF
        '17- DCS_BACKUP_ICON
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_DEF
        '18-STYLE MANAGER ENUM
        THEME_STYLE_MANAGER = Style.Custom
        '19-MODULE INSTALLED
        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_DEF


        '----------------------------CHANGING THEME-------------------------------------
        SET_THEME_GLOBAL()

        '--------------------DECLARING ADDITIONAL COLORS NOT TRIGGERED BY BUTTON----------
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(33, 105, 145)

        '-----------------------------SET THEME LOG CHANGES-----------------------------
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Tron")
    End Sub
    ''' <summary>
    ''' Navy and USAF share several literals: button main (31, 58, 125), hover (20, 40, 95),
    ''' checkbox main (31, 58, 125), switch symbol (238, 238, 238), switch border (81, 86, 89) and
    ''' trackbar handle (238, 238, 238). They are copied rather than shared, so editing one theme
    ''' leaves the other as it was.
    ''' </summary>
    Private Sub SET_THEME_USAF()

        '-----------------------------SET THEME LOG CHANGES-----------------------------
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to Air Force Blue")
        ' The label says Airforce Blue while the log entries say Air Force Blue.
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: Airforce Blue"

        '---------------------------SET THEME COLOR VARIABLES---------------------------
        '1 TEXT FORECOLOR
        THEME_TEXT_COLOR = Color.FromArgb(255, 255, 255)
        '2 DISABLED COLOR
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(15, 40, 90)
        '3 BACKGROUND COLOR
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(0, 47, 136)
        '4 CONTROLBOX SELECTED COLOR
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(255, 255, 255)
        '5 PROGRESS BAR COLOR
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(255, 255, 255)
        '6 BUTTON MAIN COLOR
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        '7 BUTTON TEXT COLOR
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        '8 BUTTON DISABLED COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(15, 40, 90)
        '9 BUTTON HOVER COLOR
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(20, 40, 95)
        '10 CHECKBOX MAIN COLOR
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(31, 58, 125)
        '11 CHECKBOX CHECK COLOR
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(255, 255, 255)
        '12 SWITCH SYMBOL COLOR
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(238, 238, 238)
        '13 SWITCH BORDER COLOR
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        '14 SWITCH ON COLOR
        THEME_SWITCH_ON_COLOR = Color.FromArgb(255, 255, 255)
        '15 SWITCH OFF COLOR
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(154, 154, 154)
        '16 SWITCH DISABLED COLOR
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(110, 110, 110)
        '17 TRACKBAR VALUE COLOR
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(255, 255, 255)
        '18 TRACKBAR BACKGROUND COLOR
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(111, 117, 111)
        '19 TRACKBAR HANDLE COLOR
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(238, 238, 238)
        '20 TRACKBAR DISABLED COLOR
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(110, 110, 110)
        '21 THEME TEXT COLOR
        ThemeTextColor = THEME_TEXT_COLOR

        '-------------------------------------ICON MANAGEMENT---------------------------------
        '1- NETWORK CONNECTED ICON
        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_USAF
        '2- NETWORK NOT CONNECTED ICON
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_USAF
        '3- ED SERVER ONLINE ICON
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_USAF
        '4- SZS SERVER ONLINE ICON
        THEME_SZS_SERVER_ONLINE = My.Resources.ICON_SZS_SERVER_ONLINE_USAF
        '5- UPDATE ICON
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_USAF
        '6- UPDATE PROCESS ICON
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_USAF
        '7- REPAIR ICON
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_USAF
        '8- CLEAN ICON
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_USAF
        '9- DEDIADEDSERVER ICON
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_USAF
        '10- DEDIADEDSERVER PROCESS ICON
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_USAF
        '11- MODELVIEWER ICON
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_USAF
        '12- SAVEGAME SCANNER ICON
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_USAF
        '13- PRESET ICON
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_USAF
        '14- BUILDS_HIGHLIGHT ICON
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight_USAF
        '15- REFRESH ICON
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_USAF
        '16- SAVE ICON
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_USAF
        '17- DCS_BACKUP_ICON
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_USAF
        '18-STYLE MANAGER ENUM
        THEME_STYLE_MANAGER = Style.Custom
        '19-MODULE INSTALLED
        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_USAF


        '----------------------------CHANGING THEME-------------------------------------
        SET_THEME_GLOBAL()
        '--------------------DECLARING ADDITIONAL COLORS NOT TRIGGERED BY BUTTON----------
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(175, 175, 175)

        '-----------------------------SET THEME LOG CHANGES-----------------------------
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to Air Force Blue")
    End Sub
    ''' <summary>
    ''' Here the MT mode checked colour (33, 121, 46) matches the switch-off and trackbar background
    ''' colours. In Navy, (130, 110, 65) likewise matches its switch-off colour, while Tron's (33,
    ''' 105, 145) appears nowhere else in its palette.
    ''' </summary>
    Private Sub SET_THEME_MATRIX()

        '-----------------------------SET THEME LOG CHANGES-----------------------------
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Changing Theme to The Matrix")
        MetroSetLabel_APPSETTINGS_THEME.Text = "Application Theme: The Matrix"

        '---------------------------SET THEME COLOR VARIABLES---------------------------

        '1 TEXT FORECOLOR
        THEME_TEXT_COLOR = Color.FromArgb(92, 198, 90)
        '2 DISABLED COLOR
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(15, 90, 40)
        '3 BACKGROUND COLOR
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(0, 0, 0)
        '4 CONTROLBOX SELECTED COLOR
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(92, 198, 90)
        '5 PROGRESS BAR COLOR
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(92, 198, 90)
        '6 BUTTON MAIN COLOR
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(0, 0, 0)
        '7 BUTTON TEXT COLOR
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        '8 BUTTON DISABLED COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(15, 90, 40)
        '9 BUTTON HOVER COLOR
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(40, 60, 40)
        '10 CHECKBOX MAIN COLOR
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(0, 0, 0)
        '11 CHECKBOX CHECK COLOR
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(92, 198, 90)
        '12 SWITCH SYMBOL COLOR
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(39, 81, 26)
        '13 SWITCH BORDER COLOR
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        '14 SWITCH ON COLOR
        THEME_SWITCH_ON_COLOR = Color.FromArgb(92, 198, 90)
        '15 SWITCH OFF COLOR
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(33, 121, 46)
        '16 SWITCH DISABLED COLOR
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(15, 90, 40)
        '17 TRACKBAR VALUE COLOR
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(92, 198, 90)
        '18 TRACKBAR BACKGROUND COLOR
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(33, 121, 46)
        '19 TRACKBAR HANDLE COLOR
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(39, 81, 26)
        '20 TRACKBAR DISABLED COLOR
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(15, 90, 40)
        '21 THEME TEXT COLOR
        ThemeTextColor = THEME_TEXT_COLOR

        '------------------------------------ICON MANAGEMENT----------------------------
        '1- NETWORK CONNECTED ICON
        THEME_NETWORK_CONNECTED = My.Resources.ICON_NETWORK_CONNECTED_MATRIX
        '2- NETWORK NOT CONNECTED ICON
        THEME_NETWORK_NOTCONNECTED = My.Resources.ICON_NETWORK_NOT_CONNECTED_MATRIX
        '3- ED SERVER ONLINE ICON
        THEME_ED_SERVER_ONLINE = My.Resources.ICON_SERVER_ONLINE_MATRIX
        '4- SZS SERVER ONLINE ICON
        THEME_SZS_SERVER_ONLINE = My.Resources.ICON_SZS_SERVER_ONLINE_MATRIX
        '5- UPDATE ICON
        THEME_UPDATE_ICON = My.Resources.ICON_UPDATE_MATRIX
        '6- UPDATE PROCESS ICON
        THEME_UPDATE_ICON_PROCESS = My.Resources.ED_UPDATER_MATRIX
        '7- REPAIR ICON
        THEME_REPAIR_ICON = My.Resources.ICON_REPAIR_MATRIX
        '8- CLEAN ICON
        THEME_CLEAN_ICON = My.Resources.ICON_CLEAN_MATRIX
        '9- DEDIADEDSERVER ICON
        THEME_DEDSRV_ICON = My.Resources.ICON_SERVER_MATRIX
        '10- DEDIADEDSERVER PROCESS ICON
        THEME_SERVER_ICON_PROCESS = My.Resources.ICON_SERVER_PROCESS_MATRIX
        '11- MODELVIEWER ICON
        THEME_MDLVWR_ICON = My.Resources.ICON_MDLVWER_MATRIX
        '12- SAVEGAME SCANNER ICON
        THEME_SCANNER_ICON = My.Resources.SZ_SCANNER_MATRIX
        '13- PRESET ICON
        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_MATRIX
        '14- BUILDS_HIGHLIGHT ICON
        THEME_BUILDS_HIGLIGHT = My.Resources.Builds_Highlight_MATRIX
        '15- REFRESH ICON
        THEME_REFRSH_ICON = My.Resources.ICON_REFRESH_MATRIX
        '16- SAVE ICON
        THEME_SAVE_ICON = My.Resources.ICON_SAVE_MATRIX
        '17- DCS_BACKUP_ICON
        THEME_BACKUP_ICON = My.Resources.ICON_BACKUP_MATRIX
        '18-STYLE MANAGER ENUM
        THEME_STYLE_MANAGER = Style.Custom
        '19-MODULE INSTALLLED
        THEME_ICON_INSTALLED = My.Resources.ICON_MODULE_INSTALLED_MATRIX


        '----------------------------CHANGING THEME-------------------------------------
        SET_THEME_GLOBAL()

        '--------------------DECLARING ADDITIONAL COLORS NOT TRIGGERED BY BUTTON----------
        CheckBox_MT_MODE_ENABLE.FlatAppearance.CheckedBackColor = Color.FromArgb(33, 121, 46)

        '-----------------------------SET THEME LOG CHANGES-----------------------------
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Theme Changed to The Matrix")
    End Sub
    ''' <summary>
    ''' The handler name (TESTCOLOR) differs from the button name (TEST_COLOR). The Handles clause,
    ''' not the name, binds it.
    ''' </summary>
    Private Sub Button_TESTCOLOR_PICKER_Click(sender As Object, e As EventArgs) Handles Button_TEST_COLOR_PICKER.Click
        ' Only OK applies the colour. Cancel or closing the dialog leaves both the button and the
        ' log unchanged.
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Button_TEST_COLOR_PICKER.BackColor = ColorDialog1.Color
            ' This entry uses the CAT_SCN category, not CAT_USI like the theme entries.
            ' Color.ToString gives the name for a named colour and otherwise the components, for
            ' example "Color [A=255, R=250, G=177, B=22]".
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & ColorDialog1.Color.ToString)
        End If

    End Sub
End Class
