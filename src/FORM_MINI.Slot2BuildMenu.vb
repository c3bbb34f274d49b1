' Handles a mouse press on the mini form's slot-two home button by loading slot two's stored
' settings into FORM_MAIN's shared MASTER_BUILD_SELECTION fields, which the shared build menu and
' the build-selection routine then read. Every press does this copy first and runs the
' local-source check, whichever button was used. A right press relabels the shared build menu for
' slot two and opens it at the cursor. A left press switches to this build, but only when no scan
' thread is running and the slot's sim folder exists; otherwise it writes a notice to the home
' log.
Imports System.Diagnostics
Imports System.IO

Imports MetroSet_UI.Forms
Imports Newtonsoft.Json

Partial Public Class FORM_MINI
    Inherits MetroSetForm

    ''' <summary>
    ''' Wired to MouseDown rather than Click so the handler gets MouseEventArgs and can branch on
    ''' the button, and it fires on the press itself; a middle press still updates the selection
    ''' below but opens no menu and switches nothing.
    ''' </summary>
    Private Sub Button_MINI_SLOT2_Click(sender As Object, e As MouseEventArgs) Handles MINI_HOME_SLOT2_BUTON.MouseDown
        ' These assignments must come before both branches, because the menu items and
        ' MASTER_BUILD_MENU_BUILD_SELECT act on the MASTER_BUILD_SELECTION fields; skipping them
        ' would leave whatever slot was pressed last as the target.
        FORM_MAIN.MASTER_BUILD_SELECTION = "SLOT-02"
        FORM_MAIN.MASTER_BUILD_SELECTION_NAME = FORM_MAIN.SLOT2_BUILDNAME
        FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH = FORM_MAIN.SLOT2_BRANCH
        FORM_MAIN.MASTER_BUILD_SELECTION_VERSION = FORM_MAIN.SLOT2_BUILDVERSION
        FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH = FORM_MAIN.SLOT2_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PROFILE_PATH = FORM_MAIN.SLOT2_SGPATH
        ' The update path is taken from the same slot value as the sim path, so updates run
        ' against the sim folder.
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATE_PATH = FORM_MAIN.SLOT2_BUILDPATH
        ' This prefix starts every menu label set below, so the user can see which slot the shared
        ' menu is acting on.
        FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #02"
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATER = FORM_MAIN.SLOT2_UPDATER
        FORM_MAIN.MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = FORM_MAIN.SLOT2_LOCAL_SOURCE_PATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PLATFORM = FORM_MAIN.SLOT2_PLATFORM

        ' The slot tag is set before the check is called, so the check runs against slot two.
        FORM_MAIN.SELECTED_SLOT_LOCAL_SOURCE = "SLOT2"
        FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        If e.Button = MouseButtons.Right Then
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Opening Build Menu")

            ' For a build named "Open Beta", this label reads "SLOT #02 | Build: Open Beta".
            FORM_MAIN.MASTER_BUILD_MENU_NAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & FORM_MAIN.MASTER_BUILD_SELECTION_NAME
            FORM_MAIN.MASTER_BUILD_MENU_VERSION.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH & ", Version: " & FORM_MAIN.MASTER_BUILD_SELECTION_VERSION
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"

            ' If reading the auto-profile flag throws, the handler does not stop: the item is
            ' simply left unchecked.
            Try
                If FORM_MAIN.SLOT02_AUTO_PROFILE = True Then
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
            ' Unlike the other items, this one shows the slot's stored launch arguments as they
            ' are, with no slot prefix.
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = FORM_MAIN.SLOT02_PARAMS
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The version numbers in these labels come from FORM_MAIN's versions chart fields, so
            ' they show whatever those fields hold when the menu opens.
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_BETA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            FORM_MAIN.MASTER_BUILD_MENU_RESET.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"

            ' The menu opens at the pointer's screen position.
            FORM_MAIN.MASTER_BUILD_MENU.Show(System.Windows.Forms.Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' Switching builds is refused while any of the six threads T1 to T6 is alive. Or
            ' evaluates all six checks rather than stopping at the first live thread.
            If Not (FORM_MAIN.T1.IsAlive Or FORM_MAIN.T2.IsAlive Or FORM_MAIN.T3.IsAlive Or FORM_MAIN.T4.IsAlive Or FORM_MAIN.T5.IsAlive Or FORM_MAIN.T6.IsAlive) Then
                ' A slot whose sim folder does not exist on disk is logged as not configured and
                ' is not selected.
                If My.Computer.FileSystem.DirectoryExists(FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        ' The call is wrapped so a failed switch becomes a log warning tagged " -
                        ' SWITCH" instead of an unhandled exception in the mouse handler.
                        FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                ' Three log lines, closed by a separator row, tell the user to wait until the scan
                ' finishes.
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "A Scan is Active")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "Please wait for scan to finish")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "################################")
            End If
        End If
    End Sub
End Class
