' Handles a mouse press on the slot-1 button of the mini form by copying slot 1's stored settings
' from FORM_MAIN into its shared MASTER_BUILD_SELECTION fields, which the rest of the handler and
' FORM_MAIN's own methods then read. A right press labels every entry of FORM_MAIN's build menu
' with the "SLOT #01" prefix and opens it at the cursor. A left press hands control to
' FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT, but only when none of the six T threads is alive and
' the slot's sim folder exists. The selection fields must be filled before either branch, since
' both read them.
Imports System.IO
Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Copying slot 1 into the selection happens on every button press, so a middle press still
    ''' changes the current selection and runs the local source check, then does nothing more.
    ''' </summary>
    Public Sub MASTER_BUILD_MENU_SLOT01_INFO(sender As Object, e As MouseEventArgs) Handles MINI_HOME_SLOT1_BUTON.MouseDown
        FORM_MAIN.MASTER_BUILD_SELECTION = "SLOT-01"
        FORM_MAIN.MASTER_BUILD_SELECTION_NAME = FORM_MAIN.SLOT1_BUILDNAME
        FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH = FORM_MAIN.SLOT1_BRANCH
        FORM_MAIN.MASTER_BUILD_SELECTION_VERSION = FORM_MAIN.SLOT1_BUILDVERSION
        FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH = FORM_MAIN.SLOT1_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PROFILE_PATH = FORM_MAIN.SLOT1_SGPATH
        ' The update path takes the same value as the sim path, SLOT1_BUILDPATH, not a separate
        ' slot field.
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATE_PATH = FORM_MAIN.SLOT1_BUILDPATH
        ' This fixed name is the prefix of every menu label set below, so labels always read "SLOT
        ' #01 | ..." whatever the slot was renamed to.
        FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #01"
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATER = FORM_MAIN.SLOT1_UPDATER
        FORM_MAIN.MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = FORM_MAIN.SLOT1_LOCAL_SOURCE_PATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PLATFORM = FORM_MAIN.SLOT1_PLATFORM
        ' SELECTED_SLOT_LOCAL_SOURCE is set before the check is called, so the check runs with
        ' slot 1 already selected.
        FORM_MAIN.SELECTED_SLOT_LOCAL_SOURCE = "SLOT1"
        FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        If e.Button = Windows.Forms.MouseButtons.Right Then
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Opening Build Menu")
            ' With SLOT1_BUILDNAME "Main", this label reads "SLOT #01 | Build: Main"; the version
            ' line likewise joins branch and version after the prefix.
            FORM_MAIN.MASTER_BUILD_MENU_NAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Build: " + FORM_MAIN.MASTER_BUILD_SELECTION_NAME
            FORM_MAIN.MASTER_BUILD_MENU_VERSION.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Branch: " + FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH + ", Version: " + FORM_MAIN.MASTER_BUILD_SELECTION_VERSION
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Auto Set User Profile Path"
            ' If reading or comparing SLOT01_AUTO_PROFILE throws, the auto-profile entry is left
            ' unchecked rather than letting the menu fail to open.
            Try
                If (FORM_MAIN.SLOT01_AUTO_PROFILE = True) Then
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try
            FORM_MAIN.MASTER_BUILD_MENU_RENAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Rename Slot"
            FORM_MAIN.MASTER_BUILD_MENU_RESTORE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Restore Default Name"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch DCS Embedded Launcher"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_VRON.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Sim in VR Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_VROFF.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Sim in 2D Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Selected ModelViewer"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_SERVER.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Server Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Server GUI"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Parameters / Arguments"
            ' The parameters box shows the slot's stored arguments as they are, with no prefix,
            ' unlike the other entries.
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = FORM_MAIN.SLOT01_PARAMS
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Updater Local Source Path"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Update this build now"
            ' Each branch entry shows the version read from FORM_MAIN's version chart fields in
            ' parentheses, so the label is only as current as those fields when the menu opens.
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Release Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_REL_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_BETA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Beta Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_OPB_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Alpha Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_ALP_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Custom Branch / Version and Update"
            FORM_MAIN.MASTER_BUILD_MENU_RESET.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear and Reset Slot"
            ' The menu opens only after every label and check state is set, so it never shows
            ' another slot's text from an earlier press.
            FORM_MAIN.MASTER_BUILD_MENU.Show(Cursor.Position)
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            ' Or here does not short-circuit, so IsAlive is read on all six threads; any single
            ' one alive blocks the switch and the scan message is logged instead.
            If Not (FORM_MAIN.T1.IsAlive Or FORM_MAIN.T2.IsAlive Or FORM_MAIN.T3.IsAlive Or FORM_MAIN.T4.IsAlive Or FORM_MAIN.T5.IsAlive Or FORM_MAIN.T6.IsAlive) Then
                ' The build switch is tried only when the sim folder from slot 1 exists on disk;
                ' otherwise the slot is treated as not configured and skipped.
                If My.Computer.FileSystem.DirectoryExists(FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH) = True Then
                    ' Any exception from the switch is logged with its message and a "SWITCH"
                    ' suffix. That suffix tells it apart from the missing-folder case.
                    Try
                        FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    ' This warning has no "SWITCH" suffix, which separates a missing folder from a
                    ' failure inside the switch.
                    FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                ' Three lines are appended, with the last serving as a separator after the wait
                ' notice.
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "A Scan is Active")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "Please wait for scan to finish")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "################################")
            End If
        End If
    End Sub
End Class
