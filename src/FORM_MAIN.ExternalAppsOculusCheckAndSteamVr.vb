' Finds the Oculus client and its diagnostics mirror by probing a fixed default install folder
' first and a user folder second, then shows or hides the matching launch buttons, menu icons,
' tooltips and mirror options. It records the found folders and executable names in form fields,
' and the tooltips and launch controls rely on these. The client and the mirror are checked in two
' separate Try blocks, so a failure in the first does not stop the second. The SteamVR menu
' handlers toggle the selection only when the launcher file exists. The browse and clear handlers
' change the user Steam folder and then call EXTERNAL_APPS_STEAMVR_CHECK again. Each log line is
' prefixed with CUR_DATE, TIME and a category.
Imports System.IO
Imports System.Management
Imports Microsoft.Win32
Imports Newtonsoft.Json.Linq
Imports MetroSet_UI.Child
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Forms
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared without a type, so it holds an Object; the mirror check sets it to True when
    ''' OculusMirror.exe is found in either folder and False otherwise, whatever happened with the
    ''' client.
    ''' </summary>
    Private EXTERNAL_APPS_OCULUSDETECTED
    Private EXTERNAL_APPS_OCULUSMIRROR_LAUNCHER As String
    ''' <summary>
    ''' Reset to the fixed install folder at the start of every Oculus check, so any earlier value
    ''' is overwritten.
    ''' </summary>
    Private EXTERNAL_APPS_DEFAULTOCULUSPATH
    ''' <summary>
    ''' Holds a folder ending in a backslash, because the launcher name is appended directly with no
    ''' separator.
    ''' </summary>
    Private EXTERNAL_APPS_OCULUSMIRRORPATH
    Private EXTERNAL_APPS_STEAMLAUNCHPATH
    ''' <summary>
    ''' Set by the browse dialog and emptied by the clear handler; both then rerun the SteamVR
    ''' check.
    ''' </summary>
    Private EXTERNAL_APPS_STEAMUSERPATH
    Private EXTERNAL_APPS_STEAMVR_LAUNCHER As String

    ''' <summary>
    ''' Runs the client probe and then the mirror probe. Each one tries the default folder and then
    ''' EXTERNAL_APPS_OCULUSUSERPATH, and whichever is found first decides the launch path. When
    ''' neither folder has the file, the controls are disabled and hidden rather than left in their
    ''' previous state.
    ''' </summary>
    Public Sub EXTERNAL_APPS_OCULUS_CHECK()

        '--- SETS CHECKING PATH FOR OCULUS VR DIRECTORY ---
        EXTERNAL_APPS_DEFAULTOCULUSPATH = "C:\Program Files\Oculus\"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Oculus Software")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")
        Try
            '--- CHECK DEFAULT OCULUS VR PATH ----
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe") Then
                ' The Tag value "Eligible" or "Not Eligible" is the only marker this method leaves
                ' on the Oculus menu item to show whether the client was found.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus VR Installed")
                '--- SETS MENU ITEMS ON OCULUS UI ---
                EXTERNAL_APPS_MENU_OCULUS.Tag = "Eligible"
                '--- ENABLES BUTTONS FOR OCULUS VR LAUNCHER UI --
                EXTERNAL_APPS_OCULUSLAUNCHPATH = EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-client\"
                EXTERNAL_APPS_OCULUSVR_LAUNCHER = "OculusClient.exe"
                ' One icon is extracted and ToBitmap is called twice, so the button and the menu
                ' each get their own bitmap before the icon is disposed.
                Dim OCULUSVR_ICON = Drawing.Icon.ExtractAssociatedIcon(EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe")
                HOME_OVR_LAUNCH.Enabled = True
                HOME_OVR_LAUNCH.Visible = True
                HOME_OVR_LAUNCH.BackgroundImage = Nothing
                HOME_OVR_LAUNCH.Image = OCULUSVR_ICON.ToBitmap
                HOME_OVR_LAUNCH.Text = "Oculus VR"
                EXTERNAL_APPS_MENU_OCULUS_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_OCULUSLAUNCHPATH & EXTERNAL_APPS_OCULUSVR_LAUNCHER
                EXTERNAL_APPS_MENU_OCULUS.Image = OCULUSVR_ICON.ToBitmap
                ' Disposed only after both bitmaps are made; disposing it earlier would make the
                ' second ToBitmap call fail and send control to the Catch.
                OCULUSVR_ICON.Dispose()
            Else
                '--- NEXT FILE CHECK ALTERNATE USER DIRECTORY ---
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
                ' The user folder is expected to have the same Support\oculus-client layout as the
                ' default install, e.g. "D:\Oculus" is probed as
                ' "D:\Oculus\Support\oculus-client\OculusClient.exe".
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OCULUSUSERPATH & "\Support\oculus-client\OculusClient.exe") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus VR Installed")
                    '--- SETS MENU ITEMS ON OCULUS UI ---
                    EXTERNAL_APPS_MENU_OCULUS.Tag = "Eligible"
                    '--- ENABLES BUTTONS FOR OCULUS VR LAUNCHER UI --
                    EXTERNAL_APPS_OCULUSLAUNCHPATH = EXTERNAL_APPS_OCULUSUSERPATH & "\Support\oculus-client\"
                    EXTERNAL_APPS_OCULUSVR_LAUNCHER = "OculusClient.exe"
                    Dim OCULUSVR_ICON = Drawing.Icon.ExtractAssociatedIcon(EXTERNAL_APPS_OCULUSUSERPATH & "\Support\oculus-client\OculusClient.exe")
                    HOME_OVR_LAUNCH.Enabled = True
                    HOME_OVR_LAUNCH.Visible = True
                    HOME_OVR_LAUNCH.BackgroundImage = Nothing
                    HOME_OVR_LAUNCH.Image = OCULUSVR_ICON.ToBitmap
                    HOME_OVR_LAUNCH.Text = "Oculus VR"
                    EXTERNAL_APPS_MENU_OCULUS_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_OCULUSLAUNCHPATH & EXTERNAL_APPS_OCULUSVR_LAUNCHER
                    EXTERNAL_APPS_MENU_OCULUS.Image = OCULUSVR_ICON.ToBitmap
                    OCULUSVR_ICON.Dispose()
                Else
                    ' Neither folder has the client. The Text is still set, so the button keeps
                    ' its caption while it is hidden.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus VR Not Detected")
                    '--- DISABLES OCULUS VR BUTTONS AND SETS ERRORS FOR ACCIDENTAL LAUNCHING ---
                    EXTERNAL_APPS_MENU_OCULUS.Tag = "Not Eligible"
                    HOME_OVR_LAUNCH.Enabled = False
                    HOME_OVR_LAUNCH.Visible = False
                    HOME_OVR_LAUNCH.BackgroundImage = Nothing
                    HOME_OVR_LAUNCH.Image = Nothing
                    HOME_OVR_LAUNCH.Text = "Oculus VR"
                    ' With no client found, the tooltip no longer shows a path from an earlier
                    ' successful check.
                    EXTERNAL_APPS_MENU_OCULUS_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                    EXTERNAL_APPS_MENU_OCULUS.Image = Nothing
                End If
            End If
        Catch ex As Exception
            ' Any exception, such as a failed icon extraction, ends up here. Steps already run
            ' inside the Try stay applied, so the UI can be partly updated.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
        '******************************************************************
        '*-            Oculus Mirror UI Load Variables                   -*
        '******************************************************************
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Oculus Diagnostics")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")
        ' The mirror probe runs even when the client probe above threw.
        Try
            '--- CHECK DEFAULT OCULUS DIAGNSOTICS PATH ----
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-diagnostics\OculusMirror.exe") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Diagnostics Installed")
                '--- ENABLES BUTTONS FOR OCULUS VR LAUNCHER UI --
                EXTERNAL_APPS_OCULUSMIRRORPATH = EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-diagnostics\"
                EXTERNAL_APPS_OCULUSMIRROR_LAUNCHER = "OculusMirror.exe"
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Mirror Enabled")
                '--- SETS OPTION FOR EXTERNAL SOFTWARE SO THE MENU IS LOADED PROPERLY ---
                EXTERNAL_APPS_OCULUSDETECTED = True
                ' Uses the client's icon if the client exists in the default folder; otherwise it
                ' falls back to the mirror executable just found in the default diagnostics
                ' folder.
                Dim OCULUSVR_ICON = Drawing.Icon.ExtractAssociatedIcon(If(My.Computer.FileSystem.FileExists(EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe"), EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe", EXTERNAL_APPS_OCULUSMIRRORPATH & EXTERNAL_APPS_OCULUSMIRROR_LAUNCHER))
                ADV_LAUNCH_OPTIONS_RENDER_API.Enabled = True
                EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE.Enabled = True
                EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE.Enabled = True
                EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Enabled = True
                '--- ENABLES BUTTONS FOR OCULUS VR LAUNCHER UI --
                HOME_OCULUS_MIR_LAUNCH.Enabled = True
                HOME_OCULUS_MIR_LAUNCH.Visible = True
                HOME_OCULUS_MIR_LAUNCH.BackgroundImage = Nothing
                HOME_OCULUS_MIR_LAUNCH.Image = OCULUSVR_ICON.ToBitmap
                OCULUSVR_ICON.Dispose()
                HOME_OCULUS_MIR_LAUNCH.Text = "Oculus Mirror"
            Else
                '--- NEXT FILE CHECK ALTERNATE USER DIRECTORY ---
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
                ' Unlike the client probe, the user folder is searched directly for
                ' OculusMirror.exe with no Support\oculus-diagnostics subfolder; e.g. "D:\Tools"
                ' gives a mirror path of "D:\Tools\".
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OCULUSUSERPATH & "\OculusMirror.exe") Then
                    EXTERNAL_APPS_OCULUSMIRRORPATH = EXTERNAL_APPS_OCULUSUSERPATH & "\"
                    EXTERNAL_APPS_OCULUSMIRROR_LAUNCHER = "OculusMirror.exe"
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Diagnostics Installed")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Mirror Enabled")
                    '--- SETS OPTION FOR EXTERNAL SOFTWARE SO THE MENU IS LOADED PROPERLY ---
                    EXTERNAL_APPS_OCULUSDETECTED = True
                    ' The icon comes from the client in the default folder when it is installed
                    ' there, otherwise from the mirror itself.
                    Dim OCULUSVR_ICON = Drawing.Icon.ExtractAssociatedIcon(If(My.Computer.FileSystem.FileExists(EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe"), EXTERNAL_APPS_DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe", EXTERNAL_APPS_OCULUSMIRRORPATH & EXTERNAL_APPS_OCULUSMIRROR_LAUNCHER))
                    ADV_LAUNCH_OPTIONS_RENDER_API.Enabled = True
                    EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE.Enabled = True
                    EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE.Enabled = True
                    EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Enabled = True
                    '--- ENABLES BUTTONS FOR OCULUS VR LAUNCHER UI --
                    HOME_OCULUS_MIR_LAUNCH.Enabled = True
                    HOME_OCULUS_MIR_LAUNCH.Visible = True
                    HOME_OCULUS_MIR_LAUNCH.BackgroundImage = Nothing
                    HOME_OCULUS_MIR_LAUNCH.Image = OCULUSVR_ICON.ToBitmap
                    OCULUSVR_ICON.Dispose()
                    HOME_OCULUS_MIR_LAUNCH.Text = "Oculus Mirror"
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Diagnostics Not Installed")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Mirror Disabled")
                    '--- SETS OPTION FOR EXTERNAL SOFTWARE SO THE MENU IS LOADED PROPERLY ---
                    EXTERNAL_APPS_OCULUSDETECTED = False
                    ' The render API option is enabled even when no mirror is found, while the
                    ' mirror mode, size and stream items are disabled.
                    ADV_LAUNCH_OPTIONS_RENDER_API.Enabled = True
                    EXTERNAL_APPS_MENU_OCULUS_MIRROR_MODE.Enabled = False
                    EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE.Enabled = False
                    EXTERNAL_APPS_MENU_OCULUS_MIRROR_STREAM.Enabled = False
                    HOME_OCULUS_MIR_LAUNCH.Enabled = False
                    HOME_OCULUS_MIR_LAUNCH.Visible = False
                    HOME_OCULUS_MIR_LAUNCH.BackgroundImage = Nothing
                    HOME_OCULUS_MIR_LAUNCH.Image = Nothing
                    HOME_OCULUS_MIR_LAUNCH.Text = "Oculus Mirror"
                End If
            End If
        Catch ex As Exception
            ' Logs the same error text as the client block, so the log does not show which of the
            ' two probes failed.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the SteamVR selection. A checked item is unchecked without any file test. An
    ''' unchecked item becomes checked only when launch path plus launcher name is an existing file.
    ''' Because the two are joined with no separator, the launch path needs its trailing backslash
    ''' for the probe to find the file.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_STEAMVR_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_STEAMVR.Click
        If Not EXTERNAL_APPS_MENU_STEAMVR.Checked Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_STEAMLAUNCHPATH & EXTERNAL_APPS_STEAMVR_LAUNCHER) Then
                EXTERNAL_APPS_MENU_STEAMVR.Checked = True
            ElseIf Not My.Computer.FileSystem.FileExists(EXTERNAL_APPS_STEAMLAUNCHPATH & EXTERNAL_APPS_STEAMVR_LAUNCHER) Then
                EXTERNAL_APPS_MENU_STEAMVR.Checked = False
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Steam VR Not Detected")
            End If
        ElseIf EXTERNAL_APPS_MENU_STEAMVR.Checked Then
            EXTERNAL_APPS_MENU_STEAMVR.Checked = False
        End If
    End Sub

    Private Sub EXTERNAL_APPS_BROWSE_STEAMVR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_STEAMVR_BROWSE.Click
        ' Only an OK result changes the user folder; cancelling keeps the old value and skips the
        ' recheck.
        If FOLDER_DIALOG_MAIN.ShowDialog() = DialogResult.OK Then
            EXTERNAL_APPS_STEAMUSERPATH = FOLDER_DIALOG_MAIN.SelectedPath
            ' Rerunning the check right away makes the UI reflect the newly chosen folder.
            EXTERNAL_APPS_STEAMVR_CHECK()
        End If
    End Sub

    Private Sub EXTERNAL_APPS_CLEAR_STEAM_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_STEAMVR_CLEAR.Click
        ' An empty string, not Nothing, marks that no user folder is set; the recheck then runs
        ' without it.
        EXTERNAL_APPS_STEAMUSERPATH = ""
        EXTERNAL_APPS_STEAMVR_CHECK()
        ' Written after the recheck, so this entry comes after any log lines that
        ' EXTERNAL_APPS_STEAMVR_CHECK adds.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User SteamVR Folder Cleared")
    End Sub
End Class
