' Draws the preset hardware-demand chart on the main form from seven PRESET_ values and logs each
' stage to HOME_LOG_TEXTBOX. One routine rebinds the "Preset" series, makes the chart backgrounds
' transparent, then turns on 3D and colours the Y axis from the two theme fields declared here.
' The reset and styling stages sit in separate Try blocks, so a failure in one is logged and the
' next still runs. Only when BUILD_SELECTED is "True" does it also show the seven demand labels.
Imports System.Data.SqlClient
Imports System.Management
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "-> [PUBLIC INTEGER]"

    ''' <summary>
    ''' Held as Object and converted to Color only when assigned to the axis colour properties; if
    ''' it is still Nothing at that point, VB converts it to the default Color, which is
    ''' Color.Empty.
    ''' </summary>
    Public THEME_TEXT_COLOR As Object
    ''' <summary>
    ''' Declared with Dim, so it is private to FORM_MAIN; it colours every bar of the "Preset"
    ''' series and follows the same Nothing-to-Color.Empty conversion as THEME_TEXT_COLOR.
    ''' </summary>
    Dim THEME_SWITCH_ON_COLOR As Object

#End Region

    ''' <summary>
    ''' Both branches do the same rebind and styling work; the build branch differs only by also
    ''' making the demand labels visible. The chart must already hold a series named "Preset", at
    ''' least one chart area and one legend, and an area named "ChartArea1".
    ''' </summary>
    Sub SCAN_PRESET_RESOURCE_DETAILS_CHART()

        'BUILD CHART
        If BUILD_SELECTED = "True" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For PRESET RESOURCE")
            ' Each value goes to a string and back to Double, with index 0 CPU through index 6
            ' HDD, and that order sets the left-to-right bar order; for example a PRESET_GPU of 40
            ' becomes "40" and then 40.0 at index 2. This runs outside any Try, so a value that
            ' cannot convert stops the method before anything is logged as failed.
            Dim values As Double() = {PRESET_CPU.ToString, PRESET_SYS_MEM.ToString, PRESET_GPU.ToString, PRESET_GPU_MEM.ToString, PRESET_GPU_RND.ToString, PRESET_GPU_SHD.ToString, PRESET_HDD.ToString}
            ' Seven blank X labels pair index by index with the seven values, so the bars show no
            ' category text and the demand labels serve as their captions.
            Dim x As String() = {"", "", "", "", "", "", ""}
            Dim seriesname As String = Nothing
            ' These grab the area and legend by index before the Try, so an empty ChartAreas or
            ' Legends collection throws here rather than being logged.
            Dim CHARTAREA As DataVisualization.Charting.ChartArea = OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas(0)
            Dim CHARTLEGEND As DataVisualization.Charting.Legend = OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0)
            Try
                'We are ready to change, so we clear the chart and refresh it.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING PRESET RESOURCE CHART")
                seriesname = "Preset"
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles.Clear()
                ' The series lookup by name throws if "Preset" is missing; the Catch below logs
                ' the reset failure and the axis styling block still runs. DataBindXY replaces the
                ' existing points, so repeated calls do not add bars.
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(seriesname).Points.DataBindXY(x, values)
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(seriesname).IsVisibleInLegend = False
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(seriesname).Color = THEME_SWITCH_ON_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.BackColor = Color.Transparent
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).BackColor = Color.Transparent
                CHARTAREA.ShadowColor = Color.Transparent
                CHARTAREA.BackColor = Color.Transparent
                CHARTLEGEND.BackColor = Color.Transparent
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART PRESET RESOURCE RESET FAILED")
            End Try
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR PRESET RESOURCE")
                ' Here the area is fetched by name, while the reset block used index 0; if the
                ' chart had several areas, the two blocks could style different ones.
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.LineColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = THEME_TEXT_COLOR
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER COMPLETE")
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")
            End Try
            Try
                ' Only this branch reveals the seven demand labels; in the Else branch they keep
                ' whatever visibility they already had.
                OPTIONS_EDITOR_HOME_CPU_DEMAND.Visible = True
                OPTIONS_EDITOR_HOME_SRAM_DEMAND.Visible = True
                OPTIONS_EDITOR_HOME_HDD_DEMAND.Visible = True
                OPTIONS_EDITOR_HOME_GPU_DEMAND.Visible = True
                OPTIONS_EDITOR_HOME_VRAM_DEMAND.Visible = True
                OPTIONS_EDITOR_HOME_RENDER_DEMAND.Visible = True
                OPTIONS_EDITOR_HOME_SHADER_DEMAND.Visible = True
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER FAIL")
            End Try
        Else
            ' Repeats the build branch step for step, minus the label visibility block, so any
            ' change to binding or styling needs to be made in both branches.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For PRESET RESOURCE")
            Dim values As Double() = {PRESET_CPU.ToString, PRESET_SYS_MEM.ToString, PRESET_GPU.ToString, PRESET_GPU_MEM.ToString, PRESET_GPU_RND.ToString, PRESET_GPU_SHD.ToString, PRESET_HDD.ToString}
            Dim x As String() = {"", "", "", "", "", "", ""}
            Dim seriesname As String = Nothing
            Dim CHARTAREA As DataVisualization.Charting.ChartArea = OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas(0)
            Dim CHARTLEGEND As DataVisualization.Charting.Legend = OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0)
            Try
                'We are ready to change, so we clear the chart and refresh it.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING PRESET RESOURCE CHART")
                seriesname = "Preset"
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Titles.Clear()
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(seriesname).Points.DataBindXY(x, values)
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(seriesname).IsVisibleInLegend = False
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Series(seriesname).Color = THEME_SWITCH_ON_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.BackColor = Color.Transparent
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Legends(0).BackColor = Color.Transparent
                CHARTAREA.ShadowColor = Color.Transparent
                CHARTAREA.BackColor = Color.Transparent
                CHARTLEGEND.BackColor = Color.Transparent
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART PRESET RESOURCE RESET FAILED")
            End Try
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR PRESET RESOURCE")
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.LineColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.LabelStyle.ForeColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.MajorGrid.LineColor = THEME_TEXT_COLOR
                OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.ChartAreas("ChartArea1").AxisY.MajorTickMark.LineColor = THEME_TEXT_COLOR
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER COMPLETE")
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")
            End Try
        End If
    End Sub

End Class
