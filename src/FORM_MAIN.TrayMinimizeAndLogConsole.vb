' Runs the main window's housekeeping: tray minimize and restore, numeric-only key filtering,
' tab-switch logging, saving settings on close, and helpers for file versions and folder sizes.
' The small log box drives the logging. Each change to its text either archives and restarts the
' log file once the box passes 10000 lines, or appends the newest line to the file and copies it
' into the large log box while that box is shown. The large box is a pop-out copy. It is filled
' from the small box on expand and emptied on collapse, so each expand relies on a collapse before
' it. Status label changes and the mini-UI toggle keep FORM_MINI in step with this window.
Imports System.IO
Imports System.Threading
Imports MetroSet_UI.Forms
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO
Imports System.Environment
Imports System.Management
Imports MetroSet_UI.Child
Imports MetroSet_UI.Controls
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSetForm


    ''' <summary>
    ''' Non-client double-click messages are dropped here and never reach the base class. Their
    ''' default handling, such as the maximize toggle on a title-bar double-click, therefore never
    ''' runs.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg <> WM_NCLBUTTONDBLCLK Then
            MyBase.WndProc(m)
        End If
    End Sub

    ''' <summary>
    ''' Only the minimized state with the tray switch on is acted on. Restoring is left to the
    ''' notify icon's double-click handler.
    ''' </summary>
    Private Sub MASTER_FORM_Minimize(Sender As Object, e As EventArgs) Handles Me.Resize 'handles the logic for hiding or showing to the system tray or taskbar, depending on settings.
        If SETTINGS_MIN_TO_TRAY_SWITCH.Switched = True Then
            If Me.WindowState = FormWindowState.Minimized Then
                Me.ShowInTaskbar = False
                Me.Hide()
                NOTIFY_ICON_MAIN.Visible = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Restores only from the minimized state. The icon is left visible afterwards, so it stays in
    ''' the tray while the window is open.
    ''' </summary>
    Private Sub MASTER_NOTIFY_ICON_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NOTIFY_ICON_MAIN.MouseDoubleClick

        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
            Me.ShowInTaskbar = True
            Me.Show()
            NOTIFY_ICON_MAIN.Visible = True
        End If

    End Sub


    '********************************************************
    'This area restricts entry to only numbers in all text boxes where numbers should be entered. 
    '********************************************************
    Private Sub RESTRICT_NON_NUMERICAL_KEYS_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles SERVER_SETTINGS_SERVER_PORT_TEXTBOX.KeyPress, SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.KeyPress, SERVER_SETTINGS_SERVER_PING_TEXTBOX.KeyPress, OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.KeyPress, OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.KeyPress, OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.KeyPress, ADV_UPD_OPTIONS_VERSION_TEXTBOX.KeyPress, MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.KeyPress, OPTIONS_EDITOR_RENDER_MAX_FPS.KeyPress, EXTERNAL_APPS_LAUNCH_SETTINGS_DELAY_TIME_VALUE.KeyPress, EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_WIDTH_VALUE.KeyPress, EXTERNAL_APPS_MENU_OCULUS_MIRROR_SIZE_MENU_HEIGHT_VALUE.KeyPress
        ' Every non-digit key is rejected, including Backspace and minus signs. A decimal point is
        ' let through only in the two version boxes and the aspect ratio box, whose values are
        ' dotted; the other boxes take unsigned whole numbers.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not (e.KeyChar = "."c AndAlso (sender Is ADV_UPD_OPTIONS_VERSION_TEXTBOX OrElse sender Is MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION OrElse sender Is OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX)) Then
            ' Marking the key handled stops the character from reaching the text box.
            e.Handled = True
        End If
    End Sub


    '********************************************************
    'This area is for the log console
    '********************************************************

    Private Sub HOME_LOG_TEXTBOX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HOME_LOG_TEXTBOX.TextChanged
        ' Above 10000 lines the log is archived and restarted. Below that the newest line is
        ' written out. At exactly 10000 lines neither branch runs.
        If HOME_LOG_TEXTBOX.Lines.Count > 10000 Then
            LOG_CONSOLE_CLEAR()
        Else
            If HOME_LOG_TEXTBOX.Lines.Count < 10000 Then
                LOG_WRITER_MAIN()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes only the last line of the small box, on the view that each TextChanged adds one entry
    ''' at the end. With zero or one line the whole text is written instead.
    ''' </summary>
    Private Sub LOG_WRITER_MAIN() 'This module writes to the log.

        ' Logging goes ahead only while at most one process with the app's executable name is
        ' running, so a second copy of the app does not write to the same file.
        If Process.GetProcessesByName("DCS Updater GUI Utility").Count <= 1 Then
            Dim RecentLogEntry As String = HOME_LOG_TEXTBOX.Text
            ' Lines is read once: under Mono two reads in a row can differ in length.
            Dim LOG_LINES As String() = Me.HOME_LOG_TEXTBOX.Lines
            Dim LineCounter As Integer = LOG_LINES.Count
            If LineCounter > 1 Then
                RecentLogEntry = LOG_LINES(LOG_LINES.Length - 1)
            End If
            Try
                ' When the file is missing, this pass only creates it with a header line, and the
                ' current entry is not written to it.
                If My.Computer.FileSystem.FileExists(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log") = True Then
                    Dim writer As System.IO.StreamWriter
                    writer = My.Computer.FileSystem.OpenTextFileWriter(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log", True) '(This is appended and will write over)
                    writer.WriteLine(RecentLogEntry) 'writes the entry of the textbox to a file.
                    writer.Close() 'close the connection to the file. 
                Else

                    My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log", CUR_DATE & TIME & CAT_USI & "NEW LOG FILE CREATED" & NewLine, True)
                End If

                ' While the pop-out box is shown, each new entry is copied into it as well, so it
                ' stays in step with the small box.
                If HOME_LOG_TEXTBOX_LARGE.Visible = True Then
                    HOME_LOG_TEXTBOX_LARGE.AppendText(NewLine & RecentLogEntry)
                End If
            Catch ex As Exception
                ' The handler is off for this append, so the error line is not passed back through
                ' LOG_WRITER_MAIN to the same file, which would fail and append again.
                RemoveHandler HOME_LOG_TEXTBOX.TextChanged, AddressOf HOME_LOG_TEXTBOX_TextChanged
                HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Write to Log, File is in use by another process")
                AddHandler HOME_LOG_TEXTBOX.TextChanged, AddressOf HOME_LOG_TEXTBOX_TextChanged

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Archives the session log by appending its bytes to the .old.log file, which FileMode.Append
    ''' creates if absent, then deletes the original. The archive therefore grows across every
    ''' clear.
    ''' </summary>
    Private Sub LOG_CONSOLE_CLEAR()
        If My.Computer.FileSystem.FileExists(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log") Then
            Dim ConsoleLogExisting As Object = (USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log")
            Dim ConsoleLogNew As Object = (USER_PROFILE_APP_PATH & "\ED Updater Utility v2.old.log")
            Using stream As New FileStream(ConsoleLogNew, FileMode.Append)
                Dim buffer() As Byte = File.ReadAllBytes(ConsoleLogExisting)
                stream.Write(buffer, 0, buffer.Length)
            End Using
            My.Computer.FileSystem.DeleteFile(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log")
        End If
        ' The screen log is emptied before the new file is started, so the next line count begins
        ' from zero.
        HOME_LOG_TEXTBOX.Clear()
        ' Blocks the calling thread for half a second before the new session file is written.
        Thread.Sleep(500)
        Try

            My.Computer.FileSystem.WriteAllText(USER_PROFILE_APP_PATH & "\ED Updater Utility v2.log", CUR_DATE & TIME & CAT_USI & "SESSION LOG FILE CREATED" & NewLine, True)

        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Write to Log, File is in use by another process")

        End Try

    End Sub
    Private Sub PopOutLogandMakeLargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LOG_MENU_EXPAND.Click
        MAKE_LOG_LARGE()

    End Sub
    ''' <summary>
    ''' An empty ContextMenu is set on both boxes so that no default menu appears on right-click.
    ''' LOGS_MENU is shown in its place.
    ''' </summary>
    Private Sub HOME_LOG_TEXTBOX_MouseDown(sender As Object, e As MouseEventArgs) Handles HOME_LOG_TEXTBOX.MouseDown, HOME_LOG_TEXTBOX_LARGE.MouseDown
        Dim menu As New System.Windows.Forms.ContextMenu
        HOME_LOG_TEXTBOX.ContextMenu = menu
        HOME_LOG_TEXTBOX_LARGE.ContextMenu = menu
        ' make context menu
        If e.Button = MouseButtons.Left Then
        ElseIf e.Button = MouseButtons.Right Then
            ' The menu is shown and hidden once before being shown again at the cursor.
            LOGS_MENU.Show()
            LOGS_MENU.Hide()
            LOGS_MENU.Show(Cursor.Position)
        End If
    End Sub

    ''' <summary>
    ''' Leaving the pop-out box with the mouse collapses it, so the expanded view lasts only while
    ''' hovered.
    ''' </summary>
    Private Sub LOG_LARGE_MouseLeave(sender As Object, e As EventArgs) Handles HOME_LOG_TEXTBOX_LARGE.MouseLeave
        If HOME_LOG_TEXTBOX_LARGE.Visible Then
            MAKE_LOG_SMALL()
        End If
    End Sub

    Private Sub LOG_MENU_HIDE_Click(sender As Object, e As EventArgs) Handles LOG_MENU_HIDE.Click

        HOME_LOG_TEXTBOX.Hide()

    End Sub

    Private Sub MAKE_LOG_LARGE()
        ' The previous expanded font is kept so it can be disposed once the control holds the new
        ' one.
        Dim old_font As Font = EXPANDED_LOG_FONT
        HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USI & "Expanding Log")

        ' An empty scale and "1.00" get the same layout. Any scale other than those two and "1.25"
        ' leaves size, place and font as they were.
        If APP_SETTINGS_SCALE = "" Then
            HOME_LOG_TEXTBOX_LARGE.Location = New Point(178, 541)
            HOME_LOG_TEXTBOX_LARGE.Height = 218
            HOME_LOG_TEXTBOX_LARGE.Width = 1190
            EXPANDED_LOG_FONT = New Font("Consolas", 12, FontStyle.Regular)
        Else
            If APP_SETTINGS_SCALE = "1.00" Then
                HOME_LOG_TEXTBOX_LARGE.Location = New Point(178, 541)
                HOME_LOG_TEXTBOX_LARGE.Height = 218
                HOME_LOG_TEXTBOX_LARGE.Width = 1190
                EXPANDED_LOG_FONT = New Font("Consolas", 12, FontStyle.Regular)
            Else
                If APP_SETTINGS_SCALE = "1.25" Then
                    ' Sizes follow NEWSCALE and are converted to Integer with half-to-even
                    ' rounding. If NEWSCALE held 1.25, 178 would become 222.5, giving 222, and
                    ' 1190 would become 1487.5, giving 1488.
                    HOME_LOG_TEXTBOX_LARGE.Location = New Point(178 * NEWSCALE, 541 * NEWSCALE)
                    HOME_LOG_TEXTBOX_LARGE.Height = 218 * NEWSCALE
                    HOME_LOG_TEXTBOX_LARGE.Width = 1190 * NEWSCALE
                    EXPANDED_LOG_FONT = New Font("Consolas", 14, FontStyle.Regular)
                End If
            End If
        End If

        HOME_LOG_TEXTBOX_LARGE.Show()
        HOME_LOG_TEXTBOX_LARGE.BringToFront()
        HOME_LOG_TEXTBOX_LARGE.Font = EXPANDED_LOG_FONT
        ' A font is disposed only when it was replaced. When no scale branch ran, old_font is the
        ' font still in use and is kept.
        If old_font IsNot Nothing AndAlso old_font IsNot EXPANDED_LOG_FONT Then old_font.Dispose()
        ' Appends rather than replaces. It depends on MAKE_LOG_SMALL having cleared the box, or
        ' the history would be doubled.
        HOME_LOG_TEXTBOX_LARGE.AppendText(HOME_LOG_TEXTBOX.Text)
        HOME_LOG_TEXTBOX_LARGE.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Holds the collapsed font so the next collapse can dispose it once a new one is assigned.
    ''' </summary>
    Private LOG_FONT_SMALL As Font

    Private Sub MAKE_LOG_SMALL()
        Dim log_font_small As New Font("Consolas", 7, FontStyle.Regular)
        HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USI & "Collapsing Log")

        HOME_LOG_TEXTBOX_LARGE.Hide()
        HOME_LOG_TEXTBOX_LARGE.SendToBack()
        ' Returns the box to its collapsed place and size, 617 by 71 at (688, 543), using fixed
        ' values regardless of the scale setting.
        HOME_LOG_TEXTBOX_LARGE.Location = New Point(688, 543)
        HOME_LOG_TEXTBOX_LARGE.Height = 71
        HOME_LOG_TEXTBOX_LARGE.Width = 617
        HOME_LOG_TEXTBOX_LARGE.SendToBack()
        HOME_LOG_TEXTBOX_LARGE.Font = log_font_small
        If LOG_FONT_SMALL IsNot Nothing Then LOG_FONT_SMALL.Dispose()
        LOG_FONT_SMALL = log_font_small
        HOME_LOG_TEXTBOX_LARGE.ScrollToCaret()

        ' Emptied so the next expand can refill it from the small box without duplication.
        HOME_LOG_TEXTBOX_LARGE.Clear()

    End Sub
    Sub HOME_LABEL_APP_STATUS_TextChanged(Sender As Object, e As EventArgs) Handles HOME_APP_STATUS.TextChanged
        ' The idle text gets its own fixed layout. Other text has its prefixes stripped, so "APP
        ' STATUS: PROCESSS: UPDATING" shows as "UPDATING" under an "APP STATUS:" line.
        If HOME_APP_STATUS.Text = "APP STATUS: IDLE" Then
            FORM_MINI.MINI_HOME_APP_STATUS_LABEL.Text = "APP STATUS:" & NewLine & "IDLE"
        Else
            Dim Hold_app_status As String = Me.HOME_APP_STATUS.Text
            Hold_app_status = Hold_app_status.Replace("APP STATUS: ", "")
            Hold_app_status = Hold_app_status.Replace("PROCESSS: ", "")
            FORM_MINI.MINI_HOME_APP_STATUS_LABEL.Text = "APP STATUS:" & NewLine & Hold_app_status

        End If
        ' Repaints the mini form at once, so the new status shows even while this thread is busy.
        FORM_MINI.Update()

    End Sub
    Sub HOME_LABEL_STATUS_TextChanged(Sender As Object, e As EventArgs) Handles HOME_SIM_STATUS.TextChanged
        ' Same mirroring as the app status, with only the "SIM STATUS: " prefix removed. The mini
        ' form is not forced to repaint here.
        If HOME_SIM_STATUS.Text = "SIM STATUS: IDLE" Then
            FORM_MINI.MINI_HOME_SIM_STATUS_LABEL.Text = "SIM STATUS:" & NewLine & "IDLE"

        Else
            Dim HOME_SIM_STATUS_HOLD As String = HOME_SIM_STATUS.Text
            HOME_SIM_STATUS_HOLD = HOME_SIM_STATUS_HOLD.Replace("SIM STATUS: ", "")
            FORM_MINI.MINI_HOME_SIM_STATUS_LABEL.Text = "SIM STATUS:" & NewLine & HOME_SIM_STATUS_HOLD

        End If
    End Sub

    Sub HOME_MINI_BUTTON_Click(sender As Object, e As EventArgs) Handles HOME_MINI_BUTTON.Click

        ' Setting Checked raises CheckedChanged, which swaps to the mini UI. If it is already
        ' checked, nothing happens.
        Me.SYSTEM_TRAY_APP_UI.Checked = True
    End Sub

    Private Sub SYSTEM_TRAY_APP_UI_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SYSTEM_TRAY_APP_UI.CheckedChanged
        ' Swaps which form is visible and logs the switch. The mini form's theme is applied before
        ' it is shown.
        If SYSTEM_TRAY_APP_UI.Checked = True Then
            SET_THEME_MINI()
            FORM_MINI.Show()
            Me.Hide()

            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_APP & "Launching Mini UI")
        Else
            If SYSTEM_TRAY_APP_UI.Checked = False Then
                Me.Show()
                FORM_MINI.Hide()
                HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_APP & "Launching Full UI")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Flips Checked on each click. The window swap itself happens in the CheckedChanged handler.
    ''' </summary>
    Private Sub SYSTEM_TRAY_APP_UI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SYSTEM_TRAY_APP_UI.Click
        If SYSTEM_TRAY_APP_UI.Checked = True Then
            Me.SYSTEM_TRAY_APP_UI.Checked = False
        Else
            If SYSTEM_TRAY_APP_UI.Checked = False Then
                Me.SYSTEM_TRAY_APP_UI.Checked = True
            End If
        End If
    End Sub

    Private Sub HOME_HELP_BUTTON_Click(sender As Object, e As EventArgs) Handles HOME_HELP_BUTTON.Click
        ' The help menu opens at the pointer. Each item hands an address to Process.Start, which
        ' opens it with the system's default handler.
        HELP_MENU.Show(Cursor.Position)
    End Sub
    Private Sub HELP_MENU_MANUAL_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles HELP_MENU_MANUAL.Click
        Process.Start("https://manual.example/user-guide")
    End Sub
    Private Sub HELP_MENU_VIDEO_00_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles HELP_MENU_VIDEO_00.Click
        Process.Start("https://videos.example/watch?v=tutorial")
    End Sub
    Private Sub HELP_MENU_VIDEO_01_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles HELP_MENU_VIDEO_01.Click
        Process.Start("https://videos.example/watch?v=tutorial")
    End Sub

    Private Sub HOME_MINIMIZE_BUTTON_Click(sender As Object, e As EventArgs) Handles HOME_MINIMIZE_BUTTON.Click

        ' Minimizing raises Resize, which sends the window to the tray when the tray switch is on.
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub HOME_CLOSE_BUTTON_Click(sender As Object, e As EventArgs) Handles HOME_CLOSE_BUTTON.Click

        ' Closing runs FORM_MAIN_FormClosing, which copies the window's state into My.Settings and
        ' saves it. CLOSE_FORM closes the same way for callers outside this form.
        My.Settings.Save()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Public entry point for closing. Close still runs FORM_MAIN_FormClosing, which saves again
    ''' after copying the form's state.
    ''' </summary>
    Public Sub CLOSE_FORM()
        My.Settings.Save()

        Me.Close()
    End Sub

    Private Sub FORM_MAIN_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Form values are copied into settings before the save, so the save stores the current
        ' state.
        FORM_MASTER_SAVE_SETTINGS()
        My.Settings.Save()
    End Sub

    Private Sub HOME_CLOSE_BUTTON_MouseHover(sender As Object, e As EventArgs) Handles HOME_CLOSE_BUTTON.MouseHover

        Me.HOME_CLOSE_BUTTON.ForeColor = THEME_BACKGROUND_MAIN_COLOR
    End Sub

    Private Sub HOME_CLOSE_BUTTON_MouseLeave(sender As Object, e As EventArgs) Handles HOME_CLOSE_BUTTON.MouseLeave

        Me.HOME_CLOSE_BUTTON.ForeColor = THEME_TEXT_COLOR
    End Sub

    Private Function GetFileVersionInfo(ByVal filename As String) As Version

        Return Version.Parse(FileVersionInfo.GetVersionInfo(filename).FileVersion)

    End Function
    ''' <summary>
    ''' Built from the numeric parts, so the result never depends on how FileVersion text is
    ''' formatted. Each part reads the file's version info again.
    ''' </summary>
    Private Function GetFileVersionInfo_Parts(ByVal filename As String) As String

        Return FileVersionInfo.GetVersionInfo(filename).FileMajorPart & "." & FileVersionInfo.GetVersionInfo(filename).FileMinorPart & "." &
               FileVersionInfo.GetVersionInfo(filename).FileBuildPart & "." & FileVersionInfo.GetVersionInfo(filename).FilePrivatePart

    End Function
    Private Function GetUpdaterVersionInfo(ByVal filename As String) As String

        Return FileVersionInfo.GetVersionInfo(filename).FileMajorPart & "." & FileVersionInfo.GetVersionInfo(filename).FileMinorPart & "." &
               FileVersionInfo.GetVersionInfo(filename).FileBuildPart & "." & FileVersionInfo.GetVersionInfo(filename).FilePrivatePart

    End Function

    ''' <summary>
    ''' Adds up file lengths in bytes. Recursion always passes True, so includeSubDir matters only
    ''' at the top level. Files of 100 and 200 bytes plus a subfolder holding 50 give 350 with
    ''' subfolders and 300 without. Any access error is thrown to the caller.
    ''' </summary>
    Private Function DirectorySize(dinfo As DirectoryInfo, includeSubDir As Boolean) As Long

        'Enumerate all the files
        Dim Size As Long = dinfo.EnumerateFiles().Sum(Function(file) file.Length)
        'If Including subdirectories
        If includeSubDir Then
            'Enumerate all sub-directories
            Size += dinfo.EnumerateDirectories().Sum(Function(dir) DirectorySize(dir, True))
        End If
        'Return the size
        Return Size
    End Function


    Private Sub HOME_PROGRESS_BAR_01_ValueChanged(sender As Object) Handles HOME_PROGRESS_BAR_01.ValueChanged

        ' Shows the raw value with a percent sign, so 42 reads "42%". It assumes the bar's range
        ' is 0 to 100.
        HOME_PROGRESS_PERCENT.Text = HOME_PROGRESS_BAR_01.Value & "%"

    End Sub

    Private Sub TABCONTROL_MAIN_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TAB_CONTROL_MAIN.SelectedIndexChanged
        Dim SIM_TAB_STATE As Process() = Process.GetProcessesByName("DCS")

        ' Each tab is tested in turn. Only the selected one matches, so one log line and its setup
        ' routines run per change.
        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_HOME Then

            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "Home Tab Selected")
            PRESET_EDITOR_DISABLE()
        End If

        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_MODULES Then

            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "Modules Tab Selected")

            ' A scan runs on entry only when autoscan is off.
            If SETTINGS_AUTOSCAN_SWITCH.Switched = False Then
                MODULE_SCAN_AND_VERIFY()
            End If
            MODULE_CHART_THEME()
        End If

        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ADV_UPDATER Then

            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "Advanced Updater Tab Selected")

        End If

        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_BUILD_MANAGE Then

            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "Sim / User Profile Management Tab Selected")
            MODULE_CHART_THEME()
            BUILD_MANAGER_CONTROL()
            USERPROFILE_MANAGER_CONTROL()
        End If
        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_SERVER_SETTINGS Then
            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "Ded. Server/Launch Tab Selected")
            SERVER_OPTIONS_EDITOR_CONTROL()
        End If

        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Tab Selected")
            ' As with the Modules tab, the preset scan on entry is skipped when autoscan is on.
            ' The editor setup runs either way.
            If SETTINGS_AUTOSCAN_SWITCH.Switched = False Then
                PRESET_EDITOR_SCAN()

            End If
            PRESET_EDITOR_CONTROL()

        End If

        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "Extra Launch Options Tab Selected")
            ADV_LAUNCH_CONTROL()

        End If

        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_APP_SETTINGS Then
            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "Application Settings Tab Selected")

        End If

        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ABOUT Then
            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_USR & "About Tab Selected")
            ' Two versions are shown side by side: the assembly version and the file version read
            ' from the executable in the app folder. Reading the file version throws if that file
            ' is missing or its version text does not parse.
            Dim hold_version As String = Me.GetType().Assembly.GetName().Version.ToString 'grabs the VS version
            Dim hold_version_build As String = GetFileVersionInfo((My.Application.Info.DirectoryPath & "\DCS Updater GUI Utility.exe")).ToString 'grabs the real true file version from file properties. 
            ABOUT_VERSIONS_COPYRIGHT.Text = "App Version: " & hold_version & " | App Build: " & hold_version_build & " | © TellaTo Simulations 2020 - Present | © TellaTo Graphics Studios 2009-2019"

        End If

    End Sub
End Class
