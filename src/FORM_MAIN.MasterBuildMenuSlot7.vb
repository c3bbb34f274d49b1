' Handles slot seven of the home screen's build slots by copying that slot's stored fields into
' the shared MASTER_BUILD_SELECTION_* and SELECTED_* variables, then acting on them. A mouse press
' on the slot button decides whether the embedded launcher item is shown and runs the local source
' check. It then either fills and opens the build context menu (right button) or runs build
' selection (left button), aborting any live scan threads first. A click on the slot's update
' label copies the same fields plus four more SELECTED_*_NOW values and starts an update run. The
' routines called here take no arguments, so the shared fields must be filled before each call.
Imports System.Threading
Imports MetroSet_UI.Forms
Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    '###GLOBAL VARIABLES
    '-###UPDATER

    '-###LOGGING

    '-###HIGH LEVEL SCAN / MASTER BUILD
    Public SLOT7_SGPATH As String
    ''' <summary>
    ''' Launch arguments for this slot; both handlers copy them into
    ''' SELECTED_BUILDVERSION_NOW_PARAMS, and the context menu shows them unprefixed as the
    ''' parameters value.
    ''' </summary>
    Public SLOT07_PARAMS As String
    ''' <summary>
    ''' Declared without a type, so it holds an Object; the menu code compares it with True inside a
    ''' Try, and any value that cannot be compared leaves the auto profile item unchecked.
    ''' </summary>
    Public SLOT07_AUTO_PROFILE

    '###
    Private Sub MASTER_BUILD_MENU_SLOT07_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT7_BUTTON.MouseDown
        ' The whole selection is filled first because later steps read it back, e.g. the branch
        ' test for the launcher item and every "SLOT #07 | " menu prefix.
        MASTER_BUILD_SELECTION = "SLOT-07"
        MASTER_BUILD_SELECTION_NAME = SLOT7_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT7_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT7_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT7_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT7_SGPATH
        ' The update path is the same folder as the sim path for this slot.
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT7_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #07"
        MASTER_BUILD_SELECTION_UPDATER = SLOT7_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT7_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT7_PLATFORM
        '''GLOBAL VARIABLES POPULATION
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT7"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT7_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT7_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT7_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT07_PARAMS
        ' When the version is "Not Detected", the launcher item is hidden.
        If Not SELECTED_BUILDVERSION_NOW = "Not Detected" Then
            ' The version split below runs outside any Try, so a version string with fewer than
            ' four dot-separated parts (index 3 missing) or a non-numeric part (Version
            ' constructor) raises out of this handler.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            Dim TEXT1 = SELECTED_BUILDVERSION_NOW
            ' Only the first four parts are kept, e.g. "2.9.1.12345.1" is rebuilt as "2.9.1.12345"
            ' so it fits the four-field Version type.
            Dim TEXT1_1 = Split(TEXT1, ".")(0)
            Dim TEXT1_2 = Split(TEXT1, ".")(1)
            Dim TEXT1_3 = Split(TEXT1, ".")(2)
            Dim TEXT1_4 = Split(TEXT1, ".")(3)
            Dim TEXT1_5 = TEXT1_1 & "." & TEXT1_2 & "." & TEXT1_3 & "." & TEXT1_4
            Dim INSTALLED_VER = New Version(TEXT1_5)
            Dim VERSIONS_CHART_SIM_LAUNCHER_V2 = New Version(VERSIONS_CHART_SIM_LAUNCHER)
            If VERSIONS_CHART_SIM_LAUNCHER_V2.CompareTo(INSTALLED_VER) <= 0 Then
                ' Dedicated Server branches never get the launcher item, whatever their version.
                If Not MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") Then
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True
                Else
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
                End If
            Else
                MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
            End If
        Else
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If
        ' Runs for every mouse button, before the right and left branches below.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        '''RIGHTCLICK - CONTEXT MENU
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")
            ' Each item is labelled with the slot's default name as prefix, e.g. "SLOT #07 |
            ' Build: " followed by the stored build name.
            MASTER_BUILD_MENU_NAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & MASTER_BUILD_SELECTION_NAME
            MASTER_BUILD_MENU_VERSION.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & MASTER_BUILD_SELECTION_BRANCH & ", Version: " & MASTER_BUILD_SELECTION_VERSION
            MASTER_BUILD_MENU_SIM_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Sim Folder In New Window"
            MASTER_BUILD_MENU_PROFILE_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Saved Games Folder In New Window"
            Try
                ' A non-boolean value that cannot be compared throws here, and the Catch then
                ' unchecks the item.
                If SLOT07_AUTO_PROFILE = True Then
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try
            MASTER_BUILD_MENU_RENAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Rename Slot"
            MASTER_BUILD_MENU_RESTORE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Restore Default Name"
            MASTER_BUILD_MENU_LAUNCH_VRON.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in VR Mode"
            MASTER_BUILD_MENU_LAUNCH_VROFF.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in 2D Mode"
            MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Selected ModelViewer"
            MASTER_BUILD_MENU_LAUNCH_SERVER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server Mode"
            MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server GUI"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Parameters / Arguments"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT07_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The three branch items show the current version for that branch taken from the
            ' versions chart.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' Exit Sub keeps the left-button preparation below from running after the menu opens.
            MASTER_BUILD_MENU.Show(Cursor.Position)
            Exit Sub
        End If
        '''LEFTCLICK - MENU PREPARATION
        If e.Button = MouseButtons.Left Then
            ' Or evaluates all six IsAlive reads, so each of T1 to T6 must hold a thread object
            ' here; if any scan is alive, all live ones are aborted before selection proceeds.
            If Not (T1.IsAlive Or T2.IsAlive Or T3.IsAlive Or T4.IsAlive Or T5.IsAlive Or T6.IsAlive) Then
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    ' Any failure inside the selection is logged with its own message, so the log
                    ' tells the two causes apart.
                    Try : MASTER_BUILD_MENU_BUILD_SELECT() : Catch ex As Exception : HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message) : End Try
                Else
                    ' Without a sim folder the selection is skipped and only a warning is logged.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                    Exit Sub
                End If
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")
                If T1.IsAlive = True Then : T1.Abort() : End If
                If T2.IsAlive = True Then : T2.Abort() : End If
                If T3.IsAlive = True Then : T3.Abort() : End If
                If T4.IsAlive = True Then : T4.Abort() : End If
                If T5.IsAlive = True Then : T5.Abort() : End If
                If T6.IsAlive = True Then : T6.Abort() : End If
                ' Repaints the form's invalidated areas before the selection work continues on
                ' this thread.
                Me.Update()
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    ' The " - SWITCH" suffix tells a failure after aborting scans apart from one
                    ' on the normal path.
                    Try : MASTER_BUILD_MENU_BUILD_SELECT() : Catch ex As Exception : HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH") : End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the same selection as the mouse handler but leaves SELECTED_MODELVIEWER_NOW unchanged
    ''' and skips the launcher and menu logic.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_07_INFO(Sender As Object, E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT07.Click
        MASTER_BUILD_SELECTION = "SLOT-07"
        MASTER_BUILD_SELECTION_NAME = SLOT7_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT7_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT7_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT7_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT7_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT7_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #07"
        MASTER_BUILD_SELECTION_UPDATER = SLOT7_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT7_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT7_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT7"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT7_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT7_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT07_PARAMS
        ' These four values are set only here, from the selection just filled, for the update
        ' launch to read.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        '#DCSU UPDATE MODE CHECK
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then
            ' The silent switch picks "--quiet update"; otherwise the plain "update" mode is used.
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If
        ' UPDATE_MODE and the SELECTED_*_NOW values must all be set before this call, since it
        ' receives no arguments.
        LAUNCHDCSUPDATE_NOW()
    End Sub

End Class
