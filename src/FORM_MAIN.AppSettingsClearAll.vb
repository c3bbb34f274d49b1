' Asks the user to confirm a reset of the application's user settings and, on Yes, returns them to
' fixed defaults and restarts the application. The click handler logs the prompt, shows a Yes/No
' dialog and logs the answer. Only its Yes branch calls the reset routine. That routine works
' through the settings group by group, writing a log line before each group. It sets form-level
' fields and FORM_MAIN controls to literal defaults, Nothing, False or an empty selection, then
' shows a message and restarts the application.
Imports System
Imports System.Security.Permissions

Imports MetroSet_UI.Forms
Imports MetroSet_UI.Child
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Components
Imports MetroSet_UI.Extenders
Imports MetroSet_UI.Separator
Imports MetroSet_UI.Interfaces

Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar


Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Runs when the clear button is clicked. Every log line here is built as CUR_DATE &amp; TIME
    ''' &amp; a category prefix &amp; the message, starting with a new line, so each entry lands on
    ''' its own line in the home log. The prompt entry uses the CAT_APP prefix, while the user's
    ''' answer is logged under CAT_USR.
    ''' </summary>
    Private Sub SETTINGS_APP_SETTINGS_CLEAR_BUTTON_Click(sender As Object, e As EventArgs) Handles USER_SETTINGS_MANAGEMENT_CLEAR.Click
        'Clears User Settings / Resets Them To Default
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User.Settings Clear / Reset Prompt")
        ' The confirmation shows only the reset warning and the question, so it describes
        ' nothing but the reset being confirmed.
        Dim DIAGRESULT As DialogResult = MessageBox.Show("Warning:" + System.Environment.NewLine + "User.Settings will be reset, all values returned to blank / default states." + System.Environment.NewLine + "Do you want to reset the App User.Settings back to the default state and restart?",
                                                         "User.Settings Clear", MessageBoxButtons.YesNo)

        ' The decision is logged before any clearing starts, so in the log it comes ahead of the
        ' CAT_SAV entries written by the reset routine.
        If DIAGRESULT = DialogResult.Yes Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Resetting User.Settings Values to Blank/Default values.")
            'Perform Settings Clear
            SETTINGS_APP_SETTINGS_CLEAR_ALL()

        ElseIf DIAGRESULT = DialogResult.No Then
            ' Answering No only writes a log line; no setting is touched. Any result other than
            ' Yes or No falls through both branches without logging anything.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User.Settings Clear / Reset cancelled by User.")
        End If
    End Sub


    ''' <summary>
    ''' Resets every settings group in a fixed order and restarts the application. It reads no
    ''' current values, so calling it twice gives the same end state. Every group except the
    ''' startup, update and misc settings is introduced by its own CAT_SAV log line, and the whole
    ''' run is introduced by one CAT_APP line. The routine itself writes none of the reset values to
    ''' storage; it only changes fields and controls on this form before calling
    ''' Application.Restart.
    ''' </summary>
    Private Sub SETTINGS_APP_SETTINGS_CLEAR_ALL()
        'Clears User Settings / Resets Them To Default

        'Clear / Reset Sim Build Slots
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Clearing User Settings")
        ' This log line covers both groups below it: the slot build paths and names, and the
        ' server build slots.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Sim Build Slots")

        ' Build and SG paths go back to the literal text "Not Configured" rather than Nothing.
        ' Build names get a two-digit numbered label; for example, slot 3 becomes "SIM BUILD SLOT
        ' #03".
        SLOT1_BUILDPATH = "Not Configured"
        SLOT1_SGPATH = "Not Configured"
        SLOT1_BUILDNAME = "SIM BUILD SLOT #01"
        SLOT2_BUILDPATH = "Not Configured"
        SLOT2_SGPATH = "Not Configured"
        SLOT2_BUILDNAME = "SIM BUILD SLOT #02"
        SLOT3_BUILDPATH = "Not Configured"
        SLOT3_SGPATH = "Not Configured"
        SLOT3_BUILDNAME = "SIM BUILD SLOT #03"
        SLOT4_BUILDPATH = "Not Configured"
        SLOT4_SGPATH = "Not Configured"
        SLOT4_BUILDNAME = "SIM BUILD SLOT #04"
        SLOT5_BUILDPATH = "Not Configured"
        SLOT5_SGPATH = "Not Configured"
        SLOT5_BUILDNAME = "SIM BUILD SLOT #05"
        SLOT6_BUILDPATH = "Not Configured"
        SLOT6_SGPATH = "Not Configured"
        SLOT6_BUILDNAME = "SIM BUILD SLOT #06"

        ' Slots 7 through 12 are labelled "SERVER BUILD SLOT" instead of "SIM BUILD SLOT", and the
        ' numbering carries on from #07 to #12. The twelve slots therefore reset as two groups of
        ' six with different labels.
        SLOT7_BUILDPATH = "Not Configured"
        SLOT7_SGPATH = "Not Configured"
        SLOT7_BUILDNAME = "SERVER BUILD SLOT #07"
        SLOT8_BUILDPATH = "Not Configured"
        SLOT8_SGPATH = "Not Configured"
        SLOT8_BUILDNAME = "SERVER BUILD SLOT #08"
        SLOT9_BUILDPATH = "Not Configured"
        SLOT9_SGPATH = "Not Configured"
        SLOT9_BUILDNAME = "SERVER BUILD SLOT #09"
        SLOT10_BUILDPATH = "Not Configured"
        SLOT10_SGPATH = "Not Configured"
        SLOT10_BUILDNAME = "SERVER BUILD SLOT #10"
        SLOT11_BUILDPATH = "Not Configured"
        SLOT11_SGPATH = "Not Configured"
        SLOT11_BUILDNAME = "SERVER BUILD SLOT #11"
        SLOT12_BUILDPATH = "Not Configured"
        SLOT12_SGPATH = "Not Configured"
        SLOT12_BUILDNAME = "SERVER BUILD SLOT #12"

        'Clear / Adjust Local Paths 
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Local Source Paths")
        ' Unlike the build paths above, local source paths and names are set to Nothing, not "Not
        ' Configured". Code that reads these fields after a reset sees Nothing rather than
        ' placeholder text.
        SLOT1_LOCAL_SOURCE_PATH = Nothing
        SLOT2_LOCAL_SOURCE_PATH = Nothing
        SLOT3_LOCAL_SOURCE_PATH = Nothing
        SLOT4_LOCAL_SOURCE_PATH = Nothing
        SLOT5_LOCAL_SOURCE_PATH = Nothing
        SLOT6_LOCAL_SOURCE_PATH = Nothing
        SLOT7_LOCAL_SOURCE_PATH = Nothing
        SLOT8_LOCAL_SOURCE_PATH = Nothing
        SLOT9_LOCAL_SOURCE_PATH = Nothing
        SLOT10_LOCAL_SOURCE_PATH = Nothing
        SLOT11_LOCAL_SOURCE_PATH = Nothing
        SLOT12_LOCAL_SOURCE_PATH = Nothing

        SLOT1_LOCAL_SOURCE_NAME = Nothing
        SLOT2_LOCAL_SOURCE_NAME = Nothing
        SLOT3_LOCAL_SOURCE_NAME = Nothing
        SLOT4_LOCAL_SOURCE_NAME = Nothing
        SLOT5_LOCAL_SOURCE_NAME = Nothing
        SLOT6_LOCAL_SOURCE_NAME = Nothing
        SLOT7_LOCAL_SOURCE_NAME = Nothing
        SLOT8_LOCAL_SOURCE_NAME = Nothing
        SLOT9_LOCAL_SOURCE_NAME = Nothing
        SLOT10_LOCAL_SOURCE_NAME = Nothing
        SLOT11_LOCAL_SOURCE_NAME = Nothing
        SLOT12_LOCAL_SOURCE_NAME = Nothing


        'Clear / Adjust Preset Names
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Preset Names")
        ' Each of the twelve slots gets five preset names: "Preset #1" to "Preset #4" plus "VR
        ' Headset". These fields use two-digit slot numbers (SLOT01) where the fields above use
        ' SLOT1.
        SLOT01_PRESET01_NAME = "Preset #1"
        SLOT01_PRESET02_NAME = "Preset #2"
        SLOT01_PRESET03_NAME = "Preset #3"
        SLOT01_PRESET04_NAME = "Preset #4"
        SLOT01_PRESETVR_NAME = "VR Headset"
        SLOT02_PRESET01_NAME = "Preset #1"
        SLOT02_PRESET02_NAME = "Preset #2"
        SLOT02_PRESET03_NAME = "Preset #3"
        SLOT02_PRESET04_NAME = "Preset #4"
        SLOT02_PRESETVR_NAME = "VR Headset"
        SLOT03_PRESET01_NAME = "Preset #1"
        SLOT03_PRESET02_NAME = "Preset #2"
        SLOT03_PRESET03_NAME = "Preset #3"
        SLOT03_PRESET04_NAME = "Preset #4"
        SLOT03_PRESETVR_NAME = "VR Headset"
        SLOT04_PRESET01_NAME = "Preset #1"
        SLOT04_PRESET02_NAME = "Preset #2"
        SLOT04_PRESET03_NAME = "Preset #3"
        SLOT04_PRESET04_NAME = "Preset #4"
        SLOT04_PRESETVR_NAME = "VR Headset"
        SLOT05_PRESET01_NAME = "Preset #1"
        SLOT05_PRESET02_NAME = "Preset #2"
        SLOT05_PRESET03_NAME = "Preset #3"
        SLOT05_PRESET04_NAME = "Preset #4"
        SLOT05_PRESETVR_NAME = "VR Headset"
        SLOT06_PRESET01_NAME = "Preset #1"
        SLOT06_PRESET02_NAME = "Preset #2"
        SLOT06_PRESET03_NAME = "Preset #3"
        SLOT06_PRESET04_NAME = "Preset #4"
        SLOT06_PRESETVR_NAME = "VR Headset"

        SLOT07_PRESET01_NAME = "Preset #1"
        SLOT07_PRESET02_NAME = "Preset #2"
        SLOT07_PRESET03_NAME = "Preset #3"
        SLOT07_PRESET04_NAME = "Preset #4"
        SLOT07_PRESETVR_NAME = "VR Headset"
        SLOT08_PRESET01_NAME = "Preset #1"
        SLOT08_PRESET02_NAME = "Preset #2"
        SLOT08_PRESET03_NAME = "Preset #3"
        SLOT08_PRESET04_NAME = "Preset #4"
        SLOT08_PRESETVR_NAME = "VR Headset"
        SLOT09_PRESET01_NAME = "Preset #1"
        SLOT09_PRESET02_NAME = "Preset #2"
        SLOT09_PRESET03_NAME = "Preset #3"
        SLOT09_PRESET04_NAME = "Preset #4"
        SLOT09_PRESETVR_NAME = "VR Headset"
        SLOT10_PRESET01_NAME = "Preset #1"
        SLOT10_PRESET02_NAME = "Preset #2"
        SLOT10_PRESET03_NAME = "Preset #3"
        SLOT10_PRESET04_NAME = "Preset #4"
        SLOT10_PRESETVR_NAME = "VR Headset"
        SLOT11_PRESET01_NAME = "Preset #1"
        SLOT11_PRESET02_NAME = "Preset #2"
        SLOT11_PRESET03_NAME = "Preset #3"
        SLOT11_PRESET04_NAME = "Preset #4"
        SLOT11_PRESETVR_NAME = "VR Headset"
        SLOT12_PRESET01_NAME = "Preset #1"
        SLOT12_PRESET02_NAME = "Preset #2"
        SLOT12_PRESET03_NAME = "Preset #3"
        SLOT12_PRESET04_NAME = "Preset #4"
        SLOT12_PRESETVR_NAME = "VR Headset"

        'Clear Currently Selected Build Checks 
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Currently Selected Build")
        ' All twelve build menu items are unchecked and every slot's SETPRESET is cleared, so
        ' after the reset no build and no preset is marked as selected.
        BUILDS_MENU_SLOT_01.Checked = False
        BUILDS_MENU_SLOT_02.Checked = False
        BUILDS_MENU_SLOT_03.Checked = False
        BUILDS_MENU_SLOT_04.Checked = False
        BUILDS_MENU_SLOT_05.Checked = False
        BUILDS_MENU_SLOT_06.Checked = False
        BUILDS_MENU_SLOT_07.Checked = False
        BUILDS_MENU_SLOT_08.Checked = False
        BUILDS_MENU_SLOT_09.Checked = False
        BUILDS_MENU_SLOT_10.Checked = False
        BUILDS_MENU_SLOT_11.Checked = False
        BUILDS_MENU_SLOT_12.Checked = False
        SLOT1_SETPRESET = Nothing
        SLOT2_SETPRESET = Nothing
        SLOT3_SETPRESET = Nothing
        SLOT4_SETPRESET = Nothing
        SLOT5_SETPRESET = Nothing
        SLOT6_SETPRESET = Nothing
        SLOT7_SETPRESET = Nothing
        SLOT8_SETPRESET = Nothing
        SLOT9_SETPRESET = Nothing
        SLOT10_SETPRESET = Nothing
        SLOT11_SETPRESET = Nothing
        SLOT12_SETPRESET = Nothing

        'Clear Multi-threading Preference 
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Multi-Threading Preferences")
        ' Each slot's multi-threading preference is set to Nothing, with no explicit default.
        SLOT1_MT_MODE = Nothing
        SLOT2_MT_MODE = Nothing
        SLOT3_MT_MODE = Nothing
        SLOT4_MT_MODE = Nothing
        SLOT5_MT_MODE = Nothing
        SLOT6_MT_MODE = Nothing
        SLOT7_MT_MODE = Nothing
        SLOT8_MT_MODE = Nothing
        SLOT9_MT_MODE = Nothing
        SLOT10_MT_MODE = Nothing
        SLOT11_MT_MODE = Nothing
        SLOT12_MT_MODE = Nothing

        'Clear External App Settings 
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing External App Paths & Settings")
        ' Nine external app paths are cleared but only eight menu items are unchecked. Steam and
        ' Oculus have a path here but no menu check, while Tacview has two menu items (the
        ' standard one and the 32-bit one) and a single path.
        EXTERNAL_APPS_STEAMUSERPATH = Nothing
        EXTERNAL_APPS_OCULUSUSERPATH = Nothing
        EXTERNAL_APPS_TEAMSPEAKUSERPATH = Nothing
        EXTERNAL_APPS_TRACKIRUSERPATH = Nothing
        EXTERNAL_APPS_TACVIEWUSERPATH = Nothing
        EXTERNAL_APPS_SRSUSERPATH = Nothing
        EXTERNAL_APPS_OpenComposite_USERPATH = Nothing
        EXTERNAL_APPS_OpenXRTOOLKITUSERPATH = Nothing
        EXTERNAL_APPS_OLYMPUS_USERPATH = Nothing
        EXTERNAL_APPS_MENU_TRACKIR.Checked = False
        EXTERNAL_APPS_MENU_TEAMSPEAK.Checked = False
        EXTERNAL_APPS_MENU_TACVIEW.Checked = False
        EXTERNAL_APPS_MENU_TACVIEW_32BIT.Checked = False
        EXTERNAL_APPS_MENU_SRS.Checked = False
        EXTERNAL_APPS_MENU_OPENXR.Checked = False
        EXTERNAL_APPS_MENU_OPENCOMPOSITE.Checked = False
        EXTERNAL_APPS_MENU_OLYMPUS.Checked = False

        'Clear Custom App Settings
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Custom App Settings")
        ' Each of the five custom app entries has a name, file path, menu check, parameter string
        ' and working directory. All five parts are cleared for every entry, so none keeps a
        ' partial configuration.
        EXTERNAL_APPS_CUS_01_APPNAME = Nothing
        EXTERNAL_APPS_CUS_02_APPNAME = Nothing
        EXTERNAL_APPS_CUS_03_APPNAME = Nothing
        EXTERNAL_APPS_CUS_04_APPNAME = Nothing
        EXTERNAL_APPS_CUS_05_APPNAME = Nothing

        EXTERNAL_APPS_CUS_01_FILEPATH = Nothing
        EXTERNAL_APPS_CUS_02_FILEPATH = Nothing
        EXTERNAL_APPS_CUS_03_FILEPATH = Nothing
        EXTERNAL_APPS_CUS_04_FILEPATH = Nothing
        EXTERNAL_APPS_CUS_05_FILEPATH = Nothing
        EXTERNAL_APPS_MENU_CUS01.Checked = False
        EXTERNAL_APPS_MENU_CUS02.Checked = False
        EXTERNAL_APPS_MENU_CUS03.Checked = False
        EXTERNAL_APPS_MENU_CUS04.Checked = False
        EXTERNAL_APPS_MENU_CUS05.Checked = False
        EXTERNAL_APPS_CUS_01_PARAM = Nothing
        EXTERNAL_APPS_CUS_02_PARAM = Nothing
        EXTERNAL_APPS_CUS_03_PARAM = Nothing
        EXTERNAL_APPS_CUS_04_PARAM = Nothing
        EXTERNAL_APPS_CUS_05_PARAM = Nothing
        EXTERNAL_APPS_CUS_01_WORKDIR = Nothing
        EXTERNAL_APPS_CUS_02_WORKDIR = Nothing
        EXTERNAL_APPS_CUS_03_WORKDIR = Nothing
        EXTERNAL_APPS_CUS_04_WORKDIR = Nothing
        EXTERNAL_APPS_CUS_05_WORKDIR = Nothing

        'Clear Dedicated Server Settings
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Ded. Server / Launch Settings")
        ' Every dedicated server switch is turned off and the server write folder text is emptied,
        ' along with the launch script and launch parameter options.
        SERVER_SETTINGS_DEDSERV_STD_SWITCH.Switched = False
        SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Switched = False
        SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Switched = False
        SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Switched = False
        SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Switched = False
        SERVER_SETTINGS_SERVER_WRITE_FOLDER_TEXTBOX.Text = Nothing
        ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = False
        ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_SWITCH.Switched = False
        ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text = Nothing

        'Clear / Reset Per Sim Build Launch Parameters 
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Launch Parameters Per Build Settings")
        ' Per-slot launch parameters are cleared for all twelve slots, matching the slot count
        ' used above.
        SLOT01_PARAMS = Nothing
        SLOT02_PARAMS = Nothing
        SLOT03_PARAMS = Nothing
        SLOT04_PARAMS = Nothing
        SLOT05_PARAMS = Nothing
        SLOT06_PARAMS = Nothing
        SLOT07_PARAMS = Nothing
        SLOT08_PARAMS = Nothing
        SLOT09_PARAMS = Nothing
        SLOT10_PARAMS = Nothing
        SLOT11_PARAMS = Nothing
        SLOT12_PARAMS = Nothing

        'Clear VR Interface & Settings Display 
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing VR Interface Settings")
        ' Setting SelectedItem to Nothing leaves the render API and the mirror mode and size menus
        ' with no choice made. The mirror height and width text boxes are emptied rather than
        ' given numbers.
        ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = Nothing
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE_MENU.SelectedItem = Nothing
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU.SelectedItem = Nothing
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Checked = False
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.Text = Nothing
        EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.Text = Nothing

        'Clear User Profile
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing App Behavior Settings")
        SETTINGS_UserP_CUSTOM_SWITCH.Switched = False
        USER_PROFILE_CUSTOM_PATH = Nothing
        SETTINGS_STARTUP_SWITCH.Switched = False
        SETTINGS_RESTORE_SWITCH.Switched = False
        SETTINGS_NOTIFICATIONS_SWITCH.Switched = False
        SETTINGS_CHECKAPPUPDATE_SWITCH.Switched = False

        ' The external app auto-launch is turned off, but its delay box is set to "500" instead of
        ' being emptied. This is the only text value in this group that keeps a non-empty default.
        EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = False
        EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE.Text = "500"

        'Reset App Startup Settings 
        SETTINGS_USERMODS_SWITCH.Switched = False
        ' THEME is set to Nothing rather than to a named theme.
        THEME = Nothing
        SETTINGS_TAB_STYLE_SWITCH.Switched = False
        SETTINGS_DEEPSCAN_SWITCH.Switched = False
        ' Auto-scan is the only switch in the whole routine that is reset to True; every other
        ' switch is set to False.
        SETTINGS_AUTOSCAN_SWITCH.Switched = True

        'Clear Update Settings
        ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER.Value = Date.Today
        ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL.Switched = False
        SETTINGS_UNCHECK_AFTER_INSTALL_SWITCH.Switched = False
        SETTINGS_APP_COMPARE_SWITCH.Switched = False
        SETTINGS_COMPARE_PROMPT_SWITCH.Switched = False


        'Reset Updater Settings 
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing Updater Behavior Settings")
        ' The update mode is reset by assigning the string "NORMAL", unlike most fields in this
        ' routine, which are set to Nothing.
        UPDATE_MASTER_MODE = "NORMAL"
        SETTINGS_USER_LOCATION_SWITCH.Switched = False
        ' StartPosition only decides where a form appears when it is shown. Setting it on the
        ' running form does not move it.
        StartPosition = FormStartPosition.CenterScreen
        ADV_UPD_OPTIONS_UPDATER_LAUNCH.Switched = False
        ADV_UPD_OPTIONS_LAUNCH_MODE.SelectedItem = Nothing
        ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = False
        ADV_UPD_OPTIONS_ADV_UPDATER_CLEAR_CACHE.Switched = False
        ADV_UPD_OPTIONS_RECOMPILE_SHADERS.Switched = False
        ADV_UPD_OPTIONS_LOCALSOURCE.Switched = False
        ' All twelve local source menu items are unchecked to match the local-source switch being
        ' turned off just above.
        LOCAL_SOURCE_MENU_SLOT_01.Checked = False
        LOCAL_SOURCE_MENU_SLOT_02.Checked = False
        LOCAL_SOURCE_MENU_SLOT_03.Checked = False
        LOCAL_SOURCE_MENU_SLOT_04.Checked = False
        LOCAL_SOURCE_MENU_SLOT_05.Checked = False
        LOCAL_SOURCE_MENU_SLOT_06.Checked = False
        LOCAL_SOURCE_MENU_SLOT_07.Checked = False
        LOCAL_SOURCE_MENU_SLOT_08.Checked = False
        LOCAL_SOURCE_MENU_SLOT_09.Checked = False
        LOCAL_SOURCE_MENU_SLOT_10.Checked = False
        LOCAL_SOURCE_MENU_SLOT_11.Checked = False
        LOCAL_SOURCE_MENU_SLOT_12.Checked = False

        'Reset License Settings
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Clearing License Settings")

        ' The license combo boxes are left with no selection rather than a default entry.
        ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX.SelectedItem = Nothing
        ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedItem = Nothing

        ' The training language selection is cleared under the same "License Settings" log entry,
        ' since it has no log line of its own.
        ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX.SelectedItem = Nothing

        'Reset Misc. Changes
        SETTINGS_MIN_TO_TRAY_SWITCH.Switched = False

        'Show Updated Settings
        MessageBox.Show("Settings Cleared" + System.Environment.NewLine + "Application Will Restart To Apply New Settings")
        ' The message box above is modal, so the restart waits until the user closes it.
        ' Application.Restart then closes the running instance and starts a new one.
        Application.Restart()
    End Sub

End Class
