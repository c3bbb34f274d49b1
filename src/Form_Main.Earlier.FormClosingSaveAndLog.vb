' Copies the main form's working state into My.Settings when the form closes, then writes the
' session log to disk. The single FormClosing handler reads two sources, the form's slot, path and
' custom-app fields and the current state of its switches, check boxes, combo boxes and menu
' items, and assigns each to a matching setting. Path fields that hold the "Not Configured"
' placeholder are stored as empty strings, and every other value is copied as it is. Each group of
' assignments is preceded by a line appended to the log text box, and the whole text box is
' written to the log file only at the end, so the file also holds the lines added here.
Imports MetroSet_UI.Forms
Imports System.Net.WebClient
Imports System.IO.IsolatedStorage
Imports System.Net.NetworkInformation
Imports MetroSet_UI.Controls
Imports System.Management
Imports System.IO.Compression
Imports System.ComponentModel
Imports System.Resources
Imports System.Security
Imports System.Security.AccessControl
Imports System.Security.Permissions
Imports System.Security.Principal
Imports Microsoft.Win32
Imports Newtonsoft.Json.Linq

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' The handler never sets e.Cancel, so closing always continues after saving. It runs while the
    ''' controls still exist, which is why their Checked, Switched, Text and SelectedItem values can
    ''' be read here.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Each log entry joins the same prefix, CUR_DATE, TIME and a category tag, using whatever
        ' those fields hold at this moment, and starts on a new line of the text box.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving DCS Build Slots")
        ' "Not Configured" is a display placeholder, not a path, so it is replaced by an empty
        ' string before storing. For example, if SLOT1_BUILDPATH is "Not Configured",
        ' SLOT1_MN_PATH becomes "", but a real folder path is stored unchanged.
        If SLOT1_BUILDPATH = "Not Configured" Then
            My.Settings.SLOT1_MN_PATH = ""
        Else
            My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
        End If
        ' The second path for each slot follows the same placeholder rule, on its own, so a slot
        ' can keep one path and clear the other.
        If SLOT1_SGPATH = "Not Configured" Then
            My.Settings.SLOT1_SG_PATH = ""
        Else
            My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
        End If
        ' The slot name is stored without any placeholder check, whatever text it holds.
        My.Settings.SLOT1_NAME = SLOT1_BUILDNAME
        ' Slots 2 to 6 repeat the slot 1 pattern exactly, so any change to the placeholder text
        ' must be made in each of the twelve checks.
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
        ' The backup folder uses the same placeholder rule. It sits among the slot 6 assignments,
        ' but it is independent of them, because none of these assignments reads another.
        If SG_BACKUP_FOLDER = "Not Configured" Then
            My.Settings.SG_BACKUP_FOLDER = ""
        Else
            My.Settings.SG_BACKUP_FOLDER = SG_BACKUP_FOLDER
        End If
        My.Settings.SLOT6_NAME = SLOT6_BUILDNAME

        ' Local source paths and names are copied verbatim, with no placeholder translation,
        ' unlike the build paths above.
        My.Settings.SLOT1_LOCAL_SOURCE_PATH = SLOT1_LOCAL_SOURCE_PATH
        My.Settings.SLOT2_LOCAL_SOURCE_PATH = SLOT2_LOCAL_SOURCE_PATH
        My.Settings.SLOT3_LOCAL_SOURCE_PATH = SLOT3_LOCAL_SOURCE_PATH
        My.Settings.SLOT4_LOCAL_SOURCE_PATH = SLOT4_LOCAL_SOURCE_PATH
        My.Settings.SLOT5_LOCAL_SOURCE_PATH = SLOT5_LOCAL_SOURCE_PATH
        My.Settings.SLOT6_LOCAL_SOURCE_PATH = SLOT6_LOCAL_SOURCE_PATH
        My.Settings.SLOT1_LOCAL_SOURCE_NAME = SLOT1_LOCAL_SOURCE_NAME
        My.Settings.SLOT2_LOCAL_SOURCE_NAME = SLOT2_LOCAL_SOURCE_NAME
        My.Settings.SLOT3_LOCAL_SOURCE_NAME = SLOT3_LOCAL_SOURCE_NAME
        My.Settings.SLOT4_LOCAL_SOURCE_NAME = SLOT4_LOCAL_SOURCE_NAME
        My.Settings.SLOT5_LOCAL_SOURCE_NAME = SLOT5_LOCAL_SOURCE_NAME
        My.Settings.SLOT6_LOCAL_SOURCE_NAME = SLOT6_LOCAL_SOURCE_NAME

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset Names")
        ' The field names use two-digit slot numbers (SLOT01) while the setting names use one
        ' digit (SLOT1), so slot-by-preset pairing depends on matching these names by hand: 6
        ' slots times 4 presets gives these 24 assignments.
        My.Settings.SLOT1_PRESET01_NAME = SLOT01_PRESET01_NAME
        My.Settings.SLOT1_PRESET02_NAME = SLOT01_PRESET02_NAME
        My.Settings.SLOT1_PRESET03_NAME = SLOT01_PRESET03_NAME
        My.Settings.SLOT1_PRESET04_NAME = SLOT01_PRESET04_NAME
        My.Settings.SLOT2_PRESET01_NAME = SLOT02_PRESET01_NAME
        My.Settings.SLOT2_PRESET02_NAME = SLOT02_PRESET02_NAME
        My.Settings.SLOT2_PRESET03_NAME = SLOT02_PRESET03_NAME
        My.Settings.SLOT2_PRESET04_NAME = SLOT02_PRESET04_NAME
        My.Settings.SLOT3_PRESET01_NAME = SLOT03_PRESET01_NAME
        My.Settings.SLOT3_PRESET02_NAME = SLOT03_PRESET02_NAME
        My.Settings.SLOT3_PRESET03_NAME = SLOT03_PRESET03_NAME
        My.Settings.SLOT3_PRESET04_NAME = SLOT03_PRESET04_NAME
        My.Settings.SLOT4_PRESET01_NAME = SLOT04_PRESET01_NAME
        My.Settings.SLOT4_PRESET02_NAME = SLOT04_PRESET02_NAME
        My.Settings.SLOT4_PRESET03_NAME = SLOT04_PRESET03_NAME
        My.Settings.SLOT4_PRESET04_NAME = SLOT04_PRESET04_NAME
        My.Settings.SLOT5_PRESET01_NAME = SLOT05_PRESET01_NAME
        My.Settings.SLOT5_PRESET02_NAME = SLOT05_PRESET02_NAME
        My.Settings.SLOT5_PRESET03_NAME = SLOT05_PRESET03_NAME
        My.Settings.SLOT5_PRESET04_NAME = SLOT05_PRESET04_NAME
        My.Settings.SLOT6_PRESET01_NAME = SLOT06_PRESET01_NAME
        My.Settings.SLOT6_PRESET02_NAME = SLOT06_PRESET02_NAME
        My.Settings.SLOT6_PRESET03_NAME = SLOT06_PRESET03_NAME
        My.Settings.SLOT6_PRESET04_NAME = SLOT06_PRESET04_NAME

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Currently Selected Build")
        ' Each slot's menu check state is stored separately, and nothing here enforces that only
        ' one slot is checked, so the settings keep whatever combination the menus show.
        My.Settings.SLOT1CHECK = HOME_SLOT1BUILDToolStripMenuItem1.Checked
        My.Settings.SLOT2CHECK = HOME_SLOT2BUILDToolStripMenuItem1.Checked
        My.Settings.SLOT3CHECK = HOME_SLOT3BUILDToolStripMenuItem1.Checked
        My.Settings.SLOT4CHECK = HOME_SLOT4BUILDToolStripMenuItem1.Checked
        My.Settings.SLOT5CHECK = HOME_SLOT5BUILDToolStripMenuItem1.Checked
        My.Settings.SLOT6CHECK = HOME_SLOT6BUILDToolStripMenuItem1.Checked
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Multi-Threading Preferences")
        ' The per-slot multi-threading flag is copied from its field, not from a control.
        My.Settings.SLOT1_MT_ON = SLOT1_MT_MODE
        My.Settings.SLOT2_MT_ON = SLOT2_MT_MODE
        My.Settings.SLOT3_MT_ON = SLOT3_MT_MODE
        My.Settings.SLOT4_MT_ON = SLOT4_MT_MODE
        My.Settings.SLOT5_MT_ON = SLOT5_MT_MODE
        My.Settings.SLOT6_MT_ON = SLOT6_MT_MODE

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving External App Paths")
        ' Several field names differ from their setting names, for example STEAMUSERPATH is saved
        ' as STEAMVRPATH and SRSUSERPATH as SRSPATH, so renaming either side means changing this
        ' mapping.
        My.Settings.STEAMVRPATH = STEAMUSERPATH
        My.Settings.OCULUSVRPATH = OCULUSUSERPATH
        My.Settings.TEAMSPEAKPATH = TEAMSPEAKUSERPATH
        My.Settings.TRACKIRPATH = TRACKIRUSERPATH
        My.Settings.SRSPATH = SRSUSERPATH
        My.Settings.OPENXRPATH = OpenXRUSERPATH
        My.Settings.OpenXRTOOLKITUSERPATH = OpenXRTOOLKITUSERPATH

        ' These check boxes store only whether each external app is selected. Their paths were
        ' saved just above.
        My.Settings.TRACKIR_SEL = CheckBox_TRACKIR.Checked
        My.Settings.TEAMSPEAK_SEL = CheckBox_TEAMSPEAK.Checked
        My.Settings.TACVIEW_SEL = CheckBox_TACVIEW.Checked
        My.Settings.SRS_SEL = CheckBox_SRS.Checked

        My.Settings.OpenXR_CHK = CheckBox_OPENXR_TOOLKIT.Checked
        My.Settings.OpenComposite_CHK = CheckBox_OpenComposite.Checked

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Custom App Settings")

        ' Each of the five custom apps is spread across five parallel settings (name, path, check
        ' box, parameters, working folder), tied together only by the shared index 01 to 05, so
        ' the indexes must stay aligned across all five blocks.
        My.Settings.CUS_01_NAME = CUS_01_APPNAME
        My.Settings.CUS_02_NAME = CUS_02_APPNAME
        My.Settings.CUS_03_NAME = CUS_03_APPNAME
        My.Settings.CUS_04_NAME = CUS_04_APPNAME
        My.Settings.CUS_05_NAME = CUS_05_APPNAME

        My.Settings.CUS_01_PATH = CUS_01_FILEPATH
        My.Settings.CUS_02_PATH = CUS_02_FILEPATH
        My.Settings.CUS_03_PATH = CUS_03_FILEPATH
        My.Settings.CUS_04_PATH = CUS_04_FILEPATH
        My.Settings.CUS_05_PATH = CUS_05_FILEPATH

        My.Settings.CUS01_CHK = CheckBox_CUS_01.Checked
        My.Settings.CUS02_CHK = CheckBox_CUS_02.Checked
        My.Settings.CUS03_CHK = CheckBox_CUS_03.Checked
        My.Settings.CUS04_CHK = CheckBox_CUS_04.Checked
        My.Settings.CUS05_CHK = CheckBox_CUS_05.Checked

        My.Settings.CUS01_PARAM = CUS_01_PARAM
        My.Settings.CUS02_PARAM = CUS_02_PARAM
        My.Settings.CUS03_PARAM = CUS_03_PARAM
        My.Settings.CUS04_PARAM = CUS_04_PARAM
        My.Settings.CUS05_PARAM = CUS_05_PARAM

        My.Settings.CUS_01_WORKDIR = CUS_01_WORKDIR
        My.Settings.CUS_02_WORKDIR = CUS_02_WORKDIR
        My.Settings.CUS_03_WORKDIR = CUS_03_WORKDIR
        My.Settings.CUS_04_WORKDIR = CUS_04_WORKDIR
        My.Settings.CUS_05_WORKDIR = CUS_05_WORKDIR

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Ded. Server / Launch Settings")
        ' The dedicated-server options are saved from the current Switched state of each switch.
        My.Settings.DED_SERV_STD = MetroSetSwitch_DEDSERV_STD.Switched
        My.Settings.DED_SERV_3D = MetroSetSwitch_DEDSERV_3DRENDERING.Switched
        My.Settings.DED_SERV_VR = MetroSetSwitch_DEDSERV_VRRENDERING.Switched
        My.Settings.DED_SERV_WEB = MetroSetSwitch_DEDSERV_WEBGUIMODE.Switched
        My.Settings.DED_SERV_WRITE = MetroSetSwitch_DEDSERV_CUSTWRITE.Switched
        ' The write-folder text is stored as typed, whether or not the custom-write switch is on.
        My.Settings.DED_SERV_WRITE_TXT = TextBox_WRITE_FOLDER.Text

        My.Settings.DCS_SCRIPTS = MetroSetSwitch_LAUNCH_SCRIPTS.Switched
        My.Settings.User_PARAMS = MetroSetSwitch_LAUNCH_PARAMS.Switched
        ' The launch parameter and script text boxes are saved raw, next to the switches that
        ' enable them, so a disabled option still keeps its text.
        My.Settings.User_PARAMS_VALUE = TextBox_LAUNCH_PARAMS.Text
        My.Settings.DCS_SCRIPTS_TXT = TextBox_LAUNCH_SCRIPTS.Text

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving VR Interface Settings")
        ' SelectedItem is typed as Object, so each of these assignments relies on implicit
        ' conversion to the setting's type. When no item is selected, the value passed is Nothing.
        My.Settings.RENDER_API = MetroSetComboBox_RENDER_API.SelectedItem
        My.Settings.RENDER_MODE = MetroSetComboBox_RENDER_MODE.SelectedItem
        My.Settings.RENDER_SIZE = MetroSetComboBox_RENDER_SIZE.SelectedItem
        My.Settings.RENDER_STREAM = MetroSetSwitch_MIRRORSTREAMOPT.Switched

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving App Behavior Settings")
        My.Settings.UserP_ENABLE = MetroSetSwitch_UserP_CUSTOM.Switched
        My.Settings.UserP_CUSTOM = UserP_CUSTOM_PATH
        My.Settings.APP_STARTUP = MetroSetSwitch_STARTUP.Switched
        My.Settings.APP_BEHAVE = MetroSetSwitch_RESTORE.Switched
        My.Settings.APP_NOTIFICATIONS = MetroSetSwitch_NOTIFICATIONS.Switched
        My.Settings.UpdateCheck = MetroSetSwitch_CHECKAPPUPDATE.Switched
        My.Settings.EXT_APP_LAUNCH = MetroSetSwitch_EXTAPPS.Switched
        My.Settings.MODS_PROMPT = MetroSetSwitch_USERMODS.Switched
        ' The theme comes from the THEME field, not from a control, unlike the switches around it.
        My.Settings.THEME_MODE = THEME
        My.Settings.TAB_STYLE = MetroSetSwitch_TAB_STYLE.Switched

        My.Settings.DEEP_SCAN = MetroSetSwitch_DEEPSCAN.Switched
        ' The picker's Value is a full DateTime, so the date part is stored along with the time of
        ' day.
        My.Settings.CustomSetTime = DateTimePicker_SCHEDULED_UPDATE_ALL.Value
        My.Settings.ScheduledTask = MetroSetSwitch_SCHEDULED_UPDATE_ALL.Switched


        My.Settings.MODULE_UNCHECK = MetroSetSwitch_UNCHECK_AFTER_INSTALL.Switched

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Updater Behavior Settings")
        My.Settings.LOAD_USER_LOCATION = MetroSetSwitch_USER_LOCATION.Switched
        ' The window position is captured only when the switch is on. Otherwise MainFormLocation
        ' keeps whatever was stored before.
        If MetroSetSwitch_USER_LOCATION.Switched = True Then
            My.Settings.MainFormLocation = Location
        End If
        My.Settings.UPDATER_LAUNCH = MetroSetSwitch_UPDATER_LAUNCH.Switched
        ' The launch mode is taken from the combo box's SelectedItem, with the same implicit
        ' conversion as the render settings.
        My.Settings.UPDATER_LAUNCH_MODE = MetroSetComboBox_LAUNCH_MODE.SelectedItem
        My.Settings.UPDATER_SILENT = MetroSetSwitch_UPDATER_SILENT.Switched
        My.Settings.ADV_UPDATE_CLEAR_CACHE = MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched
        My.Settings.ADV_UPDATER_SHADER_RECOMPILE = MetroSetSwitch_RECOMPILE_SHADERS.Switched
        My.Settings.LOCAL_SOURCE_ENABLED = MetroSetSwitch_LOCALSOURCE.Switched

        ' Each slot's local-source choice is read from its own menu item, separate from the global
        ' enable switch saved just above.
        My.Settings.LOCALSOURCE_SLOT1 = ToolStripMenuItem2_SLOT1.Checked
        My.Settings.LOCALSOURCE_SLOT2 = ToolStripMenuItem2_SLOT2.Checked
        My.Settings.LOCALSOURCE_SLOT3 = ToolStripMenuItem2_SLOT3.Checked
        My.Settings.LOCALSOURCE_SLOT4 = ToolStripMenuItem2_SLOT4.Checked
        My.Settings.LOCALSOURCE_SLOT5 = ToolStripMenuItem2_SLOT5.Checked
        My.Settings.LOCALSOURCE_SLOT6 = ToolStripMenuItem2_SLOT6.Checked
        ' The chosen preset per slot is copied from fields, pairing slot N with SLOTN_SETPRESET.
        My.Settings.SLOT1_SET_PRESET = SLOT1_SETPRESET
        My.Settings.SLOT2_SET_PRESET = SLOT2_SETPRESET
        My.Settings.SLOT3_SET_PRESET = SLOT3_SETPRESET
        My.Settings.SLOT4_SET_PRESET = SLOT4_SETPRESET
        My.Settings.SLOT5_SET_PRESET = SLOT5_SETPRESET
        My.Settings.SLOT6_SET_PRESET = SLOT6_SETPRESET

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving License Settings")

        ' Both license choices and the training language are stored from combo box selections, so
        ' an empty selection stores Nothing.
        My.Settings.LicenseA10C = MetroSetComboBox_A10C_License.SelectedItem
        My.Settings.LicenseKA50 = MetroSetComboBox_KA50_License.SelectedItem

        My.Settings.LanguageTRAIN = MetroSetComboBox_Train_LANG.SelectedItem

        ' The tray option is saved last among the settings, after the license group, though its
        ' position has no effect on the result.
        My.Settings.HIDETOTRAY = MetroSetSwitch_MIN_TO_TRAY.Switched

        ' These closing lines must be appended before the file write below, or they would be
        ' missing from the file. The "yyy" year pattern pads the year to at least three digits, so
        ' a four-digit year prints in full.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "## Session End ## | " & Format(Now, "MM/dd/yyy"))
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "------------------- | -----------------")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "DCS Updater GUI Utility - Log End")
        ' Passing False overwrites the file instead of appending, so it holds exactly the current
        ' text box contents, that is, the log of this session including the save entries above.
        ' The path is built by joining APP_UserP, a backslash and a fixed file name.
        My.Computer.FileSystem.WriteAllText(APP_UserP & "\ED Updater Utility v2.log", TextBox_LOG_NEWUI.Text, False)
    End Sub
End Class
