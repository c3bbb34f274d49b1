' Copies the saved application settings in My.Settings into the main form's controls and working
' fields, so the switches, menus, text boxes and per-slot state match what was last stored.
' UpdateUI first writes one entry to the home log, then loads the general options, the twelve
' build slots and their presets, external and custom application entries, opacity, server and
' launch options, update-all tags, local sources and the remaining per-slot values. Two steps
' depend on the order: the custom app names load before the tooltips and EXTERNAL_APPS_ORDER_LOAD
' use them, and the opacity value is set before APP_OPACITY_APPLY runs. The method only reads
' settings and never writes back to My.Settings.
Imports Newtonsoft.Json
Imports Microsoft.Win32
Imports System.Management
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports System.Windows
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI
Imports System.Net.Http
Imports System.ServiceProcess
Imports System.Globalization.CultureInfo
Imports System.Threading.Thread
Imports DCS_Updater_GUI_Utility.Localization
Imports DCS_Updater_GUI_Utility.FORM_MAIN


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'UPDATE UI VARIABLES TO CURRENT SETTINGS
    Private Sub UpdateUI()

        ' The newline comes first, so the entry starts on its own line after whatever the log box
        ' already holds; the date, time and category strings are joined directly, with no
        ' separators added here.
        HOME_LOG_TEXTBOX.AppendText(
        Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "UPDATING UI INTERFACE")

        'CUSTOM PROFILE
        USER_PROFILE_CUSTOM_PATH = My.Settings.UserP_CUSTOM
        ' The custom profile path and its on/off state come from two separate settings, so a
        ' stored path is kept in the field even while the switch shows off.
        SETTINGS_UserP_CUSTOM_SWITCH.Switched = My.Settings.UserP_ENABLE
        SETTINGS_UserP_CUSTOM_SWITCH.Switched = My.Settings.UserP_ENABLE

        ' THEME only receives the stored mode here; nothing in this method repaints a control with
        ' it.
        THEME = My.Settings.THEME_MODE

        'SETTINGS OPTIONS
        ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX.SelectedItem = My.Settings.LicenseA10C
        ' These combo boxes are set through SelectedItem, so the stored text has to equal one of
        ' the list's items to show as selected; on a standard ComboBox a value that matches no
        ' item leaves the box with no selection instead of adding the value.
        ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedItem = My.Settings.LicenseKA50
        ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX.SelectedItem = My.Settings.LanguageTRAIN
        ' Each switch here mirrors exactly one setting, and none of these assignments reads
        ' another control, so their order within this block does not matter.
        SETTINGS_USER_LOCATION_SWITCH.Switched = My.Settings.LOAD_USER_LOCATION
        SETTINGS_STARTUP_SWITCH.Switched = My.Settings.APP_STARTUP
        SETTINGS_RESTORE_SWITCH.Switched = My.Settings.APP_BEHAVE
        SETTINGS_NOTIFICATIONS_SWITCH.Switched = My.Settings.APP_NOTIFICATIONS
        SETTINGS_MIN_TO_TRAY_SWITCH.Switched = My.Settings.HIDETOTRAY
        SETTINGS_CHECKAPPUPDATE_SWITCH.Switched = My.Settings.UpdateCheck

        'LAUNCH AND EXTERNAL APPS SETTINGS

        EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = My.Settings.EXT_APP_LAUNCH
        ' The delay is placed in a text box rather than a numeric control, so the value is shown
        ' and edited as text in whatever form it was saved.
        EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE.Text = My.Settings.APP_SETTING_EXTERNAL_APPS_DELAY

        SETTINGS_USERMODS_SWITCH.Switched = My.Settings.MODS_PROMPT
        SETTINGS_DEEPSCAN_SWITCH.Switched = My.Settings.DEEP_SCAN
        SETTINGS_TAB_STYLE_SWITCH.Switched = My.Settings.TAB_STYLE
        ' The saved time is loaded into the picker before the switch for the scheduled update-all
        ' is set, so the picker already holds that time when the switch takes its state.
        ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER.Value = My.Settings.CustomSetTime
        ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL.Switched = My.Settings.ScheduledTask
        SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Switched = My.Settings.MODULE_UNCHECK
        SETTINGS_APP_COMPARE_SWITCH.Switched = My.Settings.COMPARE_SETTINGS
        SETTINGS_COMPARE_PROMPT_SWITCH.Switched = My.Settings.PRESET_COMPARE_PROMPT

        'LOAD DCS PROFILES SETTINGS 
        SLOT1_BUILDNAME = My.Settings.SLOT1_NAME
        ' All twelve slots follow the same three-part pattern of name, BUILDPATH and SGPATH; each
        ' part is read from the setting with the same slot number, so slot 7's name is paired only
        ' with SLOT7_MN_PATH and SLOT7_SG_PATH.
        SLOT1_BUILDPATH = My.Settings.SLOT1_MN_PATH
        SLOT1_SGPATH = My.Settings.SLOT1_SG_PATH

        SLOT2_BUILDNAME = My.Settings.SLOT2_NAME
        SLOT2_BUILDPATH = My.Settings.SLOT2_MN_PATH
        SLOT2_SGPATH = My.Settings.SLOT2_SG_PATH

        SLOT3_BUILDNAME = My.Settings.SLOT3_NAME
        SLOT3_BUILDPATH = My.Settings.SLOT3_MN_PATH
        SLOT3_SGPATH = My.Settings.SLOT3_SG_PATH

        SLOT4_BUILDNAME = My.Settings.SLOT4_NAME
        SLOT4_BUILDPATH = My.Settings.SLOT4_MN_PATH
        SLOT4_SGPATH = My.Settings.SLOT4_SG_PATH

        SLOT5_BUILDNAME = My.Settings.SLOT5_NAME
        SLOT5_BUILDPATH = My.Settings.SLOT5_MN_PATH
        SLOT5_SGPATH = My.Settings.SLOT5_SG_PATH

        SLOT6_BUILDNAME = My.Settings.SLOT6_NAME
        SLOT6_BUILDPATH = My.Settings.SLOT6_MN_PATH
        SLOT6_SGPATH = My.Settings.SLOT6_SG_PATH


        SLOT7_BUILDNAME = My.Settings.SLOT7_NAME
        SLOT7_BUILDPATH = My.Settings.SLOT7_MN_PATH
        SLOT7_SGPATH = My.Settings.SLOT7_SG_PATH

        SLOT8_BUILDNAME = My.Settings.SLOT8_NAME
        SLOT8_BUILDPATH = My.Settings.SLOT8_MN_PATH
        SLOT8_SGPATH = My.Settings.SLOT8_SG_PATH


        SLOT9_BUILDNAME = My.Settings.SLOT9_NAME
        SLOT9_BUILDPATH = My.Settings.SLOT9_MN_PATH
        SLOT9_SGPATH = My.Settings.SLOT9_SG_PATH

        SLOT10_BUILDNAME = My.Settings.SLOT10_NAME
        SLOT10_BUILDPATH = My.Settings.SLOT10_MN_PATH
        SLOT10_SGPATH = My.Settings.SLOT10_SG_PATH

        SLOT11_BUILDNAME = My.Settings.SLOT11_NAME
        SLOT11_BUILDPATH = My.Settings.SLOT11_MN_PATH
        SLOT11_SGPATH = My.Settings.SLOT11_SG_PATH

        SLOT12_BUILDNAME = My.Settings.SLOT12_NAME
        SLOT12_BUILDPATH = My.Settings.SLOT12_MN_PATH
        SLOT12_SGPATH = My.Settings.SLOT12_SG_PATH

        ' Each slot has four numbered preset names plus a PRESETVR name; the fields use a
        ' two-digit slot (SLOT01_...) while the settings use one digit (SLOT1_...), so adding a
        ' slot or preset means matching both spellings by hand.
        SLOT01_PRESET01_NAME = My.Settings.SLOT1_PRESET01_NAME
        SLOT01_PRESET02_NAME = My.Settings.SLOT1_PRESET02_NAME
        SLOT01_PRESET03_NAME = My.Settings.SLOT1_PRESET03_NAME
        SLOT01_PRESET04_NAME = My.Settings.SLOT1_PRESET04_NAME
        SLOT01_PRESETVR_NAME = My.Settings.SLOT1_PRESETVR_NAME

        SLOT02_PRESET01_NAME = My.Settings.SLOT2_PRESET01_NAME
        SLOT02_PRESET02_NAME = My.Settings.SLOT2_PRESET02_NAME
        SLOT02_PRESET03_NAME = My.Settings.SLOT2_PRESET03_NAME
        SLOT02_PRESET04_NAME = My.Settings.SLOT2_PRESET04_NAME
        SLOT02_PRESETVR_NAME = My.Settings.SLOT2_PRESETVR_NAME

        SLOT03_PRESET01_NAME = My.Settings.SLOT3_PRESET01_NAME
        SLOT03_PRESET02_NAME = My.Settings.SLOT3_PRESET02_NAME
        SLOT03_PRESET03_NAME = My.Settings.SLOT3_PRESET03_NAME
        SLOT03_PRESET04_NAME = My.Settings.SLOT3_PRESET04_NAME
        SLOT03_PRESETVR_NAME = My.Settings.SLOT3_PRESETVR_NAME

        SLOT04_PRESET01_NAME = My.Settings.SLOT4_PRESET01_NAME
        SLOT04_PRESET02_NAME = My.Settings.SLOT4_PRESET02_NAME
        SLOT04_PRESET03_NAME = My.Settings.SLOT4_PRESET03_NAME
        SLOT04_PRESET04_NAME = My.Settings.SLOT4_PRESET04_NAME
        SLOT04_PRESETVR_NAME = My.Settings.SLOT4_PRESETVR_NAME

        SLOT05_PRESET01_NAME = My.Settings.SLOT5_PRESET01_NAME
        SLOT05_PRESET02_NAME = My.Settings.SLOT5_PRESET02_NAME
        SLOT05_PRESET03_NAME = My.Settings.SLOT5_PRESET03_NAME
        SLOT05_PRESET04_NAME = My.Settings.SLOT5_PRESET04_NAME
        SLOT05_PRESETVR_NAME = My.Settings.SLOT5_PRESETVR_NAME

        SLOT06_PRESET01_NAME = My.Settings.SLOT6_PRESET01_NAME
        SLOT06_PRESET02_NAME = My.Settings.SLOT6_PRESET02_NAME
        SLOT06_PRESET03_NAME = My.Settings.SLOT6_PRESET03_NAME
        SLOT06_PRESET04_NAME = My.Settings.SLOT6_PRESET04_NAME
        SLOT06_PRESETVR_NAME = My.Settings.SLOT6_PRESETVR_NAME

        SLOT07_PRESET01_NAME = My.Settings.SLOT7_PRESET01_NAME
        SLOT07_PRESET02_NAME = My.Settings.SLOT7_PRESET02_NAME
        SLOT07_PRESET03_NAME = My.Settings.SLOT7_PRESET03_NAME
        SLOT07_PRESET04_NAME = My.Settings.SLOT7_PRESET04_NAME
        SLOT07_PRESETVR_NAME = My.Settings.SLOT7_PRESETVR_NAME

        SLOT08_PRESET01_NAME = My.Settings.SLOT8_PRESET01_NAME
        SLOT08_PRESET02_NAME = My.Settings.SLOT8_PRESET02_NAME
        SLOT08_PRESET03_NAME = My.Settings.SLOT8_PRESET03_NAME
        SLOT08_PRESET04_NAME = My.Settings.SLOT8_PRESET04_NAME
        SLOT08_PRESETVR_NAME = My.Settings.SLOT8_PRESETVR_NAME

        SLOT09_PRESET01_NAME = My.Settings.SLOT9_PRESET01_NAME
        SLOT09_PRESET02_NAME = My.Settings.SLOT9_PRESET02_NAME
        SLOT09_PRESET03_NAME = My.Settings.SLOT9_PRESET03_NAME
        SLOT09_PRESET04_NAME = My.Settings.SLOT9_PRESET04_NAME
        SLOT09_PRESETVR_NAME = My.Settings.SLOT9_PRESETVR_NAME

        SLOT10_PRESET01_NAME = My.Settings.SLOT10_PRESET01_NAME
        SLOT10_PRESET02_NAME = My.Settings.SLOT10_PRESET02_NAME
        SLOT10_PRESET03_NAME = My.Settings.SLOT10_PRESET03_NAME
        SLOT10_PRESET04_NAME = My.Settings.SLOT10_PRESET04_NAME
        SLOT10_PRESETVR_NAME = My.Settings.SLOT10_PRESETVR_NAME

        SLOT11_PRESET01_NAME = My.Settings.SLOT11_PRESET01_NAME
        SLOT11_PRESET02_NAME = My.Settings.SLOT11_PRESET02_NAME
        SLOT11_PRESET03_NAME = My.Settings.SLOT11_PRESET03_NAME
        SLOT11_PRESET04_NAME = My.Settings.SLOT11_PRESET04_NAME
        SLOT11_PRESETVR_NAME = My.Settings.SLOT11_PRESETVR_NAME

        SLOT12_PRESET01_NAME = My.Settings.SLOT12_PRESET01_NAME
        SLOT12_PRESET02_NAME = My.Settings.SLOT12_PRESET02_NAME
        SLOT12_PRESET03_NAME = My.Settings.SLOT12_PRESET03_NAME
        SLOT12_PRESET04_NAME = My.Settings.SLOT12_PRESET04_NAME
        ' The twelfth slot's PRESETVR name is the last preset value; every slot's preset fields
        ' are loaded, even for slots whose build name or path is empty.
        SLOT12_PRESETVR_NAME = My.Settings.SLOT12_PRESETVR_NAME
        'OVERLAY SETTINGS MENU
        SG_BACKUP_FOLDER = My.Settings.SG_BACKUP_FOLDER
        ' In Visual Basic a comparison with "" is also true for Nothing, so both an unset and a
        ' blank setting give the placeholder: "" becomes "Not Configured", while a stored folder
        ' such as "D:\Backups" stays as it is. Code reading SG_BACKUP_FOLDER afterwards therefore
        ' gets the placeholder text, not an empty string.
        If SG_BACKUP_FOLDER = "" Then
            SG_BACKUP_FOLDER = "Not Configured"
        End If

        'EXTERNAL APPS

        EXTERNAL_APPS_STEAMUSERPATH = My.Settings.STEAMVRPATH
        ' These paths go into fields only; no control shows them here. The setting names do not
        ' always follow the field names: the OpenComposite field reads OPENXRPATH, while the
        ' OpenXR toolkit field reads OpenXRTOOLKITUSERPATH.
        EXTERNAL_APPS_OCULUSUSERPATH = My.Settings.OCULUSVRPATH
        EXTERNAL_APPS_TEAMSPEAKUSERPATH = My.Settings.TEAMSPEAKPATH
        EXTERNAL_APPS_TRACKIRUSERPATH = My.Settings.TRACKIRPATH
        EXTERNAL_APPS_TACVIEWUSERPATH = My.Settings.TACVIEWPATH
        EXTERNAL_APPS_SRSUSERPATH = My.Settings.SRSPATH
        EXTERNAL_APPS_OpenComposite_USERPATH = My.Settings.OPENXRPATH
        EXTERNAL_APPS_OpenXRTOOLKITUSERPATH = My.Settings.OpenXRTOOLKITUSERPATH


        ' Menu check marks are restored directly; on a standard WinForms menu item or check box,
        ' changing Checked raises CheckedChanged, so any attached handlers run during this load.
        EXTERNAL_APPS_MENU_TRACKIR.Checked = My.Settings.TRACKIR_SEL
        EXTERNAL_APPS_MENU_TEAMSPEAK.Checked = My.Settings.TEAMSPEAK_SEL
        EXTERNAL_APPS_MENU_TACVIEW.Checked = My.Settings.TACVIEW_SEL
        ' The 32-bit choice has its own setting, separate from TACVIEW_SEL, so it is restored even
        ' when that entry is unchecked.
        EXTERNAL_APPS_MENU_TACVIEW_32BIT.Checked = My.Settings.TACVIEW_32BIT
        EXTERNAL_APPS_MENU_SRS.Checked = My.Settings.SRS_SEL
        ' OpenComposite and OpenXR are restored from two separate flags; nothing here forces one
        ' off when the other is on.
        EXTERNAL_APPS_MENU_OPENCOMPOSITE.Checked = My.Settings.OpenComposite_CHK
        EXTERNAL_APPS_MENU_OPENXR.Checked = My.Settings.OpenXR_CHK
        ' Five custom app slots each hold a name, file path, parameters and working folder,
        ' aligned by number; the names must be loaded before the tooltips and launch order further
        ' down, which read them.
        EXTERNAL_APPS_CUS_01_APPNAME = My.Settings.CUS_01_NAME
        EXTERNAL_APPS_CUS_02_APPNAME = My.Settings.CUS_02_NAME
        EXTERNAL_APPS_CUS_03_APPNAME = My.Settings.CUS_03_NAME
        EXTERNAL_APPS_CUS_04_APPNAME = My.Settings.CUS_04_NAME
        EXTERNAL_APPS_CUS_05_APPNAME = My.Settings.CUS_05_NAME
        EXTERNAL_APPS_CUS_01_FILEPATH = My.Settings.CUS_01_PATH
        EXTERNAL_APPS_CUS_02_FILEPATH = My.Settings.CUS_02_PATH
        EXTERNAL_APPS_CUS_03_FILEPATH = My.Settings.CUS_03_PATH
        EXTERNAL_APPS_CUS_04_FILEPATH = My.Settings.CUS_04_PATH
        EXTERNAL_APPS_CUS_05_FILEPATH = My.Settings.CUS_05_PATH

        ' The parameter settings are spelled CUS01_PARAM, without the underscore used in
        ' CUS_01_NAME, CUS_01_PATH and CUS_01_WORKDIR.
        EXTERNAL_APPS_CUS_01_PARAM = My.Settings.CUS01_PARAM
        EXTERNAL_APPS_CUS_02_PARAM = My.Settings.CUS02_PARAM
        EXTERNAL_APPS_CUS_03_PARAM = My.Settings.CUS03_PARAM
        EXTERNAL_APPS_CUS_04_PARAM = My.Settings.CUS04_PARAM
        EXTERNAL_APPS_CUS_05_PARAM = My.Settings.CUS05_PARAM


        ' Working folders are loaded for all five custom slots whether or not each slot is checked
        ' in the menu.
        EXTERNAL_APPS_CUS_01_WORKDIR = My.Settings.CUS_01_WORKDIR
        EXTERNAL_APPS_CUS_02_WORKDIR = My.Settings.CUS_02_WORKDIR
        EXTERNAL_APPS_CUS_03_WORKDIR = My.Settings.CUS_03_WORKDIR
        EXTERNAL_APPS_CUS_04_WORKDIR = My.Settings.CUS_04_WORKDIR
        EXTERNAL_APPS_CUS_05_WORKDIR = My.Settings.CUS_05_WORKDIR

        ' The tooltip text is built from the name just loaded: a name of "Radio" gives "Launch:
        ' Radio", and an empty or unset name gives "Launch: " with nothing after it.
        TOOLTIPS_MAIN.SetToolTip(HOME_C01_LAUNCH, "Launch: " & EXTERNAL_APPS_CUS_01_APPNAME)
        TOOLTIPS_MAIN.SetToolTip(HOME_C02_LAUNCH, "Launch: " & EXTERNAL_APPS_CUS_02_APPNAME)
        TOOLTIPS_MAIN.SetToolTip(HOME_C03_LAUNCH, "Launch: " & EXTERNAL_APPS_CUS_03_APPNAME)
        TOOLTIPS_MAIN.SetToolTip(HOME_C04_LAUNCH, "Launch: " & EXTERNAL_APPS_CUS_04_APPNAME)
        TOOLTIPS_MAIN.SetToolTip(HOME_C05_LAUNCH, "Launch: " & EXTERNAL_APPS_CUS_05_APPNAME)

        ' The custom app check marks load after their names, paths, parameters and folders, so a
        ' slot's details are already in place when its check state is set.
        EXTERNAL_APPS_MENU_CUS01.Checked = My.Settings.CUS01_CHK
        EXTERNAL_APPS_MENU_CUS02.Checked = My.Settings.CUS02_CHK
        EXTERNAL_APPS_MENU_CUS03.Checked = My.Settings.CUS03_CHK
        EXTERNAL_APPS_MENU_CUS04.Checked = My.Settings.CUS04_CHK
        EXTERNAL_APPS_MENU_CUS05.Checked = My.Settings.CUS05_CHK

        ' The launch order slots use the custom app names loaded above.
        EXTERNAL_APPS_ORDER_LOAD()

        'APP OPACITY
        APP_OPACITY_VALUE = My.Settings.APP_SETTING_OPACITY
        ' The stored opacity is a fraction while the track bar works in whole units, so it is
        ' scaled by 100: 0.9 becomes 90.
        SETTINGS_APP_OPACITY_TRACKBAR.Value = APP_OPACITY_VALUE * 100
        ' Runs only after both APP_OPACITY_VALUE and the track bar hold the stored value, so the
        ' opacity it applies matches the saved setting.
        APP_OPACITY_APPLY()

        ' Render API and mirror size and mode are list selections again, so each stored value must
        ' match an item in its list to appear selected.
        ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = My.Settings.RENDER_API
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = My.Settings.RENDER_SIZE
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = My.Settings.RENDER_MODE
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked = My.Settings.RENDER_STREAM
        ' Mirror width and height are restored as text, independently of which size item is
        ' selected above.
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Text = My.Settings.APP_SETTING_EXTERNAL_APPS_OCULUS_WIDTH
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Text = My.Settings.APP_SETTING_EXTERNAL_APPS_OCULUS_HEIGHT

        ' The server write folder text is loaded whatever state the custom-write switch has, so
        ' the folder survives while the switch is off.
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.Switched = My.Settings.DED_SERV_STD
        SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Switched = My.Settings.DED_SERV_3D
        SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Switched = My.Settings.DED_SERV_VR
        SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Switched = My.Settings.DED_SERV_WEB
        SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Switched = My.Settings.DED_SERV_WRITE
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Text = My.Settings.DED_SERV_WRITE_TXT

        ' The scripts switch and its text are restored separately, so the script text stays in the
        ' box even when the switch is off.
        ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = My.Settings.DCS_SCRIPTS
        ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Switched = My.Settings.User_PARAMS
        ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text = My.Settings.DCS_SCRIPTS_TXT

        ' The master mode goes into a field only; no control is updated with it in this method.
        UPDATE_MASTER_MODE = My.Settings.UPDATE_ALL_MASTER_MODE
        ' The update-all order is stored as build tags only; UPDATE_ALL_NAMES_UPDATE fills the names
        ' and paths from them.
        SLOT1_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT1_UPDATE_ALL_SOURCE_BUILD
        ' Each of the twelve slots gets its own update-all build tag, read from the setting with
        ' the same slot number.
        SLOT2_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT2_UPDATE_ALL_SOURCE_BUILD
        SLOT3_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT3_UPDATE_ALL_SOURCE_BUILD
        SLOT4_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT4_UPDATE_ALL_SOURCE_BUILD
        SLOT5_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT5_UPDATE_ALL_SOURCE_BUILD
        SLOT6_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT6_UPDATE_ALL_SOURCE_BUILD
        SLOT7_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT7_UPDATE_ALL_SOURCE_BUILD
        SLOT8_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT8_UPDATE_ALL_SOURCE_BUILD
        SLOT9_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT9_UPDATE_ALL_SOURCE_BUILD
        SLOT10_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT10_UPDATE_ALL_SOURCE_BUILD
        SLOT11_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT11_UPDATE_ALL_SOURCE_BUILD
        SLOT12_UPDATE_ALL_SOURCE_BUILD = My.Settings.APP_SETTING_SLOT12_UPDATE_ALL_SOURCE_BUILD
        ' Updater launch, launch mode, silent mode, cache clearing, shader recompile and local
        ' source each come from one setting; the launch mode is a list selection with the same
        ' matching rule as the other combo boxes.
        ADV_UPD_OPTIONS_UPDATER_LAUNCH.Switched = My.Settings.UPDATER_LAUNCH
        ADV_UPD_OPTIONS_LAUNCH_MODE.SelectedItem = My.Settings.UPDATER_LAUNCH_MODE
        ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = My.Settings.UPDATER_SILENT
        ADV_UPD_OPTIONS_ADV_UPDATER_CLEAR_CACHE.Switched = My.Settings.ADV_UPDATE_CLEAR_CACHE
        ADV_UPD_OPTIONS_RECOMPILE_SHADERS.Switched = My.Settings.ADV_UPDATER_SHADER_RECOMPILE
        ADV_UPD_OPTIONS_LOCALSOURCE.Switched = My.Settings.LOCAL_SOURCE_ENABLED

        ' Each slot's local source uses three settings: a menu check, a name and a path. They are
        ' loaded in three passes, so a slot that is added must appear in all three.
        LOCAL_SOURCE_MENU_SLOT_01.Checked = My.Settings.LOCALSOURCE_SLOT1
        LOCAL_SOURCE_MENU_SLOT_02.Checked = My.Settings.LOCALSOURCE_SLOT2
        LOCAL_SOURCE_MENU_SLOT_03.Checked = My.Settings.LOCALSOURCE_SLOT3
        LOCAL_SOURCE_MENU_SLOT_04.Checked = My.Settings.LOCALSOURCE_SLOT4
        LOCAL_SOURCE_MENU_SLOT_05.Checked = My.Settings.LOCALSOURCE_SLOT5
        LOCAL_SOURCE_MENU_SLOT_06.Checked = My.Settings.LOCALSOURCE_SLOT6
        LOCAL_SOURCE_MENU_SLOT_07.Checked = My.Settings.LOCALSOURCE_SLOT7
        LOCAL_SOURCE_MENU_SLOT_08.Checked = My.Settings.LOCALSOURCE_SLOT8
        LOCAL_SOURCE_MENU_SLOT_09.Checked = My.Settings.LOCALSOURCE_SLOT9
        LOCAL_SOURCE_MENU_SLOT_10.Checked = My.Settings.LOCALSOURCE_SLOT10
        LOCAL_SOURCE_MENU_SLOT_11.Checked = My.Settings.LOCALSOURCE_SLOT11
        LOCAL_SOURCE_MENU_SLOT_12.Checked = My.Settings.LOCALSOURCE_SLOT12

        ' Local source names are loaded for every slot even when that slot's menu item is
        ' unchecked.
        SLOT1_LOCAL_SOURCE_NAME = My.Settings.SLOT1_LOCAL_SOURCE_NAME
        SLOT2_LOCAL_SOURCE_NAME = My.Settings.SLOT2_LOCAL_SOURCE_NAME
        SLOT3_LOCAL_SOURCE_NAME = My.Settings.SLOT3_LOCAL_SOURCE_NAME
        SLOT4_LOCAL_SOURCE_NAME = My.Settings.SLOT4_LOCAL_SOURCE_NAME
        SLOT5_LOCAL_SOURCE_NAME = My.Settings.SLOT5_LOCAL_SOURCE_NAME
        SLOT6_LOCAL_SOURCE_NAME = My.Settings.SLOT6_LOCAL_SOURCE_NAME
        SLOT7_LOCAL_SOURCE_NAME = My.Settings.SLOT7_LOCAL_SOURCE_NAME
        SLOT8_LOCAL_SOURCE_NAME = My.Settings.SLOT8_LOCAL_SOURCE_NAME
        SLOT9_LOCAL_SOURCE_NAME = My.Settings.SLOT9_LOCAL_SOURCE_NAME
        SLOT10_LOCAL_SOURCE_NAME = My.Settings.SLOT10_LOCAL_SOURCE_NAME
        SLOT11_LOCAL_SOURCE_NAME = My.Settings.SLOT11_LOCAL_SOURCE_NAME
        SLOT12_LOCAL_SOURCE_NAME = My.Settings.SLOT12_LOCAL_SOURCE_NAME

        ' Local source paths follow the same slot numbering as the names above; nothing here
        ' checks that a path exists.
        SLOT1_LOCAL_SOURCE_PATH = My.Settings.SLOT1_LOCAL_SOURCE_PATH
        SLOT2_LOCAL_SOURCE_PATH = My.Settings.SLOT2_LOCAL_SOURCE_PATH
        SLOT3_LOCAL_SOURCE_PATH = My.Settings.SLOT3_LOCAL_SOURCE_PATH
        SLOT4_LOCAL_SOURCE_PATH = My.Settings.SLOT4_LOCAL_SOURCE_PATH
        SLOT5_LOCAL_SOURCE_PATH = My.Settings.SLOT5_LOCAL_SOURCE_PATH
        SLOT6_LOCAL_SOURCE_PATH = My.Settings.SLOT6_LOCAL_SOURCE_PATH
        SLOT7_LOCAL_SOURCE_PATH = My.Settings.SLOT7_LOCAL_SOURCE_PATH
        SLOT8_LOCAL_SOURCE_PATH = My.Settings.SLOT8_LOCAL_SOURCE_PATH
        SLOT9_LOCAL_SOURCE_PATH = My.Settings.SLOT9_LOCAL_SOURCE_PATH
        SLOT10_LOCAL_SOURCE_PATH = My.Settings.SLOT10_LOCAL_SOURCE_PATH
        SLOT11_LOCAL_SOURCE_PATH = My.Settings.SLOT11_LOCAL_SOURCE_PATH
        SLOT12_LOCAL_SOURCE_PATH = My.Settings.SLOT12_LOCAL_SOURCE_PATH

        ' Per-slot MT modes are copied into fields only; the settings are spelled SLOTn_MT_ON.
        SLOT1_MT_MODE = My.Settings.SLOT1_MT_ON
        SLOT2_MT_MODE = My.Settings.SLOT2_MT_ON
        SLOT3_MT_MODE = My.Settings.SLOT3_MT_ON
        SLOT4_MT_MODE = My.Settings.SLOT4_MT_ON
        SLOT5_MT_MODE = My.Settings.SLOT5_MT_ON
        SLOT6_MT_MODE = My.Settings.SLOT6_MT_ON
        SLOT7_MT_MODE = My.Settings.SLOT7_MT_ON
        SLOT8_MT_MODE = My.Settings.SLOT8_MT_ON
        SLOT9_MT_MODE = My.Settings.SLOT9_MT_ON
        SLOT10_MT_MODE = My.Settings.SLOT10_MT_ON
        SLOT11_MT_MODE = My.Settings.SLOT11_MT_ON
        SLOT12_MT_MODE = My.Settings.SLOT12_MT_ON

        ' Each slot's chosen preset is loaded after the preset names above, so the names are
        ' already in place for any code that pairs the two.
        SLOT1_SETPRESET = My.Settings.SLOT1_SET_PRESET
        SLOT2_SETPRESET = My.Settings.SLOT2_SET_PRESET
        SLOT3_SETPRESET = My.Settings.SLOT3_SET_PRESET
        SLOT4_SETPRESET = My.Settings.SLOT4_SET_PRESET
        SLOT5_SETPRESET = My.Settings.SLOT5_SET_PRESET
        SLOT6_SETPRESET = My.Settings.SLOT6_SET_PRESET
        SLOT7_SETPRESET = My.Settings.SLOT7_SET_PRESET
        SLOT8_SETPRESET = My.Settings.SLOT8_SET_PRESET
        SLOT9_SETPRESET = My.Settings.SLOT9_SET_PRESET
        SLOT10_SETPRESET = My.Settings.SLOT10_SET_PRESET
        SLOT11_SETPRESET = My.Settings.SLOT11_SET_PRESET
        SLOT12_SETPRESET = My.Settings.SLOT12_SET_PRESET

        ' These settings use two-digit slot numbers and the AUTO_SG suffix (SLOT01_AUTO_SG),
        ' unlike most per-slot settings above, which use a single digit.
        SLOT01_AUTO_PROFILE = My.Settings.SLOT01_AUTO_SG
        SLOT02_AUTO_PROFILE = My.Settings.SLOT02_AUTO_SG
        SLOT03_AUTO_PROFILE = My.Settings.SLOT03_AUTO_SG
        SLOT04_AUTO_PROFILE = My.Settings.SLOT04_AUTO_SG
        SLOT05_AUTO_PROFILE = My.Settings.SLOT05_AUTO_SG
        SLOT06_AUTO_PROFILE = My.Settings.SLOT06_AUTO_SG
        SLOT07_AUTO_PROFILE = My.Settings.SLOT07_AUTO_SG
        SLOT08_AUTO_PROFILE = My.Settings.SLOT08_AUTO_SG
        SLOT09_AUTO_PROFILE = My.Settings.SLOT09_AUTO_SG
        SLOT10_AUTO_PROFILE = My.Settings.SLOT10_AUTO_SG
        SLOT11_AUTO_PROFILE = My.Settings.SLOT11_AUTO_SG
        SLOT12_AUTO_PROFILE = My.Settings.SLOT12_AUTO_SG

        ' The per-slot launch parameters are the last values loaded; after these twelve
        ' assignments the method ends without saving anything back to My.Settings.
        SLOT01_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT01_PARAMS
        SLOT02_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT02_PARAMS
        SLOT03_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT03_PARAMS
        SLOT04_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT04_PARAMS
        SLOT05_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT05_PARAMS
        SLOT06_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT06_PARAMS
        SLOT07_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT07_PARAMS
        SLOT08_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT08_PARAMS
        SLOT09_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT09_PARAMS
        SLOT10_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT10_PARAMS
        SLOT11_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT11_PARAMS
        SLOT12_PARAMS = My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT12_PARAMS

    End Sub

End Class
