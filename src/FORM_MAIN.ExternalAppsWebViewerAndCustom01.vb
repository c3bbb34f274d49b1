' Adds the external-application handling to the main form. One routine looks for the Olympus
' launcher file, first in a fixed folder and then in a user-supplied folder, and shows or hides
' the matching menu entries and home button. Another opens the web viewer in a browser. Each
' custom slot keeps its path, name, parameters and working folder in EXTERNAL_APPS_CUS_0N_*
' fields. The browse, rename, clear and parameter handlers change those fields and then call the
' slot's CHECK routine, which rebuilds the home button and menu entry from them. Launching reads
' the same fields into a new process, and every step writes a line to HOME_LOG_TEXTBOX prefixed
' with CUR_DATE, TIME and a category tag.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    '============================================================================================================================================================================================
    '============================================================================================================================================================================================
    '== OLYMPUS GUI
    '============================================================================================================================================================================================
    '============================================================================================================================================================================================
    '== Checks For Software Existence
    Private Sub EXTERNAL_APPS_OLYMPUS_CHECK()
        'Log Write
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Olympus Software")
        'Set Defaults
        EXTERNAL_APPS_OLYMPUS_PATH = "C:\Program Files\nodejs\" ' Default Installation Path Olympus Software
        ' Both defaults are reassigned on every call, so any earlier value in these fields is
        ' overwritten before the checks run.
        EXTERNAL_APPS_OLYMPUS_LAUNCHER = "node.exe" ' Launcher Used to Start Olympus External Application
        'Log Write
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")
        'Check Default Paths
        Try
            ' The folder and the launcher name are joined as plain strings, so a folder must end
            ' with a separator: "C:\Tools\" plus the launcher gives "C:\Tools\node.exe", while
            ' "C:\Tools" would give "C:\Toolsnode.exe" and fail the check.
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER) Then
                'Olympus Software Exists, Set UI Configuration
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Software Installed")
                EXTERNAL_APPS_MENU_OLYMPUS_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_OLYMPUS_PATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER
                EXTERNAL_APPS_MENU_OLYMPUS.Image = My.Resources.ICON_SYSTRAY_OLYMPUS
                ' Tag carries the string "Eligible" or "Not Eligible" as the availability marker
                ' for these menu items.
                EXTERNAL_APPS_MENU_OLYMPUS.Tag = "Eligible"
                EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Tag = "Eligible"
                EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Tag = "Eligible"
                'Home Launch
                HOME_OLYMPUS_LAUNCH.Enabled = True
                HOME_OLYMPUS_LAUNCH.Visible = True
                HOME_OLYMPUS_LAUNCH.BackgroundImage = Nothing
                HOME_OLYMPUS_LAUNCH.Image = My.Resources.ICON_OLYMPUS
                HOME_OLYMPUS_LAUNCH.Text = "Olympus Client"
            Else
                'Olympus Software Not In Default Path
                'Log Write
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
                'Check Secondary Path If User Specifies Alternate Path
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_OLYMPUS_USERPATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER) Then
                    'Olympus Software Exists, Set UI Configuration
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Software Installed")
                    ' This branch mirrors the default-path branch, except that the tooltip shows
                    ' the user folder and the home button takes the systray icon.
                    EXTERNAL_APPS_MENU_OLYMPUS_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_OLYMPUS_USERPATH & EXTERNAL_APPS_OLYMPUS_LAUNCHER
                    EXTERNAL_APPS_MENU_OLYMPUS.Image = My.Resources.ICON_SYSTRAY_OLYMPUS
                    EXTERNAL_APPS_MENU_OLYMPUS.Tag = "Eligible"
                    EXTERNAL_APPS_MENU_OLYMPUS_CLIENT.Tag = "Eligible"
                    EXTERNAL_APPS_MENU_OLYMPUS_SERVER.Tag = "Eligible"
                    'Home Launch
                    HOME_OLYMPUS_LAUNCH.Enabled = True
                    HOME_OLYMPUS_LAUNCH.Visible = True
                    HOME_OLYMPUS_LAUNCH.BackgroundImage = Nothing
                    HOME_OLYMPUS_LAUNCH.Image = My.Resources.ICON_SYSTRAY_OLYMPUS
                    HOME_OLYMPUS_LAUNCH.Text = "Olympus Client"
                Else
                    'Olympus Client Not Detected
                    'Log Write
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Olympus Sofware Not Detected")
                    EXTERNAL_APPS_MENU_OLYMPUS_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                    EXTERNAL_APPS_MENU_OLYMPUS.Image = Nothing
                    ' Only the parent menu item is tagged "Not Eligible" here, so the client and
                    ' server items keep whatever Tag they had before.
                    EXTERNAL_APPS_MENU_OLYMPUS.Tag = "Not Eligible"
                    'Home Launch
                    HOME_OLYMPUS_LAUNCH.Enabled = False
                    HOME_OLYMPUS_LAUNCH.Visible = False
                    HOME_OLYMPUS_LAUNCH.BackgroundImage = Nothing
                    HOME_OLYMPUS_LAUNCH.Image = Nothing
                    HOME_OLYMPUS_LAUNCH.Text = "Olympus Client"
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Any exception from the checks or UI updates ends up here, leaving the controls as
            ' far as they were updated when it was thrown.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub


    'Select Web Viewer
    Private Sub EXTERNAL_APPS_SELECT_WEB_VIEWER_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_DCSVIEWER.Click
        ' Clicking toggles the check mark, and checking also sets the tag to "Eligible".
        ' Unchecking leaves the tag unchanged.
        If EXTERNAL_APPS_MENU_DCSVIEWER.Checked = False Then
            EXTERNAL_APPS_MENU_DCSVIEWER.Tag = "Eligible" ' Switch To Eligible
            EXTERNAL_APPS_MENU_DCSVIEWER.Checked = True
        Else
            EXTERNAL_APPS_MENU_DCSVIEWER.Checked = False 'Switches To Unchecked But Is Tagged as Eligible
        End If
    End Sub


    'Launch Browser
    Private Sub EXTERNAL_APPS_DCS_WEB_VIEWER_LAUNCH()
        Try
            ' The log line is written before the start attempt, so a failure shows up as this line
            ' followed by the error line from the Catch.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching DCS Web Viewer in Browser")
            Process.Start("https://dcs-web-editor.github.io/dcs-web-viewer-deploy/")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try
    End Sub


    '============================================================================================================================================================================================
    '============================================================================================================================================================================================
    '== CUSTOM APP #1
    '============================================================================================================================================================================================
    '============================================================================================================================================================================================

    'External App Launch
    Private Sub EXTERNAL_APPS_SELECT_CUSTOM_01_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS01.Click
        ' Checking the item requires the slot's file to exist at the moment of the click, but
        ' unchecking is always allowed with no file test.
        If EXTERNAL_APPS_MENU_CUS01.Checked = False Then 'Not Activated
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_01_FILEPATH) Then
                'File Is Still There
                EXTERNAL_APPS_MENU_CUS01.Checked = True
            ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_01_FILEPATH) = False Then
                'File Isn't There
                EXTERNAL_APPS_MENU_CUS01.Checked = False
                ' The log names the slot by its current display name, so after a rename the
                ' message uses the user's name.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & EXTERNAL_APPS_CUS_01_APPNAME & " Not Detected")
            End If
        ElseIf EXTERNAL_APPS_MENU_CUS01.Checked Then
            'Activated
            EXTERNAL_APPS_MENU_CUS01.Checked = False
        End If
    End Sub

    'Browse Custom Application
    Private Sub EXTERNAL_APPS_Button_BROWSE_CUS_01_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS01_BROWSE.Click
        'Set Defaults
        FILE_DIALOG_MAIN.FileName = ""
        ' The filter is written as label|pattern pairs, which gives three choices: .exe, .bat and
        ' any file.
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        Dim results = FILE_DIALOG_MAIN.ShowDialog() ' Open File Browser
        If results = DialogResult.OK Then ' File Selected
            ' The path changes only when the user presses OK, so cancelling keeps the previous
            ' path and skips the CHECK.
            EXTERNAL_APPS_CUS_01_FILEPATH = FILE_DIALOG_MAIN.FileName
            EXTERNAL_APPS_CUS_01_CHECK() 'Check If File Exists at Location Provided
        End If
        'Set Defaults
        FILE_DIALOG_MAIN.FileName = ""
        ' FILE_DIALOG_MAIN is shared with the slot #2 browse handler, so its name and filter are
        ' blanked after use to keep one slot's values out of the other's dialog.
        FILE_DIALOG_MAIN.Filter = ""
    End Sub

    'Custom App #1 Rename
    Private Sub EXTERNAL_APPS_Button_RENAME_CUS_01_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS01_RENAME.Click
        'Check If File Name is Set, If Not Change to Default Value
        If EXTERNAL_APPS_CUS_01_APPNAME = "" Then EXTERNAL_APPS_CUS_01_APPNAME = "Custom App #1"
        'Create InputBox For New Name
        If EXTERNAL_APPS_CUS_01_APPNAME = "Custom App #1" Then
            ' InputBox returns an empty string on Cancel, so cancelling here leaves the name empty
            ' until the reset two lines below puts back "Custom App #1".
            EXTERNAL_APPS_CUS_01_APPNAME = InputBox("Enter a App Name for Slot #1", "Custom App #1 Name", "Custom App #1")
        Else
            ' The existing name is both the prompt's default text and the second argument to
            ' PATH_OR_CURRENT, whose result becomes the stored name.
            EXTERNAL_APPS_CUS_01_APPNAME = PATH_OR_CURRENT(InputBox("Enter a App Name For Slot #1", "Custom App #1 Name", EXTERNAL_APPS_CUS_01_APPNAME), EXTERNAL_APPS_CUS_01_APPNAME)
        End If
        'Check If App Name Was Assigned Value. If Not Default to Custom App #1
        If EXTERNAL_APPS_CUS_01_APPNAME = "" Then EXTERNAL_APPS_CUS_01_APPNAME = "Custom App #1"
        ' CHECK copies the new name onto the home button and menu item text, whether or not the
        ' file exists.
        EXTERNAL_APPS_CUS_01_CHECK()
    End Sub

    'Clear Custom Application
    Private Sub EXTERNAL_APPS_Button_CLEAR_CUS_01_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS01_CLEAR.Click
        ' The path is emptied first so that the CHECK that follows rebuilds the slot's controls
        ' against the cleared path.
        EXTERNAL_APPS_CUS_01_FILEPATH = ""
        EXTERNAL_APPS_CUS_01_CHECK()
        ' The clear is logged after the CHECK's own log lines.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Custom App #1 Cleared")
    End Sub

    'Set Custom App Launch Parameters
    Public Sub EXTERNAL_APPS_Button_CUS_01_PARAMS_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS01_PARAMS.Click
        ' Both branches show the same prompt and differ only in the default text. Because InputBox
        ' returns an empty string on Cancel, cancelling clears any parameter that was stored.
        If EXTERNAL_APPS_CUS_01_PARAM = "" Then
            EXTERNAL_APPS_CUS_01_PARAM = InputBox("Enter a Parameter for Custom App #1", "Custom App #1 Parameter", "")
        Else
            EXTERNAL_APPS_CUS_01_PARAM = InputBox("Enter a Parameter for Custom App #1", "Custom App #1 Parameter", EXTERNAL_APPS_CUS_01_PARAM)
        End If
        ' The tooltip is updated even when the parameter is empty, in which case it shows just
        ' "Parameters: ".
        EXTERNAL_APPS_MENU_CUS01_PARAMS.ToolTipText = "Parameters: " & EXTERNAL_APPS_CUS_01_PARAM
        EXTERNAL_APPS_CUS_01_CHECK()
    End Sub

    'Set Custom App Launch Directory
    Public Sub EXTERNAL_APPS_Button_CUS_01_WORKDIR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS01_WORKDIR.Click
        ' Pressing OK in the folder dialog sets the working folder directly. Cancelling it falls
        ' through to a typed-entry prompt.
        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            EXTERNAL_APPS_CUS_01_WORKDIR = FOLDER_DIALOG_MAIN.SelectedPath
        Else
            ' A cancelled folder dialog falls back to typed entry; pressing OK here unchanged
            ' or Cancel keeps the current folder.
            Dim NEW_WORKDIR As String = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            If NEW_WORKDIR <> "" And NEW_WORKDIR <> "Not Configured" Then EXTERNAL_APPS_CUS_01_WORKDIR = NEW_WORKDIR
        End If
        ' The tooltip is refreshed on every path through this handler, so it shows the folder in
        ' effect even when nothing changed.
        EXTERNAL_APPS_MENU_CUS01_WORKDIR.ToolTipText = "Current Working Directory: " & EXTERNAL_APPS_CUS_01_WORKDIR
    End Sub

    'Clear Working Path
    Public Sub EXTERNAL_APPS_Button_CUS_01_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS01_WORKDIR_CLEAR.Click
        ' The empty value is what the next launch passes as the working directory. The tooltip is
        ' not touched here.
        EXTERNAL_APPS_CUS_01_WORKDIR = ""
    End Sub

    'Launch Custom App #1
    Private Sub EXTERNAL_APPS_Button_HOME_C01_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_C01_LAUNCH.Click
        ' The home button and any other caller share one launch routine, so both start the app
        ' with the same fields.
        EXTERNAL_APPS_CUS_01_LAUNCH()
    End Sub

    'Custom App Launch
    Private Sub EXTERNAL_APPS_CUS_01_LAUNCH()
        'Log Write
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & EXTERNAL_APPS_CUS_01_APPNAME)
        Try
            ' The slot fields are read once, at launch time, so later changes from the menu
            ' handlers affect only the next launch.
            Dim H_WORK = EXTERNAL_APPS_CUS_01_WORKDIR
            Dim H_FILE = EXTERNAL_APPS_CUS_01_FILEPATH
            ' A space always goes in front of the parameter: "-x" becomes " -x", and an empty
            ' parameter becomes a single space.
            Dim H_PARAM$ = " " & EXTERNAL_APPS_CUS_01_PARAM
            Dim LAUNCH_NEW_OLYMPUS_EXTERNAL_PROCESS As New Process()
            With LAUNCH_NEW_OLYMPUS_EXTERNAL_PROCESS ' Launch Custom App
                ' With shell execution, batch files and other non-executables picked through the
                ' "All Files" filter can be started through their file associations.
                .StartInfo.UseShellExecute = True 'Set Default to True
                .StartInfo.Arguments = H_PARAM
                .StartInfo.FileName = CStr(H_FILE)
                .StartInfo.WorkingDirectory = CStr(H_WORK)
                .Start()
                ' Dispose releases only this Process object's resources. The started program keeps
                ' running.
                .Dispose()
            End With
        Catch ex As Exception
            'Log Write
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & EXTERNAL_APPS_CUS_01_APPNAME)
            ' One warning covers every failure cause, because the Catch does not look at the
            ' exception.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
            Exit Sub
        End Try
    End Sub

    'Check Custom Application Exists and Assign Parameters
    Private Sub EXTERNAL_APPS_CUS_01_CHECK()
        'Log Write
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #1")
        ' The tag is set to "Eligible" before the Try, so an exception raised before either branch
        ' sets it leaves the slot marked eligible.
        EXTERNAL_APPS_MENU_CUS01.Tag = "Eligible"
        Try
            'Check Cus App 01 Path
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_01_FILEPATH) Then
                'File Exists , Set UI Configuration
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")
                ' The icon is the one the shell shows for the file, so for a .bat it is the
                ' associated program's icon, not a file-specific one.
                Dim H_INFO As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_CUS_01_FILEPATH)
                ' The current images are saved before replacement so they can be disposed only
                ' after the controls point at new bitmaps, which keeps a control from painting a
                ' disposed image.
                Dim H_OLD_HOME As System.Drawing.Image = HOME_C01_LAUNCH.Image
                Dim H_OLD_MENU As System.Drawing.Image = EXTERNAL_APPS_MENU_CUS01.Image
                'Home Launch
                HOME_C01_LAUNCH.Visible = True
                HOME_C01_LAUNCH.Enabled = True
                ' Each ToBitmap call makes its own bitmap, so the home button and the menu item
                ' get separate images and disposing one later does not affect the other.
                HOME_C01_LAUNCH.Image = H_INFO.ToBitmap
                HOME_C01_LAUNCH.BackgroundImage = Nothing
                HOME_C01_LAUNCH.Text = EXTERNAL_APPS_CUS_01_APPNAME
                'Menu Launch
                EXTERNAL_APPS_MENU_CUS01.Text = EXTERNAL_APPS_CUS_01_APPNAME
                EXTERNAL_APPS_MENU_CUS01.Tag = "Eligible"
                EXTERNAL_APPS_MENU_CUS01_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_01_FILEPATH
                EXTERNAL_APPS_MENU_CUS01.Image = H_INFO.ToBitmap
                ' The icon can be disposed once both bitmaps exist because they no longer depend
                ' on it.
                H_INFO.Dispose()
                If H_OLD_HOME IsNot Nothing Then H_OLD_HOME.Dispose()
                If H_OLD_MENU IsNot Nothing Then H_OLD_MENU.Dispose()
            Else
                'Custom Application Doesn't Exist, Set UI Configuration
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                'Home Launch
                HOME_C01_LAUNCH.Visible = False
                HOME_C01_LAUNCH.Enabled = False
                ' A missing file hides and disables the home button and clears its image, while
                ' still copying the current name into its text.
                HOME_C01_LAUNCH.Image = Nothing
                HOME_C01_LAUNCH.BackgroundImage = Nothing
                HOME_C01_LAUNCH.Text = EXTERNAL_APPS_CUS_01_APPNAME
                'Menu Launch
                EXTERNAL_APPS_MENU_CUS01.Text = EXTERNAL_APPS_CUS_01_APPNAME
                EXTERNAL_APPS_MENU_CUS01.Tag = "Not Eligible"
                ' The tooltip shows the stored path even though the file was not found, so a stale
                ' or empty path stays visible for the user to fix.
                EXTERNAL_APPS_MENU_CUS01_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_CUS_01_FILEPATH
                EXTERNAL_APPS_MENU_CUS01.Image = Nothing
            End If
        Catch ex As Exception
            ' An exception from the icon extraction or the file check is logged here, and the
            ' slot's controls stay in whatever state they had reached.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    '============================================================================================================================================================================================
    '============================================================================================================================================================================================
    '== CUSTOM APP #2
    '============================================================================================================================================================================================
    '============================================================================================================================================================================================

    'External App Launch
    Private Sub EXTERNAL_APPS_SELECT_CUSTOM_02_Click(Sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS02.Click
        ' Slot #2 follows the same toggle rule as slot #1: checking needs the file to exist now,
        ' and unchecking always succeeds.
        If EXTERNAL_APPS_MENU_CUS02.Checked = False Then 'Not Activated
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_02_FILEPATH) Then
                'File Is Still There
                EXTERNAL_APPS_MENU_CUS02.Checked = True
            ElseIf My.Computer.FileSystem.FileExists(EXTERNAL_APPS_CUS_02_FILEPATH) = False Then
                'File Isn't There
                EXTERNAL_APPS_MENU_CUS02.Checked = False
                ' A failed check leaves the item unchecked and logs the slot's current display
                ' name.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & EXTERNAL_APPS_CUS_02_APPNAME & " Not Detected")
            End If
        ElseIf EXTERNAL_APPS_MENU_CUS02.Checked Then
            'Activated
            EXTERNAL_APPS_MENU_CUS02.Checked = False
        End If
    End Sub

    'Browse Custom Application
    Private Sub EXTERNAL_APPS_BROWSE_CUS_02_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS02_BROWSE.Click
        'Set Defaults
        FILE_DIALOG_MAIN.FileName = ""
        ' This uses the same shared FILE_DIALOG_MAIN and the same three-entry filter as slot #1,
        ' so both handlers reset it afterwards.
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        Dim results = FILE_DIALOG_MAIN.ShowDialog() ' Open File Browser
        If results = DialogResult.OK Then ' File Selected
            ' Only an OK result replaces the stored path and triggers the slot #2 CHECK.
            EXTERNAL_APPS_CUS_02_FILEPATH = FILE_DIALOG_MAIN.FileName
            EXTERNAL_APPS_CUS_02_CHECK() 'Check If File Exists at Location Provided
        End If
        'Set Defaults
        FILE_DIALOG_MAIN.FileName = ""
        ' Blanking the filter stops slot #1's next browse from seeing these settings.
        FILE_DIALOG_MAIN.Filter = ""
    End Sub

    'Custom App #2 Rename
    Private Sub EXTERNAL_APPS_RENAME_CUS_02_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS02_RENAME.Click
        'Check If File Name is Set, If Not Change to Default Value
        If EXTERNAL_APPS_CUS_02_APPNAME = "" Then EXTERNAL_APPS_CUS_02_APPNAME = "Custom App #2"
        'Create InputBox For New Name
        If EXTERNAL_APPS_CUS_02_APPNAME = "Custom App #2" Then
            ' Cancelling returns an empty string, which the following line turns back into "Custom
            ' App #2".
            EXTERNAL_APPS_CUS_02_APPNAME = InputBox("Enter a App Name for Slot #2", "Custom App #2 Name", "Custom App #2")
        Else
            ' The current slot #2 name is given both as the prompt default and as the fallback
            ' argument to PATH_OR_CURRENT.
            EXTERNAL_APPS_CUS_02_APPNAME = PATH_OR_CURRENT(InputBox("Enter a App Name for Slot #2", "Custom App #2 Name", EXTERNAL_APPS_CUS_02_APPNAME), EXTERNAL_APPS_CUS_02_APPNAME)
        End If
        'Check If App Name Was Assigned Value. If Not Default to Custom App #2
        If EXTERNAL_APPS_CUS_02_APPNAME = "" Then EXTERNAL_APPS_CUS_02_APPNAME = "Custom App #2"
        ' This refreshes slot #2's home button and menu text so the new name shows at once.
        EXTERNAL_APPS_CUS_02_CHECK()
    End Sub

    'Clear Custom Application
    Private Sub EXTERNAL_APPS_CLEAR_CUS_02_Click(sender As Object, e As EventArgs) Handles EXTERNAL_APPS_MENU_CUS02_CLEAR.Click
        ' Emptying the path and then running the slot #2 CHECK updates its controls from the
        ' cleared value, as slot #1's clear does.
        EXTERNAL_APPS_CUS_02_FILEPATH = ""
        EXTERNAL_APPS_CUS_02_CHECK()
        ' The log message names the slot by number and not by its display name.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Custom App #2 Cleared")
    End Sub

End Class
