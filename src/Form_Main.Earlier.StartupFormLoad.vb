' Runs the main form's load sequence, which has six stages in order. It upgrades the stored user
' settings once, settles the profile folder and rotates the log files kept there, applies the
' saved theme, copies the saved settings into form controls and shared fields, and finally runs
' the monitor, network, external-app and process checks. Progress text goes to the splash form's
' label, and each step appends a log line built from the shared date, time and category strings.
' Most groups of settings sit in their own Try block, so a bad value skips only the rest of that
' block, logs a warning and usually adds one to LOAD_EX_COUNT. Fields filled early, such as
' APP_UserP, the slot names and the slot paths, are read by later sections of the same handler, so
' the order of the sections matters.
Imports System.IO

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Every step below runs synchronously on the UI thread inside the form's Load event. Slow
    ''' file, hardware, network or process checks therefore delay the point at which the window
    ''' first appears.
    ''' </summary>
    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ////////// INITIALIZE APP STARTUP //////////
        APP_STARTUP = "True"
        ' TIME is captured once here and concatenated into the log lines below. Lines written in
        ' this handler therefore carry this time string unless a called method changes TIME.
        TIME = TimeOfDay.ToString("hh:mm:ss tt")

        ' ////////// UPGRADE SETTINGS IF REQUIRED //////////
        Dim upgradeUser As Boolean = False
        ' UpgradeReq works as a run-once flag. When it is true, Upgrade pulls values from a
        ' previous version's user settings, the flag is cleared, and Save persists both changes,
        ' so the next start skips this block. The outcome is kept in upgradeUser rather than
        ' logged now, because the log box is cleared further down and a line written here would be
        ' lost.
        If My.Settings.UpgradeReq = True Then
            upgradeUser = True
            My.Settings.Upgrade()
            My.Settings.UpgradeReq = False
            My.Settings.Save()
        End If

        ' ////////// RESETING CONFIGURATION EDITOR VARIABLES //////////
        BUILD_SELECTED = "False"

        ' ////////// Defines Path to Users Program Folder/File ////////// 
        Try
            ' If any setting read in this Try fails, control jumps to the Catch, which logs two
            ' lines and shows the disabled label. APP_UserP then keeps whatever value it held on
            ' entry to this handler.
            UserP_CUSTOM_PATH = My.Settings.UserP_CUSTOM
            ' ////////// CHECK IF CUSTOM PATH IS ENABLED AND EXISTS ////////// 
            MetroSetSwitch_UserP_CUSTOM.Switched = CBool(My.Settings.UserP_ENABLE)
            ' In VB, comparing a String with Nothing is also true for an empty string. So a saved
            ' path of "" shows the disabled label exactly as a missing one does.
            If UserP_CUSTOM_PATH = Nothing Then
                MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
            End If
            ' The custom path becomes APP_UserP only when its folder exists and the switch is on.
            ' An existing folder with the switch off still shows its path on the label, but it is
            ' not used as the profile folder.
            If My.Computer.FileSystem.DirectoryExists(UserP_CUSTOM_PATH) Then
                MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: " & UserP_CUSTOM_PATH
                If MetroSetSwitch_UserP_CUSTOM.Switched = True Then
                    APP_UserP = UserP_CUSTOM_PATH
                End If
            End If
            MetroSetSwitch_UserP_CUSTOM.Switched = CBool(My.Settings.UserP_ENABLE)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "User Profile Settings Not Loaded")
            MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
        End Try

        ' ////////// CHECKS IF /My Program Files FOLDER EXISTS AND CREATES // //////////
        If My.Computer.FileSystem.DirectoryExists(APP_UserP) = False Then
            ' The profile folder and its Backup subfolder are both created before any file work,
            ' so the log rotation that follows has a folder to read from and write into.
            ' CreateDirectory also creates any missing parent folders along the path.
            My.Computer.FileSystem.CreateDirectory(APP_UserP)
        End If
        If My.Computer.FileSystem.DirectoryExists(APP_UserP & "\Backup") = False Then
            MkDir(APP_UserP & "\Backup")
        End If
        ' Log rotation, step one. The previous session's log is appended byte for byte to the
        ' .old.log file, which FileMode.Append creates if it is absent. The current log is deleted
        ' only after the Using block has closed that stream, so the delete runs only once the copy
        ' has finished without throwing.
        If My.Computer.FileSystem.FileExists(APP_UserP & "\ED Updater Utility v2.log") Then
            Dim LogFilePath As Object = APP_UserP & "\ED Updater Utility v2.log"
            Dim LogFilePathOld As Object = APP_UserP & "\ED Updater Utility v2.old.log"
            Using stream = New FileStream(LogFilePathOld, FileMode.Append)
                ' ReadAllBytes loads the whole previous log into memory before writing, so the
                ' copy takes one read and one write whatever the file's size.
                Dim data As Byte() = File.ReadAllBytes(LogFilePath)
                stream.Write(data, 0, data.Length)
            End Using
            My.Computer.FileSystem.DeleteFile(APP_UserP & "\ED Updater Utility v2.log")
        End If
        TextBox_LOG_NEWUI.Visible = True
        Timer_CLOCK.Start()

        ' ////////// SET THE APPLICATION VERSIONS TEXT LABELS ////////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "INITIALIZING APP......"
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, INITIALIZING LOG / APP FOLDERS"
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, INITIALIZING THEME"
        ' The title is built from the assembly version plus the result of GetFileVersionInfo on
        ' the executable in the application folder. The header label on the next line repeats the
        ' same string.
        Me.Text = "DCS Updater / Launcher GUI Utility, Version: " + Me.GetType.Assembly.GetName.Version.ToString + ", Build: " + GetFileVersionInfo(My.Application.Info.DirectoryPath & "\DCS Updater GUI Utility.exe").ToString
        MetroSetLabel_HEADER_LABEL.Text = "DCS Updater / Launcher GUI Utility, Version: " + Me.GetType.Assembly.GetName.Version.ToString + ", Build: " + GetFileVersionInfo(My.Application.Info.DirectoryPath & "\DCS Updater GUI Utility.exe").ToString
        ' Clearing the box discards every line appended earlier in this handler, including the two
        ' profile-setting errors from the first Catch. From here on, the log text starts with the
        ' log-start line.
        TextBox_LOG_NEWUI.Clear()
        TextBox_LOG_NEWUI.Text = CUR_DATE & TIME & CAT_APP & "DCS Updater GUI Utility - Log Start"
        ' The upgrade notice is written only now, after the clear, using the flag saved at the top
        ' of the handler.
        If upgradeUser = True Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "Upgrading User.Settings")
        End If

        ' ////////// CHECKS IF CUSTOM PROFILE PATH IS ENABLED ////////// 
        If MetroSetSwitch_UserP_CUSTOM.Switched = True Then
            Try
                ' ////////// CHECK IF CUSTOM PATH IS ENABLED AND EXISTS ////////// 
                If UserP_CUSTOM_PATH = Nothing Then
                    APP_UserP = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
                    MetroSetSwitch_UserP_CUSTOM.Switched = False
                    MetroSetSwitch_UserP_CUSTOM.Enabled = False
                    MetroSetLabel_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "Using Default Windows Profile Path")
                Else
                    CUS_PROFILE_CHECK()
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Custom User Profile Path Not Loaded")
                ' Any exception from the branch above, including one thrown inside
                ' CUS_PROFILE_CHECK, lands here, is logged as two lines, and is counted.
                LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            End Try
        Else
            ' With the switch off, APP_UserP is not touched in this section, and the two lines
            ' only record that the default profile path is in use.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "Custom User Profile Path Disabled")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "Using Default Windows Profile Path")
        End If

        ' ////////// SET THEMES ////////// 
        THEME = My.Settings.THEME_MODE
        ' An empty saved theme defaults to Light. Each stored value maps to one SET_THEME_ call
        ' and to a combo-box item whose text often differs; for example, a saved "Navy" runs
        ' SET_THEME_NAVY and selects "BLUE ANGELS". A value that matches none of the twelve
        ' branches applies no theme and leaves the combo selection as it was.
        If THEME = "" Then
            THEME = "Light"
        End If

        If THEME = "Light" Then
            SET_THEME_LIGHT()
            MetroSetComboBox_THEME.SelectedItem = "LIGHT"
        ElseIf THEME = "Dark" Then
            SET_THEME_DARK()
            MetroSetComboBox_THEME.SelectedItem = "DARK"
        ElseIf THEME = "Navy" Then
            SET_THEME_NAVY()
            MetroSetComboBox_THEME.SelectedItem = "BLUE ANGELS"
        ElseIf THEME = "Army" Then
            SET_THEME_ARMY()
            MetroSetComboBox_THEME.SelectedItem = "ARMY OLIVE"
        ElseIf THEME = "USAF" Then
            SET_THEME_USAF()
            MetroSetComboBox_THEME.SelectedItem = "AIRFORCE BLUE"
        ElseIf THEME = "TRON" Then
            SET_THEME_TRON()
            MetroSetComboBox_THEME.SelectedItem = "TRON"
        ElseIf THEME = "MATRIX" Then
            SET_THEME_MATRIX()
            MetroSetComboBox_THEME.SelectedItem = "THE MATRIX"
        ElseIf THEME = "ED MSN EDITOR" Then
            SET_THEME_ED_MSN_EDITOR()
            MetroSetComboBox_THEME.SelectedItem = "MISSION EDITOR"
        ElseIf THEME = "SOFT BLUE" Then
            SET_THEME_SOFT_BLUE()
            MetroSetComboBox_THEME.SelectedItem = "SOFT BLUE"
        ElseIf THEME = "STEEL" Then
            SET_THEME_STEEL()
            MetroSetComboBox_THEME.SelectedItem = "STEEL"
        ElseIf THEME = "USNF" Then
            SET_THEME_USNF()
            MetroSetComboBox_THEME.SelectedItem = "CLASSIC USNF"
        ElseIf THEME = "TEAM RED" Then
            SET_THEME_TEAMRED()
            MetroSetComboBox_THEME.SelectedItem = "TEAM RED"
        End If

        ' ////////// HARDWARE SCANNER FOR GPU AND CPU INFO ////////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, SCANNING SYSTEM HARDWARE"
        ' The session header and the dashed footer bracket whatever GET_HARDWARE_INFO writes, so
        ' its output appears as a framed block in the log. The "yyy" year specifier prints the
        ' year with at least three digits.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "[[ Session Start | " & Format(Now, "MM/dd/yyy") & " | " & TIME & " Local Time ]]")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "[[-- HARDWARE  --|-- SYSTEM --|-- INFORMATION ---------]]")
        GET_HARDWARE_INFO()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "[[---------------|------------|------------------------]]")

        ' ////////// GET APP VERSION FROM GUI ATTRIBUTES ////////// 
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\DCS Updater GUI Utility.exe") Then
            Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, RETRIEVING APP VERSION"
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "DCS/ED Updater/Launcher GUI Utility by TellaTo")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Application Version: " & Me.GetType.Assembly.GetName.Version.ToString)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Application Build: " & GetFileVersionInfo(My.Application.Info.DirectoryPath & "\DCS Updater GUI Utility.exe").ToString)
            SYSTRAY_APPVERSIONToolStripMenuItem.Text = "ED Updater / Launcher GUI Utility Version: " + Me.GetType.Assembly.GetName.Version.ToString
        End If

        ' ///////// RESETS EXCEPTION COUNT VARIABLE AND CONTINUES LOADING USER SETTINGS ///////// 
        LOAD_EX_COUNT = 0

        ' ////////// INITIALIZE APPLICATION ELEMENTS ////////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, INITIALIZING APP UI ELEMENTS"
        ' The status text, the elapsed-time label and all six slot buttons start from a neutral
        ' state. Each slot button shows the NONE_BANNER image until other code sets a different
        ' one.
        Label_STATUS.Text = "SIM STATUS : IDLE"
        SYSTRAY_SIMSTATUSToolStripMenuItem.Text = "SIM STATUS: IDLE"
        Label_ELAPSED.Text = "Elapsed Time: 0 hr : 0 min : 0 sec"
        Button_SLOT1.BackgroundImage = My.Resources.NONE_BANNER
        Button_SLOT2.BackgroundImage = My.Resources.NONE_BANNER
        Button_SLOT3.BackgroundImage = My.Resources.NONE_BANNER
        Button_SLOT4.BackgroundImage = My.Resources.NONE_BANNER
        Button_SLOT5.BackgroundImage = My.Resources.NONE_BANNER
        Button_SLOT6.BackgroundImage = My.Resources.NONE_BANNER
        ' Each of the four tab controls is forced to a fixed starting page, whatever page was left
        ' selected in the designer.
        MetroSetTabControl_MAIN.SelectedTab = TAB_CONTROL_MAIN_HOME
        MetroSetTabControl_MODULES.SelectedTab = TAB_CONTROL_MODULE_HOME
        MetroSetTabControl_BUILD_MGMNT.SelectedTab = TAB_CONTROL_BUILD_MGMENT_SIM
        MetroSetTabControl_OPTIONS_EDITOR.SelectedTab = TAB_CONTROL_OPTIONS_HOME
        ' AutoSize is turned off before the size is set, because an auto-sized check box
        ' recomputes its own width and height. The same 140 by 24 size is then applied to the
        ' matching check box on Form_Mini so that both forms lay it out alike.
        CheckBox_MT_MODE_ENABLE.AutoSize = False
        CheckBox_MT_MODE_ENABLE.Width = 140
        CheckBox_MT_MODE_ENABLE.Height = 24
        Form_Mini.CheckBox_MT_MODE_ENABLE.AutoSize = False
        Form_Mini.CheckBox_MT_MODE_ENABLE.Width = 140
        Form_Mini.CheckBox_MT_MODE_ENABLE.Height = 24

        ' ////////// SET LANGUAGES AND LICENSE INFORMATION ////////// 
        '<----------------- LANGUAGE CHANGE SEC ->
        If MetroSetComboBox_LOCALIZATIONS.SelectedItem = "" Then
            ' When no localization is selected, the two change-to labels show placeholder text
            ' instead of a locale.
            MetroSetLabel_CHANGETO_LOCALE.Text = "NA"
            MetroSetLabel_CHANGETO_LOCALE_NAME.Text = "Select A Localization"
        End If

        Splash_Form.Label_SPLASH_LOADING.Text = "Loading, Application User Settings"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading User.Settings")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading User License Settings")
        Try
            ' The three selections are taken straight from settings. If any read fails, the rest
            ' are skipped and counted as one exception. The empty-selection checks that follow
            ' then fill in defaults in either case.
            MetroSetComboBox_A10C_License.SelectedItem = My.Settings.LicenseA10C
            MetroSetComboBox_KA50_License.SelectedItem = My.Settings.LicenseKA50
            MetroSetComboBox_Train_LANG.SelectedItem = My.Settings.LanguageTRAIN
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "User License Settings Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' Each of the three boxes falls back to "English License" when its selection compares
        ' equal to an empty string. The training-language box uses that same string as its
        ' default.
        If MetroSetComboBox_A10C_License.SelectedItem = "" Then
            MetroSetComboBox_A10C_License.SelectedItem = "English License"
        End If
        If MetroSetComboBox_KA50_License.SelectedItem = "" Then
            MetroSetComboBox_KA50_License.SelectedItem = "English License"
        End If
        If MetroSetComboBox_Train_LANG.SelectedItem = "" Then
            MetroSetComboBox_Train_LANG.SelectedItem = "English License"
        End If

        ' ////////// SET USER.SETTINGS FOR NOTIFICATIONS AND STARTUP SETTINGS ////////// 
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading App Behavior Settings")
            ' Each CBool throws if its setting cannot be converted to a Boolean. The Catch then
            ' skips every assignment after the failing one, so later switches in this block keep
            ' their current state.
            MetroSetSwitch_USER_LOCATION.Switched = CBool(My.Settings.LOAD_USER_LOCATION)
            If MetroSetSwitch_USER_LOCATION.Switched = True Then
                ' The window position is restored from MainFormLocation only when the saved switch
                ' is on. Otherwise the form keeps the position it already has.
                Me.Location = My.Settings.MainFormLocation
            End If
            MetroSetSwitch_STARTUP.Switched = CBool(My.Settings.APP_STARTUP)
            MetroSetSwitch_RESTORE.Switched = CBool(My.Settings.APP_BEHAVE)
            MetroSetSwitch_NOTIFICATIONS.Switched = CBool(My.Settings.APP_NOTIFICATIONS)
            MetroSetSwitch_MIN_TO_TRAY.Switched = CBool(My.Settings.HIDETOTRAY)
            MetroSetSwitch_CHECKAPPUPDATE.Switched = CBool(My.Settings.UpdateCheck)
            MetroSetSwitch_EXTAPPS.Switched = CBool(My.Settings.EXT_APP_LAUNCH)
            MetroSetSwitch_USERMODS.Switched = CBool(My.Settings.MODS_PROMPT)
            MetroSetSwitch_DEEPSCAN.Switched = CBool(My.Settings.DEEP_SCAN)
            MetroSetSwitch_TAB_STYLE.Switched = CBool(My.Settings.TAB_STYLE)
            ' CDate converts the stored schedule time. A value it cannot convert ends the block
            ' here, so the scheduled-update switch and the uncheck-after-install switch are not
            ' loaded from settings.
            DateTimePicker_SCHEDULED_UPDATE_ALL.Value = CDate(My.Settings.CustomSetTime)
            MetroSetSwitch_SCHEDULED_UPDATE_ALL.Switched = CBool(My.Settings.ScheduledTask)
            MetroSetSwitch_UNCHECK_AFTER_INSTALL.Switched = CBool(My.Settings.MODULE_UNCHECK)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "App Behavior Settings Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' ////////// CONTINUES LOADING USER.SETTINGS FOR APPLICATION BUILDS AND CUSTOM SLOTS ////////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, SIM AND USER PROFILE PATHS"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Build Paths")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading SLOT #1 NAME")

        Try
            ' Slots 1 to 6 each get the same three steps: the name, the sim path, then the
            ' saved-games path. An empty name becomes "SIM BUILD SLOT #n". An empty path becomes
            ' the placeholder "Not Configured", which the last-selected-build section later treats
            ' as a folder that does not exist. Failures reading a name are logged but not counted.
            If My.Settings.SLOT1_NAME = "" Then
                SLOT1_BUILDNAME = "SIM BUILD SLOT #1"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Slot #1, Name Empty or Default Set")
            Else
                SLOT1_BUILDNAME = My.Settings.SLOT1_NAME
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "SLOT #1 NAME LOADED")
                ' The slot name itself is logged on its own line, so a renamed slot shows its
                ' user-chosen text in the log.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT1_BUILDNAME)
            End If
        Catch ex As Exception
            ' A failed name read leaves SLOT1_BUILDNAME with the value it held on entry, because
            ' neither branch above has run.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception Slot #1 Name Empty or Default Set")
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Sim Slot #1")

        Try
            If My.Settings.SLOT1_MN_PATH = "" Then
                SLOT1_BUILDPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Sim Slot #1, Paths Empty or Invalid")
            Else
                ' The stored sim path is taken as is. Whether its folder exists is checked only
                ' later, in the last-selected-build section.
                SLOT1_BUILDPATH = My.Settings.SLOT1_MN_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Sim Slot #1 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #1 Sim Path Empty or Invalid")
            ' Each path failure, in this slot and the later ones, adds 1, so the total is a count
            ' of failures.
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT1_BUILDPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Saved Games Slot #1")

        Try
            If My.Settings.SLOT1_SG_PATH = "" Then
                SLOT1_SGPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Saved Games Slot #1, Paths Empty or Invalid")
            Else
                ' The saved-games path is likewise stored without checking that its folder exists.
                SLOT1_SGPATH = My.Settings.SLOT1_SG_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Saved Games Slot #1 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #1 Build Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT1_SGPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading SLOT #2 NAME")

        Try
            ' This uses the same fallback as slot 1, with the slot number in the default name: an
            ' empty SLOT2_NAME gives "SIM BUILD SLOT #2".
            If My.Settings.SLOT2_NAME = "" Then
                SLOT2_BUILDNAME = "SIM BUILD SLOT #2"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Slot #2, Name Empty or Default Set")
            Else
                SLOT2_BUILDNAME = My.Settings.SLOT2_NAME
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "SLOT #2 NAME LOADED")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT2_BUILDNAME)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #2 Name Empty or Default Set")
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Sim Slot #2")

        Try
            ' An empty SLOT2_MN_PATH sets the placeholder and writes a skip line instead of a
            ' loaded line.
            If My.Settings.SLOT2_MN_PATH = "" Then
                SLOT2_BUILDPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Sim Slot #2, Paths Empty or Invalid")
            Else
                SLOT2_BUILDPATH = My.Settings.SLOT2_MN_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Sim Slot #2 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #2 Sim Path Empty or Invalid")
            ' Adds 1, like every other slot's path failures.
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT2_BUILDPATH = "Not Configured"
        End Try
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Saved Games Slot #2")

        Try
            ' As for slot 1, the placeholder is also set in the Catch, so after this block
            ' SLOT2_SGPATH is always either the saved text or "Not Configured".
            If My.Settings.SLOT2_SG_PATH = "" Then
                SLOT2_SGPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Saved Games Slot #2, Paths Empty or Invalid")
            Else
                SLOT2_SGPATH = My.Settings.SLOT2_SG_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Saved Games Slot #2 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #2 Build Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT2_SGPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading SLOT #3 NAME")

        Try
            ' Slot 3 repeats the same name, sim-path and saved-games sequence; its defaults carry
            ' the number 3.
            If My.Settings.SLOT3_NAME = "" Then
                SLOT3_BUILDNAME = "SIM BUILD SLOT #3"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Slot #3, Name Empty or Default Set")
            Else
                SLOT3_BUILDNAME = My.Settings.SLOT3_NAME
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "SLOT #3 NAME LOADED")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT3_BUILDNAME)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #3 Name Empty or Default Set")
        End Try
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Sim Slot #3")

        Try
            ' This block and the next follow the slot 1 pattern exactly: empty becomes "Not
            ' Configured", and a failed read is counted and also set to the placeholder.
            If My.Settings.SLOT3_MN_PATH = "" Then
                SLOT3_BUILDPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Sim Slot #3, Paths Empty or Invalid")
            Else
                SLOT3_BUILDPATH = My.Settings.SLOT3_MN_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Sim Slot #3 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #3 Sim Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT3_BUILDPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Saved Games Slot #3")

        Try
            If My.Settings.SLOT3_SG_PATH = "" Then
                SLOT3_SGPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Saved Games Slot #3, Paths Empty or Invalid")
            Else
                SLOT3_SGPATH = My.Settings.SLOT3_SG_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Saved Games Slot #3 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #3 Build Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT3_SGPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading SLOT #4 NAME")

        Try
            ' Slot 4 name: an empty value gives "SIM BUILD SLOT #4", and a failed read is logged
            ' but not counted.
            If My.Settings.SLOT4_NAME = "" Then
                SLOT4_BUILDNAME = "SIM BUILD SLOT #4"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Slot #4, Name Empty or Default Set")
            Else
                SLOT4_BUILDNAME = My.Settings.SLOT4_NAME
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "SLOT #4 NAME LOADED")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT4_BUILDNAME)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #4 Name Empty or Default Set")
        End Try
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Sim Slot #4")

        Try
            ' The slot 4 sim and saved-games paths follow the same empty-to-placeholder rule as
            ' the earlier slots.
            If My.Settings.SLOT4_MN_PATH = "" Then
                SLOT4_BUILDPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Sim Slot #4, Paths Empty or Invalid")
            Else
                SLOT4_BUILDPATH = My.Settings.SLOT4_MN_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Sim Slot #4 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #4 Sim Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT4_BUILDPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Saved Games Slot #4")

        Try
            If My.Settings.SLOT4_SG_PATH = "" Then
                SLOT4_SGPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Saved Games Slot #4, Paths Empty or Invalid")
            Else
                SLOT4_SGPATH = My.Settings.SLOT4_SG_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Saved Games Slot #4 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #4 Build Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT4_SGPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading SLOT #5 NAME")

        Try
            ' Slot 5 name: an empty value gives "SIM BUILD SLOT #5".
            If My.Settings.SLOT5_NAME = "" Then
                SLOT5_BUILDNAME = "SIM BUILD SLOT #5"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Slot #5, Name Empty or Default Set")
            Else
                SLOT5_BUILDNAME = My.Settings.SLOT5_NAME
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "SLOT #5 NAME LOADED")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT5_BUILDNAME)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #5 Name Empty or Default Set")
        End Try
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Sim Slot #5")

        Try
            ' Slot 5 paths: each failure adds one to LOAD_EX_COUNT and leaves the placeholder in
            ' place.
            If My.Settings.SLOT5_MN_PATH = "" Then
                SLOT5_BUILDPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Sim Slot #5, Paths Empty or Invalid")
            Else
                SLOT5_BUILDPATH = My.Settings.SLOT5_MN_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Sim Slot #5 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #5 Sim Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT5_BUILDPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Saved Games Slot #5")

        Try
            If My.Settings.SLOT5_SG_PATH = "" Then
                SLOT5_SGPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Saved Games Slot #5, Paths Empty or Invalid")
            Else
                SLOT5_SGPATH = My.Settings.SLOT5_SG_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Saved Games Slot #5 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #5 Build Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT5_SGPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading SLOT #6 NAME")

        Try
            ' Slot 6 name: an empty value gives "SIM BUILD SLOT #6".
            If My.Settings.SLOT6_NAME = "" Then
                SLOT6_BUILDNAME = "SIM BUILD SLOT #6"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Slot #6, Name Empty or Default Set")
            Else
                SLOT6_BUILDNAME = My.Settings.SLOT6_NAME
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "SLOT #6 NAME LOADED")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT6_BUILDNAME)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #6 Name Empty or Default Set")
        End Try
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Sim Slot #6")

        Try
            ' Slot 6 paths are the last of the per-slot path reads; after this point all twelve
            ' path fields hold either saved text or "Not Configured".
            If My.Settings.SLOT6_MN_PATH = "" Then
                SLOT6_BUILDPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Sim Slot #6, Paths Empty or Invalid")
            Else
                SLOT6_BUILDPATH = My.Settings.SLOT6_MN_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Sim Slot #6 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #6 Sim Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT6_BUILDPATH = "Not Configured"
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Saved Games Slot #6")

        Try
            If My.Settings.SLOT6_SG_PATH = "" Then
                SLOT6_SGPATH = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Saved Games Slot #6, Paths Empty or Invalid")
            Else
                SLOT6_SGPATH = My.Settings.SLOT6_SG_PATH
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Saved Games Slot #6 Loaded")
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Slot #6 Build Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SLOT6_SGPATH = "Not Configured"
        End Try

        ' ////////// LOADS UPDATE PRESET NAMES FOR ALL SLOTS ////////// 

        Try
            ' All twenty-four preset names share this one Try, so a failure on any name leaves
            ' every later name unread and adds only one to the count. An empty name falls back to
            ' "Preset #1" to "Preset #4" by its position within the slot; for example, an empty
            ' SLOT3_PRESET02_NAME gives SLOT03_PRESET02_NAME = "Preset #2". The settings use
            ' one-digit slot numbers, while the fields use two digits.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Preset Names")

            If My.Settings.SLOT1_PRESET01_NAME = "" Then
                SLOT01_PRESET01_NAME = "Preset #1"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #1, Preset #1 Name Empty, Using Default")
            Else
                SLOT01_PRESET01_NAME = My.Settings.SLOT1_PRESET01_NAME
            End If

            If My.Settings.SLOT1_PRESET02_NAME = "" Then
                SLOT01_PRESET02_NAME = "Preset #2"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #1, Preset #2 Name Empty, Using Default")
            Else
                SLOT01_PRESET02_NAME = My.Settings.SLOT1_PRESET02_NAME
            End If

            If My.Settings.SLOT1_PRESET03_NAME = "" Then
                SLOT01_PRESET03_NAME = "Preset #3"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #1, Preset #3 Name Empty, Using Default")
            Else
                SLOT01_PRESET03_NAME = My.Settings.SLOT1_PRESET03_NAME
            End If

            If My.Settings.SLOT1_PRESET04_NAME = "" Then
                SLOT01_PRESET04_NAME = "Preset #4"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #1, Preset #4 Name Empty, Using Default")
            Else
                SLOT01_PRESET04_NAME = My.Settings.SLOT1_PRESET04_NAME
            End If

            ' The slot 2 presets use the same four defaults as slot 1. Only the log text and the
            ' field names change.
            If My.Settings.SLOT2_PRESET01_NAME = "" Then
                SLOT02_PRESET01_NAME = "Preset #1"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #2, Preset #1 Name Empty, Using Default")
            Else
                SLOT02_PRESET01_NAME = My.Settings.SLOT2_PRESET01_NAME
            End If

            If My.Settings.SLOT2_PRESET02_NAME = "" Then
                SLOT02_PRESET02_NAME = "Preset #2"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #2, Preset #2 Name Empty, Using Default")
            Else
                SLOT02_PRESET02_NAME = My.Settings.SLOT2_PRESET02_NAME
            End If

            If My.Settings.SLOT2_PRESET03_NAME = "" Then
                SLOT02_PRESET03_NAME = "Preset #3"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #2, Preset #3 Name Empty, Using Default")
            Else
                SLOT02_PRESET03_NAME = My.Settings.SLOT2_PRESET03_NAME
            End If

            If My.Settings.SLOT2_PRESET04_NAME = "" Then
                SLOT02_PRESET04_NAME = "Preset #4"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #2, Preset #4 Name Empty, Using Default")
            Else
                SLOT02_PRESET04_NAME = My.Settings.SLOT2_PRESET04_NAME
            End If

            ' Slot 3 presets: a failure here also skips the slots 4 to 6 presets, since they
            ' follow inside the same Try.
            If My.Settings.SLOT3_PRESET01_NAME = "" Then
                SLOT03_PRESET01_NAME = "Preset #1"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #3, Preset #1 Name Empty, Using Default")
            Else
                SLOT03_PRESET01_NAME = My.Settings.SLOT3_PRESET01_NAME
            End If

            If My.Settings.SLOT3_PRESET02_NAME = "" Then
                SLOT03_PRESET02_NAME = "Preset #2"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #3, Preset #2 Name Empty, Using Default")
            Else
                SLOT03_PRESET02_NAME = My.Settings.SLOT3_PRESET02_NAME
            End If

            If My.Settings.SLOT3_PRESET03_NAME = "" Then
                SLOT03_PRESET03_NAME = "Preset #3"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #3, Preset #3 Name Empty, Using Default")
            Else
                SLOT03_PRESET03_NAME = My.Settings.SLOT3_PRESET03_NAME
            End If

            If My.Settings.SLOT3_PRESET04_NAME = "" Then
                SLOT03_PRESET04_NAME = "Preset #4"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #3, Preset #4 Name Empty, Using Default")
            Else
                SLOT03_PRESET04_NAME = My.Settings.SLOT3_PRESET04_NAME
            End If

            ' Slot 4 presets follow the same empty-to-default rule.
            If My.Settings.SLOT4_PRESET01_NAME = "" Then
                SLOT04_PRESET01_NAME = "Preset #1"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #4, Preset #1 Name Empty, Using Default")
            Else
                SLOT04_PRESET01_NAME = My.Settings.SLOT4_PRESET01_NAME
            End If

            If My.Settings.SLOT4_PRESET02_NAME = "" Then
                SLOT04_PRESET02_NAME = "Preset #2"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #4, Preset #2 Name Empty, Using Default")
            Else
                SLOT04_PRESET02_NAME = My.Settings.SLOT4_PRESET02_NAME
            End If

            If My.Settings.SLOT4_PRESET03_NAME = "" Then
                SLOT04_PRESET03_NAME = "Preset #3"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #4, Preset #3 Name Empty, Using Default")
            Else
                SLOT04_PRESET03_NAME = My.Settings.SLOT4_PRESET03_NAME
            End If

            If My.Settings.SLOT4_PRESET04_NAME = "" Then
                SLOT04_PRESET04_NAME = "Preset #4"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #4, Preset #4 Name Empty, Using Default")
            Else
                SLOT04_PRESET04_NAME = My.Settings.SLOT4_PRESET04_NAME
            End If

            ' Slot 5 presets follow the same empty-to-default rule.
            If My.Settings.SLOT5_PRESET01_NAME = "" Then
                SLOT05_PRESET01_NAME = "Preset #1"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #5, Preset #1 Name Empty, Using Default")
            Else
                SLOT05_PRESET01_NAME = My.Settings.SLOT5_PRESET01_NAME
            End If

            If My.Settings.SLOT5_PRESET02_NAME = "" Then
                SLOT05_PRESET02_NAME = "Preset #2"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #5, Preset #2 Name Empty, Using Default")
            Else
                SLOT05_PRESET02_NAME = My.Settings.SLOT5_PRESET02_NAME
            End If

            If My.Settings.SLOT5_PRESET03_NAME = "" Then
                SLOT05_PRESET03_NAME = "Preset #3"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #5, Preset #3 Name Empty, Using Default")
            Else
                SLOT05_PRESET03_NAME = My.Settings.SLOT5_PRESET03_NAME
            End If

            If My.Settings.SLOT5_PRESET04_NAME = "" Then
                SLOT05_PRESET04_NAME = "Preset #4"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #5, Preset #4 Name Empty, Using Default")
            Else
                SLOT05_PRESET04_NAME = My.Settings.SLOT5_PRESET04_NAME
            End If

            ' Slot 6 presets are the last in the shared Try. Reaching the end of this block means
            ' all twenty-four preset names were set.
            If My.Settings.SLOT6_PRESET01_NAME = "" Then
                SLOT06_PRESET01_NAME = "Preset #1"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #6, Preset #1 Name Empty, Using Default")
            Else
                SLOT06_PRESET01_NAME = My.Settings.SLOT6_PRESET01_NAME
            End If

            If My.Settings.SLOT6_PRESET02_NAME = "" Then
                SLOT06_PRESET02_NAME = "Preset #2"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #6, Preset #2 Name Empty, Using Default")
            Else
                SLOT06_PRESET02_NAME = My.Settings.SLOT6_PRESET02_NAME
            End If

            If My.Settings.SLOT6_PRESET03_NAME = "" Then
                SLOT06_PRESET03_NAME = "Preset #3"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #6, Preset #3 Name Empty, Using Default")
            Else
                SLOT06_PRESET03_NAME = My.Settings.SLOT6_PRESET03_NAME
            End If

            If My.Settings.SLOT6_PRESET04_NAME = "" Then
                SLOT06_PRESET04_NAME = "Preset #4"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Slot #6, Preset #4 Name Empty, Using Default")
            Else
                SLOT06_PRESET04_NAME = My.Settings.SLOT6_PRESET04_NAME
            End If

        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Exception, Saved Preset Names Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' ////////// LOADS SAVED GAMES BACKUP FOLDER ////////// 
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading SG BACKUP FOLDER")
        Try
            ' An empty setting first becomes "Not Configured". The existence check below then also
            ' turns any path whose folder is missing into the placeholder. On the normal path,
            ' SG_BACKUP_FOLDER therefore ends as either an existing folder or the placeholder, and
            ' the label shows that final value.
            If My.Settings.SG_BACKUP_FOLDER = "" Then
                SG_BACKUP_FOLDER = "Not Configured"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SKP & "Skipping Saved Games Backup Folder, Paths Empty or Invalid")
            Else
                SG_BACKUP_FOLDER = My.Settings.SG_BACKUP_FOLDER
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Saved Game Backup Folder Loaded")
            End If
            ' "Not Configured" is a relative path, so it normally fails this check and falls into
            ' the Else branch, which leaves the same placeholder on the label.
            If My.Computer.FileSystem.DirectoryExists(SG_BACKUP_FOLDER) Then
                MetroSetLabel_SG_BACKUP_FOLDER.Text = "Backup Folder Path: " & SG_BACKUP_FOLDER
            Else
                SG_BACKUP_FOLDER = "Not Configured"
                MetroSetLabel_SG_BACKUP_FOLDER.Text = "Backup Folder Path: " & SG_BACKUP_FOLDER
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Exception, Saved Game Backup Path Empty or Invalid")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
            SG_BACKUP_FOLDER = "Not Configured"
        End Try

        ' ////////// LOADS EXTERNAL APP SETTINGS ////////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, EXTERNAL APPLICATION SETTINGS"
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading External App Settings")
            ' The external-application paths are copied as stored, with no existence checks at
            ' this point. The related *_CHECK calls near the end of this handler run only after
            ' these fields have been set.
            STEAMUSERPATH = My.Settings.STEAMVRPATH
            OCULUSUSERPATH = My.Settings.OCULUSVRPATH
            TEAMSPEAKUSERPATH = My.Settings.TEAMSPEAKPATH
            TRACKIRUSERPATH = My.Settings.TRACKIRPATH
            TACVIEWUSERPATH = My.Settings.TACVIEWPATH
            SRSUSERPATH = My.Settings.SRSPATH
            OpenXRUSERPATH = My.Settings.OPENXRPATH
            OpenXRTOOLKITUSERPATH = My.Settings.OpenXRTOOLKITUSERPATH
            ' The six check boxes follow the same CBool rule. A conversion failure stops at that
            ' box, and the boxes after it are not loaded.
            CheckBox_TRACKIR.Checked = CBool(My.Settings.TRACKIR_SEL)
            CheckBox_TEAMSPEAK.Checked = CBool(My.Settings.TEAMSPEAK_SEL)
            CheckBox_TACVIEW.Checked = CBool(My.Settings.TACVIEW_SEL)
            CheckBox_SRS.Checked = CBool(My.Settings.SRS_SEL)
            CheckBox_OpenComposite.Checked = CBool(My.Settings.OpenComposite_CHK)
            CheckBox_OPENXR_TOOLKIT.Checked = CBool(My.Settings.OpenXR_CHK)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "External App Settings Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' Loads Custom GUI App Info and Settings
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Custom App Info")
            ' The names, paths, parameters and working directories of the five custom apps are
            ' copied first. The paths, parameters and working directories are shown in tooltips
            ' exactly as stored, so an empty value produces a tooltip that ends right after the
            ' colon and space.
            CUS_01_APPNAME = My.Settings.CUS_01_NAME
            CUS_02_APPNAME = My.Settings.CUS_02_NAME
            CUS_03_APPNAME = My.Settings.CUS_03_NAME
            CUS_04_APPNAME = My.Settings.CUS_04_NAME
            CUS_05_APPNAME = My.Settings.CUS_05_NAME

            CUS_01_FILEPATH = My.Settings.CUS_01_PATH
            CUS_02_FILEPATH = My.Settings.CUS_02_PATH
            CUS_03_FILEPATH = My.Settings.CUS_03_PATH
            CUS_04_FILEPATH = My.Settings.CUS_04_PATH
            CUS_05_FILEPATH = My.Settings.CUS_05_PATH

            ToolTip1.SetToolTip(Button_BROWSE_CUS_01_1, "Current Program Directory: " & CUS_01_FILEPATH)
            ToolTip1.SetToolTip(Button_BROWSE_CUS_02_1, "Current Program Directory: " & CUS_02_FILEPATH)
            ToolTip1.SetToolTip(Button_BROWSE_CUS_03_1, "Current Program Directory: " & CUS_03_FILEPATH)
            ToolTip1.SetToolTip(Button_BROWSE_CUS_04_1, "Current Program Directory: " & CUS_04_FILEPATH)
            ToolTip1.SetToolTip(Button_BROWSE_CUS_05_1, "Current Program Directory: " & CUS_05_FILEPATH)

            CUS_01_PARAM = My.Settings.CUS01_PARAM
            CUS_02_PARAM = My.Settings.CUS02_PARAM
            CUS_03_PARAM = My.Settings.CUS03_PARAM
            CUS_04_PARAM = My.Settings.CUS04_PARAM
            CUS_05_PARAM = My.Settings.CUS05_PARAM

            ToolTip1.SetToolTip(Button_CUS_01_PARAMS_1, "Current Parameters: " & CUS_01_PARAM)
            ToolTip1.SetToolTip(Button_CUS_02_PARAMS_1, "Current Parameters: " & CUS_02_PARAM)
            ToolTip1.SetToolTip(Button_CUS_03_PARAMS_1, "Current Parameters: " & CUS_03_PARAM)
            ToolTip1.SetToolTip(Button_CUS_04_PARAMS_1, "Current Parameters: " & CUS_04_PARAM)
            ToolTip1.SetToolTip(Button_CUS_05_PARAMS_1, "Current Parameters: " & CUS_05_PARAM)

            CUS_01_WORKDIR = My.Settings.CUS_01_WORKDIR
            CUS_02_WORKDIR = My.Settings.CUS_02_WORKDIR
            CUS_03_WORKDIR = My.Settings.CUS_03_WORKDIR
            CUS_04_WORKDIR = My.Settings.CUS_04_WORKDIR
            CUS_05_WORKDIR = My.Settings.CUS_05_WORKDIR


            ToolTip1.SetToolTip(Button_CUS_01_WORKDIR, "Current Working Directory: " & CUS_01_WORKDIR)
            ToolTip1.SetToolTip(Button_CUS_02_WORKDIR, "Current Working Directory: " & CUS_02_WORKDIR)
            ToolTip1.SetToolTip(Button_CUS_03_WORKDIR, "Current Working Directory: " & CUS_03_WORKDIR)
            ToolTip1.SetToolTip(Button_CUS_04_WORKDIR, "Current Working Directory: " & CUS_04_WORKDIR)
            ToolTip1.SetToolTip(Button_CUS_05_WORKDIR, "Current Working Directory: " & CUS_05_WORKDIR)

            ' Default names are applied after the path, parameter and working-directory tooltips,
            ' but before the launch tooltips and the check-box text, so those two show the
            ' default. For example, an empty CUS_03_NAME gives the tooltip "Launch: Custom App #3"
            ' and a check box labelled "Custom App #3". The CUS_0n_APPNAME fields keep the default
            ' afterwards as well.
            If CUS_01_APPNAME = "" Then
                CUS_01_APPNAME = "Custom App #1"
            End If
            If CUS_02_APPNAME = "" Then
                CUS_02_APPNAME = "Custom App #2"
            End If
            If CUS_03_APPNAME = "" Then
                CUS_03_APPNAME = "Custom App #3"
            End If
            If CUS_04_APPNAME = "" Then
                CUS_04_APPNAME = "Custom App #4"
            End If
            If CUS_05_APPNAME = "" Then
                CUS_05_APPNAME = "Custom App #5"
            End If

            ToolTip1.SetToolTip(Button_HOME_C01_LAUNCH, "Launch: " & CUS_01_APPNAME)
            ToolTip1.SetToolTip(Button_HOME_C02_LAUNCH, "Launch: " & CUS_02_APPNAME)
            ToolTip1.SetToolTip(Button_HOME_C03_LAUNCH, "Launch: " & CUS_03_APPNAME)
            ToolTip1.SetToolTip(Button_HOME_C04_LAUNCH, "Launch: " & CUS_04_APPNAME)
            ToolTip1.SetToolTip(Button_HOME_C05_LAUNCH, "Launch: " & CUS_05_APPNAME)

            CheckBox_CUS_01.Text = CUS_01_APPNAME
            CheckBox_CUS_02.Text = CUS_02_APPNAME
            CheckBox_CUS_03.Text = CUS_03_APPNAME
            CheckBox_CUS_04.Text = CUS_04_APPNAME
            CheckBox_CUS_05.Text = CUS_05_APPNAME
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Custom App Info Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        'Loading Custom App Settings
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Custom App Settings")
            ' The check states are in a separate Try from the names, so a bad name or path setting
            ' does not stop these five boxes from loading.
            CheckBox_CUS_01.Checked = CBool(My.Settings.CUS01_CHK)
            CheckBox_CUS_02.Checked = CBool(My.Settings.CUS02_CHK)
            CheckBox_CUS_03.Checked = CBool(My.Settings.CUS03_CHK)
            CheckBox_CUS_04.Checked = CBool(My.Settings.CUS04_CHK)
            CheckBox_CUS_05.Checked = CBool(My.Settings.CUS05_CHK)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Custom App Settings Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' ////////// LOADS VR API SETTINGS ////////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "Loading, VR Interface Settings"
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading VR Interface Settings")
            ' The three render selections come straight from settings, and the mirror-stream
            ' switch uses the same CBool rule as the other switches.
            MetroSetComboBox_RENDER_API.SelectedItem = My.Settings.RENDER_API
            MetroSetComboBox_RENDER_MODE.SelectedItem = My.Settings.RENDER_MODE
            MetroSetComboBox_RENDER_SIZE.SelectedItem = My.Settings.RENDER_SIZE
            MetroSetSwitch_MIRRORSTREAMOPT.Switched = CBool(My.Settings.RENDER_STREAM)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "VR Interface Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "VR Interface Settings Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' The API box's fallback sits after the Try, so "Windows Default" is also applied when the
        ' Try fails part-way. The mode and size boxes get no fallback.
        If MetroSetComboBox_RENDER_API.SelectedItem = "" Then
            MetroSetComboBox_RENDER_API.SelectedItem = "Windows Default"
        End If

        ' ////////// LOADS DEDICATED SERVER SETTINGS ////////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, DEDICATED SERVER SETTINGS"
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Dedicated Server / Launch Settings")
            ' Server and launch switches and their text boxes are filled in a single Try. The text
            ' boxes take the saved strings unchanged, so an empty setting leaves an empty box.
            MetroSetSwitch_DEDSERV_STD.Switched = CBool(My.Settings.DED_SERV_STD)
            MetroSetSwitch_DEDSERV_3DRENDERING.Switched = CBool(My.Settings.DED_SERV_3D)
            MetroSetSwitch_DEDSERV_VRRENDERING.Switched = CBool(My.Settings.DED_SERV_VR)
            MetroSetSwitch_DEDSERV_WEBGUIMODE.Switched = CBool(My.Settings.DED_SERV_WEB)
            MetroSetSwitch_DEDSERV_CUSTWRITE.Switched = CBool(My.Settings.DED_SERV_WRITE)
            TextBox_WRITE_FOLDER.Text = My.Settings.DED_SERV_WRITE_TXT
            MetroSetSwitch_LAUNCH_SCRIPTS.Switched = CBool(My.Settings.DCS_SCRIPTS)
            MetroSetSwitch_LAUNCH_PARAMS.Switched = CBool(My.Settings.User_PARAMS)
            TextBox_LAUNCH_PARAMS.Text = My.Settings.User_PARAMS_VALUE
            TextBox_LAUNCH_SCRIPTS.Text = My.Settings.DCS_SCRIPTS_TXT
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Dedicated Server / Launch Settings Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' ////////// UPDATER SEQUENCE AND APP MANAGEMENT BEHAVIOUR SELECTION ////////// 
        '<---------- Updater Behavior Settings ->
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, APP BEHAVIOR SETTINGS"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Updater Behavior Settings")
        Try
            MetroSetSwitch_UPDATER_LAUNCH.Switched = CBool(My.Settings.UPDATER_LAUNCH)
            MetroSetComboBox_LAUNCH_MODE.SelectedItem = My.Settings.UPDATER_LAUNCH_MODE
            ' An unset launch mode falls back to the default-launch entry before the remaining
            ' updater switches load.
            If MetroSetComboBox_LAUNCH_MODE.SelectedItem = Nothing Then
                MetroSetComboBox_LAUNCH_MODE.SelectedItem = "Launch DCS with Default Settings"
            End If
            MetroSetSwitch_UPDATER_SILENT.Switched = CBool(My.Settings.UPDATER_SILENT)
            MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = CBool(My.Settings.ADV_UPDATE_CLEAR_CACHE)
            MetroSetSwitch_RECOMPILE_SHADERS.Switched = CBool(My.Settings.ADV_UPDATER_SHADER_RECOMPILE)
            MetroSetSwitch_LOCALSOURCE.Switched = CBool(My.Settings.LOCAL_SOURCE_ENABLED)
            ' The six menu items hold each slot's local-source check state, and the names and
            ' paths for the same six slots follow.
            ToolStripMenuItem2_SLOT1.Checked = CBool(My.Settings.LOCALSOURCE_SLOT1)
            ToolStripMenuItem2_SLOT2.Checked = CBool(My.Settings.LOCALSOURCE_SLOT2)
            ToolStripMenuItem2_SLOT3.Checked = CBool(My.Settings.LOCALSOURCE_SLOT3)
            ToolStripMenuItem2_SLOT4.Checked = CBool(My.Settings.LOCALSOURCE_SLOT4)
            ToolStripMenuItem2_SLOT5.Checked = CBool(My.Settings.LOCALSOURCE_SLOT5)
            ToolStripMenuItem2_SLOT6.Checked = CBool(My.Settings.LOCALSOURCE_SLOT6)

            SLOT1_LOCAL_SOURCE_NAME = My.Settings.SLOT1_LOCAL_SOURCE_NAME
            SLOT2_LOCAL_SOURCE_NAME = My.Settings.SLOT2_LOCAL_SOURCE_NAME
            SLOT3_LOCAL_SOURCE_NAME = My.Settings.SLOT3_LOCAL_SOURCE_NAME
            SLOT4_LOCAL_SOURCE_NAME = My.Settings.SLOT4_LOCAL_SOURCE_NAME
            SLOT5_LOCAL_SOURCE_NAME = My.Settings.SLOT5_LOCAL_SOURCE_NAME
            SLOT6_LOCAL_SOURCE_NAME = My.Settings.SLOT6_LOCAL_SOURCE_NAME

            ' Empty local-source names become "Not Configured" for display. The paths on the
            ' following lines are copied with no fallback, so an empty path stays empty.
            If SLOT1_LOCAL_SOURCE_NAME = "" Then
                SLOT1_LOCAL_SOURCE_NAME = "Not Configured"
            End If
            If SLOT2_LOCAL_SOURCE_NAME = "" Then
                SLOT2_LOCAL_SOURCE_NAME = "Not Configured"
            End If
            If SLOT3_LOCAL_SOURCE_NAME = "" Then
                SLOT3_LOCAL_SOURCE_NAME = "Not Configured"
            End If
            If SLOT4_LOCAL_SOURCE_NAME = "" Then
                SLOT4_LOCAL_SOURCE_NAME = "Not Configured"
            End If
            If SLOT5_LOCAL_SOURCE_NAME = "" Then
                SLOT5_LOCAL_SOURCE_NAME = "Not Configured"
            End If
            If SLOT6_LOCAL_SOURCE_NAME = "" Then
                SLOT6_LOCAL_SOURCE_NAME = "Not Configured"
            End If

            SLOT1_LOCAL_SOURCE_PATH = My.Settings.SLOT1_LOCAL_SOURCE_PATH
            SLOT2_LOCAL_SOURCE_PATH = My.Settings.SLOT2_LOCAL_SOURCE_PATH
            SLOT3_LOCAL_SOURCE_PATH = My.Settings.SLOT3_LOCAL_SOURCE_PATH
            SLOT4_LOCAL_SOURCE_PATH = My.Settings.SLOT4_LOCAL_SOURCE_PATH
            SLOT5_LOCAL_SOURCE_PATH = My.Settings.SLOT5_LOCAL_SOURCE_PATH
            SLOT6_LOCAL_SOURCE_PATH = My.Settings.SLOT6_LOCAL_SOURCE_PATH

            ' Each button shows its slot's source name. For example, slot 2 with no saved name
            ' reads "Slot #2 Local Source: Not Configured".
            Button_SLOT1_LOCALSOURCE.Text = "Slot #1 Local Source: " & SLOT1_LOCAL_SOURCE_NAME
            Button_SLOT2_LOCALSOURCE.Text = "Slot #2 Local Source: " & SLOT2_LOCAL_SOURCE_NAME
            Button_SLOT3_LOCALSOURCE.Text = "Slot #3 Local Source: " & SLOT3_LOCAL_SOURCE_NAME
            Button_SLOT4_LOCALSOURCE.Text = "Slot #4 Local Source: " & SLOT4_LOCAL_SOURCE_NAME
            Button_SLOT5_LOCALSOURCE.Text = "Slot #5 Local Source: " & SLOT5_LOCAL_SOURCE_NAME
            Button_SLOT6_LOCALSOURCE.Text = "Slot #6 Local Source: " & SLOT6_LOCAL_SOURCE_NAME
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Slots Check Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' ////////// CHECKS APP LOG FILE SIZE ////////// 

        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, APP USER PROFILE FOLDER AND LOG FILES"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking App .Log File")
        ' Log rotation, step two. Only the .old.log file is measured here. Past 1,000,000 bytes it
        ' is renamed with a suffix inserted before ".old.log" (an underscore, eight date digits,
        ' another underscore and six time digits), and the current log box text is then written to
        ' a fresh .old.log. At or below that size, nothing is renamed.
        If My.Computer.FileSystem.FileExists(APP_UserP & "\ED Updater Utility v2.old.log") Then
            Dim fileInfo As FileInfo = My.Computer.FileSystem.GetFileInfo(APP_UserP & "\ED Updater Utility v2.old.log")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "ED Updater Utility Old Log is " & fileInfo.Length & " bytes.")
            Dim logNewName As String = "ED Updater Utility v2.old.log"
            ' Replace swaps the ".old.log" ending for the timestamp followed by ".old.log". HHmmss
            ' uses the 24-hour clock.
            logNewName = logNewName.Replace(".old.log", "_" + DateTime.Now.ToString("MMddyyyy_HHmmss") + ".old.log")
            If fileInfo.Length > 1000000 Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Log File Size Limit Reached")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Renaming .Log File")
                ' Rename is the VB runtime call, and it moves the file within the same profile
                ' folder.
                Rename(APP_UserP & "\ED Updater Utility v2.old.log", APP_UserP & "\" & logNewName)
                ' Passing True for append means WriteAllText creates the file, since the old one
                ' was just renamed away. It writes the log text gathered so far in this session.
                My.Computer.FileSystem.WriteAllText(APP_UserP & "\ED Updater Utility v2.old.log", TextBox_LOG_NEWUI.Text, True)
            End If
        End If
        ' ///////// FINISHES LOADING USER SETTINGS ///////// 
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Loading User.Settings Complete")
        ' The total covers only failures counted since the reset after the version lines. The
        ' per-slot path blocks add one for each failure.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Total Exceptions: " & LOAD_EX_COUNT)

        ' Loads alternative MT_MODE Setting
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading MT MODE Per Build Setting")
        Try
            ' Each per-slot MT mode string is logged against the slot's build name. "Enabled" and
            ' "Disabled" are logged as user choices, "Not Set" is logged as on by default, and any
            ' other value writes nothing. Each slot's Try has an empty Catch, so a failed read is
            ' silent and is not added to LOAD_EX_COUNT.
            SLOT1_MT_MODE = My.Settings.SLOT1_MT_ON
            If SLOT1_MT_MODE = "Enabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT1_BUILDNAME & " - MT MODE: ON (USER)")
            ElseIf SLOT1_MT_MODE = "Not Set" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT1_BUILDNAME & " - MT MODE: ON (DEFAULT)")
            ElseIf SLOT1_MT_MODE = "Disabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT1_BUILDNAME & " - MT MODE: OFF (USER)")
            End If
        Catch ex As Exception

        End Try

        Try
            ' Slot 2 uses the same three recognised strings as slot 1. The build name here is the
            ' one settled in the slot-name section, default or saved.
            SLOT2_MT_MODE = My.Settings.SLOT2_MT_ON
            If SLOT2_MT_MODE = "Enabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT2_BUILDNAME & " - MT MODE: ON (USER)")
            ElseIf SLOT2_MT_MODE = "Not Set" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT2_BUILDNAME & " - MT MODE: ON (DEFAULT)")
            ElseIf SLOT2_MT_MODE = "Disabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT2_BUILDNAME & " - MT MODE: OFF (USER)")
            End If
        Catch ex As Exception

        End Try

        Try
            ' Slot 3 MT mode: same mapping; an empty string matches no branch and logs nothing.
            SLOT3_MT_MODE = My.Settings.SLOT3_MT_ON
            If SLOT3_MT_MODE = "Enabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT3_BUILDNAME & " - MT MODE: ON (USER)")
            ElseIf SLOT3_MT_MODE = "Not Set" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT3_BUILDNAME & " - MT MODE: ON (DEFAULT)")
            ElseIf SLOT3_MT_MODE = "Disabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT3_BUILDNAME & " - MT MODE: OFF (USER)")
            End If
        Catch ex As Exception

        End Try

        Try
            ' Slot 4 MT mode: same mapping and the same silent Catch.
            SLOT4_MT_MODE = My.Settings.SLOT4_MT_ON
            If SLOT4_MT_MODE = "Enabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT4_BUILDNAME & " - MT MODE: ON (USER)")
            ElseIf SLOT4_MT_MODE = "Not Set" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT4_BUILDNAME & " - MT MODE: ON (DEFAULT)")
            ElseIf SLOT4_MT_MODE = "Disabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT4_BUILDNAME & " - MT MODE: OFF (USER)")
            End If
        Catch ex As Exception

        End Try

        Try
            ' Slot 5 MT mode: same mapping and the same silent Catch.
            SLOT5_MT_MODE = My.Settings.SLOT5_MT_ON
            If SLOT5_MT_MODE = "Enabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT5_BUILDNAME & " - MT MODE: ON (USER)")
            ElseIf SLOT5_MT_MODE = "Not Set" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT5_BUILDNAME & " - MT MODE: ON (DEFAULT)")
            ElseIf SLOT5_MT_MODE = "Disabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT5_BUILDNAME & " - MT MODE: OFF (USER)")
            End If
        Catch ex As Exception

        End Try

        Try
            ' Slot 6 MT mode: same mapping; this is the last per-slot MT line written.
            SLOT6_MT_MODE = My.Settings.SLOT6_MT_ON
            If SLOT6_MT_MODE = "Enabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT6_BUILDNAME & " - MT MODE: ON (USER)")
            ElseIf SLOT6_MT_MODE = "Not Set" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT6_BUILDNAME & " - MT MODE: ON (DEFAULT)")
            ElseIf SLOT6_MT_MODE = "Disabled" Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT6_BUILDNAME & " - MT MODE: OFF (USER)")
            End If
        Catch ex As Exception

        End Try

        ' ///////// LOADS LAST SELECTED PRESETS ///////// 

        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, LAST SELECTED PRESETS FOR BUILDS"
        ' The last selected presets are copied with no Try and no fallback, so an empty setting
        ' stays empty in the SLOTn_SETPRESET fields.
        SLOT1_SETPRESET = My.Settings.SLOT1_SET_PRESET
        SLOT2_SETPRESET = My.Settings.SLOT2_SET_PRESET
        SLOT3_SETPRESET = My.Settings.SLOT3_SET_PRESET
        SLOT4_SETPRESET = My.Settings.SLOT4_SET_PRESET
        SLOT5_SETPRESET = My.Settings.SLOT5_SET_PRESET
        SLOT6_SETPRESET = My.Settings.SLOT6_SET_PRESET

        ' ///////// LOADS SAVED BUILD OR SELECTED BUILD ///////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, LAST SELECTED BUILD"

        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "Loading Last Selected Build")

            Try
                ' A slot's saved check state is restored only when its build path exists. The "Not
                ' Configured" placeholder is a relative path, so it fails the check unless a
                ' folder with that name exists in the current directory, and the slot item is then
                ' unchecked.
                If My.Computer.FileSystem.DirectoryExists(SLOT1_BUILDPATH) Then
                    ' Checked is set directly from the saved Boolean. Nothing here clears the
                    ' other slots, so more than one slot item can come back checked.
                    HOME_SLOT1BUILDToolStripMenuItem1.Checked = My.Settings.SLOT1CHECK
                    If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT1_BUILDNAME & " SELECTED")
                    End If
                Else
                    ' For slot 1, a missing folder also replaces the path with the placeholder, so
                    ' code that runs afterwards sees "Not Configured" rather than the unreachable
                    ' path.
                    HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #1 BUILD PATH UNREADABLE")
                    SLOT1_BUILDPATH = "Not Configured"
                End If
            Catch ex As Exception
                HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #1 BUILD PATH UNREADABLE")
                SLOT1_BUILDPATH = "Not Configured"
            End Try

            Try
                If My.Computer.FileSystem.DirectoryExists(SLOT2_BUILDPATH) Then
                    ' Slots 2 to 4 restore or clear the check state the same way. Their path
                    ' fields are left as loaded in both the Else branch and the Catch.
                    HOME_SLOT2BUILDToolStripMenuItem1.Checked = My.Settings.SLOT2CHECK
                    If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT2_BUILDNAME & " SELECTED")
                    End If
                Else
                    HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #2 BUILD PATH UNREADABLE")
                End If
            Catch ex As Exception
                HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #2 BUILD PATH UNREADABLE")
            End Try

            Try
                If My.Computer.FileSystem.DirectoryExists(SLOT3_BUILDPATH) Then
                    HOME_SLOT3BUILDToolStripMenuItem1.Checked = My.Settings.SLOT3CHECK
                    If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT3_BUILDNAME & " SELECTED")
                    End If
                Else
                    HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #3 BUILD PATH UNREADABLE")
                End If
            Catch ex As Exception
                HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #3 BUILD PATH UNREADABLE")
            End Try

            Try
                If My.Computer.FileSystem.DirectoryExists(SLOT4_BUILDPATH) Then
                    HOME_SLOT4BUILDToolStripMenuItem1.Checked = My.Settings.SLOT4CHECK
                    If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT4_BUILDNAME & " SELECTED")
                    End If
                Else
                    HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #4 BUILD PATH UNREADABLE")
                End If
            Catch ex As Exception
                HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #4 BUILD PATH UNREADABLE")
            End Try

            Try
                If My.Computer.FileSystem.DirectoryExists(SLOT5_BUILDPATH) Then
                    HOME_SLOT5BUILDToolStripMenuItem1.Checked = My.Settings.SLOT5CHECK
                    If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT5_BUILDNAME & " SELECTED")
                    End If
                Else
                    HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #5 BUILD PATH UNREADABLE")
                    ' Slot 5, like slot 1, also resets its path to the placeholder when the folder
                    ' is missing.
                    SLOT5_BUILDPATH = "Not Configured"
                End If
            Catch ex As Exception
                HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #5 BUILD PATH UNREADABLE")
                SLOT5_BUILDPATH = "Not Configured"
            End Try

            Try
                If My.Computer.FileSystem.DirectoryExists(SLOT6_BUILDPATH) Then
                    HOME_SLOT6BUILDToolStripMenuItem1.Checked = My.Settings.SLOT6CHECK
                    If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & SLOT6_BUILDNAME & " SELECTED")
                    End If
                Else
                    HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #6 BUILD PATH UNREADABLE")
                    SLOT6_BUILDPATH = "Not Configured"
                End If
            Catch ex As Exception
                HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "SLOT #6 BUILD PATH UNREADABLE")
                SLOT6_BUILDPATH = "Not Configured"
                ' Button_SLOT6 is disabled only when the check itself throws, not when the folder
                ' is merely missing.
                Button_SLOT6.Enabled = False
            End Try

        Catch ex As Exception
            ' The outer Catch sees only exceptions raised outside the six inner Try sections or
            ' inside their Catch bodies, because each inner Catch handles its own slot's
            ' exceptions.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "User.Settings Exception")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS Slots Check Not Loaded")
            LOAD_EX_COUNT = LOAD_EX_COUNT + 1
        End Try

        ' ////////// STARTS APPLICATION CHECKS AND SCANS ////////// 

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Starting Application Checks")
        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, CHECKING MONITOR SETUP"
        ' The monitor, network and external-app checks run only after every settings section above
        ' has finished. The five custom-app checks follow the named applications.
        SCREEN_DETECT()

        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, CHECKING NETWORK / SERVERS"
        NEWNET_DETECT()

        Splash_Form.Label_SPLASH_LOADING.Text = "LOADING, CHECKING EXTERNAL APPS"
        TEAMSPEAK_CHECK()
        TRACKIR_CHECK()
        TACVIEW_CHECK()
        OCULUS_CHECK()
        SRS_CHECK()
        OPENXR_CHECK()
        OPENXRTOOLKIT_CHECK()
        STEAMVR_CHECK()
        CUS_01_CHECK()
        CUS_02_CHECK()
        CUS_03_CHECK()
        CUS_04_CHECK()
        CUS_05_CHECK()

        ' The startup switch decides the window state: when it is on, the form starts minimized,
        ' and when it is off, the form is shown in the normal state. The ElseIf tests the opposite
        ' of the If, so exactly one branch runs.
        If MetroSetSwitch_STARTUP.Switched Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Application Minimized Mode")
            Me.WindowState = FormWindowState.Minimized
            If MetroSetSwitch_NOTIFICATIONS.Switched Then
                ' When notifications are on, a tray balloon lists APPVERSION and the current texts
                ' of Button_BUILDS and Button_PRESETS, with 500 passed as the timeout in
                ' milliseconds. Both startup branches build the same text.
                NotifyIcon1.BalloonTipText = "ED Updater / Launcher GUI Utility" + Environment.NewLine + "By TellaTo Graphics Studios" + Environment.NewLine & APPVERSION & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If
        ElseIf MetroSetSwitch_STARTUP.Switched = False Then
            MyBase.Show()
            Me.WindowState = FormWindowState.Normal
            If MetroSetSwitch_NOTIFICATIONS.Switched Then
                NotifyIcon1.BalloonTipText = "ED Updater / Launcher GUI Utility" + Environment.NewLine + "By TellaTo Graphics Studios" + Environment.NewLine & APPVERSION & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                NotifyIcon1.ShowBalloonTip(500)
            End If
        End If

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Checking SIM Paths")

        ' The highlight is shown when any of the six slot items is checked and hidden otherwise.
        ' Every checked branch does the same thing, so the order of the tests does not change the
        ' result.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            BUILDS_SLOT_HIGHLIGHT.Visible = True
        ElseIf HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
            BUILDS_SLOT_HIGHLIGHT.Visible = True
        ElseIf HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
            BUILDS_SLOT_HIGHLIGHT.Visible = True
        ElseIf HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
            BUILDS_SLOT_HIGHLIGHT.Visible = True
        ElseIf HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
            BUILDS_SLOT_HIGHLIGHT.Visible = True
        ElseIf HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
            BUILDS_SLOT_HIGHLIGHT.Visible = True
        Else
            BUILDS_SLOT_HIGHLIGHT.Visible = False
        End If

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Starting ED Process Checks")

        ' The process checks run before the folder scan. Only the scan is wrapped in a Try, so a
        ' scan exception logs one line and loading still reaches the final step.
        CHECK_DCS_RUNNING()
        CHECK_MDL_VWR_RUNNING()
        CHECK_UPDATER_RUNNING()
        CHECK_SERVER_RUNNING()
        CHECK_APP_THREADS()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Initiating Sim Scan Engine")
        Try
            FOLDER_SCAN_AND_VERIFY()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Initiating Sim Scan Engine Failure")
        End Try

        ' ////////// LAUNCHES THE MAIN GUI PROGRAM AND CLOSES THE SPLASH SCREEN ////////// 
        Splash_Form.Label_SPLASH_LOADING.Text = "LAUNCHING DCS UPDATER/LAUNCHER UTILITY"
        ' Clearing the flag is the last step, so any exception that escapes this handler earlier
        ' leaves APP_STARTUP at "True".
        APP_STARTUP = "False"


    End Sub

End Class
