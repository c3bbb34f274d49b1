' Draws a 3D pie chart of eight user profile folder sizes on BUILD_MANAGEMENT_USER_STATS_CHART and
' logs each stage to HOME_LOG_TEXTBOX. The sizes come from the eight SG_*_SIZE string fields,
' which must be filled before SCAN_USER_DETAILS_CHART runs. Each size becomes both a Double slice
' value and a label ending in " GB". Every call clears and rebuilds the chart's series and title,
' so the method can be called repeatedly. BUILD_SELECTED only decides the title text and whether
' the chart is shown before the rebuild; both paths show it at the end.
Imports System.Drawing.Drawing2D
Imports Newtonsoft
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Folder sizes in gigabytes, kept as text. Each must hold a number that converts to Double,
    ''' because the chart code uses them both as slice values and inside the label text.
    ''' </summary>
    Dim SG_CONFIG_SIZE As String
    Dim SG_SHADER_SIZE As String
    Dim SG_LOGS_SIZE As String
    Dim SG_MISS_SIZE As String
    Dim SG_SCRSHT_SIZE As String
    Dim SG_TRACK_SIZE As String
    Dim SG_LIVERY_SIZE As String
    Dim SG_USERMODS_SIZE As String

    ''' <summary>
    ''' The work runs in two separately guarded steps, reset and build. A failure in one step is
    ''' logged and does not stop the next step or the final Show.
    ''' </summary>
    Sub SCAN_USER_DETAILS_CHART()
        If BUILD_SELECTED = "True" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For User Profile Statistics")


            ' Builds eight slice values (upper bound 7) in the same order as labels, so index i
            ' here pairs with index i there. Each string converts implicitly to Double, so "2.5"
            ' becomes 2.5. A field left Nothing, or holding text that is not numeric, throws here.
            ' This happens before any Try, so the method ends with no failure line in the log.
            Dim xPoints As Double() = New Double(7) {SG_CONFIG_SIZE.ToString, SG_SHADER_SIZE.ToString, SG_LOGS_SIZE.ToString, SG_MISS_SIZE.ToString, SG_SCRSHT_SIZE.ToString, SG_TRACK_SIZE.ToString, SG_LIVERY_SIZE.ToString, SG_USERMODS_SIZE.ToString}
            ' With SG_CONFIG_SIZE = "2.5", the first label reads "Config Folder: 2.5 GB".
            Dim labels As String() = New String(7) {"Config Folder: " & SG_CONFIG_SIZE & " GB", "Shader Folders: " & SG_SHADER_SIZE & " GB", "Logs Folder: " & SG_LOGS_SIZE & " GB", "Missions Folder: " & SG_MISS_SIZE & " GB", "Scrnshots Folder: " & SG_SCRSHT_SIZE & " GB", "Tracks Folder: " & SG_TRACK_SIZE & " GB", "Liveries Folder: " & SG_LIVERY_SIZE & " GB", "User Mods Folder: " & SG_USERMODS_SIZE & " GB"}
            ' Stays Nothing until the first Try assigns it. If that Try fails before the
            ' assignment, every Series(newSeriesName) lookup in the second Try throws and lands in
            ' its Catch.
            Dim newSeriesName As String = Nothing
            ' This takes the chart area by index, while the build step looks it up by the name
            ' ChartArea1. The chart's first area must therefore carry that name.
            Dim ChartArea As DataVisualization.Charting.ChartArea = BUILD_MANAGEMENT_USER_STATS_CHART.ChartAreas(0)
            Dim Legend As DataVisualization.Charting.Legend = BUILD_MANAGEMENT_USER_STATS_CHART.Legends(0)

            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING USER PROFILE STATISTICS CHART")
                ' Clearing first stops repeated calls from stacking series and titles. Without it,
                ' Series.Add would throw on a second "By Size" series.
                BUILD_MANAGEMENT_USER_STATS_CHART.Series.Clear()
                BUILD_MANAGEMENT_USER_STATS_CHART.Titles.Clear()
                newSeriesName = "By Size"
                BUILD_MANAGEMENT_USER_STATS_CHART.Series.Add(newSeriesName)
                ' The labels become the X values. The single Y set, wrapped in braces, gives each
                ' point its size, so each slice carries its folder label.
                BUILD_MANAGEMENT_USER_STATS_CHART.Series(newSeriesName).Points.DataBindXY(labels, {xPoints})
                ChartArea.BackColor = Color.Transparent
                ChartArea.ShadowColor = Color.Transparent
                ChartArea.Area3DStyle.Enable3D = True
                Legend.BackColor = Color.Transparent
                BUILD_MANAGEMENT_USER_STATS_CHART.Legends(0).BackColor = Color.Transparent
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART USER PROFILE STATISTICS RESET FAILED")
            End Try
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR USER STATISTICS")
                ' The pie type is set after the data is bound. The series keeps its points and
                ' only changes how they are drawn.
                BUILD_MANAGEMENT_USER_STATS_CHART.Series(newSeriesName).ChartType = DataVisualization.Charting.SeriesChartType.Pie
                BUILD_MANAGEMENT_USER_STATS_CHART.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

                With BUILD_MANAGEMENT_USER_STATS_CHART.Titles.Add("User Profile Stats By Size")
                    .ForeColor = THEME_TEXT_COLOR
                    .BackColor = Color.Transparent
                    .Font = New Font("Segoe UI", 11, FontStyle.Bold)
                    .BorderColor = Color.Transparent
                End With
                With BUILD_MANAGEMENT_USER_STATS_CHART.Legends(0)
                    .Enabled = True
                    .BackColor = Color.Transparent
                    .ForeColor = THEME_TEXT_COLOR
                    .TitleForeColor = THEME_TEXT_COLOR
                End With

                ' PieLabelStyle is a custom property set through the series indexer. With slice
                ' labels disabled, the folder names and sizes are shown through the legend enabled
                ' above.
                BUILD_MANAGEMENT_USER_STATS_CHART.Series(newSeriesName)("PieLabelStyle") = "Disabled"
                BUILD_MANAGEMENT_USER_STATS_CHART.Series("By Size").IsValueShownAsLabel = True
                ' Called last, and only if every step above succeeded, because any exception skips
                ' straight to the Catch.
                MODULE_CHART_THEME()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "USER PROFILE STATISTICS CHART RENDER COMPLETE")

            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")
            End Try
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For User Profile Statistics")
            Dim xPoints As Double() = New Double(7) {SG_CONFIG_SIZE.ToString, SG_SHADER_SIZE.ToString, SG_LOGS_SIZE.ToString, SG_MISS_SIZE.ToString, SG_SCRSHT_SIZE.ToString, SG_TRACK_SIZE.ToString, SG_LIVERY_SIZE.ToString, SG_USERMODS_SIZE.ToString}
            Dim labels As String() = New String(7) {"Config Folder: " & SG_CONFIG_SIZE & " GB", "Shader Folders: " & SG_SHADER_SIZE & " GB", "Logs Folder: " & SG_LOGS_SIZE & " GB", "Missions Folder: " & SG_MISS_SIZE & " GB", "Scrnshots Folder: " & SG_SCRSHT_SIZE & " GB", "Tracks Folder: " & SG_TRACK_SIZE & " GB", "Liveries Folder: " & SG_LIVERY_SIZE & " GB", "User Mods Folder: " & SG_USERMODS_SIZE & " GB"}
            Dim newSeriesName As String = Nothing
            Dim ChartArea As DataVisualization.Charting.ChartArea = BUILD_MANAGEMENT_USER_STATS_CHART.ChartAreas(0)
            Dim Legend As DataVisualization.Charting.Legend = BUILD_MANAGEMENT_USER_STATS_CHART.Legends(0)
            ' Unlike the BUILD_SELECTED path, this path shows the chart before rebuilding it, so
            ' the chart is visible while its series is replaced.
            BUILD_MANAGEMENT_USER_STATS_CHART.Show()
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING USER PROFILE STATISTICS CHART")
                BUILD_MANAGEMENT_USER_STATS_CHART.Series.Clear()
                BUILD_MANAGEMENT_USER_STATS_CHART.Titles.Clear()
                newSeriesName = "By Size"
                BUILD_MANAGEMENT_USER_STATS_CHART.Series.Add(newSeriesName)
                BUILD_MANAGEMENT_USER_STATS_CHART.Series(newSeriesName).Points.DataBindXY(labels, {xPoints})
                ChartArea.BackColor = Color.Transparent
                ChartArea.ShadowColor = Color.Transparent
                ChartArea.Area3DStyle.Enable3D = True
                Legend.BackColor = Color.Transparent
                BUILD_MANAGEMENT_USER_STATS_CHART.Legends(0).BackColor = Color.Transparent
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART USER PROFILE STATISTICS RESET FAILED")
            End Try
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR USER PROFILE STATISTICS")
                BUILD_MANAGEMENT_USER_STATS_CHART.Series(newSeriesName).ChartType = DataVisualization.Charting.SeriesChartType.Pie
                BUILD_MANAGEMENT_USER_STATS_CHART.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

                ' Only this title text differs from the build step of the other branch.
                With BUILD_MANAGEMENT_USER_STATS_CHART.Titles.Add("Build Stats By Size")
                    .ForeColor = THEME_TEXT_COLOR
                    .BackColor = Color.Transparent
                    .Font = New Font("Segoe UI", 11, FontStyle.Bold)
                    .BorderColor = Color.Transparent
                End With
                With BUILD_MANAGEMENT_USER_STATS_CHART.Legends(0)
                    .Enabled = True
                    .BackColor = Color.Transparent
                    .ForeColor = THEME_TEXT_COLOR
                    .TitleForeColor = THEME_TEXT_COLOR
                End With
                BUILD_MANAGEMENT_USER_STATS_CHART.Series(newSeriesName)("PieLabelStyle") = "Disabled"
                BUILD_MANAGEMENT_USER_STATS_CHART.Series("By Size").IsValueShownAsLabel = True
                MODULE_CHART_THEME()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "USER PROFILE STATISTICS CHART RENDER COMPLETE")
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")
            End Try
        End If
        ' Runs after either branch, so the chart is shown even when building failed.
        Try
            BUILD_MANAGEMENT_USER_STATS_CHART.Show()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "USER PROFILE STATISTICS CHART RENDER FAIL")
        End Try
    End Sub


End Class
