' Draws the build-statistics pie chart from five size totals held in form fields as text.
' SCAN_BUILD_DETAILS_CHART turns those totals into numeric slice values and matching "... GB"
' labels. It rebuilds the chart's single series in one try block, then styles it in a second try
' block that finds the series by the name the first block set, and finally shows the chart.
' Failures in each block are caught and written to the home log rather than raised. Both branches
' of the BUILD_SELECTED test run the same steps; the other branch also sets the chart visible
' first.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Each total is text that must read as a number, because the same string feeds both a slice
    ''' value and its legend label; for example "12" becomes the value 12 and the label "Core Size:
    ''' 12 GB".
    ''' </summary>
    Dim BUILD_TOTAL_CORE_SIZE As String
    Dim BUILD_TOTAL_AIRCRAFT As String
    Dim BUILD_TOTAL_TERRAIN As String
    Dim BUILD_TOTAL_TECH As String
    Dim BUILD_TOTAL_CAMPAIGN As String

    ''' <summary>
    ''' Call this only after the five totals are set. A total that is Nothing or not numeric fails
    ''' while the arrays are built, which happens outside the try blocks, so the exception reaches
    ''' the caller and nothing is logged.
    ''' </summary>
    Public Sub SCAN_BUILD_DETAILS_CHART()


        ' The test compares against the exact text "True", so any other value, including Nothing,
        ' takes the else branch.
        If BUILD_SELECTED = "True" Then


            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For Build Statistics")

            ' Each string is converted to Double as it goes into the array, in the same order as
            ' the labels below, so index i of both arrays describes one slice.
            Dim Buildsizes As Double() = {BUILD_TOTAL_CORE_SIZE.ToString, BUILD_TOTAL_AIRCRAFT.ToString, BUILD_TOTAL_TERRAIN.ToString, BUILD_TOTAL_TECH.ToString, BUILD_TOTAL_CAMPAIGN.ToString}
            Dim BuildSizeLabels As String() = {"Core Size: " & BUILD_TOTAL_CORE_SIZE & " GB", "Aircraft Modules: " & BUILD_TOTAL_AIRCRAFT & " GB", "Terrain Modules: " & BUILD_TOTAL_TERRAIN & " GB", "Tech. Modules: " & BUILD_TOTAL_TECH & " GB", "Campaign Modules: " & BUILD_TOTAL_CAMPAIGN & " GB"}

            Dim BuildSize As String = Nothing
            ' The chart must already have a chart area and a legend at index 0; these references
            ' are taken before the try, so a missing one throws to the caller.
            Dim BuildSizeChartArea As ChartArea = Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.ChartAreas(0)
            Dim BuildSizeChartLegend As Legend = Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0)

            Try


                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING BUILD STATISTICS CHART")

                ' Reset Charts
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Series.Clear()
                ' Clearing the series first lets Series.Add reuse the name "By Size" on every
                ' call, since the collection rejects a duplicate name. Clearing the titles keeps
                ' repeated calls from stacking a second title.
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Titles.Clear()

                BuildSize = "By Size"
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Series.Add(BuildSize)

                ' DataBindXY pairs the labels as X values with the sizes as Y values, making five
                ' points that become the pie slices.
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Series(BuildSize).Points.DataBindXY(BuildSizeLabels, Buildsizes)


                ' Chart Back Ground
                BuildSizeChartArea.BackColor = Color.Transparent ' Chart background color
                BuildSizeChartArea.ShadowColor = Color.Transparent ' Shadow
                BuildSizeChartArea.Area3DStyle.Enable3D = True ' 3D effect

                ' Legend back ground
                BuildSizeChartLegend.BackColor = Color.Transparent ' Legend background
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).BackColor = Color.Transparent

            Catch ex As Exception


                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART BUILD STATISTICS RESET FAILED")

            End Try
            ' Visualize Chart
            Try


                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR BUILD STATISTICS")

                ' BuildSize is set only inside the first try; if that block failed before the
                ' assignment, this lookup fails too and the catch below logs it.
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Series(BuildSize).ChartType = DataVisualization.Charting.SeriesChartType.Pie

                ' Chart Background style
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

                ' Chart Title
                With Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Titles.Add("Build Stats By Size")
                    ' The title is added after the earlier Titles.Clear, so the chart keeps a
                    ' single title per call.
                    .ForeColor = THEME_TEXT_COLOR
                    .BackColor = Color.Transparent
                    .Font = New Font("Segoe UI", 11, FontStyle.Bold)
                    .BorderColor = Color.Transparent ' Title border color
                End With
                ' Legend Style
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).Enabled = True
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).BackColor = Color.Transparent ' Legend background
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).ForeColor = THEME_TEXT_COLOR
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).TitleForeColor = THEME_TEXT_COLOR

                'Chart Label Style
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Series(BuildSize)("PieLabelStyle") = "Disabled"
                ' The series is looked up here by its literal name, which matches BuildSize only
                ' because both equal "By Size".
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Series("By Size").IsValueShownAsLabel = True

                Call MODULE_CHART_THEME()

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER COMPLETE")

            Catch ex As Exception


                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")

            End Try

        Else


            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For Build Statistics")

            Dim Buildsizes As Double() = {BUILD_TOTAL_CORE_SIZE.ToString, BUILD_TOTAL_AIRCRAFT.ToString, BUILD_TOTAL_TERRAIN.ToString, BUILD_TOTAL_TECH.ToString, BUILD_TOTAL_CAMPAIGN.ToString}
            Dim BuildSizeLabels As String() = {"Core Size: " & BUILD_TOTAL_CORE_SIZE & " GB", "Aircraft Modules: " & BUILD_TOTAL_AIRCRAFT & " GB", "Terrain Modules: " & BUILD_TOTAL_TERRAIN & " GB", "Tech. Modules: " & BUILD_TOTAL_TECH & " GB", "Campaign Modules: " & BUILD_TOTAL_CAMPAIGN & " GB"}

            Dim BuildSize As String = Nothing
            Dim BuildSizeChartArea As ChartArea = Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.ChartAreas(0)
            Dim BuildSizeChartLegend As Legend = Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0)

            ' This branch makes the chart visible before rebuilding it; the other branch leaves
            ' visibility as it was.
            BUILD_MANAGEMENT_BUILD_STATS_CHART.Visible = True

            Try


                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "RESETTING BUILD STATISTICS CHART")

                ' Reset Charts
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Series.Clear()
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Titles.Clear()

                BuildSize = "By Size"
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Series.Add(BuildSize)

                BUILD_MANAGEMENT_BUILD_STATS_CHART.Series(BuildSize).Points.DataBindXY(BuildSizeLabels, Buildsizes)


                ' Chart Back Ground
                BuildSizeChartArea.BackColor = Color.Transparent ' Chart background color
                BuildSizeChartArea.ShadowColor = Color.Transparent ' Shadow
                BuildSizeChartArea.Area3DStyle.Enable3D = True ' 3D effect

                ' Legend back ground
                BuildSizeChartLegend.BackColor = Color.Transparent ' Legend background
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).BackColor = Color.Transparent

            Catch ex As Exception


                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "CHART BUILD STATISTICS RESET FAILED")

            End Try
            ' Visualize Chart
            Try


                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING CHART FOR BUILD STATISTICS")

                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Series(BuildSize).ChartType = DataVisualization.Charting.SeriesChartType.Pie

                ' Chart Background style
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

                ' Chart Title
                With Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Titles.Add("Build Stats By Size")
                    .ForeColor = THEME_TEXT_COLOR
                    .BackColor = Color.Transparent
                    .Font = New Font("Segoe UI", 11, FontStyle.Bold)
                    .BorderColor = Color.Transparent ' Title border color
                End With
                ' Legend Style
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).Enabled = True
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).BackColor = Color.Transparent ' Legend background
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).ForeColor = THEME_TEXT_COLOR
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Legends(0).TitleForeColor = THEME_TEXT_COLOR

                'Chart Label Style
                BUILD_MANAGEMENT_BUILD_STATS_CHART.Series(BuildSize)("PieLabelStyle") = "Disabled"
                Me.BUILD_MANAGEMENT_BUILD_STATS_CHART.Series("By Size").IsValueShownAsLabel = True

                Call MODULE_CHART_THEME()

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER COMPLETE")

            Catch ex As Exception


                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILDING AND GENERATING CHART FAILED")

            End Try

        End If

        Try

            ' This runs for both branches after the two try blocks, so the chart is shown even
            ' when building it failed and was only logged.
            BUILD_MANAGEMENT_BUILD_STATS_CHART.Show()

        Catch ex As Exception


            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "BUILD STATISTICS CHART RENDER FAIL")

        End Try

    End Sub

End Class
