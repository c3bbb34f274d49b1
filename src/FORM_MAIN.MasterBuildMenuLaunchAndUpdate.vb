' Handles the master build menu: each handler copies the master build selection into the shared
' SELECTED_*_NOW fields and then calls a launch or update routine that reads those fields, so the
' copy must happen first. Update handlers also set UPDATE_MODE, the argument string that
' LAUNCHDCSUPDATE_NOW consumes, from a branch and the silent switch. Launch calls are wrapped in
' Try blocks that log a fixed message to HOME_LOG_TEXTBOX on any exception, while the update calls
' shown here have no handler of their own. Two custom text boxes decide whether the custom update
' button can be pressed.
Imports System.IO
Imports System.Management
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Components
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Native
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'VARIABLES
    'VARIABLES
    '************************************MASTER BUILD SELECTOR MENU************************************
    '************************************MASTER BUILD SELECTOR MENU************************************
    '************************************MASTER BUILD SELECTOR MENU************************************
    '************************************MASTER BUILD SELECTOR MENU************************************
    Private Sub MASTER_BUILD_MENU_LAUNCH_MDLVWR_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_LAUNCH_MDLVWR.Click
        ' Only the build path and platform are refreshed here, so SELECTED_UPDATER_NOW and
        ' SELECTED_LOCAL_SOURCE_NOW keep whatever value an earlier handler left in them.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        Try
            LAUNCHDCSMODELVIEWER_NOW()
        Catch ex As Exception
            ' Any exception from the launch is reported as a missing build, whatever its real
            ' cause.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build at specified path")
            ' This launch handler is the only one here that also resets the status label after a
            ' failure.
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
        End Try
    End Sub
    Private Sub MASTER_BUILD_MENU_LAUNCH_SERVER_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_LAUNCH_SERVER.Click
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' When external-app launching is enabled, EXTERNAL_APPS_LAUNCH_NEW runs instead of the
        ' dedicated server and sits outside the Try, so its exceptions are not caught by this
        ' handler.
        If EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked Then
            EXTERNAL_APPS_LAUNCH_NEW()
        Else
            Try
                LAUNCHDEDSERV_NOW()
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build at specified path")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Copies the same four selection fields as the server launch before starting the web GUI.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_LAUNCH_SERVER_GUI_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Click
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        Try
            LAUNCHWEBGUI_NOW()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build at specified path")
        End Try
    End Sub
    Private Sub MASTER_BUILD_MENU_UPDATE_DEFAULT_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_UPDATE_DEFAULT.Click
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' The silent switch only adds a "--quiet" prefix: switched on gives "--quiet update",
        ' switched off gives "update", with no branch named.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If
        LAUNCHDCSUPDATE_NOW()
    End Sub
    Private Sub MASTER_BUILD_MENU_UPDATE_RELEASE_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_UPDATE_RELEASE.Click
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' Same pattern as the default update, but with an explicit "@release" branch suffix.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
            UPDATE_MODE = "--quiet update @release"
        Else
            UPDATE_MODE = "update @release"
        End If
        LAUNCHDCSUPDATE_NOW()
    End Sub
    Private Sub MASTER_BUILD_MENU_UPDATE_BETA_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_UPDATE_BETA.Click
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' Same pattern, naming the "@openbeta" branch.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
            UPDATE_MODE = "--quiet update @openbeta"
        Else
            UPDATE_MODE = "update @openbeta"
        End If
        LAUNCHDCSUPDATE_NOW()
    End Sub
    Private Sub MASTER_BUILD_MENU_UPDATE_ALPHA_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_UPDATE_ALPHA.Click
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' Same pattern, naming the "@openalpha" branch.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
            UPDATE_MODE = "--quiet update @openalpha"
        Else
            UPDATE_MODE = "update @openalpha"
        End If
        LAUNCHDCSUPDATE_NOW()
    End Sub
    ''' <summary>
    ''' Both custom boxes share this handler, so editing either one re-checks the pair.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_UPDATE_CUSTOM_TextChanged(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH.TextChanged, MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.TextChanged
        ' The custom launch button is disabled only when both boxes are empty; text in either one
        ' enables it, for example branch "mybranch" with an empty version.
        If MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.TextLength = 0 And MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH.TextLength = 0 Then
            MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.Enabled = False
        Else
            MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.Enabled = True
        End If
        ' Forces the form to repaint right away so the button's enabled state shows at once.
        Update()
    End Sub
    ''' <summary>
    ''' Runs from both the custom menu item and the custom launch button, so either one starts the
    ''' same update.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_UPDATE_CUSTOM_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_UPDATE_CUSTOM.Click, MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.Click
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' The version placeholder is cleared to an empty string, so an untouched version box
        ' yields "update @mybranch" rather than passing the placeholder text to the updater.
        If MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Text = "<Enter A Version #>" Then
            MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Text = ""
        End If
        ' A branch is required: it must be non-empty and must not still be the placeholder text.
        If MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH.Text <> "<Enter A Branch Name>" AndAlso MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH.TextLength <> 0 Then
            If MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Text <> "<Enter A Version #>" Then
                If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
                    ' The version and branch are joined with "@"; for example, version "5", branch
                    ' "mybranch" and the silent switch on give "--quiet update 5@mybranch".
                    UPDATE_MODE = "--quiet update " & MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Text & "@" & MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH.Text
                Else
                    UPDATE_MODE = "update " & MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Text & "@" & MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH.Text
                End If
                LAUNCHDCSUPDATE_NOW()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "PLEASE ENTER A VALID VERSION NUMBER OR BLANK FOR NONE")
            End If
        Else
            ' Nothing is launched when the branch is invalid; only a warning line is appended to
            ' the log.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "PLEASE ENTER A VALID BRANCH NAME")
        End If
    End Sub
End Class
