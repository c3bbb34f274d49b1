' Draws a seven-bar hardware profile of the current preset on a chart, and switches the form's
' color theme. SCAN_PRESET_RESOURCE_DETAILS_CHART_UPDATE reads the PRESET_ values into doubles and
' binds them to the "Preset" series. It then colors the chart from THEME_SWITCH_ON_COLOR and
' THEME_TEXT_COLOR. The theme combo box and the context-menu items write a key into the shared
' THEME string and save My.Settings. The menu items then call THEME_APPLY_FUNCTION, which hides
' the form, runs the matching SET_THEME_ routine, refreshes any visible charts and shows the form
' again.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' Declaring data variables

    'PERFORMANCE LOGGING
    Public Sub SCAN_PRESET_RESOURCE_DETAILS_CHART_UPDATE()
        ' Only the exact string "True" takes this branch, which binds blank category labels. The
        ' Else branch binds named labels. Apart from the labels, the two branches do the same
        ' steps.
        If BUILD_SELECTED = "True" Then

            'CHART NEEDS VALUES < 1000. COLLECT LINE SERIES
            Dim valuesToPlot As Double() = {CType(PRESET_CPU.ToString, Double), CType(PRESET_SYS_MEM.ToString, Double), CType(PRESET_GPU.ToString, Double), CType(PRESET_GPU_MEM.ToString, Double), CType(PRESET_GPU_RND.ToString, Double), CType(PRESET_GPU_SHD.ToString, Double), CType(PRESET_HDD.ToString, Double)}
            ' There are seven empty labels, one per value, so each value still gets its own point
            ' but the X axis shows no category names.
            Dim xxseriesmarkers As String() = {"", "", "", "", "", "", ""}
            Dim seriesies As String = Nothing
            ' These lines assume the chart already has at least one chart area and one legend. If
            ' either is missing, the error is thrown here, outside the Try blocks.
            Dim ChartArea1 As ChartArea = Chart_PRESET_HARDWARE_PROFILE.ChartAreas(0)
            Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = Chart_PRESET_HARDWARE_PROFILE.Legends(0)

            ' Any failure in this block, such as a missing "Preset" series, is swallowed. The
            ' steps after the failing line are skipped, and the chart keeps whatever it showed
            ' before.
            Try
                Chart_PRESET_HARDWARE_PROFILE.Titles.Clear()

                seriesies = "Preset"
                ' DataBindXY replaces the series' points with these seven, so calling this routine
                ' again does not pile up old points.
                Chart_PRESET_HARDWARE_PROFILE.Series(seriesies).Points.DataBindXY(xxseriesmarkers, valuesToPlot)
                Chart_PRESET_HARDWARE_PROFILE.Series(seriesies).IsVisibleInLegend = False
                ' The bar color is read from THEME_SWITCH_ON_COLOR at the moment of the call.
                ' After a theme change, the bars only follow the new color once this code runs
                ' again.
                Chart_PRESET_HARDWARE_PROFILE.Series(seriesies).Color = THEME_SWITCH_ON_COLOR
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).BackColor = Color.Transparent
                Chart_PRESET_HARDWARE_PROFILE.BackColor = Color.Transparent
                ChartArea1.ShadowColor = Color.Transparent
                ChartArea1.BackColor = Color.Transparent
                Legend3.BackColor = Color.Transparent


            Catch ex As Exception

            End Try

            ' This styling block is separate from the binding block, so the axis and legend colors
            ' are still applied even if binding failed.
            Try
                ' The area is looked up by the name "ChartArea1" here but by index 0 above. If the
                ' name differs, this block stops at its first line.
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = THEME_TEXT_COLOR
                ' Value labels are turned off and the legend is disabled, so the only text left on
                ' the chart is the Y axis labels, drawn in THEME_TEXT_COLOR.
                Chart_PRESET_HARDWARE_PROFILE.Series("Preset").IsValueShownAsLabel = False
                If Chart_PRESET_HARDWARE_PROFILE.Titles.Count > 0 Then Chart_PRESET_HARDWARE_PROFILE.Titles(0).Visible = False
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).Enabled = False
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).BackColor = Color.Transparent
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).ForeColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).TitleForeColor = THEME_TEXT_COLOR
            Catch ex As Exception

            End Try

        Else


            'CHART NEEDS VALUES < 1000. COLLECT LINE SERIES
            Dim valuesToPlot As Double() = {CType(PRESET_CPU.ToString, Double), CType(PRESET_SYS_MEM.ToString, Double), CType(PRESET_GPU.ToString, Double), CType(PRESET_GPU_MEM.ToString, Double), CType(PRESET_GPU_RND.ToString, Double), CType(PRESET_GPU_SHD.ToString, Double), CType(PRESET_HDD.ToString, Double)}
            ' These names line up with valuesToPlot by position. For example, index 4, "RENDER",
            ' is the bar for PRESET_GPU_RND, and index 6, "DISK I/O", is the bar for PRESET_HDD.
            Dim xxseriesmarkers As String() = {"CPU", "RAM", "GPU", "VRAM", "RENDER", "SHADER", "DISK I/O"}
            Dim seriesies As String = Nothing
            Dim ChartArea1 As ChartArea = Chart_PRESET_HARDWARE_PROFILE.ChartAreas(0)
            Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = Chart_PRESET_HARDWARE_PROFILE.Legends(0)

            ' This block matches the first branch step for step. Errors are swallowed here too,
            ' leaving the chart as it was.
            Try
                Chart_PRESET_HARDWARE_PROFILE.Titles.Clear()

                seriesies = "Preset"
                Chart_PRESET_HARDWARE_PROFILE.Series(seriesies).Points.DataBindXY(xxseriesmarkers, valuesToPlot)
                Chart_PRESET_HARDWARE_PROFILE.Series(seriesies).IsVisibleInLegend = False
                Chart_PRESET_HARDWARE_PROFILE.Series(seriesies).Color = THEME_SWITCH_ON_COLOR
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).BackColor = Color.Transparent
                Chart_PRESET_HARDWARE_PROFILE.BackColor = Color.Transparent
                ChartArea1.ShadowColor = Color.Transparent
                ChartArea1.BackColor = Color.Transparent
                Legend3.BackColor = Color.Transparent


            Catch ex As Exception

            End Try

            ' As in the first branch, the styling runs on its own even if the binding block above
            ' failed.
            Try
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.Series("Preset").IsValueShownAsLabel = False
                If Chart_PRESET_HARDWARE_PROFILE.Titles.Count > 0 Then Chart_PRESET_HARDWARE_PROFILE.Titles(0).Visible = False
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).Enabled = False
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).BackColor = Color.Transparent
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).ForeColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).TitleForeColor = THEME_TEXT_COLOR
            Catch ex As Exception

            End Try


        End If

    End Sub

    'THEME SELECTION 
    Private Sub Button_THEME_APPLY_Click(sender As Object, e As EventArgs) Handles Button_THEME_APPLY.Click
        ' The menu opens at the button's top-left corner. Clicking the button changes nothing by
        ' itself; the theme only changes when one of the menu items below is clicked.
        ContextMenuStrip_THEMES.Show(Button_THEME_APPLY, New Point(0, 0))
    End Sub
    ''' <summary>
    ''' Each branch does the same four steps and differs only in which SET_THEME_ routine it calls.
    ''' A THEME value that matches no branch does nothing and leaves the form visible. Nothing here
    ''' catches exceptions, so Me.Show only runs if every call before it returns normally.
    ''' </summary>
    Private Sub THEME_APPLY_FUNCTION()
        If THEME = "Light" Then
            ' The form is hidden before the new theme is applied and shown again at the end of the
            ' branch.
            Me.Hide()
            SET_THEME_LIGHT()
            ' The chart refreshes run after SET_THEME_LIGHT, so they see whatever that routine
            ' changed. MODULE_CHART_THEME can run up to three times in one apply, once for each
            ' visible chart.
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "Dark" Then
            ' This is the same sequence as the Light branch, with SET_THEME_DARK.
            Me.Hide()
            SET_THEME_DARK()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "Navy" Then
            ' The key "Navy" comes from the label "BLUE ANGELS" in the combo box and its menu
            ' item.
            Me.Hide()
            SET_THEME_NAVY()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "Army" Then
            Me.Hide()
            SET_THEME_ARMY()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "USAF" Then
            ' The key "USAF" comes from the label "AIRFORCE BLUE".
            Me.Hide()
            SET_THEME_USAF()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "MATRIX" Then
            Me.Hide()
            SET_THEME_MATRIX()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "ED MSN EDITOR" Then
            ' The key "ED MSN EDITOR" comes from the label "MISSION EDITOR".
            Me.Hide()
            SET_THEME_ED_MSN_EDITOR()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "TRON" Then
            Me.Hide()
            SET_THEME_TRON()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "SOFT BLUE" Then
            Me.Hide()
            SET_THEME_SOFT_BLUE()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "STEEL" Then
            Me.Hide()
            SET_THEME_STEEL()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "USNF" Then
            ' The key "USNF" comes from the label "CLASSIC USNF".
            Me.Hide()
            SET_THEME_USNF()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        ElseIf THEME = "TEAM RED" Then
            ' The key "TEAM RED" maps to SET_THEME_TEAMRED, with no space in the routine name.
            Me.Hide()
            SET_THEME_TEAMRED()
            If MODULE_CHART_TYPE.Visible = True Then
                MODULE_SCAN_CHART()
            End If
            If Chart_BUILD_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_USER_STATS.Visible = True Then
                MODULE_CHART_THEME()
            End If
            If Chart_PRESET_HARDWARE_PROFILE.Visible = True Then
                MODULE_CHART_THEME()
            End If

            Me.Show()
        End If
    End Sub
    ''' <summary>
    ''' Maps each display label to its internal THEME key and saves settings, without applying the
    ''' theme. For example, "ARMY OLIVE" becomes "Army" and "THE MATRIX" becomes "MATRIX". A
    ''' selection not in this list leaves THEME unchanged. These pairs must match the ones in the
    ''' menu handlers and the keys tested in THEME_APPLY_FUNCTION.
    ''' </summary>
    Private Sub MetroSetComboBox_THEME_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_THEME.SelectedIndexChanged
        If MetroSetComboBox_THEME.SelectedItem = "LIGHT" Then
            THEME = "Light"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "DARK" Then
            THEME = "Dark"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "BLUE ANGELS" Then
            THEME = "Navy"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "ARMY OLIVE" Then
            THEME = "Army"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "TRON" Then
            THEME = "TRON"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "AIRFORCE BLUE" Then
            THEME = "USAF"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "THE MATRIX" Then
            THEME = "MATRIX"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "MISSION EDITOR" Then
            THEME = "ED MSN EDITOR"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "SOFT BLUE" Then
            THEME = "SOFT BLUE"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "STEEL" Then
            THEME = "STEEL"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "CLASSIC USNF" Then
            THEME = "USNF"
            My.Settings.Save()
        ElseIf MetroSetComboBox_THEME.SelectedItem = "TEAM RED" Then
            THEME = "TEAM RED"
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' The order is: sync the combo label, set the key, save, then apply. If assigning SelectedItem
    ''' raises the combo's SelectedIndexChanged, that handler writes the same key, so THEME ends up
    ''' the same either way.
    ''' </summary>
    Private Sub THEME_LIGHT_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_LIGHT_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "LIGHT"
        THEME = "Light"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    ''' <summary>
    ''' This follows the same pattern, pairing the label "DARK" with the key "Dark".
    ''' </summary>
    Private Sub THEME_DARK_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_DARK_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "DARK"
        THEME = "Dark"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    Private Sub THEME_ARMY_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_ARMY_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "ARMY OLIVE"
        THEME = "Army"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    ''' <summary>
    ''' This handler pairs the label "BLUE ANGELS" with the key "Navy", which selects
    ''' SET_THEME_NAVY.
    ''' </summary>
    Private Sub THEME_USN_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_USN_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "BLUE ANGELS"
        THEME = "Navy"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    Private Sub THEME_TRON_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_TRON_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "TRON"
        THEME = "TRON"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    Private Sub THEME_USAF_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_USAF_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "AIRFORCE BLUE"
        THEME = "USAF"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    Private Sub THEME_MATRIX_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_MATRIX_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "THE MATRIX"
        THEME = "MATRIX"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    ''' <summary>
    ''' The key "ED MSN EDITOR" has to match the string tested in THEME_APPLY_FUNCTION exactly, or
    ''' the apply does nothing.
    ''' </summary>
    Private Sub THEME_MSNEDTR_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_MSNEDTR_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "MISSION EDITOR"
        THEME = "ED MSN EDITOR"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    Private Sub THEME_SOFTBLUE_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_SOFTBLUE_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "SOFT BLUE"
        THEME = "SOFT BLUE"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    Private Sub THEME_STEEL_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_STEEL_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "STEEL"
        THEME = "STEEL"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    ''' <summary>
    ''' This handler pairs the label "CLASSIC USNF" with the key "USNF".
    ''' </summary>
    Private Sub THEME_USNF_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_USNF_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "CLASSIC USNF"
        THEME = "USNF"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub
    ''' <summary>
    ''' Label and key are both "TEAM RED". The apply step then calls SET_THEME_TEAMRED and refreshes
    ''' the visible charts.
    ''' </summary>
    Private Sub THEME_TEAMRED_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles THEME_TEAMRED_ToolStripMenuItem.Click
        MetroSetComboBox_THEME.SelectedItem = "TEAM RED"
        THEME = "TEAM RED"
        My.Settings.Save()
        THEME_APPLY_FUNCTION()
    End Sub

End Class
