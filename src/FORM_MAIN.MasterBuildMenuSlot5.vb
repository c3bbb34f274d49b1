' Handles mouse clicks on the fifth build slot of the home screen. Both handlers first copy the
' slot's SLOT5_* values into the shared MASTER_BUILD_SELECTION_* and SELECTED_* fields, which
' later menu items, launchers and the updater read, so this copy must come before any of them run.
' The slot button handler compares the slot's version with VERSIONS_CHART_SIM_LAUNCHER to decide
' whether the embedded-launcher item is shown. A right click on that button then opens the shared
' build menu with labels for this slot, and a left click selects the build, first aborting any
' running scan threads T1 to T6. The update label handler fills the same selection plus the
' SELECTED_*_NOW paths, sets the updater mode from the silent switch and starts an update on a
' left click.
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls

Partial Public Class FORM_MAIN
    Inherits MetroSetForm
#Region "Initalize Global Variables"

#Region "Text Message Prefixes"
#End Region

#Region "Thread Control - Daemon"
#End Region

#Region "Time Stamps"
#End Region

#Region "Collect Version Numbers of Each Branch"
#End Region
#Region "Collect SLOT 5 Information"
    ''' <summary>
    ''' Launch parameters for this slot; both handlers copy them into
    ''' SELECTED_BUILDVERSION_NOW_PARAMS, and the right-click menu shows them as the parameter value
    ''' text.
    ''' </summary>
    Public SLOT05_PARAMS As String
#End Region
#Region "Set Build Launch"
#End Region
#End Region

#Region "Sim Selector Generation on Mouse Click"
    ''' <summary>
    ''' Declared with no type, so it holds an Object; below it is compared with True inside a Try,
    ''' and any value not equal to True, or one whose comparison throws, leaves the auto-profile
    ''' item unchecked.
    ''' </summary>
    Public SLOT05_AUTO_PROFILE
    ''' <summary>
    ''' The selection fields, the launcher visibility and the local source check are set for every
    ''' mouse button, but only right and left clicks go on to open the menu or select the build.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT05_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT5_BUTTON.MouseDown
        MASTER_BUILD_SELECTION = "SLOT-05"
        MASTER_BUILD_SELECTION_NAME = SLOT5_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT5_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT5_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT5_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT5_SGPATH
        ' The update path is the same folder as the sim path for this slot.
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT5_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #05"
        MASTER_BUILD_SELECTION_UPDATER = SLOT5_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT5_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT5_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT5"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT5_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT5_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT5_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT05_PARAMS
        ' "Not Detected" marks a slot with no readable version. For that slot the launcher item is
        ' hidden.
        If SELECTED_BUILDVERSION_NOW <> "Not Detected" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            Dim SELECTED_VERSION As Object = SELECTED_BUILDVERSION_NOW
            Dim SELECTED_BUILDVERSION_NOW_REV_MAJOR As String
            Dim SELECTED_BUILDVERSION_NOW_REV_MINOR As String
            Dim SELECTED_BUILDVERSION_NOW_REV_BUILD As String
            Dim SELECTED_BUILDVERSION_NOW_REV_PATCH As String
            ' Split with a limit of -1 keeps every piece, and indexes 0 to 3 need at least four
            ' dot-separated parts, e.g. "2.9.3.51704" gives 2, 9, 3 and 51704; a version with
            ' fewer parts throws here, and this handler does not catch it.
            SELECTED_BUILDVERSION_NOW_REV_MAJOR = Split(SELECTED_VERSION, ".", -1)(0)
            SELECTED_BUILDVERSION_NOW_REV_MINOR = Split(SELECTED_VERSION, ".", -1)(1)
            SELECTED_BUILDVERSION_NOW_REV_BUILD = Split(SELECTED_VERSION, ".", -1)(2)
            SELECTED_BUILDVERSION_NOW_REV_PATCH = Split(SELECTED_VERSION, ".", -1)(3)
            ' Only the first four parts are rejoined, so "2.9.3.51704.1" becomes "2.9.3.51704", a
            ' form that Version can parse.
            Dim SELECTED_BUILDVERSION_NOW_REV As String = SELECTED_BUILDVERSION_NOW_REV_MAJOR + "." + SELECTED_BUILDVERSION_NOW_REV_MINOR + "." + SELECTED_BUILDVERSION_NOW_REV_BUILD + "." + SELECTED_BUILDVERSION_NOW_REV_PATCH
            Dim VERSION1 As New Version(SELECTED_BUILDVERSION_NOW_REV)
            ' Version throws a FormatException on a part that is not a number, and neither parse
            ' is guarded.
            Dim VERSION2 As New Version(VERSIONS_CHART_SIM_LAUNCHER)
            If VERSION2.CompareTo(VERSION1) <= 0 Then
                ' A branch name containing "Dedicated Server" always hides the launcher item,
                ' whatever its version.
                If Not MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") Then
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch DCS Embedded Launcher"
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
        ' Runs before the button is checked, so the local source state is refreshed for every
        ' click.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        ' The build menu is shared by all slots, so each item's text is rewritten with the "SLOT
        ' #05" prefix before the menu is shown.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")
            MASTER_BUILD_MENU_NAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Build: " + MASTER_BUILD_SELECTION_NAME
            MASTER_BUILD_MENU_VERSION.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Branch: " + MASTER_BUILD_SELECTION_BRANCH + ", Version: " + MASTER_BUILD_SELECTION_VERSION
            MASTER_BUILD_MENU_SIM_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Open Selected Sim Folder In New Window"
            MASTER_BUILD_MENU_PROFILE_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Auto Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Open Selected Saved Games Folder In New Window"
            Try
                If SLOT05_AUTO_PROFILE = True Then
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try
            MASTER_BUILD_MENU_RENAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Rename Slot"
            MASTER_BUILD_MENU_RESTORE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Restore Default Name"
            MASTER_BUILD_MENU_LAUNCH_VRON.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Sim in VR Mode"
            MASTER_BUILD_MENU_LAUNCH_VROFF.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Sim in 2D Mode"
            MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Selected ModelViewer"
            MASTER_BUILD_MENU_LAUNCH_SERVER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Server Mode"
            MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Server GUI"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Parameters / Arguments"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT05_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Update this build now"
            ' The three branch items show the chart version each conversion would move the build
            ' to.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Release Branch and Update ( " + VERSIONS_CHART_SIM_DCS_REL_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Beta Branch and Update ( " + VERSIONS_CHART_SIM_DCS_OPB_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Alpha Branch and Update ( " + VERSIONS_CHART_SIM_DCS_ALP_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear and Reset Slot"
            ' Cursor.Position is in screen coordinates, which places the menu at the pointer.
            MASTER_BUILD_MENU.Show(Cursor.Position)
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            ' And, unlike AndAlso, reads IsAlive on all six threads, so each must already exist;
            ' the build is selected at once only when none is running.
            If T1.IsAlive = False And T2.IsAlive = False And T3.IsAlive = False And T4.IsAlive = False And T5.IsAlive = False And T6.IsAlive = False Then
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' Any exception from the selection is reported with its own message, so the
                        ' log tells it apart from a missing path.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                ' If any scan is running, each live thread is aborted and the same selection is
                ' then tried.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")
                If T1.IsAlive = True Then
                    T1.Abort()
                End If
                If T2.IsAlive = True Then
                    T2.Abort()
                End If
                If T3.IsAlive = True Then
                    T3.Abort()
                End If
                If T4.IsAlive = True Then
                    T4.Abort()
                End If
                If T5.IsAlive = True Then
                    T5.Abort()
                End If
                If T6.IsAlive = True Then
                    T6.Abort()
                End If
                ' Repaints the form so the log line is shown before the selection work starts.
                Update()
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' The " - SWITCH" suffix tells this failure apart from the one on the path
                        ' where no scan had to be aborted.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Unlike the slot button handler, this one leaves SELECTED_MODELVIEWER_NOW and the launcher
    ''' item alone and sets the SELECTED_*_NOW path fields the updater uses.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_05_INFO(sender As Object, e As MouseEventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT05.MouseDown
        MASTER_BUILD_SELECTION = "SLOT-05"
        MASTER_BUILD_SELECTION_NAME = SLOT5_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT5_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT5_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT5_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT5_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT5_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #05"
        MASTER_BUILD_SELECTION_UPDATER = SLOT5_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT5_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT5_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT5"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT5_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT5_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT05_PARAMS
        ' These take the selection values set just above, so they equal the slot's own values; the
        ' repeated block below assigns the same values again.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' With the silent switch on, the mode is "--quiet update", otherwise "update"; the second
        ' block gives the same result.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If
        ' Only a left click starts the update; any other button changes the selection and nothing
        ' else.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            LAUNCHDCSUPDATE_NOW()
        End If
    End Sub
#End Region

End Class
