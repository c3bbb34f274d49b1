' Draws a 3D pie chart on Chart_BUILD_STATS showing how the build's disk usage splits across five
' categories: core, aircraft, terrain, tech and campaign. The sizes come from the shared
' BUILD_TOTAL_* fields, which must already hold values CDbl can convert. Each stage is logged to
' TextBox_LOG_NEWUI. Both branches of BUILD_SELECTED run the same two-step sequence: reset and
' bind the data, then style the chart and apply the theme. The Else branch also makes the chart
' visible first. The second step depends on the series name set in the first.
Imports System
Imports System.Management
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'BUILD STATISTICS CHART - START

    Sub SCAN_BUILD_DETAILS_CHART()
        ' This is a string comparison against "True", so any other value, including Nothing, takes
        ' the Else branch.
        If BUILD_SELECTED = "True" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For Build Statistics") 'LOG OUTPUT TEXTBOX
            '_______________________________________________________________________________________________________________

            Dim sourceValue() As Double = {CDbl(BUILD_TOTAL_CORE_SIZE.ToString()), CDbl(BUILD_TOTAL_AIRCRAFT.ToString()), CDbl(BUILD_TOTAL_TERRAIN.ToString()), CDbl(BUILD_TOTAL_TECH.ToString()), CDbl(BUILD_TOTAL_CAMPAIGN.ToString())}
            ' DataBindXY pairs this array with sourceValue by index, so both must list the
            ' categories in the same order. For example, if BUILD_TOTAL_CORE_SIZE is 12.5, the
            ' first slice gets the label "Core Size: 12.5 GB" and the value 12.5. The CDbl
            ' conversions above sit outside any Try, so a non-numeric total throws out of the
            ' method before any chart work starts.
            Dim forLegendText() As String = {"Core Size: " & BUILD_TOTAL_CORE_SIZE & " GB", "Aircraft Modules: " & BUILD_TOTAL_AIRCRAFT & " GB", "Terrain Modules: " & BUILD_TOTAL_TERRAIN & " GB", "Tech. Modules: " & BUILD_TOTAL_TECH & " GB", "Campaign Modules: " & BUILD_TOTAL_CAMPAIGN & " GB"}
            ' The name stays Nothing if the first Try fails before it is assigned. The second Try
            ' then throws on Series(Nothing), which its own Catch logs.
            Dim series As String = Nothing
            ' Indexing ChartAreas(0) and Legends(0) needs at least one area and one legend defined
            ' on the control, and this runs outside the Try blocks.
            Dim chartArea As ChartArea = Chart_BUILD_STATS.ChartAreas(0)
            Dim legend As Legend = Chart_BUILD_STATS.Legends(0)

            Try
                'RESET ANY EXISTING CHART TO DRAW A NEW CHART
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING BUILD STATISTICS CHART") 'LOG OUTPUT TEXTBOX
                ' Clearing first lets the method be called repeatedly: adding "By Size" again
                ' while it exists would throw on the duplicate name, and titles would otherwise
                ' pile up.
                Chart_BUILD_STATS.Series.Clear()
                Chart_BUILD_STATS.Titles.Clear()
                'SET CHART VALUE
                '>------------------------------------------------------------------------------------------------------------<
                series = "By Size"
                Chart_BUILD_STATS.Series.Add(series)
                ' The strings become each point's X label, which the pie legend displays, and the
                ' doubles set the slice sizes.
                Chart_BUILD_STATS.Series(series).Points.DataBindXY(forLegendText, sourceValue)
                chartArea.BackColor = Color.Transparent
                chartArea.ShadowColor = Color.Transparent
                chartArea.Area3DStyle.Enable3D = True
                legend.BackColor = Color.Transparent
                Chart_BUILD_STATS.Legends(0).BackColor = Color.Transparent
                '>------------------------------------------------------------------------------------------------------------<
            Catch ex As Exception
                ' A failure here is only logged; execution falls through to the styling Try
                ' regardless.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART BUILD STATISTICS RESET FAILED") 'LOG OUTPUT TEXTBOX
            End Try
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR BUILD STATISTICS") 'LOG OUTPUT TEXTBOX
                ' The series is looked up again by the variable, so this only works if the first
                ' Try got as far as adding it.
                Chart_BUILD_STATS.Series(series).ChartType = DataVisualization.Charting.SeriesChartType.Pie
                ' This refers to the area by the name "ChartArea1" rather than by index. It
                ' assumes the first area carries that name; otherwise the lookup throws and the
                ' styling Catch handles it.
                Chart_BUILD_STATS.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
                Dim title As DataVisualization.Charting.Title = Chart_BUILD_STATS.Titles.Add("Build Stats By Size")
                ' The binary If falls back to Color.Empty when THEME_TEXT_COLOR is Nothing.
                title.ForeColor = If(THEME_TEXT_COLOR, Color.Empty)
                title.BackColor = Color.Transparent
                title.Font = New Font("Segoe UI", 11, FontStyle.Regular Or FontStyle.Bold)
                title.BorderColor = Color.Transparent

                ' The legend is the only place the category names and GB sizes appear, because
                ' slice labels are disabled below.
                Chart_BUILD_STATS.Legends(0).Enabled = True
                Chart_BUILD_STATS.Legends(0).BackColor = Color.Transparent
                Chart_BUILD_STATS.Legends(0).ForeColor = If(THEME_TEXT_COLOR, Color.Empty)
                Chart_BUILD_STATS.Legends(0).TitleForeColor = If(THEME_TEXT_COLOR, Color.Empty)

                ' The PieLabelStyle custom property set to Disabled stops names being drawn on the
                ' slices themselves.
                Chart_BUILD_STATS.Series(series)("PieLabelStyle") = "Disabled"
                ' The series name is written literally here but through the variable on the line
                ' above, so renaming the series means changing both.
                Chart_BUILD_STATS.Series("By Size").IsValueShownAsLabel = True
                ' Called after all the settings above, so any properties it assigns take
                ' precedence over them.
                MODULE_CHART_THEME()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER COMPLETE") 'LOG OUTPUT TEXTBOX
                '>------------------------------------------------------------------------------------------------------------<
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED") 'LOG OUTPUT TEXTBOX
            End Try
            '_______________________________________________________________________________________________________________
        Else 'CHECKS IF INSTALLED/BUILD STATISTICS IS INVISIBLE ON ENTRY

            ' From here the branch repeats the first one step for step. Any change made to one
            ' copy needs the same change in the other.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For Build Statistics") 'LOG OUTPUT TEXTBOX
            '_______________________________________________________________________________________________________________

            Dim sourceValue() As Double = {CDbl(BUILD_TOTAL_CORE_SIZE.ToString()), CDbl(BUILD_TOTAL_AIRCRAFT.ToString()), CDbl(BUILD_TOTAL_TERRAIN.ToString()), CDbl(BUILD_TOTAL_TECH.ToString()), CDbl(BUILD_TOTAL_CAMPAIGN.ToString())}
            Dim forLegendText() As String = {"Core Size: " & BUILD_TOTAL_CORE_SIZE & " GB", "Aircraft Modules: " & BUILD_TOTAL_AIRCRAFT & " GB", "Terrain Modules: " & BUILD_TOTAL_TERRAIN & " GB", "Tech. Modules: " & BUILD_TOTAL_TECH & " GB", "Campaign Modules: " & BUILD_TOTAL_CAMPAIGN & " GB"}
            Dim series As String = Nothing
            Dim chartArea As ChartArea = Chart_BUILD_STATS.ChartAreas(0)
            Dim legend As Legend = Chart_BUILD_STATS.Legends(0)
            ' This is the only extra step in this branch: the chart is made visible before its
            ' contents are rebuilt.
            Chart_BUILD_STATS.Visible = True

            Try
                'RESET ANY EXISTING CHART TO DRAW A NEW CHART
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING BUILD STATISTICS CHART") 'LOG OUTPUT TEXTBOX
                ' As in the first branch, clearing prevents a duplicate-name error on Series.Add
                ' and stacked titles on repeat calls.
                Chart_BUILD_STATS.Series.Clear()
                Chart_BUILD_STATS.Titles.Clear()
                'SET CHART VALUE
                '>------------------------------------------------------------------------------------------------------------<
                series = "By Size"
                Chart_BUILD_STATS.Series.Add(series)
                ' The labels and sizes are bound index by index, exactly as in the first branch.
                Chart_BUILD_STATS.Series(series).Points.DataBindXY(forLegendText, sourceValue)
                chartArea.BackColor = Color.Transparent
                chartArea.ShadowColor = Color.Transparent
                chartArea.Area3DStyle.Enable3D = True
                legend.BackColor = Color.Transparent
                Chart_BUILD_STATS.Legends(0).BackColor = Color.Transparent
                '>------------------------------------------------------------------------------------------------------------<
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART BUILD STATISTICS RESET FAILED") 'LOG OUTPUT TEXTBOX
            End Try
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR BUILD STATISTICS") 'LOG OUTPUT TEXTBOX
                ' This relies on the series added in the Try above. If that step failed, this
                ' throws and the Catch logs it.
                Chart_BUILD_STATS.Series(series).ChartType = DataVisualization.Charting.SeriesChartType.Pie
                Chart_BUILD_STATS.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
                Dim title As DataVisualization.Charting.Title = Chart_BUILD_STATS.Titles.Add("Build Stats By Size")
                title.ForeColor = If(THEME_TEXT_COLOR, Color.Empty)
                title.BackColor = Color.Transparent
                title.Font = New Font("Segoe UI", 11, FontStyle.Regular Or FontStyle.Bold)
                title.BorderColor = Color.Transparent

                Chart_BUILD_STATS.Legends(0).Enabled = True
                Chart_BUILD_STATS.Legends(0).BackColor = Color.Transparent
                Chart_BUILD_STATS.Legends(0).ForeColor = If(THEME_TEXT_COLOR, Color.Empty)
                Chart_BUILD_STATS.Legends(0).TitleForeColor = If(THEME_TEXT_COLOR, Color.Empty)

                Chart_BUILD_STATS.Series(series)("PieLabelStyle") = "Disabled"
                Chart_BUILD_STATS.Series("By Size").IsValueShownAsLabel = True
                ' The theme runs last here too, so its settings win over those made above.
                MODULE_CHART_THEME()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER COMPLETE") 'LOG OUTPUT TEXTBOX
                '>------------------------------------------------------------------------------------------------------------<
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED") 'LOG OUTPUT TEXTBOX
            End Try
            '_______________________________________________________________________________________________________________
        End If

        ' This runs after either branch, whether or not the chart was built. Show sets the control
        ' visible, so the chart appears even if building it failed.
        Try
            Chart_BUILD_STATS.Show()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER FAIL") 'LOG OUTPUT TEXTBOX
        End Try

    End Sub

    'BUILD STATISTICS CHART - END

End Class
