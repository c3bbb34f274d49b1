' Runs the main form's startup sequence when the form loads. It makes sure the profile and Backup
' folders exist, then starts the log box, applies the theme and scaling, and logs the hardware and
' version details. Last it runs the startup checks, which end with the folder scan and the master
' timer. APP_STARTUP stays "True" for the whole sequence and goes back to "False" only after every
' step has returned. The rest of the file declares WithEvents fields for each module's Steam
' button.
Imports System.IO
Imports System.Reflection
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

#Region "Preload Routine"

    Private Sub FORM_MAIN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Held as a string, not a Boolean, so any test against it must compare text. An exception
        ' in a later step leaves it at "True".
        APP_STARTUP = "True"
        BUILD_SELECTED = "False"
        ' The log file lives in this folder, and a log line that can't be written logs again.
        If My.Computer.FileSystem.DirectoryExists(USER_PROFILE_APP_PATH) = False Then
            ' My.Computer.FileSystem.CreateDirectory also creates any missing parent folders.
            My.Computer.FileSystem.CreateDirectory(USER_PROFILE_APP_PATH)
        End If
        ' Checked after the profile folder, which therefore already exists when Backup is created.
        If My.Computer.FileSystem.DirectoryExists(USER_PROFILE_APP_PATH & "\Backup") = False Then
            My.Computer.FileSystem.CreateDirectory(USER_PROFILE_APP_PATH & "\Backup")
        End If
        ' Assigning Text replaces whatever the box held, so this is always the first log line.
        ' Every later line is added with AppendText and a leading NewLine.
        HOME_LOG_TEXTBOX.Text = CUR_DATE & TIME & CAT_APP & "DCS Updater GUI Utility - Log Start"
        UpdateUI()
        ' VB's And evaluates both sides, unlike AndAlso. The custom profile check runs only when
        ' the switch is on and the path is not empty.
        If SETTINGS_UserP_CUSTOM_SWITCH.Switched = True And USER_PROFILE_CUSTOM_PATH <> "" Then CUS_PROFILE_CHECK()
        ' "yyy" pads the year to at least three digits, so a four-digit year prints in full. "/"
        ' becomes the current culture's date separator.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "[[ Session Start | " & Format(Now, "MM/dd/yyy") & " | " & TIME & " Local Time ]]")
        ' An empty THEME falls back to "Light" before THEME_APPLY_FUNCTION reads it.
        If THEME = "" Then THEME = "Light"
        THEME_APPLY_FUNCTION()
        ' An empty stored scaling setting skips APP_SCALE_SELECT and keeps the current scale.
        If My.Settings.APP_SETTING_USER_SCALING <> "" Then APP_SCALE_SELECT(My.Settings.APP_SETTING_USER_SCALING)
        STARTUP_HARDWARE_SCAN()
        STARTUP_VERSION_CHECK()
        ' Runs after the theme, the scaling and both log blocks are in place.
        STARTUP_ROUTINE()
        ' Reached only if every step above returns without throwing.
        APP_STARTUP = "False"
    End Sub

    ''' <summary>
    ''' Writes a bracketed block to the log: one CPU line, three GPU lines and a closing rule. Each
    ''' GET_ function is called while its line is being built.
    ''' </summary>
    Private Sub STARTUP_HARDWARE_SCAN()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "[[-- HARDWARE  --|-- SYSTEM --|-- INFORMATION ---------]]")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "CPU Cores: " & GET_CPU_LOG_CORE() & ", Speed: " & GET_CPU_SPEED() & " MHz, Max Speed: " & GET_CPU_MAX_SPEED() & " MHz")
        ' Three GPU lines are always written, one for each fixed slot, whatever the GET_ functions
        ' return.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "GPU #1: " & GET_GPU00_MFG() & " " & GET_GPU00_NAME())
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "GPU #2: " & GET_GPU01_MFG() & " " & GET_GPU01_NAME())
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "GPU #3: " & GET_GPU02_MFG() & " " & GET_GPU02_NAME())
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "[[---------------|------------|------------------------]]")
        ' Called after the closing rule, so anything it logs falls outside the hardware block.
        MONITOR_SETUP_SCAN()
    End Sub

#End Region

#Region "Version Check"

    Private Sub STARTUP_VERSION_CHECK()
        ' The build text comes from the executable's fixed file name in the application folder.
        ' The same lookup runs again for the log line below instead of reusing this result.
        APP_HOME_HEADER_LABEL.Text = "DCS Updater / Launcher GUI Utility, Version: " & APPVERSION & ", Build: " & GetFileVersionInfo(My.Application.Info.DirectoryPath & "\DCS Updater GUI Utility.exe").ToString
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Application Version: " & APPVERSION)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Application Build: " & GetFileVersionInfo(My.Application.Info.DirectoryPath & "\DCS Updater GUI Utility.exe").ToString)
        ' Runs after both version lines are in the log.
        NEWNET_DETECT()
    End Sub

#End Region

#Region "Startup Routine"

    ''' <summary>
    ''' Only localization and the preset steps are wrapped in Try. An exception from any other check
    ''' here leaves STARTUP_ROUTINE, so the folder scan and the timer start are skipped.
    ''' </summary>
    Private Sub STARTUP_ROUTINE()
        Try
            CHECK_LOCALIZATION()
        Catch ex As Exception
            ' Any exception, whatever its cause, becomes this single warning, and its message is
            ' not logged.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Localization Not Detected")
        End Try
        ' Runs outside the Try blocks and before the presets are checked.
        PRESET_NAMES()
        Try
            CHECK_SIM_PRESETS()
            ' Skipped if CHECK_SIM_PRESETS throws. A failure in either call produces the same
            ' warning.
            RESTORE_SIM_PRESETS()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Sim Presets Not Restored")
        End Try
        ' External app checks run in a fixed order, ending with the five custom slots 01 to 05.
        EXTERNAL_APPS_TEAMSPEAK_CHECK()
        EXTERNAL_APPS_TRACKIR_CHECK()
        EXTERNAL_APPS_TACVIEW_CHECK()
        EXTERNAL_APPS_OCULUS_CHECK()
        EXTERNAL_APPS_SRS_CHECK()
        EXTERNAL_APPS_OPENXRTOOLKIT_CHECK()
        EXTERNAL_APPS_STEAMVR_CHECK()
        EXTERNAL_APPS_CUS_01_CHECK()
        EXTERNAL_APPS_CUS_02_CHECK()
        EXTERNAL_APPS_CUS_03_CHECK()
        EXTERNAL_APPS_CUS_04_CHECK()
        EXTERNAL_APPS_CUS_05_CHECK()
        ' These checks come after every external app check and before the folder scan.
        CHECK_DCS_RUNNING()
        CHECK_MDL_VWR_RUNNING()
        CHECK_UPDATER_RUNNING()
        CHECK_SERVER_RUNNING()
        CHECK_APP_THREADS()
        ' The slot scan ends with BUILD_NAMES_UPDATE, which restores the selected slot.
        FOLDER_SCAN_AND_VERIFY()
        ' Started last. Its Tick events are raised on the UI thread, so none can run until this
        ' Load handler returns.
        MASTER_CLOCK_TIMER.Start()
    End Sub

#End Region

#Region "Left Menu"

#End Region

#Region "Top Menu"

#End Region

#Region "Startup Folder Select"

#End Region

#Region "Manual File/Folder  Select Routine"

#End Region

#Region "Threads"

#End Region

#Region "Updater Functions"

#Region "Themed MSGBOX Replacement"

#End Region

#End Region

#Region "AUTOMATIC NIGHTLY BUILD RELEASES"

#End Region

#Region "Options Menu"

#End Region

#Region "Updates Menu"

#End Region

#Region "Modules > Jets"

#Region "Modules > Jets"

#Region "MODULE INFO"
#Region "F-15E"
    ''' <summary>
    ''' WithEvents lets any method with a Handles clause on this field receive the button's events.
    ''' Assigning a new Button to the field moves those handlers onto the new instance. The field
    ''' stays Nothing until something assigns it, so no handler fires before then.
    ''' </summary>
    Friend WithEvents MODULES_JETS_F15E_BUTTON_STEAM As Button
#End Region

#Region "Modules > Jets > F-15C"
    ''' <summary>
    ''' Like the F-15E field, this is Nothing until a Button is assigned, so code that reads it
    ''' directly before then gets Nothing.
    ''' </summary>
    Friend WithEvents MODULES_JETS_F15C_BUTTON_STEAM As Button
#End Region

#Region "Modules > Jets > C-101"
#End Region

#Region "Modules > Jets > AV-8B"
#End Region

#Region "Modules > Jets > AJS-37"
    Friend WithEvents MODULES_JETS_AJS37_BUTTON_STEAM As Button
#End Region

#Region "Modules > Jets > A-10C Warthog 2"
    ''' <summary>
    ''' The two A-10C Warthog fields differ only by the V1 and V2 suffix, so a Handles clause has to
    ''' name the right one.
    ''' </summary>
    Friend WithEvents MODULES_JETS_A10CV2_BUTTON_STEAM As Button
#End Region

#Region "Modules > Jets > A-10C Warthog 1"
    Friend WithEvents MODULES_JETS_A10CV1_BUTTON_STEAM As Button
#End Region

#Region "Modules > Jets > A-10A"
    Friend WithEvents MODULES_JETS_A10A_BUTTON_STEAM As Button
#End Region

#End Region

#End Region

#End Region

#Region "Modules > Propeller"

#Region "Modules > Propeller"

#Region "MODULE INFO"

#Region "Modules > Propeller > Yak-52"
    ''' <summary>
    ''' Each propeller button needs its own WithEvents field so that a Handles clause can name it.
    ''' Renaming one of these fields breaks every Handles clause that refers to the old name.
    ''' </summary>
    Friend WithEvents MODULES_PROPELLER_YAK52_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > TF-51D"
    ''' <summary>
    ''' Follows the same rules as the Yak-52 field above. Its Handles clauses must use this exact
    ''' name.
    ''' </summary>
    Friend WithEvents MODULES_PROPELLER_TF51D_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > Supermarine Spitfire Mk IX"
    Friend WithEvents MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > P-51D"
    Friend WithEvents MODULES_PROPELLER_P51D_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > P-47D-30"
    Friend WithEvents MODULES_PROPELLER_P47D_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > Mosquito"
    Friend WithEvents MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > I-16"
    Friend WithEvents MODULES_PROPELLER_I16_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > FW-190D9"
    Friend WithEvents MODULES_PROPELLER_FW190D9_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > FW-190A8"
    Friend WithEvents MODULES_PROPELLER_FW190A8_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > Christen Eagle II"
    Friend WithEvents MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM As Button
#End Region

#Region "Modules > Propeller > BF-109K4"
    Friend WithEvents MODULES_PROPELLER_BF109K4_BUTTON_STEAM As Button
#End Region

#End Region

#End Region

#End Region

#Region "Modules > Theater"
#Region "Modules > Theater"
#Region "MODULES INFO"
#Region "Modules > Theater > Falkands (ok)"
    ''' <summary>
    ''' Friend makes these fields reachable from anywhere in the assembly, not only from this form.
    ''' The theater buttons follow the same WithEvents rules as the jet and propeller buttons.
    ''' </summary>
    Friend WithEvents MODULES_THEATER_FALKLANDS_BUTTON_STEAM As Button
#End Region

#Region "Modules > Theater > Marianas Modern"
    ''' <summary>
    ''' Marianas Modern has its own field with a _MODERN suffix. No other Marianas field is declared
    ''' in this file.
    ''' </summary>
    Friend WithEvents MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM As Button
#End Region

#Region "Modules > Theater > Balakavala Syria"
    Friend WithEvents MODULES_THEATER_SYRIA_BUTTON_STEAM As Button
#End Region

#Region "Modules > Theater > The Channel"
    Friend WithEvents MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM As Button
#End Region

#Region "Modules > Theater > Persian Gulf EA"
    Friend WithEvents MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM As Button
#End Region

#Region "Modules > Theater > Normandy"
    Friend WithEvents MODULES_THEATER_NORMANDY_BUTTON_STEAM As Button
#End Region

#Region "Modules > Theater > Nevada"
    ''' <summary>
    ''' The last theater field. Like every field here, no handler fires for it until a Button is
    ''' assigned.
    ''' </summary>
    Friend WithEvents MODULES_THEATER_NEVADA_BUTTON_STEAM As Button
#End Region

#End Region

#End Region
#End Region
End Class
