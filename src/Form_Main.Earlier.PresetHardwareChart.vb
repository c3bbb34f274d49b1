' Builds the preset hardware-profile chart on the main form by binding seven PRESET_* values as
' one series, restyling the chart with theme colors and appending each stage to the log text box.
' The method splits on BUILD_SELECTED into two near-identical paths. Only the "True" path reveals
' the seven preset graph labels. The other path paints the chart area red instead of transparent.
' Each stage sits in its own Try, so a failure is logged and the later stages still run.
Imports System.Management
Imports System.Net.NetworkInformation
Imports Newtonsoft.Json
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI.Extenders
Imports MetroSet_UI.Controls
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The charted values are whatever the shared PRESET_* and theme fields hold at call time;
    ''' nothing here computes them.
    ''' </summary>
    Public Sub SCAN_PRESET_RESOURCE_DETAILS_CHART()
        ' BUILD_SELECTED is compared as text, so only the exact string "True" takes this path; any
        ' other value, including Nothing, falls to the Else path.
        If BUILD_SELECTED = "True" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For PRESET RESOURCE")
            ' Each value is turned into a string and converted back to Double to fill the array
            ' before any Try, so an unconvertible value ends the method with an exception. Point
            ' order is CPU, system memory, GPU, GPU memory, GPU render, GPU shader, HDD.
            Dim yValues As Double() = {PRESET_CPU.ToString, PRESET_SYS_MEM.ToString, PRESET_GPU.ToString, PRESET_GPU_MEM.ToString, PRESET_GPU_RND.ToString, PRESET_GPU_SHD.ToString, PRESET_HDD.ToString}
            ' Seven blank X labels, one per Y value; DataBindXY pairs them by position, so both
            ' arrays must keep the same length.
            Dim xValues As String() = {"", "", "", "", "", "", ""}
            Dim ChartDataSet As String = Nothing

            ' The area and legend are taken by index here, while the build step below addresses
            ' the area by the name ChartArea1.
            Dim CHART_AREA_FRAME As ChartArea = Chart_PRESET_HARDWARE_PROFILE.ChartAreas(0)
            Dim CHART_LEGEND As Legend = Chart_PRESET_HARDWARE_PROFILE.Legends(0)


            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING PRESET RESOURCE CHART")
                ' The series is looked up by this name; if the chart has no series called Preset,
                ' the lookup throws and only the reset failure is logged.
                ChartDataSet = "Preset"
                Chart_PRESET_HARDWARE_PROFILE.Titles.Clear()
                ' Binding replaces the series' existing points, so repeated calls show the latest
                ' values instead of adding to them.
                Chart_PRESET_HARDWARE_PROFILE.Series(ChartDataSet).Points.DataBindXY(xValues, New IEnumerable() {yValues})
                Chart_PRESET_HARDWARE_PROFILE.Series(ChartDataSet).IsVisibleInLegend = False
                Chart_PRESET_HARDWARE_PROFILE.Series(ChartDataSet).Color = THEME_SWITCH_ON_COLOR
                Chart_PRESET_HARDWARE_PROFILE.BackColor = Color.Transparent
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).BackColor = Color.Transparent
                CHART_AREA_FRAME.ShadowColor = Color.Transparent
                CHART_AREA_FRAME.BackColor = Color.Transparent
                CHART_LEGEND.BackColor = Color.Transparent
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART PRESET RESOURCE RESET FAILED")
            End Try
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR PRESET RESOURCE")
                ' Every Y axis part takes THEME_TEXT_COLOR, so they change together when the theme
                ' changes.
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = THEME_TEXT_COLOR

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER COMPLETE")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")
            End Try
            Try
                ' The seven labels match the seven bound values and are shown only on this path;
                ' the Else path leaves their visibility as it was.
                MetroSetLabel_PRESET_GRAPH_CPU_MAIN.Visible = True
                MetroSetLabel_PRESET_GRAPH_RAM_MAIN.Visible = True
                MetroSetLabel_PRESET_GRAPH_HDD_MAIN.Visible = True
                MetroSetLabel_PRESET_GRAPH_GPU_MAIN.Visible = True
                MetroSetLabel_PRESET_GRAPH_GPU_VRAM.Visible = True
                MetroSetLabel_PRESET_GRAPH_GPU_RENDER.Visible = True
                MetroSetLabel_PRESET_GRAPH_GPU_SHADER.Visible = True
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER FAIL")
            End Try
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For PRESET RESOURCE")
            ' Same data preparation as the first path; a change to point order or count has to be
            ' made in both places.
            Dim yValues As Double() = {PRESET_CPU.ToString, PRESET_SYS_MEM.ToString, PRESET_GPU.ToString, PRESET_GPU_MEM.ToString, PRESET_GPU_RND.ToString, PRESET_GPU_SHD.ToString, PRESET_HDD.ToString}
            Dim xValues As String() = {"", "", "", "", "", "", ""}
            Dim ChartDataSet As String = Nothing

            Dim CHART_AREA_FRAME As ChartArea = Chart_PRESET_HARDWARE_PROFILE.ChartAreas(0)
            Dim CHART_LEGEND As Legend = Chart_PRESET_HARDWARE_PROFILE.Legends(0)


            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING PRESET RESOURCE CHART")
                ChartDataSet = "Preset"
                Chart_PRESET_HARDWARE_PROFILE.Titles.Clear()
                Chart_PRESET_HARDWARE_PROFILE.Series(ChartDataSet).Points.DataBindXY(xValues, New IEnumerable() {yValues})
                Chart_PRESET_HARDWARE_PROFILE.Series(ChartDataSet).IsVisibleInLegend = False
                Chart_PRESET_HARDWARE_PROFILE.Series(ChartDataSet).Color = THEME_SWITCH_ON_COLOR
                Chart_PRESET_HARDWARE_PROFILE.BackColor = Color.Transparent
                Chart_PRESET_HARDWARE_PROFILE.Legends(0).BackColor = Color.Transparent
                CHART_AREA_FRAME.ShadowColor = Color.Transparent
                ' Unlike the first path, the chart area here gets a red back color, while the
                ' chart, legend and shadow stay transparent.
                CHART_AREA_FRAME.BackColor = Color.Red
                CHART_LEGEND.BackColor = Color.Transparent

            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART PRESET RESOURCE RESET FAILED")
            End Try
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR PRESET RESOURCE")
                ' This path logs the render as complete but does not show the preset graph labels.
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = THEME_TEXT_COLOR
                Chart_PRESET_HARDWARE_PROFILE.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = THEME_TEXT_COLOR
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER COMPLETE")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")
            End Try

        End If

    End Sub
End Class
