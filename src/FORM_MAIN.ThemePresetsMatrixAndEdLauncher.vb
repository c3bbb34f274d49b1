' Applies two fixed colour presets to the main form, recolours chart text on whichever tab is
' showing, and runs the network checks shown on the home panel. Each preset follows the same
' order: it writes the shared THEME_* fields, calls SET_THEME_GLOBAL, and then sets chart palettes
' and a few home controls directly, so those last assignments are the ones left in place.
' MODULE_CHART_THEME reads THEME_TEXT_COLOR, so it shows a preset's colour only when it runs after
' that preset. The ping routines log each step to HOME_LOG_TEXTBOX and build HOME_SERVERS_DATA's
' text from the stored NETWORK_* strings.
Imports System.Net.NetworkInformation
Imports MetroSet_UI.Enums

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm


#Region "Themes"

    ''' <summary>
    ''' Each log line is built the same way, as a newline, CUR_DATE, TIME, a category prefix and the
    ''' message, so each entry lands on its own line in HOME_LOG_TEXTBOX.
    ''' </summary>
    Private Sub SET_THEME_MATRIX()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_USI + "Changing Theme to The Matrix")

        SETTINGS_APP_THEME.Text = "Selected Theme: The Matrix"

        ' Color.FromArgb with three arguments takes red, green and blue at full opacity. Unlike
        ' SET_THEME_ED_LAUNCHER, this preset assigns no THEME_SWITCH_DISABLED_ON_COLOR or
        ' THEME_SWITCH_DISABLED_OFF_COLOR, so those keep whatever value they already held.
        THEME_TEXT_COLOR = Color.FromArgb(10, 150, 10)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(15, 90, 40)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(15, 30, 15)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(92, 198, 90)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(92, 198, 90)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(15, 30, 15)
        ' Color is a structure, so this copies the value set above; a later change to
        ' THEME_TEXT_COLOR does not carry over to the button text.
        THEME_BUTTON_TEXT_COLOR = THEME_TEXT_COLOR
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(15, 90, 40)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(40, 60, 40)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(0, 0, 0)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(92, 198, 90)
        THEME_SWITCH_SYMBOL_COLOR = Color.FromArgb(39, 81, 26)
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(81, 86, 89)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(92, 198, 90)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(33, 121, 46)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(15, 90, 40)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(92, 198, 90)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(33, 121, 46)
        THEME_TRACKBAR_HANDLE_COLOR = Color.FromArgb(39, 81, 26)
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(15, 90, 40)

        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(17, 245, 22)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(17, 245, 22)
        ' The update text takes the same value as the main background, (15, 30, 15) in this
        ' preset.
        THEME_UPDATE_TEXT = THEME_BACKGROUND_MAIN_COLOR
        ThemeTextColor = THEME_TEXT_COLOR

        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_MATRIX

        THEME_STYLE_MANAGER = Style.Custom

        ' Every field above must be assigned before this call. The palettes and control colours
        ' below come after it, so they replace anything it sets on those same properties.
        SET_THEME_GLOBAL()

        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Pastel

        ' This method restyles only the highlight labels and the toggle's checked colour, and
        ' leaves the launch buttons untouched, whereas SET_THEME_ED_LAUNCHER sets those buttons
        ' explicitly.
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(17, 245, 22)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(17, 245, 22)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(17, 245, 22)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(17, 245, 22)
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(17, 245, 22)

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_USI + "Theme Changed to The Matrix")

    End Sub
    ''' <summary>
    ''' Follows the same sequence as SET_THEME_MATRIX (fields, then SET_THEME_GLOBAL, then direct
    ''' overrides). It also sets the disabled-on and disabled-off switch colours and restyles the
    ''' four launch buttons and the toggle.
    ''' </summary>
    Private Sub SET_THEME_ED_LAUNCHER()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_USI + "Changing Theme to ED Launcher")

        SETTINGS_APP_THEME.Text = "Selected Theme: ED Launcher"

        THEME_TEXT_COLOR = Color.FromArgb(255, 255, 255)
        THEME_DISABLE_FORE_COLOR = Color.FromArgb(100, 100, 100)
        THEME_BACKGROUND_MAIN_COLOR = Color.FromArgb(39, 39, 39)
        THEME_CONTROL_SELECTED_COLOR = Color.FromArgb(69, 56, 34)
        THEME_PROGRESS_BAR_COLOR = Color.FromArgb(245, 158, 15)
        THEME_BUTTON_MAIN_COLOR = Color.FromArgb(39, 39, 39)
        THEME_BUTTON_TEXT_COLOR = Color.FromArgb(232, 232, 232)
        THEME_BUTTON_DISABLED_COLOR = Color.FromArgb(15, 15, 15)
        THEME_BUTTON_HOVER_COLOR = Color.FromArgb(82, 82, 82)
        THEME_CHECKBOX_MAIN_COLOR = Color.FromArgb(245, 158, 15)
        THEME_CHECKBOX_CHECK_COLOR = Color.FromArgb(39, 39, 39)
        ' A fully transparent colour makes whatever is painted with it invisible, both here and
        ' for the trackbar handle below.
        THEME_SWITCH_SYMBOL_COLOR = Color.Transparent
        THEME_SWITCH_BORDER_COLOR = Color.FromArgb(255, 255, 255)
        THEME_SWITCH_ON_COLOR = Color.FromArgb(245, 158, 15)
        THEME_SWITCH_OFF_COLOR = Color.FromArgb(70, 57, 35)
        THEME_SWITCH_DISABLED_COLOR = Color.FromArgb(20, 20, 20)
        THEME_SWITCH_DISABLED_ON_COLOR = Color.FromArgb(60, 60, 60)
        THEME_SWITCH_DISABLED_OFF_COLOR = Color.FromArgb(20, 20, 20)
        THEME_TRACKBAR_VALUE_COLOR = Color.FromArgb(245, 158, 15)
        THEME_TRACKBAR_BACKGROUND_COLOR = Color.FromArgb(35, 35, 35)
        THEME_TRACKBAR_HANDLE_COLOR = Color.Transparent
        THEME_TRACKBAR_DISABLED_COLOR = Color.FromArgb(75, 75, 75)

        THEME_HIGHLIGHTED_CONTROL = Color.FromArgb(255, 255, 255)
        THEME_UPDATE_BACKGROUND = Color.FromArgb(245, 158, 15)
        THEME_UPDATE_TEXT = Color.FromArgb(39, 39, 39)
        ThemeTextColor = THEME_TEXT_COLOR

        THEME_PRESET_ICON = My.Resources.PRESET_ACTIVE_NAVY

        THEME_STYLE_MANAGER = Style.Custom

        SET_THEME_GLOBAL()

        MODULE_CHART_TYPE_HOME.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        MODULE_CHART_TYPE.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        MODULE_CHART_SIZE.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale
        BUILD_MANAGEMENT_USER_STATS_CHART.Palette = DataVisualization.Charting.ChartColorPalette.Grayscale


        ' The labels and the four launch buttons share one accent, (245, 158, 15). The buttons use
        ' it for fill and border, with (255, 185, 65) on hover and (255, 255, 255) while pressed.
        ' Changing the accent means editing each of these repeated literals.
        HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.ForeColor = Color.FromArgb(245, 158, 15)
        HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.ForeColor = Color.FromArgb(245, 158, 15)
        HOME_BUILD_HIGHLIGHT_LEFT_SERVER.ForeColor = Color.FromArgb(245, 158, 15)
        HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.ForeColor = Color.FromArgb(245, 158, 15)

        HOME_LAUNCH.BackColor = Color.FromArgb(245, 158, 15)
        HOME_LAUNCH.FlatAppearance.BorderColor = Color.FromArgb(245, 158, 15)
        HOME_LAUNCH.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 185, 65)
        HOME_LAUNCH.FlatAppearance.MouseDownBackColor = Color.FromArgb(255, 255, 255)

        HOME_LAUNCH_VR_ON.BackColor = Color.FromArgb(245, 158, 15)
        HOME_LAUNCH_VR_ON.FlatAppearance.BorderColor = Color.FromArgb(245, 158, 15)
        HOME_LAUNCH_VR_ON.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 185, 65)
        HOME_LAUNCH_VR_ON.FlatAppearance.MouseDownBackColor = Color.FromArgb(255, 255, 255)

        HOME_LAUNCH_VR_OFF.BackColor = Color.FromArgb(245, 158, 15)
        HOME_LAUNCH_VR_OFF.FlatAppearance.BorderColor = Color.FromArgb(245, 158, 15)
        HOME_LAUNCH_VR_OFF.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 185, 65)
        HOME_LAUNCH_VR_OFF.FlatAppearance.MouseDownBackColor = Color.FromArgb(255, 255, 255)

        HOME_LAUNCH_MODELVIEWER.BackColor = Color.FromArgb(245, 158, 15)
        HOME_LAUNCH_MODELVIEWER.FlatAppearance.BorderColor = Color.FromArgb(245, 158, 15)
        HOME_LAUNCH_MODELVIEWER.FlatAppearance.MouseOverBackColor = Color.FromArgb(255, 185, 65)
        HOME_LAUNCH_MODELVIEWER.FlatAppearance.MouseDownBackColor = Color.FromArgb(255, 255, 255)

        HOME_MT_MODE_TOGGLE.BackColor = Color.FromArgb(245, 158, 15)
        HOME_MT_MODE_TOGGLE.ForeColor = Color.FromArgb(255, 255, 255)
        HOME_MT_MODE_TOGGLE.FlatAppearance.CheckedBackColor = Color.FromArgb(245, 158, 15)
        HOME_MT_MODE_TOGGLE.FlatAppearance.BorderColor = Color.FromArgb(245, 158, 15)

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_USI + "Theme Changed to Ed Launcher")

    End Sub

#End Region

#Region "Module Chart Theme"

    ''' <summary>
    ''' Recolours legends and titles only for the chart on the currently selected tab. Charts on
    ''' other tabs keep their old text colour until this runs again while their tab is showing.
    ''' </summary>
    Public Sub MODULE_CHART_THEME()

        Try

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_MODULES Then

                'MODULE CHECK CHART DATA SECTION
                MODULE_CHART_TYPE.Legends(0).ForeColor = THEME_TEXT_COLOR
                ' Legends(0) and Titles(0) throw when the chart has no legend or title yet. The
                ' Catch below then logs two warnings and skips the remaining assignments.
                MODULE_CHART_TYPE.Legends(0).TitleForeColor = THEME_TEXT_COLOR
                MODULE_CHART_TYPE.Titles(0).ForeColor = THEME_TEXT_COLOR

            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_HOME Then

                If TAB_CONTROL_INFORMATION.SelectedTab Is TAB_CONTROL_INFORMATION_MODULES Then

                    'MODULE CHECK CHART DATA SECTION
                    MODULE_CHART_TYPE_HOME.Legends(0).ForeColor = THEME_TEXT_COLOR
                    MODULE_CHART_TYPE_HOME.Legends(0).TitleForeColor = THEME_TEXT_COLOR
                    MODULE_CHART_TYPE_HOME.Titles(0).ForeColor = THEME_TEXT_COLOR

                End If

            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_BUILD_MGMNT Then

                If TAB_CONTROL_BUILD_MGMNT.SelectedTab Is TAB_CONTROL_BUILD_MGMENT_SIM Then

                    BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).ForeColor = THEME_TEXT_COLOR
                    BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).TitleForeColor = THEME_TEXT_COLOR
                    BUILD_MANAGEMENT_BUILD_STATS_CHART.Titles(0).ForeColor = THEME_TEXT_COLOR

                End If

                If TAB_CONTROL_BUILD_MGMNT.SelectedTab Is TAB_CONTROL_BUILD_MGMENT_SG Then

                    BUILD_MANAGEMENT_USER_STATS_CHART.Legends(0).ForeColor = THEME_TEXT_COLOR
                    BUILD_MANAGEMENT_USER_STATS_CHART.Legends(0).TitleForeColor = THEME_TEXT_COLOR
                    BUILD_MANAGEMENT_USER_STATS_CHART.Titles(0).ForeColor = THEME_TEXT_COLOR

                End If

            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).ForeColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).TitleForeColor = THEME_TEXT_COLOR
                ' Only this chart checks its title count. A missing title is skipped silently
                ' here, but a missing legend still falls through to the Catch.
                If OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles.Count > 0 Then OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles(0).ForeColor = THEME_TEXT_COLOR

            End If

        Catch ex As Exception

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_WRN + "Unable to Set Chart Theme, Charts Data unavailable")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_WRN + "Chart Data and Charts will render after Module Scan")

        End Try

    End Sub

#End Region

#Region "Servers Network Panel"

    ''' <summary>
    ''' Clicking the server status text re-runs three of the checks. PING_LOCAL_NETOWRK rebuilds
    ''' this control's Text, so the click also refreshes what it shows.
    ''' </summary>
    Private Sub HOME_SERVERS_DATA_Click(sender As Object, e As EventArgs) Handles HOME_SERVERS_DATA.Click

        ' Unlike NEWNET_DETECT, this refresh skips the master server and the TELDEVIK server.
        PING_LOCAL_NETOWRK()
        PING_EXT_NETWORK()
        PING_ED_CDN()

    End Sub
    Private Sub HOME_TELDEVIK_SERVERS_DATA_Click(sender As Object, e As EventArgs) Handles HOME_TELDEVIK_SERVERS_DATA.Click

        ' Runs only the TELDEVIK check, which the handler above leaves out.
        PING_TELDEVIK_SERVER()

    End Sub
    Private Sub HOME_USER_SETTINGS_BUTTON_Click(Sender As Object, e As EventArgs) Handles HOME_USER_SETTINGS_BUTTON.Click

        ' The menu is opened and closed once, then opened again at Cursor.Position. That value is
        ' in screen coordinates, so the menu appears at the pointer.
        USER_SETTINGS_MENU.Show()
        USER_SETTINGS_MENU.Hide()
        USER_SETTINGS_MENU.Show(Cursor.Position)

    End Sub

#End Region

#Region "Server Ping"

    ''' <summary>
    ''' Runs all five checks in a fixed order and logs completion after the last one returns. The
    ''' local check uses the synchronous Ping.Send, which blocks the caller until a reply arrives or
    ''' the ping times out.
    ''' </summary>
    Public Sub NEWNET_DETECT()

        PING_LOCAL_NETOWRK()
        PING_EXT_NETWORK()
        PING_ED_MASTER()
        PING_ED_CDN()
        PING_TELDEVIK_SERVER()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_CHK + "Network, Servers and Versions Check Complete")

    End Sub
    Public Sub PING_LOCAL_NETOWRK()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_CHK + "Checking Local Network Connection")

        ' When no network is available, the block is skipped and NETWORK_LOCAL keeps its previous
        ' value, but the label is still rebuilt at the end from the stored strings.
        If My.Computer.Network.IsAvailable Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "Local Network Connected")

            ' This string contains its own line break, so it fills two lines of the final label: a
            ' header and the local-network line.
            NETWORK_LOCAL = "Network Connection Status:" + Environment.NewLine + ">> Local Network: Connected"

            Dim PING_SENDER As New Ping
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "Pinging Local Network")

            Try
                Dim REPLY As PingReply = PING_SENDER.Send("127.0.0.1")
                Dim ROUND_TRIP_TIME = REPLY.RoundtripTime

                If REPLY.Status = IPStatus.Success Then

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "Local Network Connected")
                    ' RoundtripTime is a Long in milliseconds; a reply of 0 is logged as "Local
                    ' Network Ping:, 0 ms".
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "Local Network Ping:, " + ROUND_TRIP_TIME.ToString + " ms")

                Else

                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "No Response From Local Host")

                End If

            Catch ex As Exception

                ' A failed status and an exception from Send write the same log line, so the log
                ' cannot tell them apart.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine + CUR_DATE + TIME + CAT_NET + "No Response From Local Host")

            End Try

        End If

        ' Joins the four stored strings in the order local, external, master, CDN, one per line.
        ' When connected, for example, the text starts with "Network Connection Status:" and ">>
        ' Local Network: Connected", followed by whatever the other checks last stored. The
        ' TELDEVIK result is not included here.
        HOME_SERVERS_DATA.Text = NETWORK_LOCAL + Environment.NewLine + NETWORK_EXTERNAL + Environment.NewLine + NETWORK_EDMASTER + Environment.NewLine + NETWORK_CDNMASTER

    End Sub

#End Region

End Class
