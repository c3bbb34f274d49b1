' Handles the two ways a user can pick build slot six on the main form: a mouse press on its home
' button, and a click on its update-available label. Both handlers first copy the SLOT6 settings
' into the shared MASTER_BUILD_SELECTION and SELECTED fields. The form's other build, launch and
' update routines then read those fields. The button handler also decides whether to show the
' embedded-launcher item, then either fills and opens the right-click build menu or, on a left
' press, runs build selection. The label handler skips the menu and starts an update straight
' away.
Imports System.IO
Imports MetroSet_UI
Imports Newtonsoft

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'DCS OFFICIAL VERSIONS INIT

    'SLOT INIT DECLARATIONS
    'SLOT-06
    Public SLOT06_PARAMS As String

    'SLOT MASTER SELECTOR
    Public SLOT06_AUTO_PROFILE



    ''' <summary>
    ''' Right and left presses share the slot copy and launcher check below. Any other button still
    ''' copies the slot and refreshes the local source items, but opens nothing.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT06_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT6_BUTTON.MouseDown

        'SLOT-06 SELECTED
        MASTER_BUILD_SELECTION = "SLOT-06"
        ' These assignments overwrite whatever slot was selected before, so the menu items and
        ' launch calls that follow act on slot six.
        MASTER_BUILD_SELECTION_NAME = SLOT6_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT6_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT6_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT6_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT6_SGPATH
        ' The update path is set to the same folder as the sim path, not to a separate location.
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT6_BUILDPATH
        ' This label is the prefix of each slot-specific menu caption set in the right-click
        ' branch.
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #06"
        MASTER_BUILD_SELECTION_UPDATER = SLOT6_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT6_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT6_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT6"

        '' SELECTED SIM PROPERTIES
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT6_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT6_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT6_MODELVIEWER
        ' The model viewer field is set here but not by the label handler below, which leaves its
        ' previous value in place.
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT06_PARAMS

        '' EMBED LAUNCHER CHECK
        If SELECTED_BUILDVERSION_NOW = "Not Detected" = False Then

            ' Reached only when the stored version is not the literal "Not Detected". The
            ' condition compares the strings first, then compares that Boolean with False.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")

            '' SPLIT VERSIONS TO CHECK IF EXISTS IN EMBED LAUNCHER 
            Dim SELECTED_BUILD_DCS_SPLIT_BUILD_UPDATE = SELECTED_BUILDVERSION_NOW
            ' The version needs at least four dot-separated parts or this indexing throws. Extra
            ' parts are dropped, so "2.9.3.51704.1" becomes "2.9.3.51704" before parsing. Nothing
            ' in this handler catches that exception, or the one New Version raises for a
            ' non-numeric part.
            Dim SELECTED_BUILD_DCS_SPLIT_BUILD_CURV1 = Split(SELECTED_BUILD_DCS_SPLIT_BUILD_UPDATE, ".")(0)
            Dim SELECTED_BUILD_DCS_SPLIT_BUILD_CURV2 = Split(SELECTED_BUILD_DCS_SPLIT_BUILD_UPDATE, ".")(1)
            Dim SELECTED_BUILD_DCS_SPLIT_BUILD_CURV3 = Split(SELECTED_BUILD_DCS_SPLIT_BUILD_UPDATE, ".")(2)
            Dim SELECTED_BUILD_DCS_SPLIT_BUILD_CURV4 = Split(SELECTED_BUILD_DCS_SPLIT_BUILD_UPDATE, ".")(3)
            Dim SELECTED_BUILD_DCS_SPLIT_BUILD_CURV = SELECTED_BUILD_DCS_SPLIT_BUILD_CURV1 & "." & SELECTED_BUILD_DCS_SPLIT_BUILD_CURV2 & "." & SELECTED_BUILD_DCS_SPLIT_BUILD_CURV3 & "." & SELECTED_BUILD_DCS_SPLIT_BUILD_CURV4
            Dim SELECTED_SIM_BUILDVER1 As New Version(SELECTED_BUILD_DCS_SPLIT_BUILD_CURV)
            ' VERSIONS_CHART_SIM_LAUNCHER must also parse as a Version. It acts as the lowest
            ' build version for which the embedded launcher item is offered.
            Dim SELECTED_SIM_LAUNCHERVER As New Version(VERSIONS_CHART_SIM_LAUNCHER)

            If SELECTED_SIM_LAUNCHERVER.CompareTo(SELECTED_SIM_BUILDVER1) <= 0 Then

                '' COMMAND CLI: LAUNCH EMBEDED LAUNCHER
                If MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") = False Then
                    ' Only branches whose name lacks the case-sensitive text "Dedicated Server"
                    ' reach this caption.
                    Me.MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
                    Me.MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True
                Else
                    Me.MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
                End If

            Else

                ' A build older than the launcher version also hides the item, so a visible state
                ' set earlier is cleared.
                Me.MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False

            End If
        Else
            ' An undetected version skips parsing entirely and hides the item.
            Me.MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If

        ''' MASTER BUILD SELECT ADD LOCAL SOURCE ITEMS
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        ' The menu captions are rewritten from the current selection fields each time the menu
        ' opens, so they always describe slot six here.
        If e.Button = MouseButtons.Right = True Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")
            Me.MASTER_BUILD_MENU_NAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & MASTER_BUILD_SELECTION_NAME
            Me.MASTER_BUILD_MENU_VERSION.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & MASTER_BUILD_SELECTION_BRANCH & ", Version: " & MASTER_BUILD_SELECTION_VERSION
            Me.MASTER_BUILD_MENU_SIM_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            Me.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            Me.MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Sim Folder In New Window"
            Me.MASTER_BUILD_MENU_PROFILE_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            Me.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            Me.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"
            Me.MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Saved Games Folder In New Window"
            Try
                ' SLOT06_AUTO_PROFILE is declared without a type, so this comparison is
                ' late-bound. A value that cannot be compared with a Boolean throws, and the catch
                ' leaves the item unchecked.
                If SLOT06_AUTO_PROFILE = True Then
                    Me.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked() = True
                Else
                    Me.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked() = False
                End If
            Catch ex As Exception
                Me.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked() = False
            End Try
            Me.MASTER_BUILD_MENU_RENAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Rename Slot"
            Me.MASTER_BUILD_MENU_RESTORE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Restore Default Name"
            Me.MASTER_BUILD_MENU_LAUNCH_VRON.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in VR Mode"
            Me.MASTER_BUILD_MENU_LAUNCH_VROFF.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in 2D Mode"
            Me.MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Selected ModelViewer"
            Me.MASTER_BUILD_MENU_LAUNCH_SERVER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server Mode"
            Me.MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server GUI"
            Me.MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Parameters / Arguments"
            ' The parameters item shows the raw stored arguments with no slot prefix, unlike the
            ' other captions.
            Me.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT06_PARAMS
            Me.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            Me.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The release, beta and alpha captions embed the version chart values as they stand
            ' when the menu opens.
            Me.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            Me.MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            Me.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            Me.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            Me.MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' Cursor.Position is in screen coordinates, so the menu opens at the pointer.
            Me.MASTER_BUILD_MENU.Show(System.Windows.Forms.Cursor.Position)

            '' LAUNCH MODE
        ElseIf e.Button = MouseButtons.Left = True Then

            ' And does not short-circuit, so all six threads must be non-Nothing. The else branch
            ' is reached when any of T1 through T6 is alive.
            If T1.IsAlive = False And T2.IsAlive = False And T3.IsAlive = False And T4.IsAlive = False And T5.IsAlive = False And T6.IsAlive = False Then

                ' Build selection runs only when the slot's sim folder exists. An empty or unset
                ' path fails this test, and only a warning is logged.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then

                    Try
                        ' Any exception from build selection is caught and its message logged, so
                        ' the handler ends normally.
                        Call MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try

                Else

                    '' ABORT, STILL NO BUILD PATH DEFINED HERE
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")

                End If

            Else

                '' ABORT, SCAN IN PROGRESS
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")
                ' Each of T1 to T6 that is still alive is aborted before the build is selected.
                ' Ones already stopped are left alone.
                If T1.IsAlive = True Then : T1.Abort() : End If
                If T2.IsAlive = True Then : T2.Abort() : End If
                If T3.IsAlive = True Then : T3.Abort() : End If
                If T4.IsAlive = True Then : T4.Abort() : End If
                If T5.IsAlive = True Then : T5.Abort() : End If
                If T6.IsAlive = True Then : T6.Abort() : End If
                ' Update repaints the form synchronously, so the log lines written so far appear
                ' before build selection begins.
                Me.Update()

                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then

                    Try
                        Call MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' The " - SWITCH" suffix tells this failure, which follows the aborts,
                        ' apart from the same message in the first branch.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try

                Else

                    '' ABORT, STILL NO BUILD PATH DEFINED HERE
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Clicking slot six's update-available label selects the slot the same way as the button, then
    ''' starts an update at once. It does no launcher check, menu or folder test.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_06_INFO(Sender As Object, E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT06.Click

        ''' SLOT-06 SELECTED
        MASTER_BUILD_SELECTION = "SLOT-06"
        MASTER_BUILD_SELECTION_NAME = SLOT6_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT6_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT6_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT6_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT6_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT6_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #06"
        MASTER_BUILD_SELECTION_UPDATER = SLOT6_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT6_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT6_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT6"

        '' SELECTED SIM PROPERTIES
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT6_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT6_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT06_PARAMS
        ' Unlike the button handler, this one also fills the SELECTED path, updater, local source
        ' and platform fields from the values just copied.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM

        '' UPDATE NOW  
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then : UPDATE_MODE = "--quiet update" : Else : UPDATE_MODE = "update" : End If
        ' Called after UPDATE_MODE is set to "--quiet update" when the silent updater switch is
        ' on, and to "update" otherwise.
        LAUNCHDCSUPDATE_NOW()

    End Sub

End Class
