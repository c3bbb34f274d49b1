' Turns groups of settings controls on and off, and draws two pie charts of installed modules. The
' enable and disable routines walk the direct children of one settings tab and change Enabled only
' on the control types they list. MODULE_SCAN_CHART reads the per-category module counters and
' their size counterparts shared across the form. It rebuilds MODULE_CHART_TYPE and then
' MODULE_CHART_SIZE from scratch, writing a start line and a Complete line to the log box for each
' chart. It then calls MODULE_CHART_THEME, and the counters must already be filled before the call
' because they are read as they stand.
Imports System.ComponentModel
Imports System.Drawing.Text
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Windows
Imports System.Windows.Forms.DataVisualization.Charting
Imports DCS_Updater_GUI_Utility.Core_Module_Variables
Imports DCS_Updater_GUI_Utility.Core_String_Functions
Imports DCS_Updater_GUI_Utility.Family_Tree
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Native.Methods
Imports MetroSet_UI.Native

'//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
'---------------------------------------------------------------- Program Start -------------------------------------------------------------
'//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////// Program Wide Declarations / Functions //////////////////////////////////////////////
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

#Region "//////////////////////////////////////////////////////////// Program Wide Dim / Module Functions ///////////////////////////////////////"

    '////////////////////////////////////////////////////////// Variables ////////////////////////////////////////////////////////////////////////

    'Chart Y Coordinates (Modules) GLOBAL

    '////////////////////////////////////////////////////////// Forms / Module ///////////////////////////////////////////////////////////////////

    'Server Editor

    Public Sub SERVER_EDITOR_DISABLE()

        'Server Config Settings Disable
        For Each ctrl As Control In TAB_CONTROL_MAIN_SERVER_SETTINGS.Controls
            ' Only the tab's direct children are visited, so a control inside a panel or group box
            ' on this tab keeps its state. Each check is a separate If, so a control matching more
            ' than one listed type is simply disabled again, and any type not listed here, such as
            ' a label, is left as it was.
            If TypeOf ctrl Is Button Then
                DirectCast(ctrl, Button).Enabled = False
            End If
            If TypeOf ctrl Is MetroSetComboBox Then
                DirectCast(ctrl, MetroSetComboBox).Enabled = False
            End If
            If TypeOf ctrl Is MetroSetSwitch Then
                DirectCast(ctrl, MetroSetSwitch).Enabled = False
            End If
            If TypeOf ctrl Is MetroSetDefaultButton Then
                DirectCast(ctrl, MetroSetDefaultButton).Enabled = False
            End If
            If TypeOf ctrl Is TextBox Then
                DirectCast(ctrl, TextBox).Enabled = False
            End If
        Next

    End Sub

    'Advanced Launch

    Public Sub ADV_LAUNCH_DISABLE()
        'Advanced Launch Settings Disable
        For Each ctrl As Control In TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls
            ' Disables the same three control types that ADV_LAUNCH_ENABLE turns back on, again
            ' only among the tab's direct children. A type added here must also be added to the
            ' enable routine, or those controls stay disabled after a later enable.
            If TypeOf ctrl Is TextBox Then
                DirectCast(ctrl, TextBox).Enabled = False
            End If
            If TypeOf ctrl Is MetroSetSwitch Then
                DirectCast(ctrl, MetroSetSwitch).Enabled = False
            End If
            If TypeOf ctrl Is MetroSetComboBox Then
                DirectCast(ctrl, MetroSetComboBox).Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Counterpart of ADV_LAUNCH_DISABLE: sets Enabled to True on the TextBox, MetroSetSwitch and
    ''' MetroSetComboBox children of the advanced launch tab without checking their earlier state.
    ''' Any such control that was disabled for another reason is therefore enabled as well.
    ''' </summary>
    Public Sub ADV_LAUNCH_ENABLE()
        'Advanced Launch Settings Enable
        For Each ctrl As Control In TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS.Controls
            If TypeOf ctrl Is TextBox Then
                DirectCast(ctrl, TextBox).Enabled = True
            End If
            If TypeOf ctrl Is MetroSetSwitch Then
                DirectCast(ctrl, MetroSetSwitch).Enabled = True
            End If
            If TypeOf ctrl Is MetroSetComboBox Then
                DirectCast(ctrl, MetroSetComboBox).Enabled = True
            End If
        Next
    End Sub

    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////// Form Statistics Panel //////////////////////////////////////////////////////////////
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

#Region "//////////////////////////////////////////////////////////// Application Form Stat Panel /////////////////////////////////////////////////"


    '////////////////////////////////////////////////////////// Variables ////////////////////////////////////////////////////////////////////////

    '////////////////////////////////////////////////////////// Forms / Modules //////////////////////////////////////////////////////////////////

#Region "//////////////////////////////////////////////////////////// Dial Controls /////////////////////////////////////////////////"

#End Region

    '////////////////////////////////////////////////////////// Modules / Events /////////////////////////////////////////////////////////////////

#Region "//////////////////////////////////////////////////////////// Stats Panel Functions /////////////////////////////////////////////////"

    ''' <summary>
    ''' Rebuilds both module pie charts from the category counters JTMODS through ULMODS and their
    ''' _SIZE counterparts. BUILD_SELECTED is compared with the text "True", so any other value,
    ''' including Nothing, takes the Else branch. Both branches build the same two charts in the
    ''' same order, so a change made in one branch must be repeated in the other to keep the charts
    ''' alike.
    ''' </summary>
    Private Sub MODULE_SCAN_CHART()

        'Building Charts based on Mods Details Array
        'Determine if Module Array was built after a scan or by selecting UPDATE ARRAY on the Mods Tab


        'Add Text Onclick
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        If BUILD_SELECTED = "True" Then

            'Add Text Onclick
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart 1 For Modules By Category")

            'Data Source
            Dim chrt_values As Double() = {JTMODS.ToString(), PRMODS.ToString(), RWMODS.ToString(), CPMODS.ToString(), TRMODS.ToString(), APMODS.ToString(), THMODS.ToString(), FCMACMODS.ToString(), DCMODS.ToString(), UTMODS.ToString(), ULMODS.ToString()}
            ' Values and labels are paired by position, so the eleventh value is drawn with the
            ' eleventh label and both arrays must list the categories in the same order. Each
            ' value is the counter's ToString text, which VB converts back to Double as the array
            ' is built, so each counter must give text that parses as a number. Each label carries
            ' the count in its text: with JTMODS = 12, the first entry reads "Jet Aircraft: 12".
            Dim chrt_label As String() = {"Jet Aircraft: " & JTMODS, "Propeller Aircraft: " & PRMODS, "Rotary Wing Aircraft: " & RWMODS, "Campaigns: " & CPMODS, "Theaters/Terrain: " & TRMODS, "Asset Packs: " & APMODS, "Tech./GPS: " & THMODS, "FC3/MAC: " & FCMACMODS, "Discontinued: " & DCMODS, "Utility: " & UTMODS, "Unlicensed: " & ULMODS}
            ' This name is used again below to look the series up, so it must match the text
            ' passed to Series.Add.
            Dim chrt_series_name As String = Nothing

            'Make Chart
            MODULE_CHART_TYPE.Series.Clear()        'Clears Series of Values
            ' Clearing series and titles first lets this run again on the same chart. Series.Add
            ' throws when a series with the same name already exists, and Titles.Add would
            ' otherwise stack a second title above the first.
            MODULE_CHART_TYPE.Titles.Clear()        'Clears Report Title
            chrt_series_name = "By Type"            'Sets the Series Name
            MODULE_CHART_TYPE.Series.Add(chrt_series_name)          'Adds Series Values to ? (X Value)
            ' DataBindXY takes the label strings as X values and the numbers as Y values. A pie
            ' slice's share is its Y value over the total of all eleven values, and the label
            ' strings are what name each point.
            MODULE_CHART_TYPE.Series(chrt_series_name).Points.DataBindXY(chrt_label, chrt_values)           'Adds Series Values to ? (Y Value)

            'Adjust Chart Area
            With MODULE_CHART_TYPE.ChartAreas(0)
                ' Transparent backgrounds let the form behind the chart show through.
                ' ChartAreas(0) and Legends(0) assume the chart already has at least one area and
                ' one legend, or these lines throw.
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_TYPE.Legends(0)
                .BackColor = Color.Transparent
            End With

            'Chart Settings
            MODULE_CHART_TYPE.Series(chrt_series_name).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            ' This looks the same area up by the name "ChartArea1", so the chart's first area must
            ' carry that name.
            MODULE_CHART_TYPE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

            'Chart Title Settings
            With MODULE_CHART_TYPE.Titles.Add("Modules Installed By Category")
                ' THEME_TEXT_COLOR is a nullable Color. When it holds no value, the If falls back
                ' to New Color(), which equals Color.Empty.
                .ForeColor = If(THEME_TEXT_COLOR, New Color())
                .BackColor = Color.Transparent
                .Font = New Font("Segoe UI", 11, FontStyle.Bold)
                .BorderColor = Color.Transparent
            End With

            'Chart Legend Settings
            MODULE_CHART_TYPE.Legends(0).Enabled = True
            ' Legend text and legend title use the same theme fallback as the title, so all of the
            ' chart's text follows one setting.
            MODULE_CHART_TYPE.Legends(0).ForeColor = If(THEME_TEXT_COLOR, New Color())
            MODULE_CHART_TYPE.Legends(0).TitleForeColor = If(THEME_TEXT_COLOR, New Color())

            ' Disable the PieLabels
            MODULE_CHART_TYPE.Series(chrt_series_name).Item("PieLabelStyle") = "Disabled"

            'Enable Label Display for all Pie Series
            MODULE_CHART_TYPE.Series("By Type").IsValueShownAsLabel = False
            ' Of the two writes, only this one lasts, so the series ends with IsValueShownAsLabel
            ' set to True.
            MODULE_CHART_TYPE.Series("By Type").IsValueShownAsLabel = True

            'Add Text Onclick
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

            ' MODULE CHART 2
            '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

            'Add Text Onclick
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart 2 For Modules By Size")

            'Data Source
            Dim chrt_values_SIZE As Double() = {JTMODS_SIZE.ToString(), PRMODS_SIZE.ToString(), RWMODS_SIZE.ToString(), CPMODS_SIZE.ToString(), TRMODS_SIZE.ToString(), APMODS_SIZE.ToString(), THMODS_SIZE.ToString(), FCMACMODS_SIZE.ToString(), DCMODS_SIZE.ToString(), UTMODS_SIZE.ToString(), ULMODS_SIZE.ToString()}
            ' Same position pairing as the category arrays, with sizes instead of counts and
            ' shorter category names. Each label appends " GB" to the size as it stands, so
            ' JTMODS_SIZE = 35.5 gives "Jet Aircraft: 35.5 GB". Slices are scaled by these sizes:
            ' 30 and 10 in two categories, with all others at zero, split the pie 75% to 25%.
            Dim chrt_label_SIZE As String() = {"Jet Aircraft: " & JTMODS_SIZE & " GB", "Prop. Aircraft: " & PRMODS_SIZE & " GB", "Rotary Aircraft: " & RWMODS_SIZE & " GB", "Campaigns: " & CPMODS_SIZE & " GB", "Theaters: " & TRMODS_SIZE & " GB", "Asset Packs: " & APMODS_SIZE & " GB", "Tech./GPS: " & THMODS_SIZE & " GB", "FC3/MAC: " & FCMACMODS_SIZE & " GB", "Discontinued: " & DCMODS_SIZE & " GB", "Utility: " & UTMODS_SIZE & " GB", "Unlicensed: " & ULMODS_SIZE & " GB"}
            ' This name must match the one passed to Series.Add and used in the lookups below.
            Dim chrt_series_name_SIZE As String = Nothing

            'Make Chart SIZE
            MODULE_CHART_SIZE.Series.Clear()        'Clears Series of Values
            ' Cleared for the same reason as the category chart: re-adding "By Size" to a chart
            ' that still holds it would throw.
            MODULE_CHART_SIZE.Titles.Clear()        'Clears Report Title
            chrt_series_name_SIZE = "By Size"            'Sets the Series Name
            MODULE_CHART_SIZE.Series.Add(chrt_series_name_SIZE)          'Adds Series Values to ? (X Value)
            ' Bound the same way as "By Type": labels as X values and sizes as Y values.
            MODULE_CHART_SIZE.Series(chrt_series_name_SIZE).Points.DataBindXY(chrt_label_SIZE, chrt_values_SIZE)           'Adds Series Values to ? (Y Value)

            'Adjust Chart Area SIZE
            With MODULE_CHART_SIZE.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            ' As with the category chart, Legends(0) and ChartAreas(0) require this chart to have
            ' at least one legend and one area.
            With MODULE_CHART_SIZE.Legends(0)
                .BackColor = Color.Transparent
            End With

            MODULE_CHART_SIZE.Legends(0).BackColor = Color.Transparent

            'Chart Settings SIZE
            MODULE_CHART_SIZE.Series(chrt_series_name_SIZE).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            ' The size chart's first area must also be named "ChartArea1" for this lookup to
            ' succeed.
            MODULE_CHART_SIZE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

            'Chart Title Settings SIZE
            With MODULE_CHART_SIZE.Titles.Add("Modules Installed By Size")
                ' This uses the same nullable-theme fallback to Color.Empty as the category
                ' chart's title.
                .ForeColor = If(THEME_TEXT_COLOR, New Color())
                .BackColor = Color.Transparent
                .Font = New Font("Segoe UI", 11, FontStyle.Bold)
                .BorderColor = Color.Transparent
            End With

            'Chart Legend Settings SIZE
            MODULE_CHART_SIZE.Legends(0).Enabled = True
            ' Legend colors follow the theme setting, matching the category chart.
            MODULE_CHART_SIZE.Legends(0).ForeColor = If(THEME_TEXT_COLOR, New Color())
            MODULE_CHART_SIZE.Legends(0).TitleForeColor = If(THEME_TEXT_COLOR, New Color())
            MODULE_CHART_SIZE.Legends(0).BackColor = Color.Transparent

            ' Disable the PieLabels SIZE
            MODULE_CHART_SIZE.Series(chrt_series_name_SIZE).Item("PieLabelStyle") = "Disabled"

            'Enable Label Display for all Pie Series SIZE
            MODULE_CHART_SIZE.Series("By Size").IsValueShownAsLabel = False
            ' Only this last write lasts, so IsValueShownAsLabel ends as True.
            MODULE_CHART_SIZE.Series("By Size").IsValueShownAsLabel = True

            ' Runs only after both charts have their series, titles and legends in place. Anything
            ' MODULE_CHART_THEME sets is therefore applied on top of the values set above, not
            ' overwritten by them.
            MODULE_CHART_THEME()

            'Add Text Onclick
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

        Else

            'Add Text Onclick
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart 1 For Modules By Category")

            'Data Source
            Dim chrt_values As Double() = {JTMODS.ToString(), PRMODS.ToString(), RWMODS.ToString(), CPMODS.ToString(), TRMODS.ToString(), APMODS.ToString(), THMODS.ToString(), FCMACMODS.ToString(), DCMODS.ToString(), UTMODS.ToString(), ULMODS.ToString()}
            ' This branch repeats the first one step for step, so the same position pairing and
            ' label format apply. For JTMODS = 12, the first entry again reads "Jet Aircraft: 12".
            Dim chrt_label As String() = {"Jet Aircraft: " & JTMODS, "Propeller Aircraft: " & PRMODS, "Rotary Wing Aircraft: " & RWMODS, "Campaigns: " & CPMODS, "Theaters/Terrain: " & TRMODS, "Asset Packs: " & APMODS, "Tech./GPS: " & THMODS, "FC3/MAC: " & FCMACMODS, "Discontinued: " & DCMODS, "Utility: " & UTMODS, "Unlicensed: " & ULMODS}
            Dim chrt_series_name As String = Nothing

            'Make Chart
            MODULE_CHART_TYPE.Series.Clear()        'Clears Series of Values
            ' Clearing first lets Series.Add succeed on a repeat call and keeps a single title on
            ' the chart.
            MODULE_CHART_TYPE.Titles.Clear()        'Clears Report Title
            chrt_series_name = "By Type"            'Sets the Series Name
            MODULE_CHART_TYPE.Series.Add(chrt_series_name)          'Adds Series Values to ? (X Value)
            ' Labels become the X values and counts become the Y values, exactly as in the first
            ' branch.
            MODULE_CHART_TYPE.Series(chrt_series_name).Points.DataBindXY(chrt_label, chrt_values)           'Adds Series Values to ? (Y Value)

            'Adjust Chart Area
            With MODULE_CHART_TYPE.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_TYPE.Legends(0)
                .BackColor = Color.Transparent
            End With

            'Chart Settings
            MODULE_CHART_TYPE.Series(chrt_series_name).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            ' The area lookup by the name "ChartArea1" has the same requirement as in the first
            ' branch.
            MODULE_CHART_TYPE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

            'Chart Title Settings
            With MODULE_CHART_TYPE.Titles.Add("Modules Installed By Category")
                ' Without a theme color set, the title falls back to Color.Empty.
                .ForeColor = If(THEME_TEXT_COLOR, New Color())
                .BackColor = Color.Transparent
                .Font = New Font("Segoe UI", 11, FontStyle.Bold)
                .BorderColor = Color.Transparent
            End With

            'Chart Legend Settings
            MODULE_CHART_TYPE.Legends(0).Enabled = True
            MODULE_CHART_TYPE.Legends(0).ForeColor = If(THEME_TEXT_COLOR, New Color())
            MODULE_CHART_TYPE.Legends(0).TitleForeColor = If(THEME_TEXT_COLOR, New Color())

            ' Disable the PieLabels
            MODULE_CHART_TYPE.Series(chrt_series_name).Item("PieLabelStyle") = "Disabled"

            'Enable Label Display for all Pie Series
            MODULE_CHART_TYPE.Series("By Type").IsValueShownAsLabel = False
            ' The True write is the one that stays in effect.
            MODULE_CHART_TYPE.Series("By Type").IsValueShownAsLabel = True

            'Add Text Onclick
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")

            ' MODULE CHART 2
            '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////

            'Add Text Onclick
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Generating Chart 2 For Modules By Size")

            'Data Source
            Dim chrt_values_SIZE As Double() = {JTMODS_SIZE.ToString(), PRMODS_SIZE.ToString(), RWMODS_SIZE.ToString(), CPMODS_SIZE.ToString(), TRMODS_SIZE.ToString(), APMODS_SIZE.ToString(), THMODS_SIZE.ToString(), FCMACMODS_SIZE.ToString(), DCMODS_SIZE.ToString(), UTMODS_SIZE.ToString(), ULMODS_SIZE.ToString()}
            ' Sizes and " GB" labels are paired by position. With sizes of 30 and 10 in two
            ' categories and every other value zero, the slices split 75% to 25%.
            Dim chrt_label_SIZE As String() = {"Jet Aircraft: " & JTMODS_SIZE & " GB", "Prop. Aircraft: " & PRMODS_SIZE & " GB", "Rotary Aircraft: " & RWMODS_SIZE & " GB", "Campaigns: " & CPMODS_SIZE & " GB", "Theaters: " & TRMODS_SIZE & " GB", "Asset Packs: " & APMODS_SIZE & " GB", "Tech./GPS: " & THMODS_SIZE & " GB", "FC3/MAC: " & FCMACMODS_SIZE & " GB", "Discontinued: " & DCMODS_SIZE & " GB", "Utility: " & UTMODS_SIZE & " GB", "Unlicensed: " & ULMODS_SIZE & " GB"}
            Dim chrt_series_name_SIZE As String = Nothing

            'Make Chart SIZE
            MODULE_CHART_SIZE.Series.Clear()        'Clears Series of Values
            ' Cleared so that re-adding "By Size" does not throw and titles do not pile up.
            MODULE_CHART_SIZE.Titles.Clear()        'Clears Report Title
            chrt_series_name_SIZE = "By Size"            'Sets the Series Name
            MODULE_CHART_SIZE.Series.Add(chrt_series_name_SIZE)          'Adds Series Values to ? (X Value)
            ' Bound the same way as in the first branch.
            MODULE_CHART_SIZE.Series(chrt_series_name_SIZE).Points.DataBindXY(chrt_label_SIZE, chrt_values_SIZE)           'Adds Series Values to ? (Y Value)

            'Adjust Chart Area SIZE
            With MODULE_CHART_SIZE.ChartAreas(0)
                .BackColor = Color.Transparent
                .ShadowColor = Color.Transparent
                .Area3DStyle.Enable3D = True
            End With

            With MODULE_CHART_SIZE.Legends(0)
                .BackColor = Color.Transparent
            End With

            MODULE_CHART_SIZE.Legends(0).BackColor = Color.Transparent

            'Chart Settings SIZE
            MODULE_CHART_SIZE.Series(chrt_series_name_SIZE).ChartType = DataVisualization.Charting.SeriesChartType.Pie
            ' This chart also needs its first area named "ChartArea1".
            MODULE_CHART_SIZE.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True

            'Chart Title Settings SIZE
            With MODULE_CHART_SIZE.Titles.Add("Modules Installed By Size")
                ' Uses the same fallback to Color.Empty when no theme color is set.
                .ForeColor = If(THEME_TEXT_COLOR, New Color())
                .BackColor = Color.Transparent
                .Font = New Font("Segoe UI", 11, FontStyle.Bold)
                .BorderColor = Color.Transparent
            End With

            'Chart Legend Settings SIZE
            MODULE_CHART_SIZE.Legends(0).Enabled = True
            MODULE_CHART_SIZE.Legends(0).ForeColor = If(THEME_TEXT_COLOR, New Color())
            MODULE_CHART_SIZE.Legends(0).TitleForeColor = If(THEME_TEXT_COLOR, New Color())
            MODULE_CHART_SIZE.Legends(0).BackColor = Color.Transparent

            ' Disable the PieLabels SIZE
            MODULE_CHART_SIZE.Series(chrt_series_name_SIZE).Item("PieLabelStyle") = "Disabled"

            'Enable Label Display for all Pie Series SIZE
            MODULE_CHART_SIZE.Series("By Size").IsValueShownAsLabel = False
            ' IsValueShownAsLabel ends as True after this write.
            MODULE_CHART_SIZE.Series("By Size").IsValueShownAsLabel = True

            ' Called last, after both charts are built, so its settings land on top of the ones
            ' made above.
            MODULE_CHART_THEME()

            'Add Text Onclick
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Complete")
        End If
    End Sub

#End Region

#End Region

#End Region

End Class
