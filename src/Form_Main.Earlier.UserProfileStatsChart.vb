' Renders a 3D pie chart of the disk space used by eight user-profile folders into
' Chart_USER_STATS, and logs each stage to TextBox_LOG_NEWUI. The sizes come from the SG_* fields
' on the form and are only read here, so they must hold current values before the call.
' SCAN_USER_DETAILS_CHART takes one of two nearly identical paths, chosen by BUILD_SELECTED. Each
' path first clears and rebinds a single "By Size" series, then styles the chart as a pie, adds
' the title and legend, and applies MODULE_CHART_THEME. These two steps sit in separate Try
' blocks, so a failed reset is logged and the build step still runs.
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Net.Mime.MediaTypeNames
Imports System.Security.Cryptography
Imports System.Runtime.CompilerServices
Imports MetroSet_UI.Forms
Imports System.IO.Ports
Imports MetroSet_UI.Extensions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DCS_Updater_GUI_Utility.Form_MSG_BOX
Imports System.Management
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data.Common
Imports System.Text.RegularExpressions.Regex
Imports System.Data.SqlTypes
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.DataVisualization
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Public Sub SCAN_USER_DETAILS_CHART()
        ' BUILD_SELECTED is compared as the text "True". The branches differ only in the chart
        ' title, one log wording, and the else branch calling Show before the reset, so layout
        ' changes must be made in both.
        If BUILD_SELECTED = "True" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For User Profile Statistics")
            ' Each size is turned into text and converted back to Double on assignment. This line
            ' is outside the Try blocks, so a conversion failure reaches the caller instead of the
            ' log.
            Dim Arraysize_sg As Double() = {SG_CONFIG_SIZE.ToString, SG_SHADER_SIZE.ToString, SG_LOGS_SIZE.ToString, SG_MISS_SIZE.ToString, SG_SCRSHT_SIZE.ToString, SG_TRACK_SIZE.ToString, SG_LIVERY_SIZE.ToString, SG_USERMODS_SIZE.ToString}
            ' Labels follow the same order as the sizes because DataBindXY pairs the two arrays by
            ' index. For example, SG_LOGS_SIZE of 0.25 gives the third slice the value 0.25 and
            ' the label "Logs Folder: 0.25 GB".
            Dim labels_sg As String() = {String.Concat("Config Folder: ", SG_CONFIG_SIZE, " GB"), String.Concat("Shader Folders: ", SG_SHADER_SIZE, " GB"), String.Concat("Logs Folder: ", SG_LOGS_SIZE, " GB"), String.Concat("Missions Folder: ", SG_MISS_SIZE, " GB"), String.Concat("Scrnshots Folder: ", SG_SCRSHT_SIZE, " GB"), String.Concat("Tracks Folder: ", SG_TRACK_SIZE, " GB"), String.Concat("Liveries Folder: ", SG_LIVERY_SIZE, " GB"), String.Concat("User Mods Folder: ", SG_USERMODS_SIZE, " GB")}
            ' Stays Nothing until the first Try assigns it. If that Try fails earlier, the Series
            ' lookups in the second Try throw and are logged as a build failure.
            Dim SeriesName As String = Nothing
            ' The area and the legend are taken by index 0, so the chart must already have at
            ' least one of each, or this line throws outside any Try.
            Dim ChartArea As ChartArea = Chart_USER_STATS.ChartAreas(0)
            Dim ChartLegend As Legend = Chart_USER_STATS.Legends(0)

            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING USER PROFILE STATISTICS CHART")
                ' Clearing the series and titles first keeps repeated calls from stacking a second
                ' series or title on the chart.
                Chart_USER_STATS.Series.Clear()
                Chart_USER_STATS.Titles.Clear()

                SeriesName = "By Size"
                Chart_USER_STATS.Series.Add(SeriesName)
                ' The label strings become the X values and the sizes the Y values, giving one
                ' slice per folder.
                Chart_USER_STATS.Series(SeriesName).Points.DataBindXY(labels_sg, Arraysize_sg)

                ChartArea.BackColor = Color.Transparent
                ChartArea.ShadowColor = Color.Transparent
                ChartArea.Area3DStyle.Enable3D = True
                ChartLegend.BackColor = Color.Transparent
                Chart_USER_STATS.Legends(0).BackColor = Color.Transparent
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART USER PROFILE STATISTICS RESET FAILED")
            End Try

            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR USER STATISTICS")

                ' Here the area is looked up by the name ChartArea1, not by index, so the chart's
                ' area must carry that name or this Try stops at this point.
                Chart_USER_STATS.Series(SeriesName).ChartType = DataVisualization.Charting.SeriesChartType.Pie
                Chart_USER_STATS.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

                Dim Chart_Title As Title = Chart_USER_STATS.Titles.Add("User Profile Stats By Size")
                Chart_Title.ForeColor = THEME_TEXT_COLOR
                Chart_Title.BackColor = Color.Transparent
                Chart_Title.Font = New Font("Segoe UI", 11, FontStyle.Bold)
                Chart_Title.BorderColor = Color.Transparent

                Chart_USER_STATS.Legends(0).Enabled = True
                Chart_USER_STATS.Legends(0).BackColor = Color.Transparent
                Chart_USER_STATS.Legends(0).ForeColor = THEME_TEXT_COLOR
                Chart_USER_STATS.Legends(0).TitleForeColor = THEME_TEXT_COLOR
                ' Disabling PieLabelStyle suppresses text drawn on the slices, leaving the enabled
                ' legend to show each point's label with its size.
                Chart_USER_STATS.Series(SeriesName).Item("PieLabelStyle") = "Disabled"
                Chart_USER_STATS.Series("By Size").IsValueShownAsLabel = True
                ' Runs after the local styling, so any property it also sets overrides the values
                ' above.
                MODULE_CHART_THEME()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "USER PROFILE STATISTICS CHART RENDER COMPLETE")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")
            End Try
        Else

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For User Profile Statistics")
            Dim Arraysize_sg As Double() = {SG_CONFIG_SIZE.ToString, SG_SHADER_SIZE.ToString, SG_LOGS_SIZE.ToString, SG_MISS_SIZE.ToString, SG_SCRSHT_SIZE.ToString, SG_TRACK_SIZE.ToString, SG_LIVERY_SIZE.ToString, SG_USERMODS_SIZE.ToString}
            Dim labels_sg As String() = {String.Concat("Config Folder: ", SG_CONFIG_SIZE, " GB"), String.Concat("Shader Folders: ", SG_SHADER_SIZE, " GB"), String.Concat("Logs Folder: ", SG_LOGS_SIZE, " GB"), String.Concat("Missions Folder: ", SG_MISS_SIZE, " GB"), String.Concat("Scrnshots Folder: ", SG_SCRSHT_SIZE, " GB"), String.Concat("Tracks Folder: ", SG_TRACK_SIZE, " GB"), String.Concat("Liveries Folder: ", SG_LIVERY_SIZE, " GB"), String.Concat("User Mods Folder: ", SG_USERMODS_SIZE, " GB")}
            Dim SeriesName As String = Nothing

            Dim ChartArea As ChartArea = Chart_USER_STATS.ChartAreas(0)
            Dim ChartLegend As Legend = Chart_USER_STATS.Legends(0)
            ' This branch makes the chart visible before the reset and build below.
            Chart_USER_STATS.Show()
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING USER PROFILE STATISTICS CHART")
                Chart_USER_STATS.Series.Clear()
                Chart_USER_STATS.Titles.Clear()

                SeriesName = "By Size"
                Chart_USER_STATS.Series.Add(SeriesName)
                Chart_USER_STATS.Series(SeriesName).Points.DataBindXY(labels_sg, Arraysize_sg)

                ChartArea.BackColor = Color.Transparent
                ChartArea.ShadowColor = Color.Transparent
                ChartArea.Area3DStyle.Enable3D = True
                ChartLegend.BackColor = Color.Transparent
                Chart_USER_STATS.Legends(0).BackColor = Color.Transparent
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART USER PROFILE STATISTICS RESET FAILED")
            End Try

            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR USER PROFILE STATISTICS")

                Chart_USER_STATS.Series(SeriesName).ChartType = DataVisualization.Charting.SeriesChartType.Pie
                Chart_USER_STATS.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

                ' The title text is the only styling that differs from the other branch.
                Dim Chart_Title As Title = Chart_USER_STATS.Titles.Add("Build Stats By Size")
                Chart_Title.ForeColor = THEME_TEXT_COLOR
                Chart_Title.BackColor = Color.Transparent
                Chart_Title.Font = New Font("Segoe UI", 11, FontStyle.Bold)
                Chart_Title.BorderColor = Color.Transparent

                Chart_USER_STATS.Legends(0).Enabled = True
                Chart_USER_STATS.Legends(0).BackColor = Color.Transparent
                Chart_USER_STATS.Legends(0).ForeColor = THEME_TEXT_COLOR
                Chart_USER_STATS.Legends(0).TitleForeColor = THEME_TEXT_COLOR
                Chart_USER_STATS.Series(SeriesName).Item("PieLabelStyle") = "Disabled"
                Chart_USER_STATS.Series("By Size").IsValueShownAsLabel = True
                MODULE_CHART_THEME()
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "USER PROFILE STATISTICS CHART RENDER COMPLETE")

            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")
            End Try
        End If

        Try
            ' Runs after either branch, so the chart is shown even when both build steps failed; a
            ' failure here is only logged.
            Chart_USER_STATS.Show()

        Catch ex As Exception

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "USER PROFILE STATISTICS CHART RENDER FAIL")

        End Try
    End Sub
End Class
