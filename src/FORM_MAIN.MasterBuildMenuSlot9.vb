' Handles slot 9 of the build selector. A mouse press on the slot's home button copies slot 9's
' stored values into the shared MASTER_BUILD_SELECTION_* and SELECTED_* fields. It then sets
' whether the embedded-launcher menu item is visible and runs the local source check. A right
' press opens the build context menu, and a left press selects the build, first aborting any live
' scan threads T1–T6. Clicking the slot's update label fills the same shared fields plus the
' SELECTED_*_NOW ones, picks an update mode and starts the update. The called methods take no
' arguments, so these fields must be set before each call.
Imports System.Threading
Imports MetroSet_UI.Forms
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Components
Imports MetroSet_UI.Extenders
Imports MetroSet_UI.Native
Imports System.Diagnostics
Imports System.Windows.Input
Imports System.IO
Imports System.Management
Imports System.Security.Permissions
Imports System.Timers
Imports System.Runtime.InteropServices.WindowsRuntime
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.DataVisualization.Charting
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Saved-games (user profile) folder for slot 9; it becomes MASTER_BUILD_SELECTION_PROFILE_PATH
    ''' when the slot is selected.
    ''' </summary>
    Public SLOT9_SGPATH As String
    ''' <summary>
    ''' Launch arguments for slot 9, copied to SELECTED_BUILDVERSION_NOW_PARAMS and shown as-is in
    ''' the parameters value menu item.
    ''' </summary>
    Public SLOT09_PARAMS As String
    ''' <summary>
    ''' Declared with no type, so it is an Object; the menu code compares it to True inside a Try
    ''' and shows the auto-profile item unchecked if that comparison throws.
    ''' </summary>
    Public SLOT09_AUTO_PROFILE

    ''' <summary>
    ''' Runs on MouseDown for either button; the shared selection fields, the launcher item's
    ''' visibility and the local source check are all updated before the button is examined.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT09_INFO(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles HOME_SLOT9_BUTTON.MouseDown

        ' Overwrites whatever slot was selected before; the update path is deliberately the same
        ' folder as the sim path.
        MASTER_BUILD_SELECTION = "SLOT-09"
        MASTER_BUILD_SELECTION_NAME = SLOT9_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT9_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT9_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT9_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT9_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT9_BUILDPATH
        ' Fixed label used as the prefix of every menu item text, even if the slot has been
        ' renamed.
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #09"
        MASTER_BUILD_SELECTION_UPDATER = SLOT9_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT9_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT9_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT9"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT9_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT9_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT9_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT09_PARAMS

        ' "Not Detected" cannot be parsed as a version, so the launcher check is skipped. The
        ' launcher item is then hidden.
        If Not (SELECTED_BUILDVERSION_NOW = "Not Detected") Then

            '---------- ADD RELEASE LAUNCHER OPTION FUNCTION
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")

            ' The version needs at least four dot-separated parts, and anything past the fourth is
            ' dropped, so "2.9.3.51704.1" is rebuilt as "2.9.3.51704" before System.Version parses
            ' it.
            Dim RUN_SELECTED_BUILDVERSION_NOW = SELECTED_BUILDVERSION_NOW
            Dim LV_VER_A As String = Split(RUN_SELECTED_BUILDVERSION_NOW, ".")(0)
            Dim LV_VER_B As String = Split(RUN_SELECTED_BUILDVERSION_NOW, ".")(1)
            Dim LV_VER_C As String = Split(RUN_SELECTED_BUILDVERSION_NOW, ".")(2)
            Dim LV_VER_D As String = Split(RUN_SELECTED_BUILDVERSION_NOW, ".")(3)
            Dim LOCAL_CONVERSION As String
            LOCAL_CONVERSION = LV_VER_A + "." + LV_VER_B + "." + LV_VER_C + "." + LV_VER_D
            Dim LOCAL_CONVERT_SW_VERSION_LAUNCHER As New Version(LOCAL_CONVERSION)
            ' VERSIONS_CHART_SIM_LAUNCHER must also parse as a Version, or the constructor throws;
            ' nothing in this handler catches that.
            Dim REPO_CONVERT_SW_VERSION_LAUNCHER As New Version(VERSIONS_CHART_SIM_LAUNCHER)

            'Current Version SELECTED_BUILDVERSION_NOW
            'Comparison Version VERSIONS_CHART_SIM_LAUNCHER

            If REPO_CONVERT_SW_VERSION_LAUNCHER.CompareTo(LOCAL_CONVERT_SW_VERSION_LAUNCHER) <= 0 Then
                'The Version variable is lower than or equal to the Other_Version variable.
                If Not (MASTER_BUILD_SELECTION_BRANCH).Contains("Dedicated Server") Then
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True
                Else
                    ' Dedicated-server branches never get the embedded launcher item.
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
                End If
            Else
                'The Version variable is greater than the Other_Version variable.
                MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
            End If

        Else
            ' A slot with no detected version always has the launcher item hidden.
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If

        ' Runs for both buttons, after the selection fields above are filled.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        ' The right button only prepares and shows the menu; nothing is launched or updated here.
        If e.Button = MouseButtons.Right Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")

            '-------- START SET SIM PATH MENU

            MASTER_BUILD_MENU_NAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Build: " & MASTER_BUILD_SELECTION_NAME
            ' The labels are rewritten with the slot's prefix and current build data on every
            ' open, replacing any text set before.
            MASTER_BUILD_MENU_VERSION.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Branch: " & MASTER_BUILD_SELECTION_BRANCH & ", Version: " & MASTER_BUILD_SELECTION_VERSION
            MASTER_BUILD_MENU_SIM_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Set Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Clear Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Open Selected Sim Folder In New Window"
            MASTER_BUILD_MENU_PROFILE_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Clear User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Auto Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Open Selected Saved Games Folder In New Window"

            Try
                ' Mirrors the slot's auto-profile setting in the menu's check mark.
                If SLOT09_AUTO_PROFILE = True Then
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ax As Exception
                MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try

            MASTER_BUILD_MENU_RENAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Rename Slot"
            MASTER_BUILD_MENU_RESTORE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Restore Default Name"
            MASTER_BUILD_MENU_LAUNCH_VRON.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Launch Sim in VR Mode"
            MASTER_BUILD_MENU_LAUNCH_VROFF.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Launch Sim in 2D Mode"
            MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Launch Selected ModelViewer"

            MASTER_BUILD_MENU_LAUNCH_SERVER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Launch Server Mode"
            MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Launch Server GUI"

            MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Launch Parameters / Arguments"
            ' Shows the slot's raw parameter string, so the user sees exactly what will be passed.
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT09_PARAMS

            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Update this build now"
            ' The release, beta and alpha labels include the target versions held in the version
            ' chart fields, so the user sees what each conversion would install.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | " & "Clear and Reset Slot"

            '--------- STOP SET SIM PATH MENU

            MASTER_BUILD_MENU.Show(Cursor.Position)

        ElseIf e.Button = MouseButtons.Left Then


            ' Every IsAlive is evaluated, because Or does not short-circuit, so all six thread
            ' objects must exist. With no scan running, the build is selected straight away.
            If Not (T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True) Then

                '-------- START RUN LAUNCHDCSUPDATE
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    ' Selection only runs when the sim folder exists; any exception from it is
                    ' logged as a warning instead of propagating out of the event handler.
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()

                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                    ' Leaves the handler; this is the end of the left-click path anyway.
                    Exit Sub
                End If

            Else

                '-----------STOP SCAN THREADS

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")

                ' Each scan thread is aborted only if it is still alive, so threads that already
                ' finished are left alone.
                If T1.IsAlive Then
                    T1.Abort()
                End If

                If T2.IsAlive Then
                    T2.Abort()
                End If

                If T3.IsAlive Then
                    T3.Abort()
                End If

                If T4.IsAlive Then
                    T4.Abort()
                End If

                If T5.IsAlive Then
                    T5.Abort()
                End If

                If T6.IsAlive Then
                    T6.Abort()
                End If

                ' Forces the form to repaint pending changes, such as the log line above, before
                ' the selection work starts on the UI thread.
                Me.Update()

                '------------ START RUN LAUNCHDCSUPDATE
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        ' Same selection as the no-scan path; the log suffix " - SWITCH" tells
                        ' this path's failures apart from the other one's.
                        MASTER_BUILD_MENU_BUILD_SELECT()

                    Catch ex As Exception

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the update label starts an update for slot 9 directly, without opening the menu or
    ''' checking scan threads.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_09_INFO(Sender As Object, E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT09.Click

        MASTER_BUILD_SELECTION = "SLOT-09"
        MASTER_BUILD_SELECTION_NAME = SLOT9_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT9_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT9_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT9_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT9_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT9_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #09"
        MASTER_BUILD_SELECTION_UPDATER = SLOT9_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT9_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT9_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT9"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT9_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT9_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT09_PARAMS
        ' These SELECTED_*_NOW fields are filled only in this handler, not in the mouse handler
        ' above, and they take their values from the selection fields just set.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM

        ' The updater mode string depends on the silent-updater switch: "--quiet update" when it
        ' is on, plain "update" otherwise.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If

        ' The update reads the slot through the shared fields set above, so they must be assigned
        ' before this call.
        Call LAUNCHDCSUPDATE_NOW()

    End Sub


End Class
