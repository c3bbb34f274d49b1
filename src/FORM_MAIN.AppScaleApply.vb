' Rescales the main window's layout by the user's stored scale setting. The setting is parsed into
' four font sizes, and then the form and a fixed series of tab pages and panels are visited in
' turn. In each one, controls that match a type test, and sometimes a name fragment, have their
' width, height and position multiplied by NEWSCALE and are given one of the four font sizes.
' Panels that may sit at any depth are found by their name prefixes in whole-form tab-order walks.
' Every value is multiplied in place, so the result depends on the sizes the controls hold when
' the method is called.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs as one straight pass with no return value; all its effects are on the controls. The
    ''' four APP_FONT_SIZE fields are written at the top and read by every later block, so they must
    ''' be set before any loop runs. Calling it a second time on the same controls multiplies their
    ''' sizes and positions again, so a factor of 2 applied twice gives 4.
    ''' </summary>
    Sub APP_SCALE_APPLY()
        ' The four font sizes are the designer sizes of the controls each one is given (9, 10, 8
        ' and 12 points) at the window's scale.
        Dim APP_SCALE As Double = Double.Parse(APP_SETTINGS_SCALE, Globalization.CultureInfo.InvariantCulture)
        ' APP_SCALE is parsed with the invariant culture, so "1.5" reads the same on a system that
        ' uses a decimal comma, and a value that is not a number throws before any control is
        ' touched. A setting of "1.5" gives products of 13.5, 15, 12 and 18 points. These sizes
        ' come from APP_SCALE, while every width, height and position below is multiplied by
        ' NEWSCALE, which is not derived here.
        APP_FONT_SIZE_A = 9 * APP_SCALE : APP_FONT_SIZE_B = 10 * APP_SCALE : APP_FONT_SIZE_C = 8 * APP_SCALE : APP_FONT_SIZE_D = 12 * APP_SCALE
        ' The form is hidden for the whole resize only when APP_STARTUP converts to False. The
        ' matching check on the last line shows it again, so both lines must keep the same
        ' condition or the window can stay hidden.
        If Not CBool(APP_STARTUP) Then Me.Hide()
        ' SetContainer is one shared variable that is reassigned before each loop, and every loop
        ' reads whatever value was set just before it. After the method returns, it still points
        ' at the last container visited.
        SetContainer = Me
        ' For Each over Controls yields only direct children, never grandchildren. For this reason
        ' each nested container further down gets its own loop or a tab-order walk. A control
        ' inside a panel on the form is untouched by this loop.
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Button Then
                ' Form-level buttons keep their own font size scaled, not a fixed size. The
                ' product is floored to whole points: a 9-point font at a factor of 2 gives 18,
                ' and an 8.25-point font gives 16.5, which is floored to 16.
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, CInt(Math.Floor(HomeMain.Font.Size * NEWSCALE)))
                ' Height and width are multiplied by the current values, so a 120 by 30 button at
                ' a factor of 2 becomes 240 by 60. The product is stored back as whole pixels.
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                ' Positions scale from the container's top-left corner, so gaps between controls
                ' grow by the same factor as the controls do. At a factor of 2, a button at (100,
                ' 40) moves to (200, 80).
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' This block runs after the general button block, so a button it matches ends with the
            ' fixed size A instead of the floored size computed just above. Its size and position
            ' are not scaled a second time.
            If TypeOf HomeMain Is Button AndAlso HomeMain.Name.Contains("HOME_BUILDS") Or HomeMain.Name.Contains("HOME_PRESETS") Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
            End If
            ' Form-level labels all receive size A whatever their designer size was.
            ' Font(FontFamily, size) builds a regular-style font, so any bold or italic set in the
            ' designer is dropped here.
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' This block runs after the general label block, so the header label ends at size D
            ' while keeping the size and position scaled above.
            If TypeOf HomeMain Is Label AndAlso HomeMain.Name.Contains("APP_HOME_HEADER_LABEL") Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_D)
            End If
            ' Picture boxes get no font. Only their bounds and position scale, so the image is
            ' placed in the scaled box according to the picture box's own size mode.
            If TypeOf HomeMain Is PictureBox Then
                DirectCast(HomeMain, PictureBox).Height *= NEWSCALE : DirectCast(HomeMain, PictureBox).Width *= NEWSCALE
                DirectCast(HomeMain, PictureBox).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' A flow panel is scaled as a whole here. Its child controls are left as they are by
            ' this loop; some are handled by the launcher loops below.
            If TypeOf HomeMain Is FlowLayoutPanel Then
                DirectCast(HomeMain, FlowLayoutPanel).Height *= NEWSCALE : DirectCast(HomeMain, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(HomeMain, FlowLayoutPanel).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' Tab controls on the form take size C for their tab headers. Their pages are reached
            ' through the TAB_CONTROL_ containers visited later.
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetTabControl Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Height *= NEWSCALE : DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_C)
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' Progress bars have no font set, so only their bounds and position change.
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetProgressBar Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetProgressBar).Height *= NEWSCALE : DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetProgressBar).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetProgressBar).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Only flow panels are scaled on this page, because their buttons are handled by the
        ' HOME_FLOW_SIM_LAUNCHERS and HOME_FLOW_EXT_APPS loops below. Any other control type on
        ' the page keeps its designer size and position.
        SetContainer = TAB_CONTROL_LAUNCHERS_SIMS
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is FlowLayoutPanel Then
                DirectCast(HomeMain, FlowLayoutPanel).Height *= NEWSCALE : DirectCast(HomeMain, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(HomeMain, FlowLayoutPanel).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Same as the launcher page above: only direct-child flow panels are resized.
        SetContainer = TAB_CONTROL_LAUNCHERS_EXT
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is FlowLayoutPanel Then
                DirectCast(HomeMain, FlowLayoutPanel).Height *= NEWSCALE : DirectCast(HomeMain, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(HomeMain, FlowLayoutPanel).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Buttons in this panel are chosen by name. HOME_LAUNCH buttons get size B, HOME_PROCESS
        ' buttons get size A, and a button matching neither keeps its font, size and position.
        SetContainer = HOME_FLOW_SIM_LAUNCHERS
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Button AndAlso HomeMain.Name.Contains("HOME_LAUNCH") Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' If a name contains both fragments, this later block wins and the button ends at size
            ' A. Its bounds would also be multiplied twice, once in each block.
            If TypeOf HomeMain Is Button AndAlso HomeMain.Name.Contains("HOME_PROCESS") Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' Every checkbox in the launcher panel takes size C, independent of its name.
            If TypeOf HomeMain Is CheckBox Then
                DirectCast(HomeMain, CheckBox).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_C)
                DirectCast(HomeMain, CheckBox).Height *= NEWSCALE : DirectCast(HomeMain, CheckBox).Width *= NEWSCALE
                DirectCast(HomeMain, CheckBox).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' Dividers have no font; only their length, thickness and position scale.
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetDivider Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Height *= NEWSCALE : DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Every button in the external-apps panel gets size A, with no name filter.
        SetContainer = HOME_FLOW_EXT_APPS
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Button Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' TypeOf x Is Panel also matches any class derived from Panel, such as FlowLayoutPanel.
        ' Any such child of this page is therefore scaled by the Panel block below.
        SetContainer = TAB_CONTROL_MAIN_HOME
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetTabControl Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Height *= NEWSCALE : DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_C)
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetDivider Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Height *= NEWSCALE : DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' A panel's own children are not visited here. Only the panel's bounds and position
            ' change.
            If TypeOf HomeMain Is Panel Then
                DirectCast(HomeMain, Panel).Height *= NEWSCALE : DirectCast(HomeMain, Panel).Width *= NEWSCALE
                DirectCast(HomeMain, Panel).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' The client builds page scales buttons, labels and panels directly under it. Labels
        ' inside the update panels are handled by the tab-order walk that follows.
        SetContainer = TAB_CONTROL_BUILDS_CLIENT
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Button Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is Panel Then
                DirectCast(HomeMain, Panel).Height *= NEWSCALE : DirectCast(HomeMain, Panel).Width *= NEWSCALE
                DirectCast(HomeMain, Panel).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' GetNextControl(Me, True) steps through every control on the form in tab order, going
        ' into containers at any depth. It returns Nothing after the last one, which ends the
        ' loop. This is how panels named HOME_UPDATE_AVAILABLE_PANEL_ are found wherever they are
        ' nested.
        Dim extraClient As Control = Me.GetNextControl(Me, True)
        Do While extraClient IsNot Nothing
            ' Control.Contains is true for a descendant at any depth. This walk takes the matching
            ' panels that lie outside the server builds page, and the walk after the server loop
            ' takes the ones inside, so each panel is handled once.
            If TypeOf extraClient Is Panel AndAlso extraClient.Name.Contains("HOME_UPDATE_AVAILABLE_PANEL_") AndAlso Not TAB_CONTROL_BUILDS_SERVER.Contains(extraClient) Then
                SetContainer = extraClient
                For Each selectedpanel As Control In SetContainer.Controls
                    ' Labels in the update panels get size C and scaled bounds, but their Location
                    ' is not changed. They keep their designer offset inside the panel.
                    If TypeOf selectedpanel Is Label Then
                        DirectCast(selectedpanel, Label).Font = New Font(selectedpanel.Font.FontFamily, APP_FONT_SIZE_C)
                        DirectCast(selectedpanel, Label).Height *= NEWSCALE : DirectCast(selectedpanel, Label).Width *= NEWSCALE
                    End If
                Next
            End If
            ' Continues from the current control rather than restarting, so the walk visits each
            ' control once and then stops.
            extraClient = Me.GetNextControl(extraClient, True)
        Loop
        ' Same treatment as the client page: buttons and labels at size A, and panels resized and
        ' moved.
        SetContainer = TAB_CONTROL_BUILDS_SERVER
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Button Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is Panel Then
                DirectCast(HomeMain, Panel).Height *= NEWSCALE : DirectCast(HomeMain, Panel).Width *= NEWSCALE
                DirectCast(HomeMain, Panel).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' A second full walk over the form, this time for update panels that lie inside the server
        ' builds page.
        Dim extraServer As Control = Me.GetNextControl(Me, True)
        Do While extraServer IsNot Nothing
            ' This is the mirror of the client test: Contains must be True here. Between them, the
            ' two walks split the matching panels by location without overlap.
            If TypeOf extraServer Is Panel AndAlso extraServer.Name.Contains("HOME_UPDATE_AVAILABLE_PANEL_") AndAlso TAB_CONTROL_BUILDS_SERVER.Contains(extraServer) Then
                SetContainer = extraServer
                For Each selectedpanel As Control In SetContainer.Controls
                    If TypeOf selectedpanel Is Label Then
                        DirectCast(selectedpanel, Label).Font = New Font(selectedpanel.Font.FontFamily, APP_FONT_SIZE_C)
                        DirectCast(selectedpanel, Label).Height *= NEWSCALE : DirectCast(selectedpanel, Label).Width *= NEWSCALE
                    End If
                Next
            End If
            extraServer = Me.GetNextControl(extraServer, True)
        Loop

        ' The presets page scales buttons and labels only. Any other control type under it keeps
        ' its designer size and position.
        SetContainer = TAB_CONTROL_INFORMATION_PRESETS
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Button Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Only labels are scaled on the logbook page. Other controls there keep their designer
        ' size and position.
        SetContainer = TAB_CONTROL_INFORMATION_LOGBOOK
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Labels only, as on the logbook page. The chart below this page is moved separately.
        SetContainer = TAB_CONTROL_INFORMATION_MODULES
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' This chart is moved to its scaled position, but its width and height are left at their
        ' designer values.
        MODULE_CHART_TYPE_HOME.Location = New Point(MODULE_CHART_TYPE_HOME.Location.X * NEWSCALE, MODULE_CHART_TYPE_HOME.Location.Y * NEWSCALE)
        ' Labels only. They take size A and scaled bounds.
        SetContainer = TAB_CONTROL_VERSIONS_SERVERS_VERSIONS
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Console text boxes take size A and scaled bounds, but they keep their designer position.
        SetContainer = TAB_CONTROL_VERSIONS_SERVERS_CONSOLE
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is TextBox Then
                DirectCast(HomeMain, TextBox).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, TextBox).Height *= NEWSCALE : DirectCast(HomeMain, TextBox).Width *= NEWSCALE
            End If
        Next
        ' Only tab controls directly under the build management page are scaled. They take size C
        ' for their tab headers.
        SetContainer = TAB_CONTROL_MAIN_BUILD_MANAGE
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetTabControl Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Height *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_C)
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Build management labels take size B, one step above the size A used for its buttons.
        SetContainer = TAB_CONTROL_BUILD_MGMENT_SIM
        For Each BUILD_MGMT_TAB_SIM_SET As Control In SetContainer.Controls
            If TypeOf BUILD_MGMT_TAB_SIM_SET Is Label Then
                DirectCast(BUILD_MGMT_TAB_SIM_SET, Label).Font = New Font(BUILD_MGMT_TAB_SIM_SET.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(BUILD_MGMT_TAB_SIM_SET, Label).Height *= NEWSCALE : DirectCast(BUILD_MGMT_TAB_SIM_SET, Label).Width *= NEWSCALE
                DirectCast(BUILD_MGMT_TAB_SIM_SET, Label).Location = New Point(BUILD_MGMT_TAB_SIM_SET.Location.X * NEWSCALE, BUILD_MGMT_TAB_SIM_SET.Location.Y * NEWSCALE)
            End If
            ' This block runs after the general label block, so a label whose name contains
            ' _HEADER ends at size B underlined. Because the font is built from family, size and
            ' style only, the style is underline alone.
            If TypeOf BUILD_MGMT_TAB_SIM_SET Is Label AndAlso BUILD_MGMT_TAB_SIM_SET.Name.Contains("_HEADER") Then
                DirectCast(BUILD_MGMT_TAB_SIM_SET, Label).Font = New Font(BUILD_MGMT_TAB_SIM_SET.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf BUILD_MGMT_TAB_SIM_SET Is Button Then
                DirectCast(BUILD_MGMT_TAB_SIM_SET, Button).Font = New Font(BUILD_MGMT_TAB_SIM_SET.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(BUILD_MGMT_TAB_SIM_SET, Button).Height *= NEWSCALE : DirectCast(BUILD_MGMT_TAB_SIM_SET, Button).Width *= NEWSCALE
                DirectCast(BUILD_MGMT_TAB_SIM_SET, Button).Location = New Point(BUILD_MGMT_TAB_SIM_SET.Location.X * NEWSCALE, BUILD_MGMT_TAB_SIM_SET.Location.Y * NEWSCALE)
            End If
            If TypeOf BUILD_MGMT_TAB_SIM_SET Is MetroSet_UI.Controls.MetroSetDivider Then
                DirectCast(BUILD_MGMT_TAB_SIM_SET, MetroSet_UI.Controls.MetroSetDivider).Height *= NEWSCALE : DirectCast(BUILD_MGMT_TAB_SIM_SET, MetroSet_UI.Controls.MetroSetDivider).Width *= NEWSCALE
                DirectCast(BUILD_MGMT_TAB_SIM_SET, MetroSet_UI.Controls.MetroSetDivider).Location = New Point(BUILD_MGMT_TAB_SIM_SET.Location.X * NEWSCALE, BUILD_MGMT_TAB_SIM_SET.Location.Y * NEWSCALE)
            End If
        Next
        ' This chart is moved but keeps its designer size, the same as the charts on the modules
        ' pages.
        BUILD_MANAGEMENT_BUILD_STATS_CHART.Location = New Point(BUILD_MANAGEMENT_BUILD_STATS_CHART.Location.X * NEWSCALE, BUILD_MANAGEMENT_BUILD_STATS_CHART.Location.Y * NEWSCALE)
        ' This page repeats the simulator page's rules and adds combo boxes at size B.
        SetContainer = TAB_CONTROL_BUILD_MGMENT_SG
        For Each BUILD_MGMT_TAB_SG_SET As Control In SetContainer.Controls
            If TypeOf BUILD_MGMT_TAB_SG_SET Is Label Then
                DirectCast(BUILD_MGMT_TAB_SG_SET, Label).Font = New Font(BUILD_MGMT_TAB_SG_SET.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(BUILD_MGMT_TAB_SG_SET, Label).Height *= NEWSCALE : DirectCast(BUILD_MGMT_TAB_SG_SET, Label).Width *= NEWSCALE
                DirectCast(BUILD_MGMT_TAB_SG_SET, Label).Location = New Point(BUILD_MGMT_TAB_SG_SET.Location.X * NEWSCALE, BUILD_MGMT_TAB_SG_SET.Location.Y * NEWSCALE)
            End If
            If TypeOf BUILD_MGMT_TAB_SG_SET Is Label AndAlso BUILD_MGMT_TAB_SG_SET.Name.Contains("_HEADER") Then
                DirectCast(BUILD_MGMT_TAB_SG_SET, Label).Font = New Font(BUILD_MGMT_TAB_SG_SET.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf BUILD_MGMT_TAB_SG_SET Is Button Then
                DirectCast(BUILD_MGMT_TAB_SG_SET, Button).Font = New Font(BUILD_MGMT_TAB_SG_SET.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(BUILD_MGMT_TAB_SG_SET, Button).Height *= NEWSCALE : DirectCast(BUILD_MGMT_TAB_SG_SET, Button).Width *= NEWSCALE
                DirectCast(BUILD_MGMT_TAB_SG_SET, Button).Location = New Point(BUILD_MGMT_TAB_SG_SET.Location.X * NEWSCALE, BUILD_MGMT_TAB_SG_SET.Location.Y * NEWSCALE)
            End If
            If TypeOf BUILD_MGMT_TAB_SG_SET Is MetroSet_UI.Controls.MetroSetDivider Then
                DirectCast(BUILD_MGMT_TAB_SG_SET, MetroSet_UI.Controls.MetroSetDivider).Height *= NEWSCALE : DirectCast(BUILD_MGMT_TAB_SG_SET, MetroSet_UI.Controls.MetroSetDivider).Width *= NEWSCALE
                DirectCast(BUILD_MGMT_TAB_SG_SET, MetroSet_UI.Controls.MetroSetDivider).Location = New Point(BUILD_MGMT_TAB_SG_SET.Location.X * NEWSCALE, BUILD_MGMT_TAB_SG_SET.Location.Y * NEWSCALE)
            End If
            ' Combo boxes take size B, matching the labels beside them.
            If TypeOf BUILD_MGMT_TAB_SG_SET Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(BUILD_MGMT_TAB_SG_SET, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(BUILD_MGMT_TAB_SG_SET.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(BUILD_MGMT_TAB_SG_SET, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(BUILD_MGMT_TAB_SG_SET, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(BUILD_MGMT_TAB_SG_SET, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(BUILD_MGMT_TAB_SG_SET.Location.X * NEWSCALE, BUILD_MGMT_TAB_SG_SET.Location.Y * NEWSCALE)
            End If
        Next
        ' As with the build stats chart, only the position of this chart is scaled.
        BUILD_MANAGEMENT_USER_STATS_CHART.Location = New Point(BUILD_MANAGEMENT_USER_STATS_CHART.Location.X * NEWSCALE, BUILD_MANAGEMENT_USER_STATS_CHART.Location.Y * NEWSCALE)
        ' Unlike the home-level tab controls, tab controls on the modules page keep their font.
        ' Only their bounds and position are scaled here.
        SetContainer = TAB_CONTROL_MAIN_MODULES
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Button Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetTabControl Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Height *= NEWSCALE : DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is Panel Then
                DirectCast(HomeMain, Panel).Height *= NEWSCALE : DirectCast(HomeMain, Panel).Width *= NEWSCALE
                DirectCast(HomeMain, Panel).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' The module info panel scales every direct child except its close button.
        SetContainer = MODULE_INFO_PANEL
        For Each HomeMain As Control In SetContainer.Controls
            ' A button whose name contains MODULE_INFO_PANEL_CLOSE is skipped completely, so it
            ' keeps its designer font, size and position while everything around it grows.
            If TypeOf HomeMain Is Button AndAlso Not HomeMain.Name.Contains("MODULE_INFO_PANEL_CLOSE") Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_C)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            ' The title label gets size D, overriding the size A set by the label block just
            ' above, while keeping the scaled bounds.
            If TypeOf HomeMain Is Label AndAlso HomeMain.Name.Contains("MODULE_INFO_TITLE") Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_D)
            End If
            If TypeOf HomeMain Is PictureBox Then
                DirectCast(HomeMain, PictureBox).Height *= NEWSCALE : DirectCast(HomeMain, PictureBox).Width *= NEWSCALE
                DirectCast(HomeMain, PictureBox).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is FlowLayoutPanel Then
                DirectCast(HomeMain, FlowLayoutPanel).Height *= NEWSCALE : DirectCast(HomeMain, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(HomeMain, FlowLayoutPanel).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetDivider Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Height *= NEWSCALE : DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetDivider).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' Labels in the info panel's flow area take size C. Only their height grows; their width
        ' stays the same.
        SetContainer = MODULE_INFO_PANEL_FLOW
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_C)
                ' Assigning Width to itself leaves the label's width at its current value. Only
                ' the height is multiplied.
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width = DirectCast(HomeMain, Label).Width
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' The module list panels on each module tab are widened and moved, but their height is
        ' assigned to itself and so stays at its designer value. The same three steps repeat for
        ' the propeller, helicopter, theater, asset-pack, technology, campaign, utility,
        ' unlicensed and unsupported tabs below.
        SetContainer = TAB_CONTROL_MODULE_JETS
        For Each MODULES_TAB_JETS As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_JETS Is FlowLayoutPanel Then
                ' Both sides refer to the same control, so this assignment leaves the height
                ' unchanged.
                DirectCast(MODULES_TAB_JETS, FlowLayoutPanel).Height = MODULES_TAB_JETS.Height
                DirectCast(MODULES_TAB_JETS, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_JETS, FlowLayoutPanel).Location = New Point(MODULES_TAB_JETS.Location.X * NEWSCALE, MODULES_TAB_JETS.Location.Y * NEWSCALE)
            End If
        Next
        SetContainer = TAB_CONTROL_MODULE_PROPELLERS
        For Each MODULES_TAB_PROPS As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_PROPS Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_PROPS, FlowLayoutPanel).Height = MODULES_TAB_PROPS.Height
                DirectCast(MODULES_TAB_PROPS, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_PROPS, FlowLayoutPanel).Location = New Point(MODULES_TAB_PROPS.Location.X * NEWSCALE, MODULES_TAB_PROPS.Location.Y * NEWSCALE)
            End If
        Next
        SetContainer = TAB_CONTROL_MODULE_HELICOPTERS
        For Each MODULES_TAB_HELOS As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_HELOS Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_HELOS, FlowLayoutPanel).Height = MODULES_TAB_HELOS.Height
                DirectCast(MODULES_TAB_HELOS, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_HELOS, FlowLayoutPanel).Location = New Point(MODULES_TAB_HELOS.Location.X * NEWSCALE, MODULES_TAB_HELOS.Location.Y * NEWSCALE)
            End If
        Next
        SetContainer = TAB_CONTROL_MODULE_THEATERS
        For Each MODULES_TAB_THEATERS As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_THEATERS Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_THEATERS, FlowLayoutPanel).Height = MODULES_TAB_THEATERS.Height
                DirectCast(MODULES_TAB_THEATERS, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_THEATERS, FlowLayoutPanel).Location = New Point(MODULES_TAB_THEATERS.Location.X * NEWSCALE, MODULES_TAB_THEATERS.Location.Y * NEWSCALE)
            End If
        Next
        SetContainer = TAB_CONTROL_MODULE_ASSETPACKS
        For Each MODULES_TAB_ASSETPACKS As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_ASSETPACKS Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_ASSETPACKS, FlowLayoutPanel).Height = MODULES_TAB_ASSETPACKS.Height
                DirectCast(MODULES_TAB_ASSETPACKS, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_ASSETPACKS, FlowLayoutPanel).Location = New Point(MODULES_TAB_ASSETPACKS.Location.X * NEWSCALE, MODULES_TAB_ASSETPACKS.Location.Y * NEWSCALE)
            End If
        Next
        SetContainer = TAB_CONTROL_MODULE_TECHNOLOGIES
        For Each MODULES_TAB_TECH As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_TECH Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_TECH, FlowLayoutPanel).Height = MODULES_TAB_TECH.Height
                DirectCast(MODULES_TAB_TECH, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_TECH, FlowLayoutPanel).Location = New Point(MODULES_TAB_TECH.Location.X * NEWSCALE, MODULES_TAB_TECH.Location.Y * NEWSCALE)
            End If
        Next
        SetContainer = TAB_CONTROL_MODULE_CAMPAIGNS
        For Each MODULES_TAB_CAMPAIGNS As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_CAMPAIGNS Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_CAMPAIGNS, FlowLayoutPanel).Height = MODULES_TAB_CAMPAIGNS.Height
                DirectCast(MODULES_TAB_CAMPAIGNS, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_CAMPAIGNS, FlowLayoutPanel).Location = New Point(MODULES_TAB_CAMPAIGNS.Location.X * NEWSCALE, MODULES_TAB_CAMPAIGNS.Location.Y * NEWSCALE)
            End If
        Next
        ' The loop variable here reuses the campaign tab's name, but it is local to this loop and
        ' takes the utilities page's children.
        SetContainer = TAB_CONTROL_MODULE_UTILITES
        For Each MODULES_TAB_CAMPAIGNS As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_CAMPAIGNS Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_CAMPAIGNS, FlowLayoutPanel).Height = MODULES_TAB_CAMPAIGNS.Height
                DirectCast(MODULES_TAB_CAMPAIGNS, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_CAMPAIGNS, FlowLayoutPanel).Location = New Point(MODULES_TAB_CAMPAIGNS.Location.X * NEWSCALE, MODULES_TAB_CAMPAIGNS.Location.Y * NEWSCALE)
            End If
        Next
        ' Besides its flow panels, the unlicensed tab also has labels handled: size B, scaled
        ' height and position, and an unchanged width.
        SetContainer = TAB_CONTROL_MODULE_UNLICENSED
        For Each MODULES_TAB_UNLICENSED As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_UNLICENSED Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_UNLICENSED, FlowLayoutPanel).Height = MODULES_TAB_UNLICENSED.Height
                DirectCast(MODULES_TAB_UNLICENSED, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_UNLICENSED, FlowLayoutPanel).Location = New Point(MODULES_TAB_UNLICENSED.Location.X * NEWSCALE, MODULES_TAB_UNLICENSED.Location.Y * NEWSCALE)
            End If
            If TypeOf MODULES_TAB_UNLICENSED Is Label Then
                DirectCast(MODULES_TAB_UNLICENSED, Label).Font = New Font(MODULES_TAB_UNLICENSED.Font.FontFamily, APP_FONT_SIZE_B)
                ' Width is assigned to itself, so it stays the same while the height is
                ' multiplied.
                DirectCast(MODULES_TAB_UNLICENSED, Label).Height *= NEWSCALE : DirectCast(MODULES_TAB_UNLICENSED, Label).Width = DirectCast(MODULES_TAB_UNLICENSED, Label).Width
                DirectCast(MODULES_TAB_UNLICENSED, Label).Location = New Point(MODULES_TAB_UNLICENSED.Location.X * NEWSCALE, MODULES_TAB_UNLICENSED.Location.Y * NEWSCALE)
            End If
        Next
        ' This tab has only flow panels handled, using the same keep-height rule as the other
        ' module tabs.
        SetContainer = TAB_CONTROL_MODULE_UNSUPPORTED
        For Each MODULES_TAB_UNSUPPORTED As Control In SetContainer.Controls
            If TypeOf MODULES_TAB_UNSUPPORTED Is FlowLayoutPanel Then
                DirectCast(MODULES_TAB_UNSUPPORTED, FlowLayoutPanel).Height = MODULES_TAB_UNSUPPORTED.Height
                DirectCast(MODULES_TAB_UNSUPPORTED, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(MODULES_TAB_UNSUPPORTED, FlowLayoutPanel).Location = New Point(MODULES_TAB_UNSUPPORTED.Location.X * NEWSCALE, MODULES_TAB_UNSUPPORTED.Location.Y * NEWSCALE)
            End If
        Next
        ' Both module charts are moved to scaled positions and keep their designer size.
        MODULE_CHART_TYPE.Location = New Point(MODULE_CHART_TYPE.Location.X * NEWSCALE, MODULE_CHART_TYPE.Location.Y * NEWSCALE)
        MODULE_CHART_SIZE.Location = New Point(MODULE_CHART_SIZE.Location.X * NEWSCALE, MODULE_CHART_SIZE.Location.Y * NEWSCALE)
        ' The launch-options page sets labels, headers, panels, buttons, switches and combo boxes.
        ' The text boxes inside its PANELTEXTBOX_ADVLAUNCH_ panels are handled by the walk after
        ' this loop.
        SetContainer = TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS
        For Each ADVOPTIONS_LAUNCH As Control In SetContainer.Controls
            If TypeOf ADVOPTIONS_LAUNCH Is Label Then
                DirectCast(ADVOPTIONS_LAUNCH, Label).Font = New Font(ADVOPTIONS_LAUNCH.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(ADVOPTIONS_LAUNCH, Label).Height *= NEWSCALE : DirectCast(ADVOPTIONS_LAUNCH, Label).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_LAUNCH, Label).Location = New Point(ADVOPTIONS_LAUNCH.Location.X * NEWSCALE, ADVOPTIONS_LAUNCH.Location.Y * NEWSCALE)
            End If
            If TypeOf ADVOPTIONS_LAUNCH Is Label AndAlso ADVOPTIONS_LAUNCH.Name.Contains("_HEADER") Then
                DirectCast(ADVOPTIONS_LAUNCH, Label).Font = New Font(ADVOPTIONS_LAUNCH.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            ' A panel here is resized and moved as a whole. Its text box is sized by the tab-order
            ' walk that follows.
            If TypeOf ADVOPTIONS_LAUNCH Is Panel Then
                DirectCast(ADVOPTIONS_LAUNCH, Panel).Height *= NEWSCALE
                DirectCast(ADVOPTIONS_LAUNCH, Panel).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_LAUNCH, Panel).Location = New Point(ADVOPTIONS_LAUNCH.Location.X * NEWSCALE, ADVOPTIONS_LAUNCH.Location.Y * NEWSCALE)
            End If
            If TypeOf ADVOPTIONS_LAUNCH Is Button Then
                DirectCast(ADVOPTIONS_LAUNCH, Button).Font = New Font(ADVOPTIONS_LAUNCH.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(ADVOPTIONS_LAUNCH, Button).Height *= NEWSCALE : DirectCast(ADVOPTIONS_LAUNCH, Button).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_LAUNCH, Button).Location = New Point(ADVOPTIONS_LAUNCH.Location.X * NEWSCALE, ADVOPTIONS_LAUNCH.Location.Y * NEWSCALE)
            End If
            ' Switches have no font set here; only their bounds and position scale.
            If TypeOf ADVOPTIONS_LAUNCH Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(ADVOPTIONS_LAUNCH, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(ADVOPTIONS_LAUNCH, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_LAUNCH, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(ADVOPTIONS_LAUNCH.Location.X * NEWSCALE, ADVOPTIONS_LAUNCH.Location.Y * NEWSCALE)
            End If
            If TypeOf ADVOPTIONS_LAUNCH Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(ADVOPTIONS_LAUNCH, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(ADVOPTIONS_LAUNCH.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(ADVOPTIONS_LAUNCH, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(ADVOPTIONS_LAUNCH, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_LAUNCH, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(ADVOPTIONS_LAUNCH.Location.X * NEWSCALE, ADVOPTIONS_LAUNCH.Location.Y * NEWSCALE)
            End If
        Next
        ' This is another whole-form walk, this time for panels named PANELTEXTBOX_ADVLAUNCH_ at
        ' any depth.
        Dim extraLaunch As Control = Me.GetNextControl(Me, True)
        Do While extraLaunch IsNot Nothing
            If TypeOf extraLaunch Is Panel AndAlso extraLaunch.Name.Contains("PANELTEXTBOX_ADVLAUNCH_") Then
                SetContainer = extraLaunch
                For Each PANELTEXTBOX As Control In SetContainer.Controls
                    ' Text boxes take size B and scaled bounds, but keep their position inside
                    ' their panel.
                    If TypeOf PANELTEXTBOX Is TextBox Then
                        DirectCast(PANELTEXTBOX, TextBox).Font = New Font(PANELTEXTBOX.Font.FontFamily, APP_FONT_SIZE_B)
                        DirectCast(PANELTEXTBOX, TextBox).Height *= NEWSCALE : DirectCast(PANELTEXTBOX, TextBox).Width *= NEWSCALE
                    End If
                Next
            End If
            extraLaunch = Me.GetNextControl(extraLaunch, True)
        Loop
        ' The updater page follows the launch-options rules and adds a bold style for locale-code
        ' labels and date pickers at size C.
        SetContainer = TAB_CONTROL_MAIN_ADV_UPDATER
        For Each ADVOPTIONS_UPDATE As Control In SetContainer.Controls
            If TypeOf ADVOPTIONS_UPDATE Is Label Then
                DirectCast(ADVOPTIONS_UPDATE, Label).Font = New Font(ADVOPTIONS_UPDATE.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(ADVOPTIONS_UPDATE, Label).Height *= NEWSCALE : DirectCast(ADVOPTIONS_UPDATE, Label).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_UPDATE, Label).Location = New Point(ADVOPTIONS_UPDATE.Location.X * NEWSCALE, ADVOPTIONS_UPDATE.Location.Y * NEWSCALE)
            End If
            If TypeOf ADVOPTIONS_UPDATE Is Label AndAlso ADVOPTIONS_UPDATE.Name.Contains("_HEADER") Then
                DirectCast(ADVOPTIONS_UPDATE, Label).Font = New Font(ADVOPTIONS_UPDATE.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            ' This runs after the header block, so a label whose name contains both _HEADER and
            ' _LOCALE_CODE ends bold but not underlined.
            If TypeOf ADVOPTIONS_UPDATE Is Label AndAlso ADVOPTIONS_UPDATE.Name.Contains("_LOCALE_CODE") Then
                DirectCast(ADVOPTIONS_UPDATE, Label).Font = New Font(ADVOPTIONS_UPDATE.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Bold)
            End If
            If TypeOf ADVOPTIONS_UPDATE Is Panel Then
                DirectCast(ADVOPTIONS_UPDATE, Panel).Height *= NEWSCALE
                DirectCast(ADVOPTIONS_UPDATE, Panel).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_UPDATE, Panel).Location = New Point(ADVOPTIONS_UPDATE.Location.X * NEWSCALE, ADVOPTIONS_UPDATE.Location.Y * NEWSCALE)
            End If
            If TypeOf ADVOPTIONS_UPDATE Is Button Then
                DirectCast(ADVOPTIONS_UPDATE, Button).Font = New Font(ADVOPTIONS_UPDATE.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(ADVOPTIONS_UPDATE, Button).Height *= NEWSCALE : DirectCast(ADVOPTIONS_UPDATE, Button).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_UPDATE, Button).Location = New Point(ADVOPTIONS_UPDATE.Location.X * NEWSCALE, ADVOPTIONS_UPDATE.Location.Y * NEWSCALE)
            End If
            ' Date pickers take size C, smaller than the size B labels on the same page.
            If TypeOf ADVOPTIONS_UPDATE Is DateTimePicker Then
                DirectCast(ADVOPTIONS_UPDATE, DateTimePicker).Font = New Font(ADVOPTIONS_UPDATE.Font.FontFamily, APP_FONT_SIZE_C)
                DirectCast(ADVOPTIONS_UPDATE, DateTimePicker).Height *= NEWSCALE : DirectCast(ADVOPTIONS_UPDATE, DateTimePicker).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_UPDATE, DateTimePicker).Location = New Point(ADVOPTIONS_UPDATE.Location.X * NEWSCALE, ADVOPTIONS_UPDATE.Location.Y * NEWSCALE)
            End If
            If TypeOf ADVOPTIONS_UPDATE Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(ADVOPTIONS_UPDATE, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(ADVOPTIONS_UPDATE, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_UPDATE, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(ADVOPTIONS_UPDATE.Location.X * NEWSCALE, ADVOPTIONS_UPDATE.Location.Y * NEWSCALE)
            End If
            If TypeOf ADVOPTIONS_UPDATE Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(ADVOPTIONS_UPDATE, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(ADVOPTIONS_UPDATE.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(ADVOPTIONS_UPDATE, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(ADVOPTIONS_UPDATE, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(ADVOPTIONS_UPDATE, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(ADVOPTIONS_UPDATE.Location.X * NEWSCALE, ADVOPTIONS_UPDATE.Location.Y * NEWSCALE)
            End If
        Next
        ' This walk finds text-box panels named PANELTEXTBOX_ADVUPDATE_ at any depth.
        Dim extraUpdate As Control = Me.GetNextControl(Me, True)
        Do While extraUpdate IsNot Nothing
            If TypeOf extraUpdate Is Panel AndAlso extraUpdate.Name.Contains("PANELTEXTBOX_ADVUPDATE_") Then
                SetContainer = extraUpdate
                For Each PANELTEXTBOX As Control In SetContainer.Controls
                    If TypeOf PANELTEXTBOX Is TextBox Then
                        ' Unlike the other text-box walks, these text boxes scale their own
                        ' current font, floored to whole points. A 9-point box at a factor of 2
                        ' becomes 18, and 8.25 points becomes 16.
                        DirectCast(PANELTEXTBOX, TextBox).Font = New Font(PANELTEXTBOX.Font.FontFamily, CInt(Math.Floor(PANELTEXTBOX.Font.Size * NEWSCALE)))
                        DirectCast(PANELTEXTBOX, TextBox).Height *= NEWSCALE : DirectCast(PANELTEXTBOX, TextBox).Width *= NEWSCALE
                    End If
                Next
            End If
            extraUpdate = Me.GetNextControl(extraUpdate, True)
        Loop

        ' SetContainer is set before the chart lines, but the chart does not depend on it. Only
        ' the loop below reads it.
        SetContainer = TAB_CONTROL_MAIN_PRESET_EDITOR_GUI
        ' This chart is the only one whose size is scaled as well as its position. The other
        ' charts keep their designer size.
        OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Size = New Size(OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Width * NEWSCALE, OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Height * NEWSCALE)
        OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Location = New Point(OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Location.X * NEWSCALE, OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Location.Y * NEWSCALE)
        For Each HomeMain As Control In SetContainer.Controls
            If TypeOf HomeMain Is Button Then
                DirectCast(HomeMain, Button).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(HomeMain, Button).Height *= NEWSCALE : DirectCast(HomeMain, Button).Width *= NEWSCALE
                DirectCast(HomeMain, Button).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is Label Then
                DirectCast(HomeMain, Label).Font = New Font(HomeMain.Font.FontFamily, APP_FONT_SIZE_C)
                DirectCast(HomeMain, Label).Height *= NEWSCALE : DirectCast(HomeMain, Label).Width *= NEWSCALE
                DirectCast(HomeMain, Label).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
            If TypeOf HomeMain Is MetroSet_UI.Controls.MetroSetTabControl Then
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Height *= NEWSCALE : DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Width *= NEWSCALE
                DirectCast(HomeMain, MetroSet_UI.Controls.MetroSetTabControl).Location = New Point(HomeMain.Location.X * NEWSCALE, HomeMain.Location.Y * NEWSCALE)
            End If
        Next
        ' On the options home page, only labels whose name contains OPTIONS_EDITOR_HOME_LABEL are
        ' scaled. Every other child keeps its designer layout.
        SetContainer = TAB_CONTROL_OPTIONS_HOME
        For Each OPTIONS_EDITOR_HOME As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_HOME Is Label AndAlso OPTIONS_EDITOR_HOME.Name.Contains("OPTIONS_EDITOR_HOME_LABEL") Then
                DirectCast(OPTIONS_EDITOR_HOME, Label).Font = New Font(OPTIONS_EDITOR_HOME.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_HOME, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_HOME, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_HOME, Label).Location = New Point(OPTIONS_EDITOR_HOME.Location.X * NEWSCALE, OPTIONS_EDITOR_HOME.Location.Y * NEWSCALE)
            End If
        Next
        ' The rendering page repeats the launch-options rules and adds track bars. Its text boxes
        ' in PANELTEXTBOX_RENDER_ panels are handled by the walk after this loop.
        SetContainer = TAB_CONTROL_OPTIONS_RENDERING
        For Each OPTIONS_EDITOR_RENDERING As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_RENDERING Is Label Then
                DirectCast(OPTIONS_EDITOR_RENDERING, Label).Font = New Font(OPTIONS_EDITOR_RENDERING.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_RENDERING, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_RENDERING, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_RENDERING, Label).Location = New Point(OPTIONS_EDITOR_RENDERING.Location.X * NEWSCALE, OPTIONS_EDITOR_RENDERING.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_RENDERING Is Label AndAlso OPTIONS_EDITOR_RENDERING.Name.Contains("_HEADER") Then
                DirectCast(OPTIONS_EDITOR_RENDERING, Label).Font = New Font(OPTIONS_EDITOR_RENDERING.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf OPTIONS_EDITOR_RENDERING Is Panel Then
                DirectCast(OPTIONS_EDITOR_RENDERING, Panel).Height *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_RENDERING, Panel).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_RENDERING, Panel).Location = New Point(OPTIONS_EDITOR_RENDERING.Location.X * NEWSCALE, OPTIONS_EDITOR_RENDERING.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_RENDERING Is Button Then
                DirectCast(OPTIONS_EDITOR_RENDERING, Button).Font = New Font(OPTIONS_EDITOR_RENDERING.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(OPTIONS_EDITOR_RENDERING, Button).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_RENDERING, Button).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_RENDERING, Button).Location = New Point(OPTIONS_EDITOR_RENDERING.Location.X * NEWSCALE, OPTIONS_EDITOR_RENDERING.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_RENDERING Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(OPTIONS_EDITOR_RENDERING.Location.X * NEWSCALE, OPTIONS_EDITOR_RENDERING.Location.Y * NEWSCALE)
            End If
            ' Track bars have no font set here; only their bounds and position scale.
            If TypeOf OPTIONS_EDITOR_RENDERING Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetTrackBar).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetTrackBar).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetTrackBar).Location = New Point(OPTIONS_EDITOR_RENDERING.Location.X * NEWSCALE, OPTIONS_EDITOR_RENDERING.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_RENDERING Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(OPTIONS_EDITOR_RENDERING.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_RENDERING, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(OPTIONS_EDITOR_RENDERING.Location.X * NEWSCALE, OPTIONS_EDITOR_RENDERING.Location.Y * NEWSCALE)
            End If
        Next
        ' This walk finds panels named PANELTEXTBOX_RENDER_ at any depth, in the same way as the
        ' launch-options walk.
        Dim extraRender As Control = Me.GetNextControl(Me, True)
        Do While extraRender IsNot Nothing
            If TypeOf extraRender Is Panel AndAlso extraRender.Name.Contains("PANELTEXTBOX_RENDER_") Then
                SetContainer = extraRender
                For Each PANELTEXTBOX As Control In SetContainer.Controls
                    If TypeOf PANELTEXTBOX Is TextBox Then
                        DirectCast(PANELTEXTBOX, TextBox).Font = New Font(PANELTEXTBOX.Font.FontFamily, APP_FONT_SIZE_B)
                        DirectCast(PANELTEXTBOX, TextBox).Height *= NEWSCALE : DirectCast(PANELTEXTBOX, TextBox).Width *= NEWSCALE
                    End If
                Next
            End If
            extraRender = Me.GetNextControl(extraRender, True)
        Loop
        ' Shader options take labels at size B, underlined headers, switches, track bars and combo
        ' boxes. This page has no panel or button blocks.
        SetContainer = TAB_CONTROL_OPTIONS_SHADERS
        For Each OPTIONS_EDITOR_SHADERS As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_SHADERS Is Label Then
                DirectCast(OPTIONS_EDITOR_SHADERS, Label).Font = New Font(OPTIONS_EDITOR_SHADERS.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_SHADERS, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_SHADERS, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_SHADERS, Label).Location = New Point(OPTIONS_EDITOR_SHADERS.Location.X * NEWSCALE, OPTIONS_EDITOR_SHADERS.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_SHADERS Is Label AndAlso OPTIONS_EDITOR_SHADERS.Name.Contains("_HEADER") Then
                DirectCast(OPTIONS_EDITOR_SHADERS, Label).Font = New Font(OPTIONS_EDITOR_SHADERS.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf OPTIONS_EDITOR_SHADERS Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(OPTIONS_EDITOR_SHADERS.Location.X * NEWSCALE, OPTIONS_EDITOR_SHADERS.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_SHADERS Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetTrackBar).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetTrackBar).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetTrackBar).Location = New Point(OPTIONS_EDITOR_SHADERS.Location.X * NEWSCALE, OPTIONS_EDITOR_SHADERS.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_SHADERS Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(OPTIONS_EDITOR_SHADERS.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_SHADERS, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(OPTIONS_EDITOR_SHADERS.Location.X * NEWSCALE, OPTIONS_EDITOR_SHADERS.Location.Y * NEWSCALE)
            End If
        Next

        ' The terrain page handles labels, headers, track bars and combo boxes. This page has no
        ' switch block, so any switch under it keeps its designer size and position.
        SetContainer = TAB_CONTROL_OPTIONS_TERRAIN
        For Each OPTIONS_EDITOR_TERRAIN As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_TERRAIN Is Label Then
                DirectCast(OPTIONS_EDITOR_TERRAIN, Label).Font = New Font(OPTIONS_EDITOR_TERRAIN.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_TERRAIN, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_TERRAIN, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_TERRAIN, Label).Location = New Point(OPTIONS_EDITOR_TERRAIN.Location.X * NEWSCALE, OPTIONS_EDITOR_TERRAIN.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_TERRAIN Is Label AndAlso OPTIONS_EDITOR_TERRAIN.Name.Contains("_HEADER") Then
                DirectCast(OPTIONS_EDITOR_TERRAIN, Label).Font = New Font(OPTIONS_EDITOR_TERRAIN.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf OPTIONS_EDITOR_TERRAIN Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(OPTIONS_EDITOR_TERRAIN, MetroSet_UI.Controls.MetroSetTrackBar).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_TERRAIN, MetroSet_UI.Controls.MetroSetTrackBar).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_TERRAIN, MetroSet_UI.Controls.MetroSetTrackBar).Location = New Point(OPTIONS_EDITOR_TERRAIN.Location.X * NEWSCALE, OPTIONS_EDITOR_TERRAIN.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_TERRAIN Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(OPTIONS_EDITOR_TERRAIN, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(OPTIONS_EDITOR_TERRAIN.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_TERRAIN, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_TERRAIN, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_TERRAIN, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(OPTIONS_EDITOR_TERRAIN.Location.X * NEWSCALE, OPTIONS_EDITOR_TERRAIN.Location.Y * NEWSCALE)
            End If
        Next

        ' The VR page uses the same rules as the shaders page.
        SetContainer = TAB_CONTROL_OPTIONS_VR
        For Each OPTIONS_EDITOR_VR As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_VR Is Label Then
                DirectCast(OPTIONS_EDITOR_VR, Label).Font = New Font(OPTIONS_EDITOR_VR.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_VR, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_VR, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_VR, Label).Location = New Point(OPTIONS_EDITOR_VR.Location.X * NEWSCALE, OPTIONS_EDITOR_VR.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_VR Is Label AndAlso OPTIONS_EDITOR_VR.Name.Contains("_HEADER") Then
                DirectCast(OPTIONS_EDITOR_VR, Label).Font = New Font(OPTIONS_EDITOR_VR.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf OPTIONS_EDITOR_VR Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(OPTIONS_EDITOR_VR.Location.X * NEWSCALE, OPTIONS_EDITOR_VR.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_VR Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetTrackBar).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetTrackBar).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetTrackBar).Location = New Point(OPTIONS_EDITOR_VR.Location.X * NEWSCALE, OPTIONS_EDITOR_VR.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_VR Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(OPTIONS_EDITOR_VR.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_VR, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(OPTIONS_EDITOR_VR.Location.X * NEWSCALE, OPTIONS_EDITOR_VR.Location.Y * NEWSCALE)
            End If
        Next

        ' The views page has no track-bar block, so any track bar under it keeps its designer size
        ' and position.
        SetContainer = TAB_CONTROL_OPTIONS_VIEWS
        For Each OPTIONS_EDITOR_VIEWS As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_VIEWS Is Label Then
                DirectCast(OPTIONS_EDITOR_VIEWS, Label).Font = New Font(OPTIONS_EDITOR_VIEWS.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_VIEWS, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_VIEWS, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_VIEWS, Label).Location = New Point(OPTIONS_EDITOR_VIEWS.Location.X * NEWSCALE, OPTIONS_EDITOR_VIEWS.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_VIEWS Is Label AndAlso OPTIONS_EDITOR_VIEWS.Name.Contains("_HEADER") Then
                DirectCast(OPTIONS_EDITOR_VIEWS, Label).Font = New Font(OPTIONS_EDITOR_VIEWS.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf OPTIONS_EDITOR_VIEWS Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(OPTIONS_EDITOR_VIEWS, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_VIEWS, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_VIEWS, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(OPTIONS_EDITOR_VIEWS.Location.X * NEWSCALE, OPTIONS_EDITOR_VIEWS.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_VIEWS Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(OPTIONS_EDITOR_VIEWS, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(OPTIONS_EDITOR_VIEWS.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_VIEWS, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_VIEWS, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_VIEWS, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(OPTIONS_EDITOR_VIEWS.Location.X * NEWSCALE, OPTIONS_EDITOR_VIEWS.Location.Y * NEWSCALE)
            End If
        Next
        ' The difficulty page has the same blocks as the views page.
        SetContainer = TAB_CONTROL_OPTIONS_DIFFICULTY
        For Each OPTIONS_EDITOR_DIFFICULTY As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_DIFFICULTY Is Label Then
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, Label).Font = New Font(OPTIONS_EDITOR_DIFFICULTY.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_DIFFICULTY, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, Label).Location = New Point(OPTIONS_EDITOR_DIFFICULTY.Location.X * NEWSCALE, OPTIONS_EDITOR_DIFFICULTY.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_DIFFICULTY Is Label AndAlso OPTIONS_EDITOR_DIFFICULTY.Name.Contains("_HEADER") Then
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, Label).Font = New Font(OPTIONS_EDITOR_DIFFICULTY.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf OPTIONS_EDITOR_DIFFICULTY Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_DIFFICULTY, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(OPTIONS_EDITOR_DIFFICULTY.Location.X * NEWSCALE, OPTIONS_EDITOR_DIFFICULTY.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_DIFFICULTY Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(OPTIONS_EDITOR_DIFFICULTY.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_DIFFICULTY, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_DIFFICULTY, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(OPTIONS_EDITOR_DIFFICULTY.Location.X * NEWSCALE, OPTIONS_EDITOR_DIFFICULTY.Location.Y * NEWSCALE)
            End If
        Next
        ' The sound page uses the shaders page's rules except for its header sizing.
        SetContainer = TAB_CONTROL_OPTIONS_SOUND
        For Each OPTIONS_EDITOR_SOUND As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_SOUND Is Label Then
                DirectCast(OPTIONS_EDITOR_SOUND, Label).Font = New Font(OPTIONS_EDITOR_SOUND.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_SOUND, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_SOUND, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_SOUND, Label).Location = New Point(OPTIONS_EDITOR_SOUND.Location.X * NEWSCALE, OPTIONS_EDITOR_SOUND.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_SOUND Is Label AndAlso OPTIONS_EDITOR_SOUND.Name.Contains("_HEADER") Then
                ' The header font is built from the label's font as set by the block just above,
                ' floored to whole points and underlined. If that font is 12.5 points, the header
                ' gets 12.
                DirectCast(OPTIONS_EDITOR_SOUND, Label).Font = New Font(OPTIONS_EDITOR_SOUND.Font.FontFamily, CInt(Math.Floor(OPTIONS_EDITOR_SOUND.Font.Size)), FontStyle.Underline)
            End If
            If TypeOf OPTIONS_EDITOR_SOUND Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(OPTIONS_EDITOR_SOUND.Location.X * NEWSCALE, OPTIONS_EDITOR_SOUND.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_SOUND Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetTrackBar).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetTrackBar).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetTrackBar).Location = New Point(OPTIONS_EDITOR_SOUND.Location.X * NEWSCALE, OPTIONS_EDITOR_SOUND.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_SOUND Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(OPTIONS_EDITOR_SOUND.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_SOUND, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(OPTIONS_EDITOR_SOUND.Location.X * NEWSCALE, OPTIONS_EDITOR_SOUND.Location.Y * NEWSCALE)
            End If
        Next
        ' The misc page uses the same rules as the shaders page, with headers at exactly size B.
        SetContainer = TAB_CONTROL_OPTIONS_MISC
        For Each OPTIONS_EDITOR_MISC As Control In SetContainer.Controls
            If TypeOf OPTIONS_EDITOR_MISC Is Label Then
                DirectCast(OPTIONS_EDITOR_MISC, Label).Font = New Font(OPTIONS_EDITOR_MISC.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_MISC, Label).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_MISC, Label).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_MISC, Label).Location = New Point(OPTIONS_EDITOR_MISC.Location.X * NEWSCALE, OPTIONS_EDITOR_MISC.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_MISC Is Label AndAlso OPTIONS_EDITOR_MISC.Name.Contains("_HEADER") Then
                DirectCast(OPTIONS_EDITOR_MISC, Label).Font = New Font(OPTIONS_EDITOR_MISC.Font.FontFamily, APP_FONT_SIZE_B, FontStyle.Underline)
            End If
            If TypeOf OPTIONS_EDITOR_MISC Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(OPTIONS_EDITOR_MISC.Location.X * NEWSCALE, OPTIONS_EDITOR_MISC.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_MISC Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetTrackBar).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetTrackBar).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetTrackBar).Location = New Point(OPTIONS_EDITOR_MISC.Location.X * NEWSCALE, OPTIONS_EDITOR_MISC.Location.Y * NEWSCALE)
            End If
            If TypeOf OPTIONS_EDITOR_MISC Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(OPTIONS_EDITOR_MISC.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(OPTIONS_EDITOR_MISC, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(OPTIONS_EDITOR_MISC.Location.X * NEWSCALE, OPTIONS_EDITOR_MISC.Location.Y * NEWSCALE)
            End If
        Next
        ' Server settings handle labels, buttons, panels, switches and combo boxes. The text boxes
        ' in PANELTEXTBOX_SERVER_ panels are handled by the walk below.
        SetContainer = TAB_CONTROL_MAIN_SERVER_SETTINGS
        For Each SERVERSETTINGS As Control In SetContainer.Controls
            If TypeOf SERVERSETTINGS Is Label Then
                DirectCast(SERVERSETTINGS, Label).Font = New Font(SERVERSETTINGS.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(SERVERSETTINGS, Label).Height *= NEWSCALE : DirectCast(SERVERSETTINGS, Label).Width *= NEWSCALE
                DirectCast(SERVERSETTINGS, Label).Location = New Point(SERVERSETTINGS.Location.X * NEWSCALE, SERVERSETTINGS.Location.Y * NEWSCALE)
            End If
            If TypeOf SERVERSETTINGS Is Button Then
                DirectCast(SERVERSETTINGS, Button).Font = New Font(SERVERSETTINGS.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(SERVERSETTINGS, Button).Height *= NEWSCALE : DirectCast(SERVERSETTINGS, Button).Width *= NEWSCALE
                DirectCast(SERVERSETTINGS, Button).Location = New Point(SERVERSETTINGS.Location.X * NEWSCALE, SERVERSETTINGS.Location.Y * NEWSCALE)
            End If
            If TypeOf SERVERSETTINGS Is Panel Then
                DirectCast(SERVERSETTINGS, Panel).Height *= NEWSCALE : DirectCast(SERVERSETTINGS, Panel).Width *= NEWSCALE
                DirectCast(SERVERSETTINGS, Panel).Location = New Point(SERVERSETTINGS.Location.X * NEWSCALE, SERVERSETTINGS.Location.Y * NEWSCALE)
            End If
            If TypeOf SERVERSETTINGS Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(SERVERSETTINGS, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(SERVERSETTINGS, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(SERVERSETTINGS, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(SERVERSETTINGS.Location.X * NEWSCALE, SERVERSETTINGS.Location.Y * NEWSCALE)
            End If
            If TypeOf SERVERSETTINGS Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(SERVERSETTINGS, MetroSet_UI.Controls.MetroSetComboBox).Font = New Font(SERVERSETTINGS.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(SERVERSETTINGS, MetroSet_UI.Controls.MetroSetComboBox).Height *= NEWSCALE : DirectCast(SERVERSETTINGS, MetroSet_UI.Controls.MetroSetComboBox).Width *= NEWSCALE
                DirectCast(SERVERSETTINGS, MetroSet_UI.Controls.MetroSetComboBox).Location = New Point(SERVERSETTINGS.Location.X * NEWSCALE, SERVERSETTINGS.Location.Y * NEWSCALE)
            End If
        Next
        ' This is the final tab-order walk, for text-box panels named PANELTEXTBOX_SERVER_ at any
        ' depth.
        Dim extraServerSettings As Control = Me.GetNextControl(Me, True)
        Do While extraServerSettings IsNot Nothing
            If TypeOf extraServerSettings Is Panel AndAlso extraServerSettings.Name.Contains("PANELTEXTBOX_SERVER_") Then
                SetContainer = extraServerSettings
                For Each PANELTEXTBOX As Control In SetContainer.Controls
                    If TypeOf PANELTEXTBOX Is TextBox Then
                        DirectCast(PANELTEXTBOX, TextBox).Font = New Font(PANELTEXTBOX.Font.FontFamily, APP_FONT_SIZE_B)
                        DirectCast(PANELTEXTBOX, TextBox).Height *= NEWSCALE : DirectCast(PANELTEXTBOX, TextBox).Width *= NEWSCALE
                    End If
                Next
            End If
            extraServerSettings = Me.GetNextControl(extraServerSettings, True)
        Loop
        ' App settings use the shared label, button and switch rules, and add picture boxes and
        ' track bars.
        SetContainer = TAB_CONTROL_MAIN_APP_SETTINGS
        For Each APPSETTINGS As Control In SetContainer.Controls
            If TypeOf APPSETTINGS Is Label Then
                DirectCast(APPSETTINGS, Label).Font = New Font(APPSETTINGS.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(APPSETTINGS, Label).Height *= NEWSCALE : DirectCast(APPSETTINGS, Label).Width *= NEWSCALE
                DirectCast(APPSETTINGS, Label).Location = New Point(APPSETTINGS.Location.X * NEWSCALE, APPSETTINGS.Location.Y * NEWSCALE)
            End If
            If TypeOf APPSETTINGS Is Label AndAlso APPSETTINGS.Name.Contains("_HEADER") Then
                ' As on the sound page, the header's size is the floor of the font just assigned
                ' above, so a size with a fraction loses it and whole sizes stay the same.
                DirectCast(APPSETTINGS, Label).Font = New Font(APPSETTINGS.Font.FontFamily, CInt(Math.Floor(APPSETTINGS.Font.Size)), FontStyle.Underline)
            End If
            If TypeOf APPSETTINGS Is Button Then
                DirectCast(APPSETTINGS, Button).Font = New Font(APPSETTINGS.Font.FontFamily, APP_FONT_SIZE_A)
                DirectCast(APPSETTINGS, Button).Height *= NEWSCALE : DirectCast(APPSETTINGS, Button).Width *= NEWSCALE
                DirectCast(APPSETTINGS, Button).Location = New Point(APPSETTINGS.Location.X * NEWSCALE, APPSETTINGS.Location.Y * NEWSCALE)
            End If
            If TypeOf APPSETTINGS Is PictureBox Then
                DirectCast(APPSETTINGS, PictureBox).Height *= NEWSCALE : DirectCast(APPSETTINGS, PictureBox).Width *= NEWSCALE
                DirectCast(APPSETTINGS, PictureBox).Location = New Point(APPSETTINGS.Location.X * NEWSCALE, APPSETTINGS.Location.Y * NEWSCALE)
            End If
            If TypeOf APPSETTINGS Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(APPSETTINGS, MetroSet_UI.Controls.MetroSetSwitch).Height *= NEWSCALE : DirectCast(APPSETTINGS, MetroSet_UI.Controls.MetroSetSwitch).Width *= NEWSCALE
                DirectCast(APPSETTINGS, MetroSet_UI.Controls.MetroSetSwitch).Location = New Point(APPSETTINGS.Location.X * NEWSCALE, APPSETTINGS.Location.Y * NEWSCALE)
            End If
            If TypeOf APPSETTINGS Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(APPSETTINGS, MetroSet_UI.Controls.MetroSetTrackBar).Height *= NEWSCALE : DirectCast(APPSETTINGS, MetroSet_UI.Controls.MetroSetTrackBar).Width *= NEWSCALE
                DirectCast(APPSETTINGS, MetroSet_UI.Controls.MetroSetTrackBar).Location = New Point(APPSETTINGS.Location.X * NEWSCALE, APPSETTINGS.Location.Y * NEWSCALE)
            End If
        Next
        ' The about page scales picture boxes, buttons and labels directly under it.
        SetContainer = TAB_CONTROL_MAIN_ABOUT
        For Each ABOUT_TAB As Control In SetContainer.Controls
            If TypeOf ABOUT_TAB Is PictureBox Then
                DirectCast(ABOUT_TAB, PictureBox).Height *= NEWSCALE : DirectCast(ABOUT_TAB, PictureBox).Width *= NEWSCALE
                DirectCast(ABOUT_TAB, PictureBox).Location = New Point(ABOUT_TAB.Location.X * NEWSCALE, ABOUT_TAB.Location.Y * NEWSCALE)
            End If
            If TypeOf ABOUT_TAB Is Button Then
                ' About-page buttons keep their own font size scaled and floored, in the same way
                ' as the form-level buttons: 10 points at a factor of 2 gives 20.
                DirectCast(ABOUT_TAB, Button).Font = New Font(ABOUT_TAB.Font.FontFamily, CInt(Math.Floor(ABOUT_TAB.Font.Size * NEWSCALE)))
                DirectCast(ABOUT_TAB, Button).Height *= NEWSCALE : DirectCast(ABOUT_TAB, Button).Width *= NEWSCALE
                DirectCast(ABOUT_TAB, Button).Location = New Point(ABOUT_TAB.Location.X * NEWSCALE, ABOUT_TAB.Location.Y * NEWSCALE)
            End If
            ' Labels here have their bounds scaled first and their font set second, and they take
            ' size B.
            If TypeOf ABOUT_TAB Is Label Then
                DirectCast(ABOUT_TAB, Label).Height *= NEWSCALE : DirectCast(ABOUT_TAB, Label).Width *= NEWSCALE
                DirectCast(ABOUT_TAB, Label).Font = New Font(ABOUT_TAB.Font.FontFamily, APP_FONT_SIZE_B)
                DirectCast(ABOUT_TAB, Label).Location = New Point(ABOUT_TAB.Location.X * NEWSCALE, ABOUT_TAB.Location.Y * NEWSCALE)
            End If
        Next
        ' Product panels are widened and moved while their height stays at its designer value, the
        ' same as the module list panels.
        SetContainer = TAB_CONTROL_MAIN_TELDEVIK_PRODS
        For Each PRODSZS As Control In SetContainer.Controls
            If TypeOf PRODSZS Is FlowLayoutPanel Then
                DirectCast(PRODSZS, FlowLayoutPanel).Height = PRODSZS.Height
                DirectCast(PRODSZS, FlowLayoutPanel).Width *= NEWSCALE
                DirectCast(PRODSZS, FlowLayoutPanel).Location = New Point(PRODSZS.Location.X * NEWSCALE, PRODSZS.Location.Y * NEWSCALE)
            End If
        Next
        ' The form is shown again only after every block has run, and only under the same
        ' condition that hid it at the top.
        If Not CBool(APP_STARTUP) Then MyBase.Show()
    End Sub
End Class
