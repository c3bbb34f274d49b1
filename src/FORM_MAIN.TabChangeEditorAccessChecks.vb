' Decides whether the form's build, user-profile, preset, server-options and launch features may
' be used, and logs each tab switch to the home log textbox. Each *_CONTROL routine runs its
' checks in a fixed order: a build is selected, no simulator process is running, and the
' saved-games folder is configured. The first check that fails logs a reason and either disables
' the feature or only reports it. Tab SelectedIndexChanged handlers call these routines and
' on-demand scans, and Leave handlers compare edited settings with the originals. The routines
' share the string flags BUILD_SELECTED, APP_STARTUP and SELECTED_SAVEGPATH.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The Leave handlers compare settings only when this holds exactly "False"; any other value
    ''' skips the comparison.
    ''' </summary>
    Dim APP_STARTUP As String
    ''' <summary>
    ''' Holds "False" when no build is chosen; every gate below treats any other value as a selected
    ''' build.
    ''' </summary>
    Public BUILD_SELECTED As String
    ''' <summary>
    ''' Compared against the text "Not Configured", which marks a missing saved-games folder for
    ''' every gate in this class.
    ''' </summary>
    Public SELECTED_SAVEGPATH As Object

    ''' <summary>
    ''' PRESET_EDITOR_CONTROL gives this page focus, and leaving it runs the preset settings
    ''' comparison.
    ''' </summary>
    Friend WithEvents TAB_CONTROL_MAIN_PRESET_EDITOR_GUI As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_BUILDS As MetroSet_UI.Controls.MetroSetTabControl
    Friend WithEvents TAB_CONTROL_BUILDS_CLIENT As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents TAB_CONTROL_BUILDS_SERVER As MetroSet_UI.Child.MetroSetSetTabPage


#Region "Tab Change Events"


    ''' <summary>
    ''' TABCONTROL_INFORMATION_SelectedIndexChanged handles the same event, so both run on each
    ''' change; this one reacts only to the modules tab.
    ''' </summary>
    Private Sub TAB_CONTROL_INFORMATION_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TAB_CONTROL_INFORMATION.SelectedIndexChanged
        If TAB_CONTROL_INFORMATION.SelectedTab Is TAB_CONTROL_INFORMATION_MODULES Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Modules SummaryTab Selected")
            ' The module scan runs here only when the autoscan switch is off; the chart theme is
            ' applied either way.
            If SETTINGS_AUTOSCAN_SWITCH.Switched = False Then
                MODULE_SCAN_AND_VERIFY()
            End If
            MODULE_CHART_THEME()
        End If

    End Sub

    ''' <summary>
    ''' Only logs why the build manager is unavailable and enables or disables nothing itself. For
    ''' example, with a build selected and one matching process running, it logs "SIM Running" and
    ''' exits before the folder check.
    ''' </summary>
    Public Sub BUILD_MANAGER_CONTROL()
        Dim POP_DCS As Process() = Process.GetProcessesByName("DCS")
        Dim POP_MAC As Process() = Process.GetProcessesByName("MAC")
        Dim POP_DCS_B As Process() = Process.GetProcessesByName("DCS_server")
        ' Totals the matching processes across all three names, so any single running instance
        ' (for example 0 + 1 + 0 = 1) counts as the simulator running.
        Dim COMBINED_COUNTER As Integer = POP_DCS.Count + POP_MAC.Count + POP_DCS_B.Count
        If BUILD_SELECTED = "False" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Build Manager Disabled")
            Exit Sub
        End If
        If COMBINED_COUNTER > 0 Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "SIM Running, Build Manager Disabled")
            Exit Sub
        End If
        ' This is the last check, so no Exit Sub is needed after logging the warning.
        If SELECTED_SAVEGPATH = "Not Configured" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Saved Games Folder Not Set, Build Manager Disabled")
        End If
    End Sub

    ''' <summary>
    ''' Runs the same three checks in the same order as BUILD_MANAGER_CONTROL and stops at the first
    ''' one that fails.
    ''' </summary>
    Public Sub USERPROFILE_MANAGER_CONTROL()
        Dim POP_DCS As Process() = Process.GetProcessesByName("DCS")
        Dim POP_MAC As Process() = Process.GetProcessesByName("MAC")
        Dim POP_DCS_B As Process() = Process.GetProcessesByName("DCS_server")
        Dim COMBINED_COUNTER As Integer = POP_DCS.Count + POP_MAC.Count + POP_DCS_B.Count
        If BUILD_SELECTED = "False" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Build Manager Disabled")
            Exit Sub
        End If
        If COMBINED_COUNTER > 0 Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "SIM Running, User Profile Manager Disabled")
            Exit Sub
        End If

        If SELECTED_SAVEGPATH = "Not Configured" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Saved Games Folder Not Set, Build Manager Disabled")
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' The If/ElseIf chain takes exactly one branch, and only the first of the three process names
    ''' is counted. The preset is loaded only when every check passes.
    ''' </summary>
    Public Sub PRESET_EDITOR_CONTROL()
        Dim POP_DCS As Process() = Process.GetProcessesByName("DCS")
        If BUILD_SELECTED = "False" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Preset Editor Disabled")
            PRESET_EDITOR_DISABLE()
        ElseIf POP_DCS.Count > 0 Then
            PRESET_EDITOR_DISABLE()
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "SIM Running, Preset Editor Disabled")
        ElseIf SELECTED_SAVEGPATH = "Not Configured" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "No SG Folder, Preset Editor Disabled")
            PRESET_EDITOR_DISABLE()
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Preset Editor Enabled")
            PRESET_EDITOR_ENABLE()
            ' Runs after PRESET_EDITOR_ENABLE, so the preset is loaded into controls that are
            ' already enabled.
            PRESET_EDITOR_LOAD_PRESET()
        End If
        ' Runs in every branch, so the editor page gains focus whether or not it was enabled, and
        ' leaving it later raises its Leave handler.
        Me.ActiveControl = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI

    End Sub


    ''' <summary>
    ''' Uses the same checks as PRESET_EDITOR_CONTROL but returns early from each one. The editor is
    ''' enabled and scanned only when all three pass.
    ''' </summary>
    Public Sub SERVER_OPTIONS_EDITOR_CONTROL()
        Dim POP_DCS As Process() = Process.GetProcessesByName("DCS")
        If BUILD_SELECTED = "False" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Server Options Editor Disabled")
            SERVER_OPTIONS_EDITOR_DISABLE()
            Exit Sub
        End If
        If POP_DCS.Count > 0 Then
            SERVER_OPTIONS_EDITOR_DISABLE()
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "SIM Running, Server Options Editor Disabled")
            Exit Sub
        End If
        If SELECTED_SAVEGPATH = "Not Configured" Then
            SERVER_OPTIONS_EDITOR_DISABLE()
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "No SG Folder, Server Options Editor Disabled")
            Exit Sub
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Server Options Editor Enabled")
        SERVER_OPTIONS_EDITOR_ENABLE()
        SERVER_OPTIONS_EDITOR_SCAN()

    End Sub
    ''' <summary>
    ''' Checks only the build selection; a running simulator or a missing saved-games folder does
    ''' not block advanced launch options.
    ''' </summary>
    Public Sub ADV_LAUNCH_CONTROL()
        If BUILD_SELECTED = "False" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "No Build Selected, Advanced Launch Options Disabled")
            ADV_LAUNCH_DISABLE()
        Else
            ADV_LAUNCH_ENABLE()
            ADV_LAUNCH_SCAN()
        End If
    End Sub

    ''' <summary>
    ''' Any exception from the comparison is caught and logged as a warning, so the tab change still
    ''' completes.
    ''' </summary>
    Private Sub TAB_CONTROL_MAIN_PRESET_EDITOR_GUI_Leave(sender As Object, e As EventArgs) Handles TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Leave
        If APP_STARTUP = "False" Then
            Try
                PRESET_EDITOR_COMPARE_NEW_OLD_SETTINGS()
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Preset Editor Compare Settings Exception.")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the preset editor Leave handler for the server settings page, with the same startup
    ''' guard and exception logging.
    ''' </summary>
    Private Sub TAB_CONTROL_MAIN_SERVER_SETTINGS_Leave(sender As Object, e As EventArgs) Handles TAB_CONTROL_MAIN_SERVER_SETTINGS.Leave
        If APP_STARTUP = "False" Then
            Try
                SERVER_OPTIONS_EDITOR_COMPARE_NEW_OLD()
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Server Settings Compare Settings Exception.")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Only logs which launcher subtab was chosen; selecting it triggers no scan or gate.
    ''' </summary>
    Private Sub TABCONTROL_LAUNCHERS_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles TAB_CONTROL_LAUNCHERS.SelectedIndexChanged


        If TAB_CONTROL_LAUNCHERS.SelectedTab Is TAB_CONTROL_LAUNCHERS_SIMS Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Sim Launchers Tab Selected")
        End If
        If TAB_CONTROL_LAUNCHERS.SelectedTab Is TAB_CONTROL_LAUNCHERS_EXT Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Ext. App Launchers Tab Selected")
        End If


    End Sub
    Private Sub TABCONTROL_BUILDS_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles TAB_CONTROL_BUILDS.SelectedIndexChanged

        If TAB_CONTROL_BUILDS.SelectedTab Is TAB_CONTROL_BUILDS_CLIENT Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Client Builds Tab Selected")
        End If
        If TAB_CONTROL_BUILDS.SelectedTab Is TAB_CONTROL_BUILDS_SERVER Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Server Builds Tab Selected")
        End If
    End Sub

    ''' <summary>
    ''' Handles the same event as the modules handler above; it logs the presets tab and scans the
    ''' logbook only when autoscan is off.
    ''' </summary>
    Private Sub TABCONTROL_INFORMATION_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles TAB_CONTROL_INFORMATION.SelectedIndexChanged
        If TAB_CONTROL_INFORMATION.SelectedTab Is TAB_CONTROL_INFORMATION_PRESETS Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Preset Information Tab Selected")
        End If
        If TAB_CONTROL_INFORMATION.SelectedTab Is TAB_CONTROL_INFORMATION_LOGBOOK Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Pilot Logbook Tab Selected")
            If SETTINGS_AUTOSCAN_SWITCH.Switched = False Then
                LOGBOOK_SCAN()
            End If
        End If
    End Sub
    ''' <summary>
    ''' After logging the console tab, it scrolls the log to its caret so the newest entry comes
    ''' into view.
    ''' </summary>
    Private Sub TABCONTROL_VERSIONS_SERVERS_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles TAB_CONTROL_VERSIONS_SERVERS.SelectedIndexChanged
        If TAB_CONTROL_VERSIONS_SERVERS.SelectedTab Is TAB_CONTROL_VERSIONS_SERVERS_CONSOLE Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Log / Console Tab Selected")
            HOME_LOG_TEXTBOX.ScrollToCaret()
        End If
        If TAB_CONTROL_VERSIONS_SERVERS.SelectedTab Is TAB_CONTROL_VERSIONS_SERVERS_VERSIONS Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Version Numbers And Server Status Tab Selected")
        End If

    End Sub


    ''' <summary>
    ''' Both subtabs reapply the chart theme before running their gate, so the messages those gates
    ''' log follow the theme update.
    ''' </summary>
    Private Sub TABCONTROL_BUILD_MGMNT_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles TAB_CONTROL_BUILD_MGMNT.SelectedIndexChanged
        If TAB_CONTROL_BUILD_MGMNT.SelectedTab Is TAB_CONTROL_BUILD_MGMENT_SIM Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Simulator Management Tab Selected")
            MODULE_CHART_THEME()
            BUILD_MANAGER_CONTROL()
        End If
        If TAB_CONTROL_BUILD_MGMNT.SelectedTab Is TAB_CONTROL_BUILD_MGMENT_SG Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Profile Management Tab Selected")
            MODULE_CHART_THEME()
            USERPROFILE_MANAGER_CONTROL()
        End If
    End Sub


#End Region

End Class
