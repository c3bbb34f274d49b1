' Reacts to tab changes and switch toggles on the main form, and locks the preset editor. Each
' tab-change handler appends one log line to TextBox_LOG_NEWUI, built from the CUR_DATE, TIME and
' CAT_USR values followed by fixed text. For some tabs it also calls MODULE_CHART_THEME and then a
' manager routine. The switch handlers copy a switch's state onto the tab style of four tab
' controls, or onto tray menu check marks. PRESET_EDITOR_DISABLE hides the hardware profile chart
' and its labels, then disables the input controls sitting directly on six tab pages.
Imports System.Management
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Extensions
Imports Newtonsoft.Json

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The two checks are separate If blocks, but SelectedTab can equal at most one page, so at
    ''' most one branch runs per change. Any other page, or no selected page at all, falls through
    ''' with no log line and no refresh.
    ''' </summary>
    Private Sub Tabcontrol_BUILD_MGMNT_SelectedIndexChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MetroSetTabControl_BUILD_MGMNT.SelectedIndexChanged
        If MetroSetTabControl_BUILD_MGMNT.SelectedTab Is TAB_CONTROL_BUILD_MGMENT_SIM Then
            ' Each entry begins with Environment.NewLine, so it starts on its own line after
            ' whatever the log already holds.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Simulator Management Tab Selected")
            ' Chart theming is applied first, then BUILD_MANAGER_CONTROL runs, every time this tab
            ' is selected rather than only the first time.
            Call MODULE_CHART_THEME()
            Call BUILD_MANAGER_CONTROL()
        End If
        ' The user profile page uses the same order as the simulator page, theme first and then
        ' USERPROFILE_MANAGER_CONTROL.
        If MetroSetTabControl_BUILD_MGMNT.SelectedTab Is TAB_CONTROL_BUILD_MGMENT_SG Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Profile Management Tab Selected")
            Call MODULE_CHART_THEME()
            ' The manager routine runs after MODULE_CHART_THEME, so it sees whatever theme that
            ' call has just set.
            Call USERPROFILE_MANAGER_CONTROL()
        End If
    End Sub

    ''' <summary>
    ''' Only the home page re-themes charts; every other module page only writes a log line. A page
    ''' not listed here produces no output.
    ''' </summary>
    Private Sub Tabcontrol_MODULES_SelectedIndexChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MetroSetTabControl_MODULES.SelectedIndexChanged
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_HOME Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Modules Home Tab Selected")
            ' Charts are re-themed on each return to the home page, not just on first display.
            Call MODULE_CHART_THEME()
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_JETS Then
            ' From this page onward the branches only log; nothing on the page is refreshed when
            ' it is selected.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Jet Aircraft Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_PROPELLERS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Propeller Aircraft Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_HELICOPTERS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Rotary Wing Aircraft Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_CAMPAIGNS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Campaign Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_THEATERS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Theater Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_ASSETPACKS Then
            ' The log text is the only difference between these branches, so adding a new page
            ' means adding one more If block with its own message.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Asset Pack Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_TECHNOLOGIES Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Tech./GPS Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_UTILITES Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Utility Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_UNLICENSED Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Unlicensed Modules Tab Selected")
        End If
        If MetroSetTabControl_MODULES.SelectedTab Is TAB_CONTROL_MODULE_UNSUPPORTED Then
            ' This is the last page tested; the log text here reads "Discontinued" although the
            ' page field is TAB_CONTROL_MODULE_UNSUPPORTED.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Discontinued Modules Tab Selected")
        End If
    End Sub

    Private Sub Tabcontrol_OPTIONS_EDITOR_SelectedIndexChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MetroSetTabControl_OPTIONS_EDITOR.SelectedIndexChanged
        Dim CUR_TAB = MetroSetTabControl_OPTIONS_EDITOR.SelectedTab
        If CUR_TAB Is TAB_CONTROL_OPTIONS_SOUND Then
        End If
    End Sub

    ''' <summary>
    ''' Keeps all four tab controls in one style: Switched True gives Style1 to each, False gives
    ''' Style2 to each. A tab control added later would need its own line in both branches to stay
    ''' matched.
    ''' </summary>
    Private Sub MetroSetSwitch_TAB_STYLE_SwitchedChanged(sender As Object) Handles MetroSetSwitch_TAB_STYLE.SwitchedChanged

        If MetroSetSwitch_TAB_STYLE.Switched = True Then
            ' Style1 is set on all four controls together in this branch.
            MetroSetTabControl_MAIN.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            MetroSetTabControl_MODULES.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            MetroSetTabControl_BUILD_MGMNT.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
            MetroSetTabControl_OPTIONS_EDITOR.TabStyle = MetroSet_UI.Enums.TabStyle.Style1
        Else
            ' Turning the switch off applies Style2 to all four tab controls.
            MetroSetTabControl_MAIN.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            MetroSetTabControl_MODULES.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            MetroSetTabControl_BUILD_MGMNT.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
            MetroSetTabControl_OPTIONS_EDITOR.TabStyle = MetroSet_UI.Enums.TabStyle.Style2
        End If
    End Sub

    ''' <summary>
    ''' The menu item's Checked value follows the switch, in this direction only; nothing here
    ''' copies the menu state back onto the switch.
    ''' </summary>
    Private Sub MetroSetSwtich_HIDE_SwitchedChanged(sender As Object) Handles MetroSetSwitch_MIN_TO_TRAY.SwitchedChanged
        If MetroSetSwitch_MIN_TO_TRAY.Switched = True Then
            ' Switched True checks the hide-in-taskbar tray item.
            SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Checked = True
        Else
            SYSTRAY_HideAppInTaskbarWhenMinimizedToolStripMenuItem.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same one-way mirroring as the tray switch: the notifications menu item's check mark follows
    ''' the switch state.
    ''' </summary>
    Private Sub MetroSetSwitch_NOTIFICATIONS_SwitchedChanged(sender As Object) Handles MetroSetSwitch_NOTIFICATIONS.SwitchedChanged
        If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
            SYSTRAY_AppNotificationsToolStripMenuItem.Checked = True
        Else
            ' Turning the switch off clears the notifications check mark.
            SYSTRAY_AppNotificationsToolStripMenuItem.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Public, so other parts of the form can lock the editor. It only hides and disables things;
    ''' nothing here shows or re-enables them, so undoing it has to set Visible and Enabled back
    ''' elsewhere.
    ''' </summary>
    Public Sub PRESET_EDITOR_DISABLE()

        ' Hide only makes the chart and the labels below invisible; they keep their data and can
        ' be brought back with Show.
        Chart_PRESET_HARDWARE_PROFILE.Hide()
        'GPU CORE/HDD SPACE
        MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Hide()
        ' The labels are hidden one by one because they are not part of the chart control.
        MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Hide()
        MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Hide()
        MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Hide()
        MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Hide()
        MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Hide()
        MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Hide()

        'DISABLE ALL CONTROLS IN TAB - GENERAL
        For Each tControl As Control In TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls

            ' TypeOf also matches subclasses, and the six checks are independent Ifs. A control
            ' passing more than one test is set to False more than once, with the same result.
            If TypeOf tControl Is Button Then
                DirectCast(tControl, Button).Enabled = False
            End If

            If TypeOf tControl Is MetroSetComboBox Then
                DirectCast(tControl, MetroSetComboBox).Enabled = False
            End If

            If TypeOf tControl Is MetroSetSwitch Then
                DirectCast(tControl, MetroSetSwitch).Enabled = False
            End If

            If TypeOf tControl Is MetroSetTrackBar Then
                DirectCast(tControl, MetroSetTrackBar).Enabled = False
            End If

            ''MetroSet_UI.Controls
            If TypeOf tControl Is MetroSetDefaultButton Then
                DirectCast(tControl, MetroSetDefaultButton).Enabled = False
            End If
            ' Controls of any type not tested here, such as labels or panels, keep their Enabled
            ' state. Controls are visited only if they sit directly in the page's Controls
            ' collection. Example: with a Button and a Panel holding a MetroSetSwitch, the Button
            ' is disabled, the Panel fails every test, and the switch inside it stays enabled.
            If TypeOf tControl Is TextBox Then
                DirectCast(tControl, TextBox).Enabled = False
            End If
        Next

        ' The rendering options page gets the same six type tests, again over its direct children
        ' only.
        For Each tControl As Control In TAB_CONTROL_OPTIONS_RENDERING.Controls

            If TypeOf tControl Is Button Then
                DirectCast(tControl, Button).Enabled = False
            End If

            If TypeOf tControl Is MetroSetComboBox Then
                DirectCast(tControl, MetroSetComboBox).Enabled = False
            End If

            If TypeOf tControl Is MetroSetSwitch Then
                DirectCast(tControl, MetroSetSwitch).Enabled = False
            End If

            If TypeOf tControl Is MetroSetTrackBar Then
                DirectCast(tControl, MetroSetTrackBar).Enabled = False
            End If

            ''MetroSet_UI.Controls
            If TypeOf tControl Is MetroSetDefaultButton Then
                DirectCast(tControl, MetroSetDefaultButton).Enabled = False
            End If
            If TypeOf tControl Is TextBox Then
                DirectCast(tControl, TextBox).Enabled = False
            End If
        Next

        ' The shaders options page is handled exactly like the previous pages.
        For Each tControl As Control In TAB_CONTROL_OPTIONS_SHADERS.Controls

            If TypeOf tControl Is Button Then
                DirectCast(tControl, Button).Enabled = False
            End If

            If TypeOf tControl Is MetroSetComboBox Then
                DirectCast(tControl, MetroSetComboBox).Enabled = False
            End If

            If TypeOf tControl Is MetroSetSwitch Then
                DirectCast(tControl, MetroSetSwitch).Enabled = False
            End If

            If TypeOf tControl Is MetroSetTrackBar Then
                DirectCast(tControl, MetroSetTrackBar).Enabled = False
            End If

            ''MetroSet_UI.Controls
            If TypeOf tControl Is MetroSetDefaultButton Then
                DirectCast(tControl, MetroSetDefaultButton).Enabled = False
            End If
            If TypeOf tControl Is TextBox Then
                DirectCast(tControl, TextBox).Enabled = False
            End If
        Next

        ' The VR options page uses the same test order and the same direct-children limit.
        For Each tControl As Control In TAB_CONTROL_OPTIONS_VR.Controls

            If TypeOf tControl Is Button Then
                DirectCast(tControl, Button).Enabled = False
            End If

            If TypeOf tControl Is MetroSetComboBox Then
                DirectCast(tControl, MetroSetComboBox).Enabled = False
            End If

            If TypeOf tControl Is MetroSetSwitch Then
                DirectCast(tControl, MetroSetSwitch).Enabled = False
            End If

            If TypeOf tControl Is MetroSetTrackBar Then
                DirectCast(tControl, MetroSetTrackBar).Enabled = False
            End If

            ''MetroSet_UI.Controls
            If TypeOf tControl Is MetroSetDefaultButton Then
                DirectCast(tControl, MetroSetDefaultButton).Enabled = False
            End If
            If TypeOf tControl Is TextBox Then
                DirectCast(tControl, TextBox).Enabled = False
            End If
        Next

        ' The terrain options page is disabled the same way.
        For Each tControl As Control In TAB_CONTROL_OPTIONS_TERRAIN.Controls

            If TypeOf tControl Is Button Then
                DirectCast(tControl, Button).Enabled = False
            End If

            If TypeOf tControl Is MetroSetComboBox Then
                DirectCast(tControl, MetroSetComboBox).Enabled = False
            End If

            If TypeOf tControl Is MetroSetSwitch Then
                DirectCast(tControl, MetroSetSwitch).Enabled = False
            End If

            If TypeOf tControl Is MetroSetTrackBar Then
                DirectCast(tControl, MetroSetTrackBar).Enabled = False
            End If

            ''MetroSet_UI.Controls
            If TypeOf tControl Is MetroSetDefaultButton Then
                DirectCast(tControl, MetroSetDefaultButton).Enabled = False
            End If
            If TypeOf tControl Is TextBox Then
                DirectCast(tControl, TextBox).Enabled = False
            End If
        Next

        ' Views is the last of the six pages. Once this loop ends, the method returns without
        ' logging anything.
        For Each tControl As Control In TAB_CONTROL_OPTIONS_VIEWS.Controls

            If TypeOf tControl Is Button Then
                DirectCast(tControl, Button).Enabled = False
            End If

            If TypeOf tControl Is MetroSetComboBox Then
                DirectCast(tControl, MetroSetComboBox).Enabled = False
            End If

            If TypeOf tControl Is MetroSetSwitch Then
                DirectCast(tControl, MetroSetSwitch).Enabled = False
            End If

            If TypeOf tControl Is MetroSetTrackBar Then
                DirectCast(tControl, MetroSetTrackBar).Enabled = False
            End If

            ''MetroSet_UI.Controls
            If TypeOf tControl Is MetroSetDefaultButton Then
                DirectCast(tControl, MetroSetDefaultButton).Enabled = False
            End If
            If TypeOf tControl Is TextBox Then
                ' A TextBox on the views page is the final control type tested.
                DirectCast(tControl, TextBox).Enabled = False
            End If
        Next

    End Sub
End Class
