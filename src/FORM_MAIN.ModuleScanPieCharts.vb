' Rebuilds three pie charts from per-category module tallies: one of counts on MODULE_CHART_TYPE,
' the same counts on MODULE_CHART_TYPE_HOME, and one of sizes in gigabytes on MODULE_CHART_SIZE.
' MODULE_SCAN_CHART reads the count fields from JTMODS through ULMODS and their matching _SIZE
' fields, so those must be filled before it runs. Each chart is emptied, given one named series
' bound to eleven label/value pairs, and styled with THEME_TEXT_COLOR and transparent backgrounds.
' MODULE_CHART_THEME is then called once all three charts exist. Both branches of the
' BUILD_SELECTED test do the same chart work and differ only in the progress messages written to
' HOME_LOG_TEXTBOX.
Imports Newtonsoft.Json
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Management
Imports System.ComponentModel
Imports MetroSet_UI.Design
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Child
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Native
Imports MetroSet_UI.Animates
Imports MetroSet_UI.Sonar
Imports MetroSet_UI.Enums
Imports MetroSet_UI.StartScreen
Imports System.ServiceProcess
Imports System.Reflection.Emit
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.VisualBasic.Logging
Imports System.Security.Permissions
Imports System.Security.AccessControl
Imports Microsoft.Win32
Imports System.Web.Script.Serialization
Imports System.Data.SqlClient
Imports System.Diagnostics.Process
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.ComponentModel.ListSortDirection
Imports System.Threading.Thread
Imports MSUIPasswordBox = MetroSet_UI.Controls.PasswordBox
Imports SystemInformation = System.Windows.Forms.SystemInformation
Imports System.Web
Imports System.Windows

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Takes no arguments and reads only form state. Every chart is cleared before it is rebuilt,
    ''' so calling this again after a new scan replaces the old slices instead of adding to them.
    ''' </summary>
    Private Sub MODULE_SCAN_CHART()

        ' BUILD_SELECTED is compared as the string "True", not as a Boolean. Any other value,
        ' including Nothing, takes the Else branch, which builds the same three charts with
        ' slightly different log text.
        If BUILD_SELECTED = "True" Then

            ' Each log entry starts on a new line and puts the CUR_DATE, TIME and CAT_USI prefixes
            ' before the message.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For Modules By Category")

            ' Each count is turned into a string with ToString and then converted back to Double
            ' by Visual Basic's implicit String-to-Double conversion as the array is filled. The
            ' order here must match xval one for one, because DataBindXY pairs the two arrays by
            ' index.
            Dim yval() As Double = New Double() {
            JTMODS.ToString(),
            PRMODS.ToString(),
            RWMODS.ToString(),
            CPMODS.ToString(),
            TRMODS.ToString(),
            APMODS.ToString(),
            THMODS.ToString(),
            FCMACMODS.ToString(),
            DCMODS.ToString(),
            UTMODS.ToString(),
            ULMODS.ToString()
            }

            ' Each slice label includes its own count. For example, JTMODS = 3 gives the label
            ' "Jet Aircraft: 3", which is paired with yval(0) = 3.0. Keeping eleven entries in the
            ' same category order as yval keeps each label on the right slice.
            Dim xval() As String = New String() {
            "Jet Aircraft: " & JTMODS,
            "Propeller Aircraft: " & PRMODS,
            "Rotary Wing Aircraft: " & RWMODS,
            "Campaigns: " & CPMODS,
            "Theaters/Terrain: " & TRMODS,
            "Asset Packs: " & APMODS,
            "Tech./GPS: " & THMODS,
            "FCS: " & FCMACMODS,
            "Discontinued: " & DCMODS,
            "Utility: " & UTMODS,
            "Unlicensed: " & ULMODS
            }

            Dim PIE_SERIES As String = Nothing
            ' Clearing first matters. Series.Add throws if a series with the same name is already
            ' in the collection, and Titles(0) below must point to the title added in this call,
            ' not one left over from an earlier run.
            MODULE_CHART_TYPE.Series.Clear()
            MODULE_CHART_TYPE.Titles.Clear()
            PIE_SERIES = "By Type"
            MODULE_CHART_TYPE.Series.Add(PIE_SERIES)
            ' Binds xval as the X (label) values and yval as the Y values. Each Y value becomes a
            ' slice sized by its share of the total. With a jet count of 3, a propeller count of 1
            ' and the other nine at zero, the jet slice covers three quarters of the pie.
            MODULE_CHART_TYPE.Series(PIE_SERIES).Points.DataBindXY(xval, yval)

            ' ChartAreas(0) and Legends(0) assume the designer already created at least one chart
            ' area and one legend; indexing an empty collection throws.
            With MODULE_CHART_TYPE.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_TYPE.Legends(0)
                .BackColor = Color.Transparent
            End With

            ' "ChartArea1" looks up a chart area by its name, so this line depends on the
            ' designer-created area keeping that name.
            MODULE_CHART_TYPE.Series(PIE_SERIES).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            MODULE_CHART_TYPE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
            ' Titles.Add returns the new Title, so its ForeColor is set on the same line. After
            ' the Clear above it is the only title, which is why the lines that follow can reach
            ' it as Titles(0).
            MODULE_CHART_TYPE.Titles.Add("Modules Installed By Category").ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE.Titles(0).BackColor = Color.Transparent
            MODULE_CHART_TYPE.Titles(0).Font = New Font("Segoe UI", 11, FontStyle.Bold)
            MODULE_CHART_TYPE.Titles(0).BorderColor = Color.Transparent
            ' The legend is enabled here in code, so it shows even if the designer left it turned
            ' off.
            MODULE_CHART_TYPE.Legends(0).Enabled = True
            MODULE_CHART_TYPE.Legends(0).ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE.Legends(0).TitleForeColor = THEME_TEXT_COLOR
            ' PieLabelStyle is a chart custom property set through the series' string indexer. Of
            ' the two IsValueShownAsLabel assignments that follow, only the last one lasts, so the
            ' flag ends up True.
            MODULE_CHART_TYPE.Series(PIE_SERIES)("PieLabelStyle") = "Disabled"
            MODULE_CHART_TYPE.Series("By Type").IsValueShownAsLabel = False
            MODULE_CHART_TYPE.Series("By Type").IsValueShownAsLabel = True

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

            ' The home chart reuses the same xval and yval arrays, so its slices and labels match
            ' the category chart.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Home Chart For Modules By Category")

            Dim HOME_PIE_SERIES As String = Nothing
            ' Runs the same rebuild sequence as MODULE_CHART_TYPE, this time on
            ' MODULE_CHART_TYPE_HOME. Reusing the series name "By Type" is allowed because series
            ' names only need to be unique within one chart.
            MODULE_CHART_TYPE_HOME.Series.Clear()
            MODULE_CHART_TYPE_HOME.Titles.Clear()
            HOME_PIE_SERIES = "By Type"
            MODULE_CHART_TYPE_HOME.Series.Add(HOME_PIE_SERIES)
            MODULE_CHART_TYPE_HOME.Series(HOME_PIE_SERIES).Points.DataBindXY(xval, yval)

            With MODULE_CHART_TYPE_HOME.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_TYPE_HOME.Legends(0)
                .BackColor = Color.Transparent
            End With

            MODULE_CHART_TYPE_HOME.Series(HOME_PIE_SERIES).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            MODULE_CHART_TYPE_HOME.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
            MODULE_CHART_TYPE_HOME.Titles.Add("Modules Installed By Category").ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE_HOME.Titles(0).BackColor = Color.Transparent
            MODULE_CHART_TYPE_HOME.Titles(0).Font = New Font("Segoe UI", 11, FontStyle.Bold)
            MODULE_CHART_TYPE_HOME.Titles(0).BorderColor = Color.Transparent
            MODULE_CHART_TYPE_HOME.Legends(0).Enabled = True
            MODULE_CHART_TYPE_HOME.Legends(0).ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE_HOME.Legends(0).TitleForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE_HOME.Series(HOME_PIE_SERIES)("PieLabelStyle") = "Disabled"
            ' This line looks up the series by the literal "By Type" instead of HOME_PIE_SERIES.
            ' Both hold the same text, so changing one without the other makes the lookup throw.
            MODULE_CHART_TYPE_HOME.Series("By Type").IsValueShownAsLabel = False
            MODULE_CHART_TYPE_HOME.Series("By Type").IsValueShownAsLabel = True

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For Modules By Size")

            ' Sizes go through the same ToString-then-convert step as the counts. A value such as
            ' 12.5 becomes "12.5" and then 12.5 again before binding.
            Dim yval2() As Double = New Double() {
           JTMODS_SIZE.ToString(),
           PRMODS_SIZE.ToString(),
           RWMODS_SIZE.ToString(),
           CPMODS_SIZE.ToString(),
           TRMODS_SIZE.ToString(),
           APMODS_SIZE.ToString(),
           THMODS_SIZE.ToString(),
           FCMACMODS_SIZE.ToString(),
           DCMODS_SIZE.ToString(),
           UTMODS_SIZE.ToString(),
           ULMODS_SIZE.ToString()
           }

            ' Size labels get a fixed " GB" suffix and the code does no unit conversion, so the
            ' _SIZE fields must already hold gigabytes. For example, JTMODS_SIZE = 12.5 gives the
            ' label "Jet Aircraft: 12.5 GB".
            Dim xval2() As String = New String() {
           "Jet Aircraft: " & JTMODS_SIZE & " GB",
           "Prop. Aircraft: " & PRMODS_SIZE & " GB",
           "Rotary Aircraft: " & RWMODS_SIZE & " GB",
           "Campaigns: " & CPMODS_SIZE & " GB",
           "Theaters: " & TRMODS_SIZE & " GB",
           "Asset Packs: " & APMODS_SIZE & " GB",
           "Tech./GPS: " & THMODS_SIZE & " GB",
           "FCS: " & FCMACMODS_SIZE & " GB",
           "Discontinued: " & DCMODS_SIZE & " GB",
           "Utility: " & UTMODS_SIZE & " GB",
           "Unlicensed: " & ULMODS_SIZE & " GB"
           }

            Dim PIE_SERIES1 As String = Nothing
            ' MODULE_CHART_SIZE gets its own series named "By Size". The "By Size" literal in the
            ' IsValueShownAsLabel lines below must stay in step with PIE_SERIES1.
            MODULE_CHART_SIZE.Series.Clear()
            MODULE_CHART_SIZE.Titles.Clear()
            PIE_SERIES1 = "By Size"
            MODULE_CHART_SIZE.Series.Add(PIE_SERIES1)
            MODULE_CHART_SIZE.Series(PIE_SERIES1).Points.DataBindXY(xval2, yval2)

            With MODULE_CHART_SIZE.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_SIZE.Legends(0)
                .BackColor = Color.Transparent
            End With

            ' The legend background is set to transparent here, in the With block above, and again
            ' after the legend colours. The last assignment is the one that holds.
            MODULE_CHART_SIZE.Legends(0).BackColor = Color.Transparent

            MODULE_CHART_SIZE.Series(PIE_SERIES1).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            MODULE_CHART_SIZE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
            MODULE_CHART_SIZE.Titles.Add("Modules Installed By Size").ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_SIZE.Titles(0).BackColor = Color.Transparent
            MODULE_CHART_SIZE.Titles(0).Font = New Font("Segoe UI", 11, FontStyle.Bold)
            MODULE_CHART_SIZE.Titles(0).BorderColor = Color.Transparent
            MODULE_CHART_SIZE.Legends(0).Enabled = True
            MODULE_CHART_SIZE.Legends(0).ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_SIZE.Legends(0).TitleForeColor = THEME_TEXT_COLOR
            MODULE_CHART_SIZE.Legends(0).BackColor = Color.Transparent
            MODULE_CHART_SIZE.Series(PIE_SERIES1)("PieLabelStyle") = "Disabled"
            MODULE_CHART_SIZE.Series("By Size").IsValueShownAsLabel = False
            MODULE_CHART_SIZE.Series("By Size").IsValueShownAsLabel = True

            ' MODULE_CHART_THEME runs only after all three charts have their series, titles and
            ' legends, so it works on the rebuilt charts rather than on the ones that were just
            ' cleared.
            MODULE_CHART_THEME()

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

        Else

            ' This branch repeats the one above step for step. Any change to chart content or
            ' styling has to be made in both branches, or the two will drift apart.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart For Modules By Category")

            ' Uses the same eleven categories, in the same order, as the first branch; yval and
            ' xval must stay aligned by index.
            Dim yval() As Double = New Double() {
            JTMODS.ToString(),
            PRMODS.ToString(),
            RWMODS.ToString(),
            CPMODS.ToString(),
            TRMODS.ToString(),
            APMODS.ToString(),
            THMODS.ToString(),
            FCMACMODS.ToString(),
            DCMODS.ToString(),
            UTMODS.ToString(),
            ULMODS.ToString()
            }

            Dim xval() As String = New String() {
            "Jet Aircraft: " & JTMODS,
            "Propeller Aircraft: " & PRMODS,
            "Rotary Wing Aircraft: " & RWMODS,
            "Campaigns: " & CPMODS,
            "Theaters/Terrain: " & TRMODS,
            "Asset Packs: " & APMODS,
            "Tech./GPS: " & THMODS,
            "FCS: " & FCMACMODS,
            "Discontinued: " & DCMODS,
            "Utility: " & UTMODS,
            "Unlicensed: " & ULMODS
            }

            Dim PIE_SERIES As String = Nothing
            ' Cleared before adding for the same reasons as in the first branch: duplicate series
            ' names throw, and Titles(0) must be the new title.
            MODULE_CHART_TYPE.Series.Clear()
            MODULE_CHART_TYPE.Titles.Clear()
            PIE_SERIES = "By Type"
            MODULE_CHART_TYPE.Series.Add(PIE_SERIES)
            MODULE_CHART_TYPE.Series(PIE_SERIES).Points.DataBindXY(xval, yval)

            With MODULE_CHART_TYPE.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_TYPE.Legends(0)
                .BackColor = Color.Transparent
            End With

            MODULE_CHART_TYPE.Series(PIE_SERIES).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            MODULE_CHART_TYPE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
            MODULE_CHART_TYPE.Titles.Add("Modules Installed By Category").ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE.Titles(0).BackColor = Color.Transparent
            MODULE_CHART_TYPE.Titles(0).Font = New Font("Segoe UI", 11, FontStyle.Bold)
            MODULE_CHART_TYPE.Titles(0).BorderColor = Color.Transparent
            MODULE_CHART_TYPE.Legends(0).Enabled = True
            MODULE_CHART_TYPE.Legends(0).ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE.Legends(0).TitleForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE.Series(PIE_SERIES)("PieLabelStyle") = "Disabled"
            MODULE_CHART_TYPE.Series("By Type").IsValueShownAsLabel = False
            MODULE_CHART_TYPE.Series("By Type").IsValueShownAsLabel = True

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Home Chart For Modules By Category")

            Dim HOME_PIE_SERIES As String = Nothing
            MODULE_CHART_TYPE_HOME.Series.Clear()
            MODULE_CHART_TYPE_HOME.Titles.Clear()
            HOME_PIE_SERIES = "By Type"
            MODULE_CHART_TYPE_HOME.Series.Add(HOME_PIE_SERIES)
            ' This extra message is logged after the series is added but before its points are
            ' bound. If binding fails, the log shows how far the rebuild got.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Home Chart For Modules By Category A")
            MODULE_CHART_TYPE_HOME.Series(HOME_PIE_SERIES).Points.DataBindXY(xval, yval)

            With MODULE_CHART_TYPE_HOME.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_TYPE_HOME.Legends(0)
                .BackColor = Color.Transparent
            End With

            MODULE_CHART_TYPE_HOME.Series(HOME_PIE_SERIES).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            MODULE_CHART_TYPE_HOME.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
            MODULE_CHART_TYPE_HOME.Titles.Add("Modules Installed By Category").ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE_HOME.Titles(0).BackColor = Color.Transparent
            MODULE_CHART_TYPE_HOME.Titles(0).Font = New Font("Segoe UI", 11, FontStyle.Bold)
            MODULE_CHART_TYPE_HOME.Titles(0).BorderColor = Color.Transparent
            MODULE_CHART_TYPE_HOME.Legends(0).Enabled = True
            MODULE_CHART_TYPE_HOME.Legends(0).ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE_HOME.Legends(0).TitleForeColor = THEME_TEXT_COLOR
            MODULE_CHART_TYPE_HOME.Series(HOME_PIE_SERIES)("PieLabelStyle") = "Disabled"
            MODULE_CHART_TYPE_HOME.Series("By Type").IsValueShownAsLabel = False
            MODULE_CHART_TYPE_HOME.Series("By Type").IsValueShownAsLabel = True

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

            ' Only this message text differs from the first branch's size step; the chart it
            ' builds is the same.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart 2 For Modules By Size")

            Dim yval2() As Double = New Double() {
           JTMODS_SIZE.ToString(),
           PRMODS_SIZE.ToString(),
           RWMODS_SIZE.ToString(),
           CPMODS_SIZE.ToString(),
           TRMODS_SIZE.ToString(),
           APMODS_SIZE.ToString(),
           THMODS_SIZE.ToString(),
           FCMACMODS_SIZE.ToString(),
           DCMODS_SIZE.ToString(),
           UTMODS_SIZE.ToString(),
           ULMODS_SIZE.ToString()
           }

            Dim xval2() As String = New String() {
           "Jet Aircraft: " & JTMODS_SIZE & " GB",
           "Prop. Aircraft: " & PRMODS_SIZE & " GB",
           "Rotary Aircraft: " & RWMODS_SIZE & " GB",
           "Campaigns: " & CPMODS_SIZE & " GB",
           "Theaters: " & TRMODS_SIZE & " GB",
           "Asset Packs: " & APMODS_SIZE & " GB",
           "Tech./GPS: " & THMODS_SIZE & " GB",
           "FCS: " & FCMACMODS_SIZE & " GB",
           "Discontinued: " & DCMODS_SIZE & " GB",
           "Utility: " & UTMODS_SIZE & " GB",
           "Unlicensed: " & ULMODS_SIZE & " GB"
           }

            Dim PIE_SERIES1 As String = Nothing
            ' Same clear-then-add order as the first branch, so the "By Size" name never collides
            ' with a series from an earlier run.
            MODULE_CHART_SIZE.Series.Clear()
            MODULE_CHART_SIZE.Titles.Clear()
            PIE_SERIES1 = "By Size"
            MODULE_CHART_SIZE.Series.Add(PIE_SERIES1)
            MODULE_CHART_SIZE.Series(PIE_SERIES1).Points.DataBindXY(xval2, yval2)

            With MODULE_CHART_SIZE.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_SIZE.Legends(0)
                .BackColor = Color.Transparent
            End With

            MODULE_CHART_SIZE.Legends(0).BackColor = Color.Transparent

            MODULE_CHART_SIZE.Series(PIE_SERIES1).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            MODULE_CHART_SIZE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
            MODULE_CHART_SIZE.Titles.Add("Modules Installed By Size").ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_SIZE.Titles(0).BackColor = Color.Transparent
            MODULE_CHART_SIZE.Titles(0).Font = New Font("Segoe UI", 11, FontStyle.Bold)
            MODULE_CHART_SIZE.Titles(0).BorderColor = Color.Transparent
            MODULE_CHART_SIZE.Legends(0).Enabled = True
            MODULE_CHART_SIZE.Legends(0).ForeColor = THEME_TEXT_COLOR
            MODULE_CHART_SIZE.Legends(0).TitleForeColor = THEME_TEXT_COLOR
            MODULE_CHART_SIZE.Legends(0).BackColor = Color.Transparent
            MODULE_CHART_SIZE.Series(PIE_SERIES1)("PieLabelStyle") = "Disabled"
            MODULE_CHART_SIZE.Series("By Size").IsValueShownAsLabel = False
            MODULE_CHART_SIZE.Series("By Size").IsValueShownAsLabel = True
            ' Called at the same point as in the first branch, once the size chart is finished and
            ' the other two charts are already built.
            MODULE_CHART_THEME()

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

        End If

    End Sub

End Class
