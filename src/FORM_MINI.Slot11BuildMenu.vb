' Handles a mouse press on the slot 11 button by copying slot 11's stored settings from FORM_MAIN
' into its shared MASTER_BUILD_SELECTION fields, then acting on which button was pressed. A right
' click labels the FORM_MAIN build context menu entries with the slot's display name and opens
' that menu at the cursor. A left click asks FORM_MAIN to switch to this build, but only when none
' of six worker threads is alive and the sim folder exists. The selection fields are written
' before either branch, so code that later reads them sees slot 11.
Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs on any mouse button press. A press that is neither left nor right still overwrites the
    ''' selection fields and runs the local source check, then does nothing more.
    ''' </summary>
    Sub MASTER_BUILD_MENU_SLOT011_INFO(sender As Object, e As MouseEventArgs) Handles MINI_HOME_SLOT11_BUTON.MouseDown
        FORM_MAIN.MASTER_BUILD_SELECTION = "SLOT-11"
        FORM_MAIN.MASTER_BUILD_SELECTION_NAME = FORM_MAIN.SLOT11_BUILDNAME
        FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH = FORM_MAIN.SLOT11_BRANCH
        FORM_MAIN.MASTER_BUILD_SELECTION_VERSION = FORM_MAIN.SLOT11_BUILDVERSION
        FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH = FORM_MAIN.SLOT11_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PROFILE_PATH = FORM_MAIN.SLOT11_SGPATH
        ' The update path reuses SLOT11_BUILDPATH, so it takes the same value as the sim path.
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATE_PATH = FORM_MAIN.SLOT11_BUILDPATH
        ' This display name prefixes every menu label built below, giving for example "SLOT #11 |
        ' Set Sim Path".
        FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #11"
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATER = FORM_MAIN.SLOT11_UPDATER
        FORM_MAIN.MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = FORM_MAIN.SLOT11_LOCAL_SOURCE_PATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PLATFORM = FORM_MAIN.SLOT11_PLATFORM
        ' The tag "SLOT11" differs in form from the "SLOT-11" selection value above. It is set
        ' just before the local source check, which runs on every press whatever the button.
        FORM_MAIN.SELECTED_SLOT_LOCAL_SOURCE = "SLOT11"
        FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        '------------------------------------------------------------------------------------------------------------
        If e.Button = Windows.Forms.MouseButtons.Right Then
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Opening Build Menu")

            ' The build label joins the display name, " | Build: " and the slot's build name. The
            ' version label shows the branch and the version together on one line.
            FORM_MAIN.MASTER_BUILD_MENU_NAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & FORM_MAIN.MASTER_BUILD_SELECTION_NAME
            FORM_MAIN.MASTER_BUILD_MENU_VERSION.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH & ", Version: " & FORM_MAIN.MASTER_BUILD_SELECTION_VERSION

            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"

            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"

            ' Any exception while reading the flag or setting Checked leaves the auto-profile item
            ' unchecked and lets menu setup continue.
            Try
                If FORM_MAIN.SLOT11_AUTO_PROFILE = True Then
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try
            FORM_MAIN.MASTER_BUILD_MENU_RENAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Rename Slot"
            FORM_MAIN.MASTER_BUILD_MENU_RESTORE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Restore Default Name"

            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_VRON.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in VR Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_VROFF.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in 2D Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Selected ModelViewer"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_SERVER.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server GUI"

            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Parameters / Arguments"
            ' This item shows the slot's raw launch parameters with no slot prefix, unlike the
            ' labels around it.
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = FORM_MAIN.SLOT11_PARAMS

            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' Each branch label appends the matching version from FORM_MAIN's versions chart in
            ' parentheses after the action text.
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_BETA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            FORM_MAIN.MASTER_BUILD_MENU_RESET.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' Cursor.Position is in screen coordinates, so the menu opens where the pointer is at
            ' the moment of the press.
            FORM_MAIN.MASTER_BUILD_MENU.Show(System.Windows.Forms.Cursor.Position)
            Exit Sub
        End If
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Or rather than OrElse evaluates all six IsAlive checks. If any one thread is
            ' running, switching is refused and the three scan notices are logged instead.
            If Not (FORM_MAIN.T1.IsAlive Or FORM_MAIN.T2.IsAlive Or FORM_MAIN.T3.IsAlive Or FORM_MAIN.T4.IsAlive Or FORM_MAIN.T5.IsAlive Or FORM_MAIN.T6.IsAlive) Then
                ' A missing sim folder skips the switch and logs "Build Path Not Configured"
                ' rather than calling into FORM_MAIN.
                If My.Computer.FileSystem.DirectoryExists(FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH) = True Then
                    Try
                        ' If the switch fails, the exception message is logged as a warning ending
                        ' in " - SWITCH". The selection fields still hold slot 11's values
                        ' afterwards.
                        FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                ' The three scan notices are appended as separate log lines, each with the date,
                ' time and scan category prefix.
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "A Scan is Active")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "Please wait for scan to finish")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "################################")
            End If
        End If
    End Sub


End Class
