' Works out where the SteamVR monitor executable lives and sets up the home-screen launch button
' and menu entry to match, then starts that program from the recorded folder and file name. For
' Olympus, three menu click handlers let an option be ticked only when both an entry.lua file
' under SELECTED_SAVEGPATH and the executable at EXTERNAL_APPS_OLYMPUS_PATH plus
' EXTERNAL_APPS_OLYMPUS_LAUNCHER exist. Browse and clear handlers change the user path and then
' rerun EXTERNAL_APPS_OLYMPUS_CHECK. The client and server launchers start that same executable in
' the Olympus client folder and differ only in their script argument. EXTERNAL_APPS_STEAMVR_CHECK
' must run before EXTERNAL_APPS_STEAM_VR_LAUNCH, because the launcher reads only the path and
' launcher fields that the check fills in.
Imports System.IO
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports System.Reflection
Imports System.Management
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    'INTERNAL PROGRAM STRING REFERENCE

    'LAUNCH CONSTANTS AND VARIABLES

    Private EXTERNAL_APPS_STEAMDETECTED
    ''' <summary>
    ''' Tries the x86 default folder, then the 64-bit default folder, then
    ''' EXTERNAL_APPS_STEAMUSERPATH, and the first folder holding vrmonitor.exe wins. Each branch
    ''' leaves the detected flag, the menu Tag ("Eligible" or "Not Eligible"), the home button and
    ''' the browse tooltip agreeing with each other.
    ''' </summary>
    Private Sub EXTERNAL_APPS_STEAMVR_CHECK()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for SteamVR Software")

        Dim DefLoc1 As String = "C:\Program Files (x86)\Steam\"
        Dim DefLoc2 As String = "C:\Program Files\Steam\"

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Paths")

        Try

            ' The base path already ends in a backslash, so the joined path has a doubled
            ' separator there, which Windows path handling accepts.
            If My.Computer.FileSystem.FileExists(DefLoc1 & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe") Then

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SteamVR Software Installed")
                EXTERNAL_APPS_STEAMDETECTED = True
                EXTERNAL_APPS_MENU_STEAMVR.Tag = "Eligible"
                ' The folder is stored with a trailing backslash so that
                ' EXTERNAL_APPS_STEAMLAUNCHPATH & EXTERNAL_APPS_STEAMVR_LAUNCHER forms the full
                ' file path, for example "C:\Program Files
                ' (x86)\Steam\\steamapps\common\SteamVR\bin\win64\" & "vrmonitor.exe".
                EXTERNAL_APPS_STEAMLAUNCHPATH = DefLoc1 & "\steamapps\common\SteamVR\bin\win64\"
                EXTERNAL_APPS_STEAMVR_LAUNCHER = "vrmonitor.exe"
                Dim STEAMVR_ICON As Icon = Icon.ExtractAssociatedIcon(DefLoc1 & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe")
                'Moved Steam VR Launch Controls To Home
                HOME_STEAMVR_LAUNCH.Enabled = True
                HOME_STEAMVR_LAUNCH.Visible = True
                HOME_STEAMVR_LAUNCH.BackgroundImage = Nothing
                HOME_STEAMVR_LAUNCH.Image = STEAMVR_ICON.ToBitmap
                HOME_STEAMVR_LAUNCH.Text = "Steam VR"
                EXTERNAL_APPS_MENU_STEAMVR_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_STEAMLAUNCHPATH & EXTERNAL_APPS_STEAMVR_LAUNCHER
                EXTERNAL_APPS_MENU_STEAMVR.Image = STEAMVR_ICON.ToBitmap
                ' Each ToBitmap call returns a new Bitmap, so the button and the menu item each
                ' keep their own image, and the icon can be disposed once both copies exist.
                STEAMVR_ICON.Dispose()

            ElseIf My.Computer.FileSystem.FileExists(DefLoc2 & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe") Then

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SteamVR Software Installed")
                EXTERNAL_APPS_STEAMDETECTED = True
                EXTERNAL_APPS_MENU_STEAMVR.Tag = "Eligible"
                EXTERNAL_APPS_STEAMLAUNCHPATH = DefLoc2 & "\steamapps\common\SteamVR\bin\win64\"
                EXTERNAL_APPS_STEAMVR_LAUNCHER = "vrmonitor.exe"
                Dim STEAMVR_ICON As Icon = Icon.ExtractAssociatedIcon(DefLoc2 & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe")
                'Moved Steam VR Launch Controls To Home
                HOME_STEAMVR_LAUNCH.Enabled = True
                HOME_STEAMVR_LAUNCH.Visible = True
                HOME_STEAMVR_LAUNCH.BackgroundImage = Nothing
                HOME_STEAMVR_LAUNCH.Image = STEAMVR_ICON.ToBitmap
                HOME_STEAMVR_LAUNCH.Text = "Steam VR"
                EXTERNAL_APPS_MENU_STEAMVR_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_STEAMLAUNCHPATH & EXTERNAL_APPS_STEAMVR_LAUNCHER
                EXTERNAL_APPS_MENU_STEAMVR.Image = STEAMVR_ICON.ToBitmap
                STEAMVR_ICON.Dispose()

            Else

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")

                ' This branch runs only when neither default folder matched, so a user path is
                ' ignored if Steam is in a default location.
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_STEAMUSERPATH & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe") Then

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SteamVR Software Installed")
                    EXTERNAL_APPS_STEAMDETECTED = True
                    EXTERNAL_APPS_MENU_STEAMVR.Tag = "Eligible"
                    HOME_STEAMVR_LAUNCH.Enabled = True
                    HOME_STEAMVR_LAUNCH.Visible = True
                    EXTERNAL_APPS_STEAMLAUNCHPATH = EXTERNAL_APPS_STEAMUSERPATH & "\steamapps\common\SteamVR\bin\win64\"
                    EXTERNAL_APPS_STEAMVR_LAUNCHER = "vrmonitor.exe"
                    Dim STEAMVR_ICON As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_STEAMUSERPATH & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe")
                    HOME_STEAMVR_LAUNCH.BackgroundImage = Nothing
                    HOME_STEAMVR_LAUNCH.Image = STEAMVR_ICON.ToBitmap
                    HOME_STEAMVR_LAUNCH.Text = "Steam VR"
                    EXTERNAL_APPS_MENU_STEAMVR_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_STEAMLAUNCHPATH & EXTERNAL_APPS_STEAMVR_LAUNCHER
                    EXTERNAL_APPS_MENU_STEAMVR.Image = STEAMVR_ICON.ToBitmap
                    STEAMVR_ICON.Dispose()

                Else

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SteamVR Software Not Detected")
                    ' The launch path and launcher fields are left unchanged here, so they still
                    ' hold whatever a previous successful check stored.
                    EXTERNAL_APPS_STEAMDETECTED = False
                    EXTERNAL_APPS_MENU_STEAMVR.Tag = "Not Eligible"
                    HOME_STEAMVR_LAUNCH.Enabled = False
                    HOME_STEAMVR_LAUNCH.Visible = False
                    HOME_STEAMVR_LAUNCH.BackgroundImage = Nothing
                    HOME_STEAMVR_LAUNCH.Image = Nothing
                    HOME_STEAMVR_LAUNCH.Text = "Steam VR"
                    EXTERNAL_APPS_MENU_STEAMVR_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                    EXTERNAL_APPS_MENU_STEAMVR.Image = Nothing

                End If
            End If

        Catch ex As Exception

            ' Any exception, including a failed icon extraction, is only logged; control settings
            ' made before the throw stay as they were.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")

        End Try

    End Sub

    ''' <summary>
    ''' Uses the shell to open the stored executable with the win64 folder as the working directory.
    ''' If the check never succeeded, the file name is empty or stale, Start throws, and the failure
    ''' is logged.
    ''' </summary>
    Private Sub EXTERNAL_APPS_STEAM_VR_LAUNCH()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SteamVR")
        Try
            Dim newProcess As New Process()
            newProcess.StartInfo.UseShellExecute = True

            newProcess.StartInfo.FileName = EXTERNAL_APPS_STEAMLAUNCHPATH & EXTERNAL_APPS_STEAMVR_LAUNCHER
            newProcess.StartInfo.WorkingDirectory = EXTERNAL_APPS_STEAMLAUNCHPATH

            newProcess.Start()
            ' Disposing the Process object only releases this side's handle; the started program
            ' keeps running.
            newProcess.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch SteamVR")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub

    ''' <summary>
    ''' Declared without a type; it is joined with EXTERNAL_APPS_OLYMPUS_LAUNCHER to give the full
    ''' executable path that the click handlers and launchers test and run.
    ''' </summary>
    Private EXTERNAL_APPS_OLYMPUS_PATH
    Private EXTERNAL_APPS_OLYMPUS_LAUNCHER As String
    Private EXTERNAL_APPS_OLYMPUS_USERPATH As String

    ''' <summary>
    ''' Acts as a guarded toggle. A ticked item is simply unticked. An unticked item becomes ticked
    ''' only if both the Lua entry file and the executable exist; otherwise the reason is logged and
    ''' the item stays unticked.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_OLYMPUS_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OLYMPUS.Click

        If EXTERNAL_APPS_MENU_OLYMPUS.Checked = False Then

            ' With SELECTED_SAVEGPATH = "X:\Games\Profile", the file checked is
            ' "X:\Games\Profile\Mods\Services\Olympus\entry.lua".
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Mods\Services\Olympus\entry.lua") = True Then

                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER) = True Then

                    EXTERNAL_APPS_MENU_OLYMPUS.Checked = True

                ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER) = False Then

                    EXTERNAL_APPS_MENU_OLYMPUS.Checked = False
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Software Not Detected")
                    Exit Sub

                End If
            Else

                ' Inside the outer unticked branch this test is always true, so a missing module
                ' always logs and exits.
                If EXTERNAL_APPS_MENU_OLYMPUS.Checked = False Then

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Module Not Detected")
                    Exit Sub

                End If
            End If

        Else

            EXTERNAL_APPS_MENU_OLYMPUS.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' Same guarded toggle as the Olympus item, but for the client entry; each item's checked state
    ''' is kept separately.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_OLYMPUS_CLIENT_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Click

        If EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Checked = False Then

            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Mods\Services\Olympus\entry.lua") = True Then

                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER) = True Then

                    EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Checked = True

                ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER) = False Then

                    EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Checked = False
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Software Not Detected")
                    Exit Sub

                End If
            Else

                If EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Checked = False Then

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Module Not Detected")
                    Exit Sub

                End If
            End If

        Else

            EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' Same guarded toggle for the server entry, using the same entry.lua and executable tests.
    ''' </summary>
    Private Sub EXTERNAL_APPS_SELECT_OLYMPUS_SERVER_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Click

        If EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Checked = False Then

            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Mods\Services\Olympus\entry.lua") = True Then

                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER) = True Then

                    EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Checked = True

                ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER) = False Then

                    EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Checked = False
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Software Not Detected")
                    Exit Sub

                End If
            Else

                If EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Checked = False Then

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Module Not Detected")
                    Exit Sub

                End If
            End If

        Else

            EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' Pre-fills the shared dialog with node.exe and an .exe filter. On OK it stores the full
    ''' chosen file path, file name included, in EXTERNAL_APPS_OLYMPUS_USERPATH and reruns the
    ''' Olympus check so the stored path fields can be refreshed.
    ''' </summary>
    Private Sub EXTERNAL_APPS_BROWSE_OLYMPUS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OLYMPUS_BROWSE.Click

        FILE_DIALOG_MAIN.FileName = "node.exe"
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe"

        If FILE_DIALOG_MAIN.ShowDialog = DialogResult.OK Then

            EXTERNAL_APPS_OLYMPUS_USERPATH = FILE_DIALOG_MAIN.FileName

            EXTERNAL_APPS_OLYMPUS_CHECK()

        End If

        ' Resets the dialog's file name and filter whether or not the user confirmed, so the next
        ' use of FILE_DIALOG_MAIN does not inherit them.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""

    End Sub

    ''' <summary>
    ''' Empties the user path and reruns the check, so detection falls back to whatever the check
    ''' finds without a user choice.
    ''' </summary>
    Private Sub EXTERNAL_APPS_CLEAR_OLYMPUS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_OLYMPUS_CLEAR.Click

        EXTERNAL_APPS_OLYMPUS_USERPATH = ""
        EXTERNAL_APPS_OLYMPUS_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Olympus Folder Cleared")

    End Sub

    ''' <summary>
    ''' Runs the Olympus executable with the argument run_client.js. Because the script name is
    ''' relative, it resolves against the working directory set to the client folder under
    ''' SELECTED_SAVEGPATH. Failures, such as an empty or missing executable path, are caught and
    ''' logged.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Olympus Client")
        Try
            Dim newProcess As New Process()
            newProcess.StartInfo.UseShellExecute = True

            newProcess.StartInfo.Arguments = "run_client.js"
            newProcess.StartInfo.FileName = EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER
            ' With SELECTED_SAVEGPATH = "X:\Games\Profile", the process starts in
            ' "X:\Games\Profile\Mods\Services\Olympus\client".
            newProcess.StartInfo.WorkingDirectory = SELECTED_SAVEGPATH & "\Mods\Services\Olympus\client"

            newProcess.Start()
            newProcess.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch Olympus Client")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub

    ''' <summary>
    ''' Starts the same executable in the same client folder as the client launcher; only the
    ''' argument differs.
    ''' </summary>
    Private Sub EXTERNAL_APPS_OLYMPUS_SERVER_LAUNCH()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Olympus Server")
        Try
            Dim newProcess As New Process()
            newProcess.StartInfo.UseShellExecute = True

            ' The relative script path is resolved from the client folder set as the working
            ' directory below.
            newProcess.StartInfo.Arguments = ".\bin\www"
            newProcess.StartInfo.FileName = EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER
            newProcess.StartInfo.WorkingDirectory = SELECTED_SAVEGPATH & "\Mods\Services\Olympus\client"

            newProcess.Start()
            ' As with the other launchers, disposing right after Start releases only the handle,
            ' so the server process keeps running.
            newProcess.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch Olympus Server")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub

End Class
