' Handles a mouse press on the slot 4 button of the mini form by copying slot 4's stored build
' settings into FORM_MAIN's shared MASTER_BUILD_SELECTION fields. A right press then labels and
' opens FORM_MAIN's build menu for that slot. A left press switches to the build through
' MASTER_BUILD_MENU_BUILD_SELECT, but only when no scan thread is running and the sim folder
' exists. The selection fields are filled before either branch runs, so the labels built here
' reflect slot 4.
Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Wired to MouseDown rather than Click, so it fires for every mouse button. Any button other
    ''' than left or right only updates the shared selection and runs the local source check.
    ''' </summary>
    Private Sub Button_MINI_SLOT4_Click(sender As Object, e As MouseEventArgs) Handles MINI_HOME_SLOT4_BUTON.MouseDown
        FORM_MAIN.MASTER_BUILD_SELECTION = "SLOT-04"
        FORM_MAIN.MASTER_BUILD_SELECTION_NAME = FORM_MAIN.SLOT4_BUILDNAME
        FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH = FORM_MAIN.SLOT4_BRANCH
        FORM_MAIN.MASTER_BUILD_SELECTION_VERSION = FORM_MAIN.SLOT4_BUILDVERSION
        FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH = FORM_MAIN.SLOT4_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PROFILE_PATH = FORM_MAIN.SLOT4_SGPATH
        ' The update path reuses the slot's build path, so the sim path and the update path start
        ' out identical.
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATE_PATH = FORM_MAIN.SLOT4_BUILDPATH
        ' This text prefixes every build-menu label set below, which makes each menu item name the
        ' slot it acts on.
        FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #04"
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATER = FORM_MAIN.SLOT4_UPDATER
        FORM_MAIN.MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = FORM_MAIN.SLOT4_LOCAL_SOURCE_PATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PLATFORM = FORM_MAIN.SLOT4_PLATFORM
        ' Uses the short "SLOT4" form, unlike the "SLOT-04" value given to MASTER_BUILD_SELECTION
        ' above.
        FORM_MAIN.SELECTED_SLOT_LOCAL_SOURCE = "SLOT4"
        FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        If e.Button = MouseButtons.Right Then
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Opening Build Menu")
            ' For example, a build named "Main" yields the label "SLOT #04 | Build: Main".
            FORM_MAIN.MASTER_BUILD_MENU_NAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Build: " + FORM_MAIN.MASTER_BUILD_SELECTION_NAME
            FORM_MAIN.MASTER_BUILD_MENU_VERSION.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Branch: " + FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH + ", Version: " + FORM_MAIN.MASTER_BUILD_SELECTION_VERSION
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Auto Set User Profile Path"
            Try
                ' Any exception raised while reading the auto-profile flag is caught below and
                ' leaves the item unchecked, so the menu still opens.
                If FORM_MAIN.SLOT04_AUTO_PROFILE = True Then FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True Else FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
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
            ' The parameters field shows the slot's raw argument string with no slot prefix,
            ' unlike the labels around it.
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = FORM_MAIN.SLOT04_PARAMS
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Updater Local Source Path"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Update this build now"
            ' The branch-convert labels append the version taken from FORM_MAIN's versions chart,
            ' e.g. "SLOT #04 | Convert to Release Branch and Update ( x )".
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Release Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_REL_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_BETA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Beta Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_OPB_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Alpha Branch and Update ( " + FORM_MAIN.VERSIONS_CHART_SIM_DCS_ALP_VER_A + " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Custom Branch / Version and Update"
            FORM_MAIN.MASTER_BUILD_MENU_RESET.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear and Reset Slot"
            ' The menu opens at the pointer's current screen position, after all labels and the
            ' checkbox state have been set.
            FORM_MAIN.MASTER_BUILD_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' If any of the six scan threads is still alive, the build switch is refused and a
            ' three-line notice is logged instead.
            If Not (FORM_MAIN.T1.IsAlive Or FORM_MAIN.T2.IsAlive Or FORM_MAIN.T3.IsAlive Or FORM_MAIN.T4.IsAlive Or FORM_MAIN.T5.IsAlive Or FORM_MAIN.T6.IsAlive) Then
                ' An empty or unset sim path fails this directory check, so an unconfigured slot
                ' is skipped with a log entry rather than selected.
                If My.Computer.FileSystem.DirectoryExists(FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        ' A failure here is logged as a warning that carries the exception message
                        ' and the "- SWITCH" suffix. The selection fields set above keep slot 4's
                        ' values.
                        FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "A Scan is Active")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "Please wait for scan to finish")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "################################")
            End If
        End If
    End Sub
End Class
