' Draws the current preset's seven hardware-load values as a 3D chart, and lets the user pick a
' colour theme from a popup menu. Each theme menu handler puts a theme name in the shared THEME
' field, saves it to user settings and calls THEME_APPLY_FUNCTION. That routine picks the matching
' SET_THEME routine, redraws the chart for whichever tab is showing, then either reshows the main
' form or restyles the mini form. The chart routine reads THEME_SWITCH_ON_COLOR and
' THEME_TEXT_COLOR every time it runs, not once.
Imports System.ComponentModel
Imports MetroSet_UI
Imports System.Management
Imports MetroSet_UI.Extensions


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Tab page that THEME_APPLY_FUNCTION compares with the main tab control's selection to decide
    ''' whether to redraw the module chart.
    ''' </summary>
    Friend WithEvents TAB_CONTROL_MAIN_MODULES As MetroSet_UI.Child.MetroSetSetTabPage


    ''' <summary>
    ''' Declared without a type, so it is an Object holding the theme name that the menu handlers
    ''' assign and the dispatch compares with strings; while it is Nothing, no theme branch matches.
    ''' </summary>
    Private THEME

    ''' <summary>
    ''' Both branches bind the same seven preset values to the "Preset" series and style the chart
    ''' identically; they differ only in category labels, which are blank when BUILD_SELECTED is the
    ''' string "True" and CPU through DISK I/O otherwise. Every chart call sits inside a Try with an
    ''' empty Catch, so a missing series, area or legend stops styling silently at that point.
    ''' </summary>
    Sub SCAN_PRESET_RESOURCE_DETAILS_CHART_UPDATE()


        If BUILD_SELECTED = "True" Then

            ' Each value goes to a string and then back to Double by implicit conversion, e.g. 42
            ' becomes "42" and then 42.0; this runs outside the Try blocks, so a failed conversion
            ' propagates to the caller.
            Dim values() As Double = {PRESET_CPU.ToString, PRESET_SYS_MEM.ToString, PRESET_GPU.ToString, PRESET_GPU_MEM.ToString, PRESET_GPU_RND.ToString, PRESET_GPU_SHD.ToString, PRESET_HDD.ToString}
            ' An upper bound of 6 gives seven entries, matching the seven values; DataBindXY pairs
            ' names and values by index.
            Dim names As String() = New String(6) {"", "", "", "", "", "", ""}
            Dim RESOURCES As String = Nothing

            ' Area and legend are cached by index 0 here, while the second Try addresses the area
            ' by the name ChartArea1.
            Dim CHART_AREA As System.Windows.Forms.DataVisualization.Charting.ChartArea = OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas(0)
            Dim CHART_LEGEND As System.Windows.Forms.DataVisualization.Charting.Legend = OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0)


            Try
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles.Clear()
                RESOURCES = "Preset"
                ' DataBindXY replaces the series' points with one point per name/value pair, in
                ' array order.
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(RESOURCES).Points.DataBindXY(names, values)
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(RESOURCES).IsVisibleInLegend = False
                ' Bar colour comes from the current theme colour at draw time.
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(RESOURCES).Color = THEME_SWITCH_ON_COLOR

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).BackColor = Color.Transparent

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.BackColor = Color.Transparent

                CHART_AREA.ShadowColor = Color.Transparent
                CHART_AREA.BackColor = Color.Transparent
                CHART_LEGEND.BackColor = Color.Transparent

            Catch ex As Exception
            End Try

            ' Kept apart from the first Try so axis and legend styling is still attempted if
            ' binding the data failed.
            Try


                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.LineColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = THEME_TEXT_COLOR


                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series("Preset").IsValueShownAsLabel = False
                ' The count check is needed because the first Try clears Titles; indexing an empty
                ' collection would throw and skip the legend lines below.
                If OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles.Count > 0 Then OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles(0).Visible = False
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).Enabled = False

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).BackColor = Color.Transparent

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).ForeColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).TitleForeColor = THEME_TEXT_COLOR

            Catch ex As Exception
            End Try

        Else


            ' Same values as the other branch, converted the same way.
            Dim values() As Double = {PRESET_CPU.ToString, PRESET_SYS_MEM.ToString, PRESET_GPU.ToString, PRESET_GPU_MEM.ToString, PRESET_GPU_RND.ToString, PRESET_GPU_SHD.ToString, PRESET_HDD.ToString}
            ' Labels line up with the values by position: CPU with PRESET_CPU, RAM with
            ' PRESET_SYS_MEM, and so on down to DISK I/O with PRESET_HDD.
            Dim names As String() = {"CPU", "RAM", "GPU", "VRAM", "RENDER", "SHADER", "DISK I/O"}
            Dim RESOURCES As String = Nothing

            Dim CHART_AREA As System.Windows.Forms.DataVisualization.Charting.ChartArea = OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas(0)
            Dim CHART_LEGEND As System.Windows.Forms.DataVisualization.Charting.Legend = OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0)

            ' Same binding and transparency steps as the blank-label branch.
            Try
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles.Clear()
                RESOURCES = "Preset"
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(RESOURCES).Points.DataBindXY(names, values)
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(RESOURCES).IsVisibleInLegend = False
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(RESOURCES).Color = THEME_SWITCH_ON_COLOR

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).BackColor = Color.Transparent

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.BackColor = Color.Transparent

                CHART_AREA.ShadowColor = Color.Transparent
                CHART_AREA.BackColor = Color.Transparent
                CHART_LEGEND.BackColor = Color.Transparent

            Catch ex As Exception
            End Try

            ' Same axis colouring and legend hiding as the blank-label branch.
            Try


                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.LineColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = THEME_TEXT_COLOR


                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series("Preset").IsValueShownAsLabel = False
                If OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles.Count > 0 Then OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles(0).Visible = False
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).Enabled = False

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).BackColor = Color.Transparent

                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).ForeColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).TitleForeColor = THEME_TEXT_COLOR

            Catch ex As Exception
            End Try
        End If

    End Sub


    ''' <summary>
    ''' The menu is shown and hidden once before the final Show, which opens it at 10 pixels right
    ''' and down from the button's top-left corner, in the button's client coordinates.
    ''' </summary>
    Private Sub SETTINGS_THEME_APPLY_Click(sender As Object, e As EventArgs) Handles SETTINGS_THEME_APPLY.Click

        THEMES_MENU.Show()
        THEMES_MENU.Hide()
        THEMES_MENU.Show(SETTINGS_THEME_APPLY, New Point(10, 10))

    End Sub

    ''' <summary>
    ''' Runs in a fixed order: hide the main form unless the mini form is up, apply the named theme,
    ''' redraw the visible tab's chart, then reshow the main form or restyle the mini form.
    ''' </summary>
    Private Sub THEME_APPLY_FUNCTION()


        ' The main form stays hidden while the theme is applied, but only when the mini form is
        ' not showing; the final block reverses this.
        If FORM_MINI.Visible = False Then
            Me.Hide()
        End If

        ' Matches must be exact to the strings the menu handlers assign; an unknown name changes
        ' no theme but still redraws the charts and reshows the form.
        If THEME = "Light" Then
            SET_THEME_LIGHT()

        ElseIf THEME = "Dark" Then
            SET_THEME_DARK()


        ElseIf THEME = "Navy" Then
            SET_THEME_NAVY()


        ElseIf THEME = "Army" Then
            SET_THEME_ARMY()


        ElseIf THEME = "USAF" Then
            SET_THEME_USAF()

        ElseIf THEME = "MATRIX" Then
            SET_THEME_MATRIX()

        ElseIf THEME = "ED MSN EDITOR" Then
            SET_THEME_ED_MSN_EDITOR()

        ElseIf THEME = "TRON" Then
            SET_THEME_TRON()

        ElseIf THEME = "SOFT BLUE" Then
            SET_THEME_SOFT_BLUE()

        ElseIf THEME = "STEEL" Then
            SET_THEME_STEEL()

        ElseIf THEME = "TPS" Then
            ' The stored name "TPS" maps to the TPSGREY routine, so the name and the routine name
            ' differ.
            SET_THEME_TPSGREY()

        ElseIf THEME = "USNF" Then
            SET_THEME_USNF()

        ElseIf THEME = "TEAM RED" Then
            SET_THEME_TEAMRED()

        ElseIf THEME = "MASTERCHIEF 117" Then
            SET_THEME_MASTERCHIEF_117()

        ElseIf THEME = "THUNDERBIRDS" Then
            ' "THUNDERBIRDS" maps to SET_THEME_USAF_TB, not to the plain USAF theme.
            SET_THEME_USAF_TB()

        ElseIf THEME = "ED_LAUNCHER" Then
            SET_THEME_ED_LAUNCHER()

        End If

        ' The module chart is redrawn for the modules tab, the builds tab, and the home tab when
        ' its modules sub-tab is selected.
        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_MODULES Then
            MODULE_SCAN_CHART()
        End If

        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_BUILDS Then
            MODULE_SCAN_CHART()
        End If

        ' On the home tab the chart is redrawn only if the information control is on its modules
        ' page.
        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MODULE_HOME Then
            If TAB_CONTROL_INFORMATION.SelectedTab Is TAB_CONTROL_INFORMATION_MODULES Then
                MODULE_SCAN_CHART()
            End If
        End If

        ' The preset editor tab calls SCAN_PRESET_RESOURCE_DETAILS_CHART, not the _UPDATE routine
        ' defined in this file.
        If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
            SCAN_PRESET_RESOURCE_DETAILS_CHART()
        End If

        ' This pairs with the hide at the start, so the main form comes back only if it was hidden
        ' there.
        If FORM_MINI.Visible = False Then
            MyBase.Show()
        Else

            If FORM_MINI.Visible = True Then
                ' With the mini form showing, the main form was never hidden, so only the mini
                ' form's theme is refreshed and repainted.
                SET_THEME_MINI()
                FORM_MINI.Update()
            End If
        End If
    End Sub

    Private Sub THEMES_MENU_NAME_TextChanged(Sender As Object, e As EventArgs) _
        Handles SETTINGS_APP_THEME.TextChanged
        ' Keeps the menu's current-theme caption in step with the settings theme text whenever
        ' that text changes.
        THEMES_MENU_CURRENT.Text = SETTINGS_APP_THEME.Text

    End Sub

    ''' <summary>
    ''' Each theme handler follows the same order: set THEME, persist it to THEME_MODE and save,
    ''' then apply, so the choice is stored even if applying it fails.
    ''' </summary>
    Private Sub THEMES_MENU_LIGHT_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_LIGHT.Click

        THEME = "Light"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_DARK_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_DARK.Click

        THEME = "Dark"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    ''' <summary>
    ''' Uses an underscore, unlike "ED MSN EDITOR", and must be spelled exactly as in the dispatch.
    ''' </summary>
    Private Sub THEMES_MENU_EDLAUNCHER_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_EDLAUNCHER.Click

        THEME = "ED_LAUNCHER"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()

        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_ARMY_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_ARMY.Click

        THEME = "Army"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    ''' <summary>
    ''' Despite the menu item's name, this handler selects the "Navy" theme.
    ''' </summary>
    Private Sub THEMES_MENU_BAJT_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_BAJT.Click

        THEME = "Navy"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_TRON_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_TRON.Click

        THEME = "TRON"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_USAF_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_USAF.Click

        THEME = "USAF"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()

        THEME_APPLY_FUNCTION()

    End Sub

    ''' <summary>
    ''' Stored as "MATRIX", which the dispatch compares against in upper case.
    ''' </summary>
    Private Sub THEMES_MENU_THEMATRIX_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_THEMATRIX.Click

        THEME = "MATRIX"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_MISSIONEDITOR_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_MISSIONEDITOR.Click

        THEME = "ED MSN EDITOR"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_SOFTBLUE_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_SOFTBLUE.Click

        THEME = "SOFT BLUE"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_STEEL_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_STEEL.Click

        THEME = "STEEL"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_TPSGREY_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_TPSGREY.Click

        THEME = "TPS"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    ''' <summary>
    ''' The stored name "THUNDERBIRDS" is what selects SET_THEME_USAF_TB in the dispatch.
    ''' </summary>
    Private Sub THEMES_MENU_USAF_TB_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_USAF_TB.Click

        THEME = "THUNDERBIRDS"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_CLASSICUSNF_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_CLASSICUSNF.Click

        THEME = "USNF"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    Private Sub THEMES_MENU_TEAMRED_Click(sender As Object, e As EventArgs) Handles THEMES_MENU_TEAMRED.Click

        THEME = "TEAM RED"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub

    ''' <summary>
    ''' The name includes a space and digits, and must match the dispatch string exactly.
    ''' </summary>
    Private Sub THEMES_MENU_MASTERCHIEF117_Click(sender As Object, e As EventArgs) _
        Handles THEMES_MENU_MASTERCHIEF117.Click

        THEME = "MASTERCHIEF 117"
        My.Settings.THEME_MODE = THEME
        My.Settings.Save()


        THEME_APPLY_FUNCTION()

    End Sub


End Class
