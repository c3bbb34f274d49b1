' Runs the main window's home-tab and window behaviour: hiding to the tray on minimize, writing
' each new log textbox entry to a log file under APP_UserP, resizing the log between collapsed and
' expanded layouts, and switching between this form and Form_Mini. Tab selection is routed to gate
' routines that check the shared BUILD_SELECTED and SELECTED_SAVEGPATH string flags and running
' simulator processes before enabling an editor or only logging why it stays off. Most actions
' append a line to TextBox_LOG_NEWUI prefixed with CUR_DATE, TIME and a category value, and its
' TextChanged handler copies that line into the file. Leaving the preset editor or server settings
' page triggers a comparison of new and old settings.
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Permissions
Imports System.Diagnostics
Imports System.Reflection
Imports System.Management

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Home Tab"
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Shown fires once, after the form is first displayed, so the log scrolls to the caret and
    ''' shows its latest entries when the window appears.
    ''' </summary>
    Private Sub Form1_Show(sender As Object, e As EventArgs) Handles Me.Shown
        TextBox_LOG_NEWUI.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Resize fires on every size change, so the WindowState test limits this to a real minimize,
    ''' and only while the tray switch is on; with the form hidden and out of the taskbar, the tray
    ''' icon is the only way back.
    ''' </summary>
    Private Sub Form1_Minimize(Sender As Object, e As EventArgs) Handles Me.Resize
        If MetroSetSwitch_MIN_TO_TRAY.Switched = True Then
            If Me.WindowState = FormWindowState.Minimized Then
                Me.ShowInTaskbar = False
                Me.Hide()
                NotifyIcon1.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores only a minimized form, setting Normal before Show so it reappears at full size; the
    ''' tray icon stays visible afterwards.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
            Me.ShowInTaskbar = True
            Me.Show()
            NotifyIcon1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change and appends to the file each time it runs. With more than one line
    ''' only the last line is written, which after an AppendText of NewLine plus an entry is exactly
    ''' that entry; with one line the whole text is written, and a cleared box writes an empty line.
    ''' </summary>
    Private Sub TextBox_LOG_NEWUI_TextChanged(sender As Object, e As EventArgs) Handles TextBox_LOG_NEWUI.TextChanged
        Dim NEW_TEXT As String = TextBox_LOG_NEWUI.Text
        If TextBox_LOG_NEWUI.Lines.Count > 1 Then
            NEW_TEXT = TextBox_LOG_NEWUI.Lines(TextBox_LOG_NEWUI.Lines.Length - 1)
        End If
        ' The second argument True opens the file for appending, so earlier sessions' entries are
        ' kept; the writer is opened and closed on each change.
        Dim Writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(APP_UserP & "\ED Updater Utility v2.log", True)
        Writer.WriteLine(NEW_TEXT)
        Writer.Close()
    End Sub

    Private Sub PopOutLogandMakeLargerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LOG_MENU_EXPAND.Click
        MAKE_LOG_LARGE()
    End Sub

    ''' <summary>
    ''' Width 1220 is the width MAKE_LOG_LARGE sets, so it serves as the test for the expanded
    ''' state; both values must change together.
    ''' </summary>
    Private Sub TextBox_LOG_NEWUI_MouseLeave(sender As Object, e As EventArgs) Handles TextBox_LOG_NEWUI.MouseLeave
        If TextBox_LOG_NEWUI.Width = 1220 Then
            MAKE_LOG_SMALL()
        End If
    End Sub

    ''' <summary>
    ''' Holds the font last assigned by MAKE_LOG_LARGE or MAKE_LOG_SMALL so it can be disposed when
    ''' replaced; it is Nothing until the first resize, so the textbox's initial font is never
    ''' disposed here.
    ''' </summary>
    Private LOG_FONT_CURRENT As Font

    ''' <summary>
    ''' Expanded layout is 1220 by 200 at (177, 645), ending at 845, the same bottom edge as the
    ''' collapsed 71-high box at 774, so the log grows upward; BringToFront lets it cover
    ''' neighbouring controls.
    ''' </summary>
    Private Sub MAKE_LOG_LARGE()
        Dim log_font As New Font("Consolas", 12, FontStyle.Regular)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Expanding Log")
        TextBox_LOG_NEWUI.Location = New Drawing.Point(177, 645)
        TextBox_LOG_NEWUI.Height = 200
        TextBox_LOG_NEWUI.Width = 1220
        TextBox_LOG_NEWUI.BringToFront()
        ' The new font is assigned before the old one is disposed, so the textbox never holds a
        ' disposed font.
        Dim old_font As Font = LOG_FONT_CURRENT
        TextBox_LOG_NEWUI.Font = log_font
        LOG_FONT_CURRENT = log_font
        If old_font IsNot Nothing Then old_font.Dispose()
        ' Scrolling after the resize keeps the newest entry in view in the changed box.
        TextBox_LOG_NEWUI.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Collapsed layout is 617 by 71 with a 7 point font, sent behind other controls; the entry is
    ''' appended before resizing, so it is logged to the file like any other.
    ''' </summary>
    Private Sub MAKE_LOG_SMALL()
        Dim log_font As New Font("Consolas", 7, FontStyle.Regular) ' CREATE A NEW FONT TO PUT INTO LOG WINDOW
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Collapsing Log")
        TextBox_LOG_NEWUI.Location = New Drawing.Point(177, 774)
        TextBox_LOG_NEWUI.Height = 71
        TextBox_LOG_NEWUI.Width = 617
        TextBox_LOG_NEWUI.SendToBack()
        Dim old_font As Font = LOG_FONT_CURRENT
        TextBox_LOG_NEWUI.Font = log_font
        LOG_FONT_CURRENT = log_font
        If old_font IsNot Nothing Then old_font.Dispose()
        TextBox_LOG_NEWUI.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Themes the mini form before showing it; this form is hidden, not closed, so its controls and
    ''' log stay alive for the return.
    ''' </summary>
    Private Sub Button_HOME_MINI_Click(sender As Object, e As EventArgs) Handles Button_HOME_MINI.Click
        SET_THEME_MINI()
        Form_Mini.Show()
        Me.Hide()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Mini UI")
    End Sub

#End Region

#Region "Splash Screen Control"

#End Region

#Region "Form Control"
    ''' <summary>
    ''' Checked means the mini UI and unchecked the full UI; the Click handler only flips Checked,
    ''' and this handler does the showing and hiding.
    ''' </summary>
    Private Sub SYSTRAY_MiniUIFullUIToggleToolStripMenuItem_CheckedChanged(sender As Object, e As EventArgs) Handles SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.CheckedChanged
        If SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.Checked = True Then
            SET_THEME_MINI()
            Form_Mini.Show()
            Me.Hide()
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Mini UI")
        Else
            Me.Show()
            Form_Mini.Hide()
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Full UI")
        End If
    End Sub

    ''' <summary>
    ''' Flipping Checked here raises CheckedChanged, which performs the actual switch.
    ''' </summary>
    Private Sub SYSTRAY_MiniUIFullUIToggleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.Click
        If SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.Checked = True Then
            SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.Checked = False
        Else
            SYSTRAY_MiniUIFullUIToggleToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub Button_HOME_MINIMIZE_Click(sender As Object, e As EventArgs) Handles Button_HOME_MINIMIZE.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Settings are saved before Close so changes made in this session persist.
    ''' </summary>
    Private Sub Button_HOME_CLOSE_Click(sender As Object, e As EventArgs) Handles Button_HOME_CLOSE.Click
        My.Settings.Save()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Public entry point for the same save-then-close sequence as the close button.
    ''' </summary>
    Public Sub CLOSE_FORM()
        My.Settings.Save()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Hover swaps the button text to the background colour; MouseLeave restores the theme text
    ''' colour.
    ''' </summary>
    Private Sub Button_HOME_CLOSE_MouseHover(sender As Object, e As EventArgs) Handles Button_HOME_CLOSE.MouseHover
        Button_HOME_CLOSE.ForeColor = THEME_BACKGROUND_MAIN_COLOR
    End Sub

    Private Sub Button_HOME_CLOSE_MouseLeave(sender As Object, e As EventArgs) Handles Button_HOME_CLOSE.MouseLeave
        Button_HOME_CLOSE.ForeColor = THEME_TEXT_COLOR
    End Sub

    Private Function GetFileVersionInfo(filename As [String]) As Version

        Dim versionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(filename)
        Return Version.Parse(versionInfo.FileVersion)

    End Function
    ''' <summary>
    ''' Sums the Length of files directly in dInfo and, when includeSubDir is set, recurses with
    ''' True into every subdirectory. Example: files of 100 and 50 bytes plus a subfolder holding a
    ''' 30-byte file give 180, or 150 without subdirectories. Access errors during enumeration
    ''' propagate to the caller.
    ''' </summary>
    Private Function DirectorySize(dInfo As DirectoryInfo, includeSubDir As Boolean) As Long
        ' Enumerate all the files
        Dim totalSize As Long = dInfo.EnumerateFiles().Sum(Function([file]) [file].Length)

        ' If Including subdirectories, enumerate them and sum
        ' Will cause recursion.
        If includeSubDir Then
            totalSize += dInfo.EnumerateDirectories().Sum(Function(dir) DirectorySize(dir, True))
        End If

        Return totalSize
    End Function

#End Region

#Region "Downloader"
    ''' <summary>
    ''' Shows the raw bar value with a percent sign, e.g. 42 becomes "42%".
    ''' </summary>
    Private Sub MetroSetProgressBar_Main_ValueChanged(sender As Object) Handles MetroSetProgressBar_MAIN_01.ValueChanged
        MetroSetLabel_LOAD_PERCENT.Text = MetroSetProgressBar_MAIN_01.Value & "%"
    End Sub
#End Region

#Region "Mod Score Chart"

#End Region

#Region "About Page"

#End Region

#Region "Preferences and Settings Page"

#End Region

#Region "Tab Controls"
    ''' <summary>
    ''' Each If compares the selected page by reference, so at most one branch runs per change; the
    ''' About branch reads the executable's file version and throws if that file is absent.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroSetTabControl_MAIN.SelectedIndexChanged
        Dim result = Process.GetProcessesByName("DCS")



        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_HOME Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Home Tab Selected")
            PRESET_EDITOR_DISABLE()
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_MODULES Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Modules Tab Selected")
            MODULE_CHART_THEME()
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ADV_UPDATER Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Advanced Updater Tab Selected")
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_BUILD_MANAGE Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Sim / User Profile Management Tab Selected")
            MODULE_CHART_THEME()
            BUILD_MANAGER_CONTROL()
            USERPROFILE_MANAGER_CONTROL()
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_SERVER_SETTINGS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Ded. Server/Launch Tab Selected")
            SERVER_SETTINGS_CONTROL()
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Editor Tab Selected")
            PRESET_EDITOR_CONTROL()
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Extra Launch Options Tab Selected")
            ADV_LAUNCH_CONTROL()
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_APP_SETTINGS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Application Settings Tab Selected")
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ABOUT Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "About Tab Selected")

            Dim asm As System.Reflection.Assembly = Me.GetType().Assembly ' REFERENCE FOR ASSEMBLY INFORMATION
            Dim AppVersionNumber As String = asm.GetName().Version.ToString ' GET VERSION NUMBER
            ' The build number comes from the executable's file version, while the app version
            ' comes from the assembly name; the two can differ.
            Dim AppBuildNumber As String = GetFileVersionInfo(My.Application.Info.DirectoryPath & "\" & "DCS Updater GUI Utility.exe").ToString ' GET BUILD NUMBER
            MetroSetLabel_ABOUT_SOFTWARE.Text = "App Version: " & AppVersionNumber & " | App Build: " & AppBuildNumber & " | © Northwind Labs 2020 - Present | © Contoso Design 2009-2019"

        End If
    End Sub

    ''' <summary>
    ''' Checks in order: a build is selected, then no DCS, MAC or DCS_server process is running,
    ''' then a saved games path is set; it only logs when a check fails. Example: one DCS_server
    ''' process gives SUM_RUNNING 1 and logs the running message.
    ''' </summary>
    Public Sub BUILD_MANAGER_CONTROL()
        Dim RUNNING_DCS() As Process = Process.GetProcessesByName("DCS")
        Dim RUNNING_MAC() As Process = Process.GetProcessesByName("MAC")
        Dim RUNNING_DCS_Server() As Process = Process.GetProcessesByName("DCS_server")
        Dim SUM_RUNNING As Integer = RUNNING_DCS.Count + RUNNING_MAC.Count + RUNNING_DCS_Server.Count
        If BUILD_SELECTED = "False" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Build Manager Disabled")
        Else
            If SUM_RUNNING > 0 Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "SIM Running, Build Manager Disabled")
            Else
                If SELECTED_SAVEGPATH = "Not Configured" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Saved Games Folder Not Set, Build Manager Disabled")
                Else
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same three checks and order as BUILD_MANAGER_CONTROL and only logs when one fails.
    ''' </summary>
    Public Sub USERPROFILE_MANAGER_CONTROL()
        Dim RUNNING_DCS() As Process = Process.GetProcessesByName("DCS")
        Dim RUNNING_MAC() As Process = Process.GetProcessesByName("MAC")
        Dim RUNNING_DCS_Server() As Process = Process.GetProcessesByName("DCS_server")
        Dim SUM_RUNNING As Integer = RUNNING_DCS.Count + RUNNING_MAC.Count + RUNNING_DCS_Server.Count
        If BUILD_SELECTED = "False" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Build Manager Disabled")
        Else
            If SUM_RUNNING > 0 Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "SIM Running, User Profile Manager Disabled")
            Else
                If SELECTED_SAVEGPATH = "Not Configured" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Saved Games Folder Not Set, Build Manager Disabled")
                Else

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts only DCS processes, not MAC or DCS_server. Only the final branch enables the editor
    ''' and loads a preset; every other branch disables it.
    ''' </summary>
    Public Sub PRESET_EDITOR_CONTROL()
        Dim RUNNING_DCS() As Process = Process.GetProcessesByName("DCS")
        If BUILD_SELECTED = "False" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Preset Editor Disabled")
            PRESET_EDITOR_DISABLE()
        Else
            If RUNNING_DCS.Count > 0 Then
                PRESET_EDITOR_DISABLE()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "SIM Running, Preset Editor Disabled")
            Else
                If SELECTED_SAVEGPATH = "Not Configured" Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "No SG Folder, Preset Editor Disabled")
                    PRESET_EDITOR_DISABLE()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Preset Editor Enabled")
                    PRESET_EDITOR_ENABLE()
                    PRESET_EDITOR_LOAD_PRESET()
                End If
            End If
        End If
        ' Focus moves to the preset page in every branch, so its Leave handler can fire when focus
        ' later moves away.
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
    End Sub

    ''' <summary>
    ''' Follows the preset editor's pattern: a selected build, no running DCS process and a
    ''' configured saved games path enable the editor and scan servers.
    ''' </summary>
    Public Sub SERVER_SETTINGS_CONTROL()
        Dim RUNNING_DCS() As Process = Process.GetProcessesByName("DCS")
        If BUILD_SELECTED = "False" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Server Options Editor Disabled")
            SERVER_EDITOR_DISABLE()
        Else
            If RUNNING_DCS.Count > 0 Then
                SERVER_EDITOR_DISABLE()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "SIM Running, Server Options Editor Disabled")
            Else
                If SELECTED_SAVEGPATH = "Not Configured" Then
                    SERVER_EDITOR_DISABLE()
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "No SG Folder, Server Options Editor Disabled")
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Server Options Editor Enabled")
                    SERVER_EDITOR_ENABLE()
                    SERVER_SCAN()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks only for a selected build, with no process or saved games path test.
    ''' </summary>
    Public Sub ADV_LAUNCH_CONTROL()
        If BUILD_SELECTED = "False" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Advanced Launch Options Disabled")
            ADV_LAUNCH_DISABLE()
        Else
            ADV_LAUNCH_ENABLE()
            ADV_LAUNCH_SCAN()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The comparison runs only when APP_STARTUP is "False", so focus changes at any other time
    ''' skip it.
    ''' </summary>
    Private Sub TAB_CONTROL_MAIN_PRESET_EDITOR_GUI_Leave(sender As Object, e As EventArgs) Handles TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Leave
        If APP_STARTUP = "False" Then
            PRESET_EDITOR_COMPARE_NEW_OLD_SETTINGS()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Unlike the preset editor page, this comparison runs on every leave with no startup check.
    ''' </summary>
    Private Sub TAB_CONTROL_MAIN_SERVER_SETTINGS_Leave(sender As Object, e As EventArgs) Handles TAB_CONTROL_MAIN_SERVER_SETTINGS.Leave
        PRESET_SERVER_COMPARE_NEW_OLD()
    End Sub


End Class
