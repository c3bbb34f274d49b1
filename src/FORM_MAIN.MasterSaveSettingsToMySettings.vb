' Copies the launcher's current state into the My.Settings properties in one pass, so the values
' can be restored later. The state comes from FORM_MAIN fields and from the live Checked,
' Switched, Text, SelectedItem and Value of its controls. Groups are written in a fixed order, and
' each is preceded by a timestamped line in HOME_LOG_TEXTBOX. Build paths and save-game paths
' equal to the "Not Configured" placeholder are stored as empty strings; every other value is
' copied as it is. The method only assigns properties and makes no My.Settings.Save call itself,
' so writing them to disk is left to its caller.
Imports System.Media
Imports MetroSet_UI.Forms
Imports System.IO
Imports Newtonsoft.Json.Linq
Imports Newtonsoft
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports System.IO.Compression
Imports MetroSet_UI.Components
Imports System.Windows.Forms.ComboBox
Imports MetroSet_UI
Imports System.ComponentModel
Imports System.Management

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region " Form MasterSave Function "

    ''' <summary>
    ''' Takes no arguments and returns nothing. Its only effects are one assignment per My.Settings
    ''' property plus the log lines. Each assignment uses its own key and reads its own source, so
    ''' the order of groups affects only the order of the log entries, not the stored values. The
    ''' fields must already hold current values when this runs: whatever a field holds at that
    ''' moment, including a placeholder or Nothing, is what gets written.
    ''' </summary>
    Public Sub FORM_MASTER_SAVE_SETTINGS()

        '<----- Build Settings ----->

        '<----- Save DCS Paths ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING APPLICATION SETTINGS")

        ' Each log entry starts with Environment.NewLine, so it lands on its own line under the
        ' previous one. The prefix is CUR_DATE, TIME and CAT_SAV joined in that order, then the
        ' message text.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING SIM SLOT INFORMATION")

        ' "Not Configured" is treated as a display placeholder, not a real path, and is stored as
        ' an empty string. For example, SLOT1_BUILDPATH = "Not Configured" gives SLOT1_MN_PATH =
        ' "", while SLOT1_BUILDPATH = "D:\Sim" is stored unchanged. The test is a whole-string
        ' equality, so any other text, including an empty string, is copied through untouched.
        If SLOT1_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT1_MN_PATH = ""
        Else
            My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
        End If

        ' The save-game path follows the same placeholder rule as the build path, and is checked
        ' separately, so a slot can have a build path but no save-game path, or the reverse.
        If SLOT1_SGPATH = "Not Configured" Then
            My.Settings.SLOT1_SG_PATH = ""
        Else
            My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
        End If
        ' The slot name gets no placeholder check, so a placeholder name is persisted as written.
        My.Settings.SLOT1_NAME = SLOT1_BUILDNAME

        ' Slots 2 through 12 repeat the slot-1 pattern: placeholder-to-empty mapping for the build
        ' path and the save-game path, and a straight copy of the name. A new slot needs all three
        ' assignments with matching field and setting names.
        If SLOT2_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT2_MN_PATH = ""
        Else
            My.Settings.SLOT2_MN_PATH = SLOT2_BUILDPATH
        End If

        If SLOT2_SGPATH = "Not Configured" Then
            My.Settings.SLOT2_SG_PATH = ""
        Else
            My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
        End If
        My.Settings.SLOT2_NAME = SLOT2_BUILDNAME

        ' Slot 3 follows the same three-step mapping as slot 1.
        If SLOT3_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT3_MN_PATH = ""
        Else
            My.Settings.SLOT3_MN_PATH = SLOT3_BUILDPATH
        End If

        If SLOT3_SGPATH = "Not Configured" Then
            My.Settings.SLOT3_SG_PATH = ""
        Else
            My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
        End If
        My.Settings.SLOT3_NAME = SLOT3_BUILDNAME

        ' Slot 4 follows the same three-step mapping as slot 1.
        If SLOT4_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT4_MN_PATH = ""
        Else
            My.Settings.SLOT4_MN_PATH = SLOT4_BUILDPATH
        End If

        If SLOT4_SGPATH = "Not Configured" Then
            My.Settings.SLOT4_SG_PATH = ""
        Else
            My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
        End If
        My.Settings.SLOT4_NAME = SLOT4_BUILDNAME

        ' Slot 5 follows the same three-step mapping as slot 1.
        If SLOT5_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT5_MN_PATH = ""
        Else
            My.Settings.SLOT5_MN_PATH = SLOT5_BUILDPATH
        End If

        If SLOT5_SGPATH = "Not Configured" Then
            My.Settings.SLOT5_SG_PATH = ""
        Else
            My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
        End If
        My.Settings.SLOT5_NAME = SLOT5_BUILDNAME

        ' In slot 6's block, the save-game backup folder is written between the paths and the
        ' name. The keys are independent, so this placement does not change any stored value.
        If SLOT6_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT6_MN_PATH = ""
        Else
            My.Settings.SLOT6_MN_PATH = SLOT6_BUILDPATH
        End If

        If SLOT6_SGPATH = "Not Configured" Then
            My.Settings.SLOT6_SG_PATH = ""
        Else
            My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
        End If
        ' The backup folder uses the same "Not Configured" to empty-string mapping as the slot
        ' paths. The identical mapping runs again after slot 12. Since SG_BACKUP_FOLDER is not
        ' changed in between, both runs store the same value.
        If SG_BACKUP_FOLDER = "Not Configured" Then
            My.Settings.SG_BACKUP_FOLDER = ""
        Else
            My.Settings.SG_BACKUP_FOLDER = SG_BACKUP_FOLDER
        End If

        ' Slot 6's name is stored as it is, after the backup folder.
        My.Settings.SLOT6_NAME = SLOT6_BUILDNAME

        ' Slot 7 follows the same three-step mapping as slot 1.
        If SLOT7_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT7_MN_PATH = ""
        Else
            My.Settings.SLOT7_MN_PATH = SLOT7_BUILDPATH
        End If

        If SLOT7_SGPATH = "Not Configured" Then
            My.Settings.SLOT7_SG_PATH = ""
        Else
            My.Settings.SLOT7_SG_PATH = SLOT7_SGPATH
        End If
        My.Settings.SLOT7_NAME = SLOT7_BUILDNAME

        ' Slot 8 follows the same three-step mapping as slot 1.
        If SLOT8_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT8_MN_PATH = ""
        Else
            My.Settings.SLOT8_MN_PATH = SLOT8_BUILDPATH
        End If

        If SLOT8_SGPATH = "Not Configured" Then
            My.Settings.SLOT8_SG_PATH = ""
        Else
            My.Settings.SLOT8_SG_PATH = SLOT8_SGPATH
        End If
        My.Settings.SLOT8_NAME = SLOT8_BUILDNAME

        ' Slot 9 follows the same three-step mapping as slot 1.
        If SLOT9_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT9_MN_PATH = ""
        Else
            My.Settings.SLOT9_MN_PATH = SLOT9_BUILDPATH
        End If

        If SLOT9_SGPATH = "Not Configured" Then
            My.Settings.SLOT9_SG_PATH = ""
        Else
            My.Settings.SLOT9_SG_PATH = SLOT9_SGPATH
        End If
        My.Settings.SLOT9_NAME = SLOT9_BUILDNAME

        ' Slot 10 follows the same three-step mapping as slot 1.
        If SLOT10_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT10_MN_PATH = ""
        Else
            My.Settings.SLOT10_MN_PATH = SLOT10_BUILDPATH
        End If

        If SLOT10_SGPATH = "Not Configured" Then
            My.Settings.SLOT10_SG_PATH = ""
        Else
            My.Settings.SLOT10_SG_PATH = SLOT10_SGPATH
        End If
        My.Settings.SLOT10_NAME = SLOT10_BUILDNAME

        ' Slot 11 follows the same three-step mapping as slot 1.
        If SLOT11_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT11_MN_PATH = ""
        Else
            My.Settings.SLOT11_MN_PATH = SLOT11_BUILDPATH
        End If

        If SLOT11_SGPATH = "Not Configured" Then
            My.Settings.SLOT11_SG_PATH = ""
        Else
            My.Settings.SLOT11_SG_PATH = SLOT11_SGPATH
        End If
        My.Settings.SLOT11_NAME = SLOT11_BUILDNAME

        ' Slot 12 is the last build slot and follows the same mapping. Nothing here loops over
        ' slots, so the slot count is fixed by these explicit assignments.
        If SLOT12_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT12_MN_PATH = ""
        Else
            My.Settings.SLOT12_MN_PATH = SLOT12_BUILDPATH
        End If

        If SLOT12_SGPATH = "Not Configured" Then
            My.Settings.SLOT12_SG_PATH = ""
        Else
            My.Settings.SLOT12_SG_PATH = SLOT12_SGPATH
        End If
        My.Settings.SLOT12_NAME = SLOT12_BUILDNAME

        ' This writes the backup-folder setting a second time with the same rule. With the field
        ' unchanged since the first write, the final stored value is the same either way.
        If SG_BACKUP_FOLDER = "Not Configured" Then
            My.Settings.SG_BACKUP_FOLDER = ""
        Else
            My.Settings.SG_BACKUP_FOLDER = SG_BACKUP_FOLDER
        End If

        'END DCS BUILD PATH SECTION

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS AUTO SG SETTINGS")

        ' The automatic save-game profile for each of the 12 slots is copied straight from its
        ' field. Here both the field and the setting use two-digit slot numbers.
        My.Settings.SLOT01_AUTO_SG = SLOT01_AUTO_PROFILE
        My.Settings.SLOT02_AUTO_SG = SLOT02_AUTO_PROFILE
        My.Settings.SLOT03_AUTO_SG = SLOT03_AUTO_PROFILE
        My.Settings.SLOT04_AUTO_SG = SLOT04_AUTO_PROFILE
        My.Settings.SLOT05_AUTO_SG = SLOT05_AUTO_PROFILE
        My.Settings.SLOT06_AUTO_SG = SLOT06_AUTO_PROFILE

        ' Slots 7 to 12 continue the auto profile copy in the same way.
        My.Settings.SLOT07_AUTO_SG = SLOT07_AUTO_PROFILE
        My.Settings.SLOT08_AUTO_SG = SLOT08_AUTO_PROFILE
        My.Settings.SLOT09_AUTO_SG = SLOT09_AUTO_PROFILE
        My.Settings.SLOT10_AUTO_SG = SLOT10_AUTO_PROFILE
        My.Settings.SLOT11_AUTO_SG = SLOT11_AUTO_PROFILE
        My.Settings.SLOT12_AUTO_SG = SLOT12_AUTO_PROFILE

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS LOCAL SOURCE PATHS")

        ' Local source paths get no placeholder mapping, unlike the build paths above. A field
        ' holding "Not Configured" would be persisted as that literal text.
        My.Settings.SLOT1_LOCAL_SOURCE_PATH = SLOT1_LOCAL_SOURCE_PATH
        ' Slots 2 to 12 copy their local source paths the same way.
        My.Settings.SLOT2_LOCAL_SOURCE_PATH = SLOT2_LOCAL_SOURCE_PATH
        My.Settings.SLOT3_LOCAL_SOURCE_PATH = SLOT3_LOCAL_SOURCE_PATH
        My.Settings.SLOT4_LOCAL_SOURCE_PATH = SLOT4_LOCAL_SOURCE_PATH
        My.Settings.SLOT5_LOCAL_SOURCE_PATH = SLOT5_LOCAL_SOURCE_PATH
        My.Settings.SLOT6_LOCAL_SOURCE_PATH = SLOT6_LOCAL_SOURCE_PATH
        My.Settings.SLOT7_LOCAL_SOURCE_PATH = SLOT7_LOCAL_SOURCE_PATH
        My.Settings.SLOT8_LOCAL_SOURCE_PATH = SLOT8_LOCAL_SOURCE_PATH
        My.Settings.SLOT9_LOCAL_SOURCE_PATH = SLOT9_LOCAL_SOURCE_PATH
        My.Settings.SLOT10_LOCAL_SOURCE_PATH = SLOT10_LOCAL_SOURCE_PATH
        My.Settings.SLOT11_LOCAL_SOURCE_PATH = SLOT11_LOCAL_SOURCE_PATH
        My.Settings.SLOT12_LOCAL_SOURCE_PATH = SLOT12_LOCAL_SOURCE_PATH

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS LOCAL SOURCE NAMES")

        ' Local source display names are copied one to one for all 12 slots. The setting and the
        ' field share the same name.
        My.Settings.SLOT1_LOCAL_SOURCE_NAME = SLOT1_LOCAL_SOURCE_NAME
        My.Settings.SLOT2_LOCAL_SOURCE_NAME = SLOT2_LOCAL_SOURCE_NAME
        My.Settings.SLOT3_LOCAL_SOURCE_NAME = SLOT3_LOCAL_SOURCE_NAME
        My.Settings.SLOT4_LOCAL_SOURCE_NAME = SLOT4_LOCAL_SOURCE_NAME
        My.Settings.SLOT5_LOCAL_SOURCE_NAME = SLOT5_LOCAL_SOURCE_NAME
        My.Settings.SLOT6_LOCAL_SOURCE_NAME = SLOT6_LOCAL_SOURCE_NAME
        My.Settings.SLOT7_LOCAL_SOURCE_NAME = SLOT7_LOCAL_SOURCE_NAME
        My.Settings.SLOT8_LOCAL_SOURCE_NAME = SLOT8_LOCAL_SOURCE_NAME
        My.Settings.SLOT9_LOCAL_SOURCE_NAME = SLOT9_LOCAL_SOURCE_NAME
        My.Settings.SLOT10_LOCAL_SOURCE_NAME = SLOT10_LOCAL_SOURCE_NAME
        My.Settings.SLOT11_LOCAL_SOURCE_NAME = SLOT11_LOCAL_SOURCE_NAME
        My.Settings.SLOT12_LOCAL_SOURCE_NAME = SLOT12_LOCAL_SOURCE_NAME


        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING UPDATE ALL BUILD ORDER / SETTINGS")

        ' Each slot's update-all source/build value is stored under a setting prefixed
        ' APP_SETTING_, while the field has no prefix. Renaming either side needs the matching
        ' change on the other.
        My.Settings.APP_SETTING_SLOT1_UPDATE_ALL_SOURCE_BUILD = SLOT1_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT2_UPDATE_ALL_SOURCE_BUILD = SLOT2_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT3_UPDATE_ALL_SOURCE_BUILD = SLOT3_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT4_UPDATE_ALL_SOURCE_BUILD = SLOT4_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT5_UPDATE_ALL_SOURCE_BUILD = SLOT5_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT6_UPDATE_ALL_SOURCE_BUILD = SLOT6_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT7_UPDATE_ALL_SOURCE_BUILD = SLOT7_UPDATE_ALL_SOURCE_BUILD

        ' Slots 8 to 12 continue the update-all values with the same naming rule.
        My.Settings.APP_SETTING_SLOT8_UPDATE_ALL_SOURCE_BUILD = SLOT8_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT9_UPDATE_ALL_SOURCE_BUILD = SLOT9_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT10_UPDATE_ALL_SOURCE_BUILD = SLOT10_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT11_UPDATE_ALL_SOURCE_BUILD = SLOT11_UPDATE_ALL_SOURCE_BUILD
        My.Settings.APP_SETTING_SLOT12_UPDATE_ALL_SOURCE_BUILD = SLOT12_UPDATE_ALL_SOURCE_BUILD


        '<----- Save Preset Names ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS PRESET NAMES")

        ' Each slot stores six preset names: PRESET01 to PRESET05 plus PRESETVR. The setting keys
        ' use unpadded slot numbers (SLOT1_) while the fields are zero-padded (SLOT01_), so both
        ' spellings must be matched when adding or renaming a slot.
        My.Settings.SLOT1_PRESET01_NAME = SLOT01_PRESET01_NAME
        My.Settings.SLOT1_PRESET02_NAME = SLOT01_PRESET02_NAME
        My.Settings.SLOT1_PRESET03_NAME = SLOT01_PRESET03_NAME
        My.Settings.SLOT1_PRESET04_NAME = SLOT01_PRESET04_NAME
        My.Settings.SLOT1_PRESET05_NAME = SLOT01_PRESET05_NAME
        My.Settings.SLOT1_PRESETVR_NAME = SLOT01_PRESETVR_NAME

        ' Slot 2's six preset names follow the padded-field to unpadded-setting mapping.
        My.Settings.SLOT2_PRESET01_NAME = SLOT02_PRESET01_NAME
        My.Settings.SLOT2_PRESET02_NAME = SLOT02_PRESET02_NAME
        My.Settings.SLOT2_PRESET03_NAME = SLOT02_PRESET03_NAME
        My.Settings.SLOT2_PRESET04_NAME = SLOT02_PRESET04_NAME
        My.Settings.SLOT2_PRESET05_NAME = SLOT02_PRESET05_NAME
        My.Settings.SLOT2_PRESETVR_NAME = SLOT02_PRESETVR_NAME

        ' Slot 3's preset names follow the same mapping.
        My.Settings.SLOT3_PRESET01_NAME = SLOT03_PRESET01_NAME
        My.Settings.SLOT3_PRESET02_NAME = SLOT03_PRESET02_NAME
        My.Settings.SLOT3_PRESET03_NAME = SLOT03_PRESET03_NAME
        My.Settings.SLOT3_PRESET04_NAME = SLOT03_PRESET04_NAME
        My.Settings.SLOT3_PRESET05_NAME = SLOT03_PRESET05_NAME
        My.Settings.SLOT3_PRESETVR_NAME = SLOT03_PRESETVR_NAME

        ' Slot 4's preset names follow the same mapping.
        My.Settings.SLOT4_PRESET01_NAME = SLOT04_PRESET01_NAME
        My.Settings.SLOT4_PRESET02_NAME = SLOT04_PRESET02_NAME
        My.Settings.SLOT4_PRESET03_NAME = SLOT04_PRESET03_NAME
        My.Settings.SLOT4_PRESET04_NAME = SLOT04_PRESET04_NAME
        My.Settings.SLOT4_PRESET05_NAME = SLOT04_PRESET05_NAME
        My.Settings.SLOT4_PRESETVR_NAME = SLOT04_PRESETVR_NAME

        ' Slot 5's preset names follow the same mapping.
        My.Settings.SLOT5_PRESET01_NAME = SLOT05_PRESET01_NAME
        My.Settings.SLOT5_PRESET02_NAME = SLOT05_PRESET02_NAME
        My.Settings.SLOT5_PRESET03_NAME = SLOT05_PRESET03_NAME
        My.Settings.SLOT5_PRESET04_NAME = SLOT05_PRESET04_NAME
        My.Settings.SLOT5_PRESET05_NAME = SLOT05_PRESET05_NAME
        My.Settings.SLOT5_PRESETVR_NAME = SLOT05_PRESETVR_NAME

        ' Slot 6's preset names follow the same mapping.
        My.Settings.SLOT6_PRESET01_NAME = SLOT06_PRESET01_NAME
        My.Settings.SLOT6_PRESET02_NAME = SLOT06_PRESET02_NAME
        My.Settings.SLOT6_PRESET03_NAME = SLOT06_PRESET03_NAME
        My.Settings.SLOT6_PRESET04_NAME = SLOT06_PRESET04_NAME
        My.Settings.SLOT6_PRESET05_NAME = SLOT06_PRESET05_NAME
        My.Settings.SLOT6_PRESETVR_NAME = SLOT06_PRESETVR_NAME

        ' Slot 7's preset names follow the same mapping.
        My.Settings.SLOT7_PRESET01_NAME = SLOT07_PRESET01_NAME
        My.Settings.SLOT7_PRESET02_NAME = SLOT07_PRESET02_NAME
        My.Settings.SLOT7_PRESET03_NAME = SLOT07_PRESET03_NAME
        My.Settings.SLOT7_PRESET04_NAME = SLOT07_PRESET04_NAME
        My.Settings.SLOT7_PRESET05_NAME = SLOT07_PRESET05_NAME
        My.Settings.SLOT7_PRESETVR_NAME = SLOT07_PRESETVR_NAME

        ' Slot 8's preset names follow the same mapping.
        My.Settings.SLOT8_PRESET01_NAME = SLOT08_PRESET01_NAME
        My.Settings.SLOT8_PRESET02_NAME = SLOT08_PRESET02_NAME
        My.Settings.SLOT8_PRESET03_NAME = SLOT08_PRESET03_NAME
        My.Settings.SLOT8_PRESET04_NAME = SLOT08_PRESET04_NAME
        My.Settings.SLOT8_PRESET05_NAME = SLOT08_PRESET05_NAME
        My.Settings.SLOT8_PRESETVR_NAME = SLOT08_PRESETVR_NAME

        ' Slot 9's preset names follow the same mapping.
        My.Settings.SLOT9_PRESET01_NAME = SLOT09_PRESET01_NAME
        My.Settings.SLOT9_PRESET02_NAME = SLOT09_PRESET02_NAME
        My.Settings.SLOT9_PRESET03_NAME = SLOT09_PRESET03_NAME
        My.Settings.SLOT9_PRESET04_NAME = SLOT09_PRESET04_NAME
        My.Settings.SLOT9_PRESET05_NAME = SLOT09_PRESET05_NAME
        My.Settings.SLOT9_PRESETVR_NAME = SLOT09_PRESETVR_NAME

        ' From slot 10 on, the field and setting numbers both have two digits, so the names line
        ' up directly.
        My.Settings.SLOT10_PRESET01_NAME = SLOT10_PRESET01_NAME
        My.Settings.SLOT10_PRESET02_NAME = SLOT10_PRESET02_NAME
        My.Settings.SLOT10_PRESET03_NAME = SLOT10_PRESET03_NAME
        My.Settings.SLOT10_PRESET04_NAME = SLOT10_PRESET04_NAME
        My.Settings.SLOT10_PRESET05_NAME = SLOT10_PRESET05_NAME
        My.Settings.SLOT10_PRESETVR_NAME = SLOT10_PRESETVR_NAME

        ' Slot 11's preset names follow the same direct mapping.
        My.Settings.SLOT11_PRESET01_NAME = SLOT11_PRESET01_NAME
        My.Settings.SLOT11_PRESET02_NAME = SLOT11_PRESET02_NAME
        My.Settings.SLOT11_PRESET03_NAME = SLOT11_PRESET03_NAME
        My.Settings.SLOT11_PRESET04_NAME = SLOT11_PRESET04_NAME
        My.Settings.SLOT11_PRESET05_NAME = SLOT11_PRESET05_NAME
        My.Settings.SLOT11_PRESETVR_NAME = SLOT11_PRESETVR_NAME

        ' Slot 12's preset names close the preset block.
        My.Settings.SLOT12_PRESET01_NAME = SLOT12_PRESET01_NAME
        My.Settings.SLOT12_PRESET02_NAME = SLOT12_PRESET02_NAME
        My.Settings.SLOT12_PRESET03_NAME = SLOT12_PRESET03_NAME
        My.Settings.SLOT12_PRESET04_NAME = SLOT12_PRESET04_NAME
        My.Settings.SLOT12_PRESET05_NAME = SLOT12_PRESET05_NAME
        My.Settings.SLOT12_PRESETVR_NAME = SLOT12_PRESETVR_NAME

        '<----- Save Currently Selected Build  ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS CURRENTLY SELECTED BUILD")

        ' The selected build is saved as 12 separate booleans taken from the builds menu items'
        ' Checked state. Nothing here checks how many are true, so the stored flags mirror the
        ' menu exactly, whatever combination it holds.
        My.Settings.SLOT1CHECK = BUILDS_MENU_SLOT_01.Checked
        My.Settings.SLOT2CHECK = BUILDS_MENU_SLOT_02.Checked
        My.Settings.SLOT3CHECK = BUILDS_MENU_SLOT_03.Checked
        My.Settings.SLOT4CHECK = BUILDS_MENU_SLOT_04.Checked
        My.Settings.SLOT5CHECK = BUILDS_MENU_SLOT_05.Checked
        My.Settings.SLOT6CHECK = BUILDS_MENU_SLOT_06.Checked

        ' Slots 7 to 12 record the same Checked state.
        My.Settings.SLOT7CHECK = BUILDS_MENU_SLOT_07.Checked
        My.Settings.SLOT8CHECK = BUILDS_MENU_SLOT_08.Checked
        My.Settings.SLOT9CHECK = BUILDS_MENU_SLOT_09.Checked
        My.Settings.SLOT10CHECK = BUILDS_MENU_SLOT_10.Checked
        My.Settings.SLOT11CHECK = BUILDS_MENU_SLOT_11.Checked
        My.Settings.SLOT12CHECK = BUILDS_MENU_SLOT_12.Checked

        ' END DCS PRESET SECTION

        ' END DCS BUILDS SECTION

        '<----- Server Settings ----->
        'Save Dedicated server settings
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS DEDICATED SERVER / LAUNCH SETTINGS")
        ' The dedicated-server options come from the MetroSet switches' Switched property, one
        ' boolean per switch.
        My.Settings.DED_SERV_STD = SERVER_SETTINGS_DEDSERV_STD_SWITCH.Switched
        ' The 3D rendering switch is stored as a boolean.
        My.Settings.DED_SERV_3D = SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Switched
        ' The VR rendering switch is stored as a boolean.
        My.Settings.DED_SERV_VR = SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Switched
        ' The web GUI mode switch is stored as a boolean.
        My.Settings.DED_SERV_WEB = SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Switched
        ' The custom write switch is stored as a boolean.
        My.Settings.DED_SERV_WRITE = SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Switched
        ' The write-folder text is saved whether or not the custom write switch is on. A folder
        ' entered earlier therefore survives while the option is turned off.
        My.Settings.DED_SERV_WRITE_TXT = SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Text

        '<----- DCS Launch Settings ----->
        My.Settings.DCS_SCRIPTS = ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched
        ' The User_PARAMS switch only records whether custom launch parameters are enabled. The
        ' per-slot parameter strings below are stored regardless of this flag.
        My.Settings.User_PARAMS = ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Switched
        '<------Save DCS Launch Paramters ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS LAUNCH PARAMETER SETTINGS")

        ' Each slot's launch parameter string is copied as it is, with no parsing or checks here.
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT01_PARAMS = SLOT01_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT02_PARAMS = SLOT02_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT03_PARAMS = SLOT03_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT04_PARAMS = SLOT04_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT05_PARAMS = SLOT05_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT06_PARAMS = SLOT06_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT07_PARAMS = SLOT07_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT08_PARAMS = SLOT08_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT09_PARAMS = SLOT09_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT10_PARAMS = SLOT10_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT11_PARAMS = SLOT11_PARAMS
        My.Settings.APP_SETTING_ADVANCED_LAUNCH_SLOT12_PARAMS = SLOT12_PARAMS

        ' The scripts text box content is stored even when the scripts switch is off, so it is
        ' kept for when the switch is turned back on.
        My.Settings.DCS_SCRIPTS_TXT = ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text

        '<----- VR SETTINGS ----->

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS VR INTERFACE SETTINGS")
        ' SelectedItem is an Object and is assigned directly to the setting. When nothing is
        ' selected it is Nothing, and that is what gets written.
        My.Settings.RENDER_API = ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem
        ' The mirror mode is taken from the selected item of the mode menu.
        My.Settings.RENDER_MODE = EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem
        ' The mirror size is taken from the selected item of the size menu.
        My.Settings.RENDER_SIZE = EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem
        ' The stream option is stored from the menu item's Checked state.
        My.Settings.RENDER_STREAM = EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked
        ' Height and width are stored from the text boxes' Text as typed. Nothing in this method
        ' parses them or checks their range.
        My.Settings.APP_SETTING_EXTERNAL_APPS_OCULUS_HEIGHT = EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Text
        ' The width text is stored the same way as the height.
        My.Settings.APP_SETTING_EXTERNAL_APPS_OCULUS_WIDTH = EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Text

        '<----- Save MT Setting List ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS MULTI-THREADING SETTINGS")

        ' Each slot's multi-threading mode comes from a field, not from a control. Whatever that
        ' field holds at call time is stored.
        My.Settings.SLOT1_MT_ON = SLOT1_MT_MODE
        My.Settings.SLOT2_MT_ON = SLOT2_MT_MODE
        My.Settings.SLOT3_MT_ON = SLOT3_MT_MODE
        My.Settings.SLOT4_MT_ON = SLOT4_MT_MODE
        My.Settings.SLOT5_MT_ON = SLOT5_MT_MODE
        My.Settings.SLOT6_MT_ON = SLOT6_MT_MODE

        ' Slots 7 to 12 store their multi-threading mode the same way.
        My.Settings.SLOT7_MT_ON = SLOT7_MT_MODE
        My.Settings.SLOT8_MT_ON = SLOT8_MT_MODE
        My.Settings.SLOT9_MT_ON = SLOT9_MT_MODE
        My.Settings.SLOT10_MT_ON = SLOT10_MT_MODE
        My.Settings.SLOT11_MT_ON = SLOT11_MT_MODE
        My.Settings.SLOT12_MT_ON = SLOT12_MT_MODE

        '<----- Save Updater Setting List ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS UPDATER BEHAVIOR SETTINGS")

        ' The update-all master mode comes from a field. The remaining updater options are read
        ' live from switches and a combo box.
        My.Settings.UPDATE_ALL_MASTER_MODE = UPDATE_MASTER_MODE
        ' The updater launch switch is stored as a boolean.
        My.Settings.UPDATER_LAUNCH = ADV_UPD_OPTIONS_UPDATER_LAUNCH.Switched
        ' Like the other combo boxes, the launch mode stores SelectedItem and stores Nothing when
        ' no entry is selected.
        My.Settings.UPDATER_LAUNCH_MODE = ADV_UPD_OPTIONS_LAUNCH_MODE.SelectedItem
        ' The silent updater switch is stored as a boolean.
        My.Settings.UPDATER_SILENT = ADV_UPD_OPTIONS_UPDATER_SILENT.Switched
        ' The clear-cache switch is stored as a boolean.
        My.Settings.ADV_UPDATE_CLEAR_CACHE = ADV_UPD_OPTIONS_ADV_UPDATER_CLEAR_CACHE.Switched
        ' The shader recompile switch is stored as a boolean.
        My.Settings.ADV_UPDATER_SHADER_RECOMPILE = ADV_UPD_OPTIONS_RECOMPILE_SHADERS.Switched
        ' The global local-source switch is stored on its own. The per-slot menu flags below are
        ' saved whatever its state.
        My.Settings.LOCAL_SOURCE_ENABLED = ADV_UPD_OPTIONS_LOCALSOURCE.Switched

        ' Per-slot local-source flags come from the local-source menu items' Checked state, one
        ' boolean per slot.
        My.Settings.LOCALSOURCE_SLOT1 = LOCAL_SOURCE_MENU_SLOT_01.Checked
        ' Slot 2's local-source flag is stored from its menu item.
        My.Settings.LOCALSOURCE_SLOT2 = LOCAL_SOURCE_MENU_SLOT_02.Checked
        My.Settings.LOCALSOURCE_SLOT3 = LOCAL_SOURCE_MENU_SLOT_03.Checked
        My.Settings.LOCALSOURCE_SLOT4 = LOCAL_SOURCE_MENU_SLOT_04.Checked
        My.Settings.LOCALSOURCE_SLOT5 = LOCAL_SOURCE_MENU_SLOT_05.Checked
        My.Settings.LOCALSOURCE_SLOT6 = LOCAL_SOURCE_MENU_SLOT_06.Checked

        ' Slots 7 to 12 store their local-source flags the same way.
        My.Settings.LOCALSOURCE_SLOT7 = LOCAL_SOURCE_MENU_SLOT_07.Checked
        My.Settings.LOCALSOURCE_SLOT8 = LOCAL_SOURCE_MENU_SLOT_08.Checked
        My.Settings.LOCALSOURCE_SLOT9 = LOCAL_SOURCE_MENU_SLOT_09.Checked
        My.Settings.LOCALSOURCE_SLOT10 = LOCAL_SOURCE_MENU_SLOT_10.Checked
        My.Settings.LOCALSOURCE_SLOT11 = LOCAL_SOURCE_MENU_SLOT_11.Checked
        My.Settings.LOCALSOURCE_SLOT12 = LOCAL_SOURCE_MENU_SLOT_12.Checked


        '<----- Save SET PRESETS SLOT ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING SELECTED PRESET FOR EACH BUILD SLOT")

        ' The preset chosen for each slot is copied from its field. The setting name inserts an
        ' underscore (SET_PRESET) that the field name (SETPRESET) lacks.
        My.Settings.SLOT1_SET_PRESET = SLOT1_SETPRESET
        ' Slot 2's chosen preset is copied the same way.
        My.Settings.SLOT2_SET_PRESET = SLOT2_SETPRESET
        My.Settings.SLOT3_SET_PRESET = SLOT3_SETPRESET
        My.Settings.SLOT4_SET_PRESET = SLOT4_SETPRESET
        My.Settings.SLOT5_SET_PRESET = SLOT5_SETPRESET
        My.Settings.SLOT6_SET_PRESET = SLOT6_SETPRESET

        ' Slots 7 to 12 copy their chosen presets the same way.
        My.Settings.SLOT7_SET_PRESET = SLOT7_SETPRESET
        My.Settings.SLOT8_SET_PRESET = SLOT8_SETPRESET
        My.Settings.SLOT9_SET_PRESET = SLOT9_SETPRESET
        My.Settings.SLOT10_SET_PRESET = SLOT10_SETPRESET
        My.Settings.SLOT11_SET_PRESET = SLOT11_SETPRESET
        My.Settings.SLOT12_SET_PRESET = SLOT12_SETPRESET

        '<----- Save Module Settings ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING DCS MODULE LICENSE SETTINGS")

        ' The license and training-language choices are stored as the combo boxes' selected items.
        My.Settings.LicenseA10C = ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX.SelectedItem
        ' The second license choice is stored from its combo box in the same way.
        My.Settings.LicenseKA50 = ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedItem
        ' The training language is stored from its combo box in the same way.
        My.Settings.LanguageTRAIN = ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX.SelectedItem
        '----- Save Launcher Settings ----->
        My.Settings.HIDETOTRAY = SETTINGS_MIN_TO_TRAY_SWITCH.Switched

        '----- EXTERNAL APPS ----->

        '<----- Save External Locations ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING EXTERNAL APPLICATION PATHS")

        ' The external application paths are copied from fields with no placeholder mapping, so
        ' any text they hold is stored as it is.
        My.Settings.STEAMVRPATH = EXTERNAL_APPS_STEAMUSERPATH
        ' The second application path is copied the same way.
        My.Settings.OCULUSVRPATH = EXTERNAL_APPS_OCULUSUSERPATH
        ' The third application path is copied the same way.
        My.Settings.TEAMSPEAKPATH = EXTERNAL_APPS_TEAMSPEAKUSERPATH
        ' The fourth application path is copied the same way.
        My.Settings.TRACKIRPATH = EXTERNAL_APPS_TRACKIRUSERPATH
        ' The fifth application path is copied the same way.
        My.Settings.TACVIEWPATH = EXTERNAL_APPS_TACVIEWUSERPATH
        ' The sixth application path is copied the same way.
        My.Settings.SRSPATH = EXTERNAL_APPS_SRSUSERPATH
        ' The field named OpenComposite is stored in the setting named OPENXRPATH. The names
        ' differ, so both must be kept together.
        My.Settings.OPENXRPATH = EXTERNAL_APPS_OpenComposite_USERPATH
        ' The toolkit path is copied the same way.
        My.Settings.OpenXRTOOLKITUSERPATH = EXTERNAL_APPS_OpenXRTOOLKITUSERPATH
        ' The Olympus path is copied the same way.
        My.Settings.OLYMPUSUSERPATH = EXTERNAL_APPS_OLYMPUS_USERPATH

        '<----- Save External App Settings ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING EXTERNAL APPLICATION SETTINGS")

        ' Whether external apps launch comes from a menu item's Checked state. The delay is stored
        ' as the text box's raw Text, not as a parsed number.
        My.Settings.EXT_APP_LAUNCH = EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked
        ' The delay text is stored as typed.
        My.Settings.APP_SETTING_EXTERNAL_APPS_DELAY = EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE.Text
        ' The TrackIR option is stored from its menu item's Checked state.
        My.Settings.TRACKIR_SEL = EXTERNAL_APPS_MENU_TRACKIR.Checked
        ' The TeamSpeak option is stored from its menu item's Checked state.
        My.Settings.TEAMSPEAK_SEL = EXTERNAL_APPS_MENU_TEAMSPEAK.Checked
        ' The Tacview option is stored from its menu item's Checked state.
        My.Settings.TACVIEW_SEL = EXTERNAL_APPS_MENU_TACVIEW.Checked
        ' The Tacview 32-bit option is stored as its own flag, separate from whether Tacview is
        ' selected. Both are saved independently.
        My.Settings.TACVIEW_32BIT = EXTERNAL_APPS_MENU_TACVIEW_32BIT.Checked
        ' The SRS option is stored from its menu item's Checked state.
        My.Settings.SRS_SEL = EXTERNAL_APPS_MENU_SRS.Checked
        ' The OpenXR option is stored from its menu item's Checked state.
        My.Settings.OpenXR_CHK = EXTERNAL_APPS_MENU_OPENXR.Checked
        ' The OpenComposite option is stored from its menu item's Checked state.
        My.Settings.OpenComposite_CHK = EXTERNAL_APPS_MENU_OPENCOMPOSITE.Checked

        ' The Olympus option is stored from its menu item's Checked state.
        My.Settings.OLYMPUS_CHK = EXTERNAL_APPS_MENU_OLYMPUS.Checked

        '<----- Save Custom App Settings ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING CUSTOM APPLICATION SETTINGS")

        ' The five custom applications are saved attribute by attribute: names, paths, enable
        ' flags, parameters and working directories. Adding a sixth app means adding one line to
        ' each of these five groups.
        My.Settings.CUS_01_NAME = EXTERNAL_APPS_CUS_01_APPNAME
        ' The second custom app name is copied the same way.
        My.Settings.CUS_02_NAME = EXTERNAL_APPS_CUS_02_APPNAME
        My.Settings.CUS_03_NAME = EXTERNAL_APPS_CUS_03_APPNAME
        My.Settings.CUS_04_NAME = EXTERNAL_APPS_CUS_04_APPNAME
        My.Settings.CUS_05_NAME = EXTERNAL_APPS_CUS_05_APPNAME

        ' Custom app file paths are copied without any existence or placeholder check.
        My.Settings.CUS_01_PATH = EXTERNAL_APPS_CUS_01_FILEPATH
        ' The second custom app path is copied the same way.
        My.Settings.CUS_02_PATH = EXTERNAL_APPS_CUS_02_FILEPATH
        My.Settings.CUS_03_PATH = EXTERNAL_APPS_CUS_03_FILEPATH
        My.Settings.CUS_04_PATH = EXTERNAL_APPS_CUS_04_FILEPATH
        My.Settings.CUS_05_PATH = EXTERNAL_APPS_CUS_05_FILEPATH

        ' The enable flags come from the external-apps menu items' Checked state.
        My.Settings.CUS01_CHK = EXTERNAL_APPS_MENU_CUS01.Checked
        ' The second custom app enable flag is stored the same way.
        My.Settings.CUS02_CHK = EXTERNAL_APPS_MENU_CUS02.Checked
        My.Settings.CUS03_CHK = EXTERNAL_APPS_MENU_CUS03.Checked
        My.Settings.CUS04_CHK = EXTERNAL_APPS_MENU_CUS04.Checked
        My.Settings.CUS05_CHK = EXTERNAL_APPS_MENU_CUS05.Checked

        ' Command-line parameters for each custom app are stored verbatim.
        My.Settings.CUS01_PARAM = EXTERNAL_APPS_CUS_01_PARAM
        ' The second custom app's parameters are stored the same way.
        My.Settings.CUS02_PARAM = EXTERNAL_APPS_CUS_02_PARAM
        My.Settings.CUS03_PARAM = EXTERNAL_APPS_CUS_03_PARAM
        My.Settings.CUS04_PARAM = EXTERNAL_APPS_CUS_04_PARAM
        My.Settings.CUS05_PARAM = EXTERNAL_APPS_CUS_05_PARAM

        '----- Save Work Dir -----
        My.Settings.CUS_01_WORKDIR = EXTERNAL_APPS_CUS_01_WORKDIR
        ' Working directories for apps 2 to 5 follow the same field-to-setting copy as app 1.
        My.Settings.CUS_02_WORKDIR = EXTERNAL_APPS_CUS_02_WORKDIR
        ' App 3's working directory is copied the same way.
        My.Settings.CUS_03_WORKDIR = EXTERNAL_APPS_CUS_03_WORKDIR
        My.Settings.CUS_04_WORKDIR = EXTERNAL_APPS_CUS_04_WORKDIR
        My.Settings.CUS_05_WORKDIR = EXTERNAL_APPS_CUS_05_WORKDIR

        '<----- Save External App Order Settings ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING EXTERNAL APPLICATION ORDER SETTINGS")

        ' Twenty launch-order positions are stored, each copied directly from its field.
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT01 = EXTERNAL_APPS_ORDER_SLOT01
        ' Position 2 is copied the same way.
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT02 = EXTERNAL_APPS_ORDER_SLOT02
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT03 = EXTERNAL_APPS_ORDER_SLOT03
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT04 = EXTERNAL_APPS_ORDER_SLOT04
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT05 = EXTERNAL_APPS_ORDER_SLOT05
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT06 = EXTERNAL_APPS_ORDER_SLOT06
        ' Positions 7 to 20 are copied the same way.
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT07 = EXTERNAL_APPS_ORDER_SLOT07
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT08 = EXTERNAL_APPS_ORDER_SLOT08
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT09 = EXTERNAL_APPS_ORDER_SLOT09
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT10 = EXTERNAL_APPS_ORDER_SLOT10
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT11 = EXTERNAL_APPS_ORDER_SLOT11
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT12 = EXTERNAL_APPS_ORDER_SLOT12
        ' Positions 13 to 20 are copied the same way.
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT13 = EXTERNAL_APPS_ORDER_SLOT13
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT14 = EXTERNAL_APPS_ORDER_SLOT14
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT15 = EXTERNAL_APPS_ORDER_SLOT15
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT16 = EXTERNAL_APPS_ORDER_SLOT16
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT17 = EXTERNAL_APPS_ORDER_SLOT17
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT18 = EXTERNAL_APPS_ORDER_SLOT18
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT19 = EXTERNAL_APPS_ORDER_SLOT19
        ' Position 20 is the last order slot stored.
        My.Settings.APP_SETTING_EXTERNAL_APPS_ORDER_SLOT20 = EXTERNAL_APPS_ORDER_SLOT20

        '<----- Save Behavior Settings ----->
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "SAVING APPLICATION BEHAVIOR SETTINGS")

        ' The "remember location" switch is always stored, but the form position is saved only
        ' when the switch is on.
        My.Settings.LOAD_USER_LOCATION = SETTINGS_USER_LOCATION_SWITCH.Switched
        ' When the switch is off, MainFormLocation is left as it was, not cleared. For example,
        ' turning the option off after it was on keeps the old position in settings.
        If SETTINGS_USER_LOCATION_SWITCH.Switched = True Then
            ' Me.Location is the form's current top-left screen position at the moment of saving.
            My.Settings.MainFormLocation = Me.Location
        End If

        ' The custom user-profile switch is stored as a boolean.
        My.Settings.UserP_ENABLE = SETTINGS_UserP_CUSTOM_SWITCH.Switched
        ' The custom user-profile path is stored even when the switch above is off, so it is kept
        ' if the option is turned back on.
        My.Settings.UserP_CUSTOM = USER_PROFILE_CUSTOM_PATH
        ' The startup switch is stored as a boolean.
        My.Settings.APP_STARTUP = SETTINGS_STARTUP_SWITCH.Switched
        ' The restore behavior switch is stored as a boolean.
        My.Settings.APP_BEHAVE = SETTINGS_RESTORE_SWITCH.Switched
        ' The notifications switch is stored as a boolean.
        My.Settings.APP_NOTIFICATIONS = SETTINGS_NOTIFICATIONS_SWITCH.Switched
        ' The app update check switch is stored as a boolean.
        My.Settings.UpdateCheck = SETTINGS_CHECKAPPUPDATE_SWITCH.Switched
        ' The user mods prompt switch is stored as a boolean.
        My.Settings.MODS_PROMPT = SETTINGS_USERMODS_SWITCH.Switched

        ' The theme comes from the THEME field, not from a control, so it reflects whatever the
        ' field holds at save time.
        My.Settings.THEME_MODE = THEME

        ' The tab style switch is stored as a boolean.
        My.Settings.TAB_STYLE = SETTINGS_TAB_STYLE_SWITCH.Switched
        ' The deep scan switch is stored as a boolean.
        My.Settings.DEEP_SCAN = SETTINGS_DEEPSCAN_SWITCH.Switched

        ' The auto-scan switch is stored as a boolean.
        My.Settings.APP_SETTING_AUTOSCAN = SETTINGS_AUTOSCAN_SWITCH.Switched

        ' The picker's full Value is stored as it is, with no separate time extraction.
        My.Settings.CustomSetTime = ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER.Value

        ' The scheduled update switch is stored independently of the time above, so the time is
        ' kept while scheduling is off.
        My.Settings.ScheduledTask = ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL.Switched

        ' The uncheck-after-install switch is stored as a boolean.
        My.Settings.MODULE_UNCHECK = SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Switched

        ' The compare switch is stored as a boolean.
        My.Settings.COMPARE_SETTINGS = SETTINGS_APP_COMPARE_SWITCH.Switched
        ' The compare prompt switch is stored on its own, regardless of whether the compare switch
        ' is on.
        My.Settings.PRESET_COMPARE_PROMPT = SETTINGS_COMPARE_PROMPT_SWITCH.Switched

        ' The multiple-updater-instances switch is stored as a boolean.
        My.Settings.APP_SETTING_MULTIPLE_UPDATER_INSTANCES = ADV_UPD_OPTIONS_MULTIPLE_UPDATERS_SWITCH.Switched

        ' Scale and opacity come from fields, not controls. They are the last values written
        ' before the method returns.
        My.Settings.APP_SETTING_USER_SCALING = APP_SETTINGS_SCALE
        ' Opacity is copied from its field as the final assignment.
        My.Settings.APP_SETTING_OPACITY = APP_OPACITY_VALUE
    End Sub

#End Region

End Class
