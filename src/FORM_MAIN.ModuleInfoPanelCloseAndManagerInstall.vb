' Backs the module info panel and the module manager's install and uninstall buttons on the main
' form. MODULE_INFO_PANEL_CLOSE hides the panel and clears every displayed field and stored module
' detail, so the next module opened starts from defaults and theme colours. The four manager
' buttons set the shared mode and label fields, then hand off to a listed or an unlisted install
' routine. The unlisted routine can rewrite the build's local source file, then asks for module
' IDs and starts the updater with them.
Imports MetroSet_UI

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared without a type, so this holds an Object; each manager click handler sets it to the
    ''' label text ("Installing " or "Un-Installing ") used in log and balloon messages.
    ''' </summary>
    Dim Module_INSTALL_TYPE
    ''' <summary>
    ''' Also untyped; holds "install" or "uninstall" and becomes the first argument passed to the
    ''' updater, so it must be set before either install routine runs.
    ''' </summary>
    Dim Module_INSTALL_MODE

    Private Sub MODULE_INFO_PANEL_CLOSE()
        ' Logging is skipped during startup and when the panel is already hidden, so a close that
        ' changes nothing on screen writes no log line.
        If Not CBool(APP_STARTUP) Then
            If MODULE_INFO_PANEL_BORDER.Visible Then
                ' This runs before ModuleNAME is cleared further down, so the message can still
                ' name the module that was open; with an empty name the generic message is written
                ' instead.
                If Not ModuleNAME = "" Then HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Closing Module Info Panel for " & ModuleNAME) Else HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Closing Module Info Panel")
            End If
        End If
        MODULE_INFO_PANEL_BORDER.Hide()
        MODULE_INFO_PANEL_BORDER.SendToBack()
        MODULE_INFO_PANEL.Hide()
        MODULE_INFO_PANEL.SendToBack()
        MODULE_INFO_TITLE.Text = ""
        MODULE_INFO_CATEGORY.Text = ""
        MODULE_INFO_RELDATE_VERSION.Text = ""
        MODULE_INFO_STATE.Text = ""
        MODULE_INFO_MFG.Text = ""
        MODULE_INFO_PANEL_OPERATORS.Text = ""
        MODULE_INFO_ROLE.Text = ""
        MODULE_INFO_SERVICE.Visible = False
        MODULE_INFO_PRODUCTION.Visible = False
        MODULE_INFO_SERVICE.Text = ""
        MODULE_INFO_PRODUCTION.Text = ""
        MODULE_INFO_SUMMARY_PAGE.Text = ""
        ' Restores the default box art and icon so the next module without its own images does not
        ' show the previous module's images.
        MODULE_INFO_BOXART.SizeMode = PictureBoxSizeMode.Zoom
        MODULE_INFO_BOXART.Image = My.Resources.ED_DEFAULT_BOX_ART
        ModuleICN = My.Resources.ED_DEFAULT_ICON
        MODULE_INFO_LOGO.Image = Nothing
        MODULE_INFO_SUMMARY_PAGE.BackColor = THEME_BACKGROUND_MAIN_COLOR
        MODULE_INFO_SUMMARY_PAGE.ForeColor = THEME_TEXT_COLOR
        MODULE_INFO_PANEL_BORDER.BackColor = THEME_TEXT_COLOR
        MODULE_INFO_PANEL.BackColor = THEME_BACKGROUND_MAIN_COLOR
        MODULE_INFO_PANEL_DIVIDER_001.ForeColor = THEME_TEXT_COLOR
        MODULE_INFO_PANEL_CLOSE_BUTTON.BackColor = THEME_BACKGROUND_MAIN_COLOR
        MODULE_INFO_PANEL_CLOSE_BUTTON.ForeColor = THEME_TEXT_COLOR
        MODULE_INFO_PANEL_CLOSE_BUTTON.FlatAppearance.MouseOverBackColor = Color.FromArgb(183, 40, 40)
        ' Clearing the stored module details keeps stale values from reaching the log message
        ' above or the next panel fill.
        ModuleNAME = ""
        ModuleDEV = ""
        ModuleBOXART = ""
        ModuleREL = ""
        ModuleCAT = ""
        ModuleSUM = ""
        ModuleMFG = ""
        ModuleRLE = ""
        ModulePRO = ""
        ModuleSRV = ""
        MODULE_INFO_SHOP.Text = "PURCHASE MODULE" + Environment.NewLine + "THROUGH EAGLE DYNAMICS"
        MODULE_INFO_STEAM.Text = "PURCHASE MODULE" + Environment.NewLine + "THROUGH STEAM"
    End Sub

    Private Sub MODULE_INFO_PANEL_CLOSE_Click(sender As Object, e As EventArgs) Handles MODULE_INFO_PANEL_CLOSE_BUTTON.Click
        MODULE_INFO_PANEL_CLOSE()
    End Sub

    Private Sub MODULE_INFO_PANEL_CLOSE_MouseHover(sender As Object, e As EventArgs) Handles MODULE_INFO_PANEL_CLOSE_BUTTON.MouseHover
        ' Hover and leave swap the close button's text between the background and text theme
        ' colours, giving a hover highlight.
        MODULE_INFO_PANEL_CLOSE_BUTTON.ForeColor = THEME_BACKGROUND_MAIN_COLOR
    End Sub

    Private Sub MODULE_INFO_PANEL_CLOSE_MouseLeave(sender As Object, e As EventArgs) Handles MODULE_INFO_PANEL_CLOSE_BUTTON.MouseLeave
        MODULE_INFO_PANEL_CLOSE_BUTTON.ForeColor = THEME_TEXT_COLOR
    End Sub

    ''' <summary>
    ''' Both listed handlers set mode and label, then call MODULE_INSTALL_MULTIPLE; only the two
    ''' strings differ between install and uninstall.
    ''' </summary>
    Private Sub MODULES_MANAGER_INSTALL_MODULES_Click(sender As Object, e As EventArgs) Handles MODULES_MANAGER_INSTALL_MODULES.Click
        Module_INSTALL_MODE = "install"
        Module_INSTALL_TYPE = "Installing "
        MODULE_INSTALL_MULTIPLE()
    End Sub

    Private Sub MODULES_MANAGER_UNINSTALL_MODULES_Click(sender As Object, e As EventArgs) Handles MODULES_MANAGER_UNINSTALL_MODULES.Click
        Module_INSTALL_MODE = "uninstall"
        Module_INSTALL_TYPE = "Un-Installing "
        MODULE_INSTALL_MULTIPLE()
    End Sub

    ''' <summary>
    ''' The unlisted handlers pair the same strings with MODULE_INSTALL_UNLISTED, which asks for IDs
    ''' instead of using a selection.
    ''' </summary>
    Private Sub MODULES_MANAGER_INSTALL_UNLISTED_MODULES_Click(sender As Object, e As EventArgs) Handles MODULES_MANAGER_INSTALL_UNLISTED_MODULES.Click
        Module_INSTALL_MODE = "install"
        Module_INSTALL_TYPE = "Installing "
        MODULE_INSTALL_UNLISTED()
    End Sub

    Private Sub MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES_Click(sender As Object, e As EventArgs) Handles MODULES_MANAGER_UNINSTALL_UNLISTED_MODULES.Click
        Module_INSTALL_MODE = "uninstall"
        Module_INSTALL_TYPE = "Un-Installing "
        MODULE_INSTALL_UNLISTED()
    End Sub

    Private Sub MODULE_INSTALL_UNLISTED()
        Dim ThisModule As String
        Try
            ' With the local source switch off, the file is left untouched, yet the "Updated" line
            ' below is still logged.
            If ADV_UPD_OPTIONS_LOCALSOURCE.Switched Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                    ' Deleting first means the following WriteAllText, called with append set to
                    ' True, creates a new file holding only SELECTED_LOCAL_SOURCE instead of
                    ' adding to old content.
                    My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                    My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                    My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                End If
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try
        ThisModule = ""
        ' InputBox returns an empty string on Cancel, and returns the placeholder when the user
        ' accepts it unchanged; both cases are treated as no entry below.
        ThisModule = InputBox("Enter Module ID, You may Enter Multiple IDs separated by a Space", "Enter Unlisted Module ID(s)", "[Module ID]")
        If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
            NOTIFY_ICON_MAIN.BalloonTipText = Module_INSTALL_TYPE & "Selected Modules" & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
            NOTIFY_ICON_MAIN.ShowBalloonTip(500)
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & Module_INSTALL_TYPE & " Module(s)")
        ' Both early exits return before MASTER_UPD_TIMER.Start, so the timer is only started when
        ' IDs were entered.
        If ThisModule = "[Module ID]" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "No Module(s) Entered")
            Exit Sub
        ElseIf ThisModule = "" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "No Module(s) Entered")
            Exit Sub
        Else
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
                Dim EXE_INSTALL As New Process
                EXE_INSTALL.StartInfo.UseShellExecute = True
                ' IDs are passed through as typed, so mode "uninstall" with input "A B" yields the
                ' arguments "uninstall A B".
                EXE_INSTALL.StartInfo.Arguments = Module_INSTALL_MODE & " " & ThisModule
                EXE_INSTALL.StartInfo.FileName = SELECTED_UPDATER
                ' The updater runs from the build's bin folder, so it works relative to the
                ' selected build.
                EXE_INSTALL.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                EXE_INSTALL.Start()
                ' Dispose only releases this Process object; the started updater keeps running on
                ' its own.
                EXE_INSTALL.Dispose()
                If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                    NOTIFY_ICON_MAIN.BalloonTipText = "Installing Module(s)"
                    NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                End If
            Catch ex As Exception
                ' Any start failure, such as a bad SELECTED_UPDATER path, is logged as the updater
                ' being missing or corrupt, and the timer below is still started.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
            End Try
        End If
        MASTER_UPD_TIMER.Start()
    End Sub
End Class
