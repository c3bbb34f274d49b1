' Copies slot 12's stored settings from FORM_MAIN into FORM_MAIN's shared MASTER_BUILD_SELECTION
' fields, then either fills and opens FORM_MAIN's build context menu on a right click or switches
' to that build on a left click. FORM_MAIN's MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK and
' MASTER_BUILD_MENU_BUILD_SELECT are called only after those fields are filled. The other handlers
' log tab changes, apply FORM_MAIN's theme to the builds tab control when the form loads, and
' recolour the MT mode checkbox when it is toggled. Every log line is appended to FORM_MAIN's home
' log textbox with date, time and a category prefix.
Imports Microsoft.Win32
Imports Newtonsoft.Json

Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

    Public Sub MASTER_BUILD_MENU_SLOT012_INFO(Sender As Object, e As MouseEventArgs) Handles MINI_HOME_SLOT12_BUTON.MouseDown

        ' The selection is overwritten on any mouse button, before the right/left branch, so even
        ' a middle click changes the current selection and runs the local source check.
        FORM_MAIN.MASTER_BUILD_SELECTION = "SLOT-12"
        FORM_MAIN.MASTER_BUILD_SELECTION_NAME = FORM_MAIN.SLOT12_BUILDNAME
        FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH = FORM_MAIN.SLOT12_BRANCH
        FORM_MAIN.MASTER_BUILD_SELECTION_VERSION = FORM_MAIN.SLOT12_BUILDVERSION
        FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH = FORM_MAIN.SLOT12_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PROFILE_PATH = FORM_MAIN.SLOT12_SGPATH
        ' The update path takes the same value as the sim path, SLOT12_BUILDPATH.
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATE_PATH = FORM_MAIN.SLOT12_BUILDPATH
        ' The fixed label, not the user's build name, prefixes every menu caption below, e.g.
        ' "SLOT #12 | Rename Slot".
        FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #12"
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATER = FORM_MAIN.SLOT12_UPDATER
        FORM_MAIN.MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = FORM_MAIN.SLOT12_LOCAL_SOURCE_PATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PLATFORM = FORM_MAIN.SLOT12_PLATFORM

        ' This identifier is "SLOT12", while MASTER_BUILD_SELECTION uses "SLOT-12". The two
        ' strings are set independently and each must keep its own form.
        FORM_MAIN.SELECTED_SLOT_LOCAL_SOURCE = "SLOT12"
        ' Runs after all selection fields are set, so it sees slot 12's local source path.
        FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        If e.Button = MouseButtons.Right Then
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Opening Build Menu")
            ' With a build name of "Test", this shows "SLOT #12 | Build: Test".
            FORM_MAIN.MASTER_BUILD_MENU_NAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & FORM_MAIN.MASTER_BUILD_SELECTION_NAME
            FORM_MAIN.MASTER_BUILD_MENU_VERSION.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH & ", Version: " & FORM_MAIN.MASTER_BUILD_SELECTION_VERSION
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"
            ' Any exception while reading the auto profile flag leaves the menu item unchecked.
            Try
                If FORM_MAIN.SLOT12_AUTO_PROFILE = True Then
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
            ' The parameters value item shows SLOT12_PARAMS as is, without the slot prefix.
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = FORM_MAIN.SLOT12_PARAMS
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The release, beta and alpha captions embed the version strings currently held in
            ' FORM_MAIN's versions chart fields.
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_BETA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            FORM_MAIN.MASTER_BUILD_MENU_RESET.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' Opens at the mouse position only after every caption and check state has been set,
            ' so the menu shows slot 12's labels.
            FORM_MAIN.MASTER_BUILD_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' A left click proceeds only if none of threads T1 to T6 is alive. Otherwise it logs
            ' three scan-active lines and switches nothing.
            If Not (FORM_MAIN.T1.IsAlive Or FORM_MAIN.T2.IsAlive Or FORM_MAIN.T3.IsAlive Or FORM_MAIN.T4.IsAlive Or FORM_MAIN.T5.IsAlive Or FORM_MAIN.T6.IsAlive) Then
                ' DirectoryExists returns False for an empty or missing path, so an unconfigured
                ' slot is logged and skipped.
                If My.Computer.FileSystem.DirectoryExists(FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        ' Any exception from the switch is caught and logged with its message and
                        ' a " - SWITCH" suffix, so it does not escape the mouse handler.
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
    ''' <summary>
    ''' Logs only when the client or server builds tab becomes selected. Any other tab logs nothing.
    ''' </summary>
    Private Sub TABCONTROL_BUILDS_FORM_MINI_SelectedIndexChanged(Sender As Object, e As EventArgs) _
          Handles MINI_TABCONTROL_BUILDS.SelectedIndexChanged
        If MINI_TABCONTROL_BUILDS.SelectedTab Is MINI_TAB_CONTROL_BUILDS_CLIENT Then
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_USR & "Client Builds Mini Tab Selected")
        End If
        If MINI_TABCONTROL_BUILDS.SelectedTab Is MINI_TAB_CONTROL_BUILDS_SERVER Then
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_USR & "Server Builds Mini Tab Selected")
        End If
    End Sub

    ''' <summary>
    ''' Reads the style manager, style and colours from FORM_MAIN, so FORM_MAIN's theme fields must
    ''' already be set when this form loads.
    ''' </summary>
    Private Sub FORM_MINI_LOAD(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The embedded newline splits each tab caption over two lines.
        MINI_TAB_CONTROL_BUILDS_CLIENT.Text = "Client" & Environment.NewLine & "Builds"
        MINI_TAB_CONTROL_BUILDS_SERVER.Text = "Server" & Environment.NewLine & "Builds"
        MINI_TABCONTROL_BUILDS.StyleManager = FORM_MAIN.STYLE_MANAGER_MAIN
        MINI_TABCONTROL_BUILDS.Style = FORM_MAIN.THEME_STYLE_MANAGER
        MINI_TABCONTROL_BUILDS.BackgroundColor = FORM_MAIN.THEME_BACKGROUND_MAIN_COLOR
        MINI_TABCONTROL_BUILDS.ForeColor = FORM_MAIN.THEME_TEXT_COLOR
        MINI_TABCONTROL_BUILDS.UnselectedTextColor = FORM_MAIN.THEME_TEXT_COLOR
    End Sub
    ''' <summary>
    ''' When checked, the text takes the theme background colour. When unchecked, it goes back to
    ''' the theme text colour.
    ''' </summary>
    Private Sub FORM_MINI_MT_MODE_CheckedChanged(Sender As Object, E As EventArgs) Handles MINI_MT_MODE_ENABLE_CHECKBOX.CheckedChanged
        If MINI_MT_MODE_ENABLE_CHECKBOX.Checked = True Then
            MINI_MT_MODE_ENABLE_CHECKBOX.ForeColor = FORM_MAIN.THEME_BACKGROUND_MAIN_COLOR
        Else
            MINI_MT_MODE_ENABLE_CHECKBOX.ForeColor = FORM_MAIN.THEME_TEXT_COLOR
        End If
    End Sub
End Class
