Imports System.Globalization

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Profile Configuration"

    ''' <summary>
    ''' Decides USER_PROFILE_APP_PATH. An empty custom path gives the default Saved Games folder, an
    ''' existing folder is used as is, and a missing one is created and checked again, falling back
    ''' to the default and clearing the custom path if it still is not there. The switch is enabled
    ''' and on only while the custom path is in use. An exception is logged and falls back to the
    ''' default in the same way.
    ''' </summary>
    Private Sub CUS_PROFILE_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Profile Folder")
        Try
            If USER_PROFILE_CUSTOM_PATH = "" Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Custom Profile Not Set")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Using Default Windows User Profile Folder")
                USER_PROFILE_APP_PATH = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Saved Games\DCS Updater Utility\"
                SETTINGS_UserP_CUSTOM_SWITCH.Switched = False
                SETTINGS_UserP_CUSTOM_SWITCH.Enabled = False
                SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
            Else
                If Not My.Computer.FileSystem.DirectoryExists(USER_PROFILE_CUSTOM_PATH) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Creating App Saved Games Folder")
                    ' Creating the Backup subfolder also creates the custom folder above it.
                    MkDir(USER_PROFILE_CUSTOM_PATH & "\Backup")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Re-checking for Custom Profile Folder")
                End If
                If My.Computer.FileSystem.DirectoryExists(USER_PROFILE_CUSTOM_PATH) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Profile Folder Detected")
                    ' File names are appended to this path directly, so it ends in a backslash
                    ' like the default.
                    USER_PROFILE_APP_PATH = USER_PROFILE_CUSTOM_PATH.TrimEnd("\"c) & "\"
                    SETTINGS_UserP_CUSTOM_SWITCH.Enabled = True
                    SETTINGS_UserP_CUSTOM_SWITCH.Switched = True
                    SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: " & USER_PROFILE_CUSTOM_PATH
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable To Create App Profile Folders")
                    USER_PROFILE_CUSTOM_PATH = ""
                    USER_PROFILE_APP_PATH = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Saved Games\DCS Updater Utility\"
                    SETTINGS_UserP_CUSTOM_SWITCH.Switched = False
                    SETTINGS_UserP_CUSTOM_SWITCH.Enabled = False
                    SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
                End If
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
            USER_PROFILE_CUSTOM_PATH = ""
            USER_PROFILE_APP_PATH = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Saved Games\DCS Updater Utility\"
            SETTINGS_UserP_CUSTOM_SWITCH.Switched = False
            SETTINGS_UserP_CUSTOM_SWITCH.Enabled = False
            SETTINGS_USER_PROFILE_PATH.Text = "User Profile Path: Disabled"
        End Try
    End Sub

#End Region

#Region "App Scale and Opacity"

    Private Sub APP_SCALE_MENU_100_Click(sender As Object, e As EventArgs) Handles APP_SCALE_MENU_100.Click
        APP_SCALE_SELECT("1.00")
    End Sub

    Private Sub APP_SCALE_MENU_125_Click(sender As Object, e As EventArgs) Handles APP_SCALE_MENU_125.Click
        APP_SCALE_SELECT("1.25")
    End Sub

    Private Sub APP_SCALE_MENU_150_Click(sender As Object, e As EventArgs) Handles APP_SCALE_MENU_150.Click
        APP_SCALE_SELECT("1.50")
    End Sub

    ''' <summary>
    ''' APP_SCALE_APPLY multiplies the present sizes, so it is given the step from the present
    ''' scale to the chosen one; afterwards NEWSCALE holds the chosen scale itself, as the log
    ''' expand reads it. The scale is stored by the settings save as APP_SETTING_USER_SCALING.
    ''' </summary>
    Private Sub APP_SCALE_SELECT(SCALE As String)

        If APP_SETTINGS_SCALE = "" Then APP_SETTINGS_SCALE = "1.00"
        If SCALE = APP_SETTINGS_SCALE Then Exit Sub

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "App Scale Changed to " & SCALE & "x")

        Dim OLD_SCALE As Double = Double.Parse(APP_SETTINGS_SCALE, CultureInfo.InvariantCulture)
        Dim NEW_SCALE As Double = Double.Parse(SCALE, CultureInfo.InvariantCulture)

        APP_SETTINGS_SCALE = SCALE
        APP_SCALING_CHANGE = True
        NEWSCALE = NEW_SCALE / OLD_SCALE
        APP_SCALE_APPLY()
        NEWSCALE = NEW_SCALE

        APP_SCALE_MENU_100.Checked = (SCALE = "1.00")
        APP_SCALE_MENU_125.Checked = (SCALE = "1.25")
        APP_SCALE_MENU_150.Checked = (SCALE = "1.50")

    End Sub

    Private Sub SETTINGS_APP_OPACITY_TRACKBAR_Scroll(sender As Object) Handles SETTINGS_APP_OPACITY_TRACKBAR.Scroll
        ' The track bar runs 0 to 100 percent; the form's opacity runs 0.0 to 1.0.
        APP_OPACITY_VALUE = SETTINGS_APP_OPACITY_TRACKBAR.Value / 100
        APP_OPACITY_APPLY()
    End Sub

    ''' <summary>
    ''' Applies APP_OPACITY_VALUE to this window; the mini window copies it when shown. The value
    ''' is stored by the settings save as APP_SETTING_OPACITY.
    ''' </summary>
    Private Sub APP_OPACITY_APPLY()
        Me.Opacity = APP_OPACITY_VALUE
        SETTINGS_APP_OPACITY_VALUE_LABEL.Text = SETTINGS_APP_OPACITY_TRACKBAR.Value & " %"
    End Sub

#End Region

End Class
