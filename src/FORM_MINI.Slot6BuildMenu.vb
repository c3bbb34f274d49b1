' Handles a mouse press on the sixth slot button of the mini form by copying that slot's stored
' build settings from FORM_MAIN into FORM_MAIN's shared MASTER_BUILD_SELECTION fields. The shared
' build menu code then acts on whichever slot was loaded last, so the copy must happen before
' MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK or any menu action runs. A right click relabels every item
' of FORM_MAIN's build menu for this slot and opens it at the cursor. A left click selects the
' build, but only when no scan thread is running and the sim folder exists. Other buttons only
' load the selection and run the local source check.
Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

    'LOGGING CATAGORY CONSTANTS


    Private Sub Button_MINI_SLOT6_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MINI_HOME_SLOT6_BUTON.MouseDown
        'Set Target Slot Variables
        FORM_MAIN.MASTER_BUILD_SELECTION = "SLOT-06"
        FORM_MAIN.MASTER_BUILD_SELECTION_NAME = FORM_MAIN.SLOT6_BUILDNAME
        FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH = FORM_MAIN.SLOT6_BRANCH
        FORM_MAIN.MASTER_BUILD_SELECTION_VERSION = FORM_MAIN.SLOT6_BUILDVERSION
        FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH = FORM_MAIN.SLOT6_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PROFILE_PATH = FORM_MAIN.SLOT6_SGPATH
        ' The update path takes the same SLOT6_BUILDPATH value as the sim path, so both point at
        ' the build folder.
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATE_PATH = FORM_MAIN.SLOT6_BUILDPATH
        ' This label prefixes every menu caption set below, giving captions such as "SLOT #06 |
        ' Clear Sim Path".
        FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #06"
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATER = FORM_MAIN.SLOT6_UPDATER
        ' The local source value is converted with CStr before storing, unlike the other slot
        ' values.
        FORM_MAIN.MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = CStr(FORM_MAIN.SLOT6_LOCAL_SOURCE_PATH)
        FORM_MAIN.MASTER_BUILD_SELECTION_PLATFORM = FORM_MAIN.SLOT6_PLATFORM
        ' This key has the form "SLOT6", which differs from the "SLOT-06" form used in
        ' MASTER_BUILD_SELECTION, so code that reads one cannot match against the other.
        FORM_MAIN.SELECTED_SLOT_LOCAL_SOURCE = "SLOT6"

        'Configure Build Menu

        FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        'If RIGHT Click then Open Build Options GUI
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Each log entry is a newline followed by date, time, category tag and message, so
            ' every entry lands on its own line of the home log.
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + FORM_MAIN.CUR_DATE + FORM_MAIN.TIME + CAT_APP + "Opening Build Menu")
            'Configure Build Menu Text
            FORM_MAIN.MASTER_BUILD_MENU_NAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Build: " + CStr(FORM_MAIN.MASTER_BUILD_SELECTION_NAME)
            ' For example, branch "beta" and version "2.9" give "SLOT #06 | Branch: beta, Version:
            ' 2.9".
            FORM_MAIN.MASTER_BUILD_MENU_VERSION.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Branch: " + CStr(FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH) + ", Version: " + CStr(FORM_MAIN.MASTER_BUILD_SELECTION_VERSION)
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Auto Set User Profile Path"
            Try
                ' Sets the auto profile check mark from the slot's stored flag.
                If FORM_MAIN.SLOT06_AUTO_PROFILE = True Then
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                ' Any exception while reading or comparing the flag leaves the item unchecked
                ' instead of stopping the menu from opening.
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
            ' The parameters field shows the slot's raw argument string with no slot prefix, so
            ' the user can edit it directly.
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = FORM_MAIN.SLOT06_PARAMS
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Updater Local Source Path"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Update this build now"
            ' The branch conversion captions include the current version from the versions chart
            ' for that branch, so they show the value held when the menu opens.
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Release Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_REL_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_BETA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Beta Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_OPB_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Alpha Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_ALP_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Custom Branch / Version and Update"
            FORM_MAIN.MASTER_BUILD_MENU_RESET.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear and Reset Slot"
            ' All captions are set before this call, so the menu never opens showing another
            ' slot's labels. The screen cursor position places it where the click happened.
            FORM_MAIN.MASTER_BUILD_MENU.Show(Cursor.Position) 'Open Build Options GUI
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            ' Build selection is refused while any of the six scan threads T1 to T6 is still
            ' alive.
            If Not (FORM_MAIN.T1.IsAlive Or FORM_MAIN.T2.IsAlive Or FORM_MAIN.T3.IsAlive Or FORM_MAIN.T4.IsAlive Or FORM_MAIN.T5.IsAlive Or FORM_MAIN.T6.IsAlive) Then
                ' An empty or unset sim path fails this check and is logged as not configured.
                If My.Computer.FileSystem.DirectoryExists(FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH) = True Then
                    Try
                        ' A failure here is logged with the " - SWITCH" suffix and is not
                        ' rethrown, so the click handler always returns normally.
                        FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT() 'Run Function Build Select
                    Catch ex As Exception
                        FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + FORM_MAIN.CUR_DATE + FORM_MAIN.TIME + CAT_WRN + "Build Selection Failed: " + ex.Message + " - SWITCH")
                    End Try
                Else
                    FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + FORM_MAIN.CUR_DATE + FORM_MAIN.TIME + CAT_WRN + "Build Path Not Configured, Skipping")
                End If
            Else
                ' These three lines are written together so the warning stands out in the log as
                ' one block.
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + FORM_MAIN.CUR_DATE + FORM_MAIN.TIME + CAT_SCN + "A Scan is Active")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + FORM_MAIN.CUR_DATE + FORM_MAIN.TIME + CAT_SCN + "Please wait for scan to finish")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + FORM_MAIN.CUR_DATE + FORM_MAIN.TIME + CAT_SCN + "################################")
            End If
        End If

    End Sub


End Class
