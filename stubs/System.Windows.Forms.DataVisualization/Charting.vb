' STAND-IN for the framework assembly System.Windows.Forms.DataVisualization (charting).
' Mono's implementation throws NotImplementedException as soon as a ChartArea is added to a
' chart, so the program could not even build its main window. This is a plain chart control
' with only the types and members the program calls: it keeps the chart areas, series, data
' points, legends and titles it is given, and paints them simply (titles, pie slices or bars,
' and a legend). It has no strong name, so it loads from the program folder.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only three chart types, numbered from 0 here, so their numeric values differ from the
    ''' library's enum, where Column, Pie and Radar sit among many more types with higher numbers.
    ''' </summary>
    Public Enum SeriesChartType
        Column
        Pie
        Radar
    End Enum

    ''' <summary>
    ''' Only six palettes, numbered from 0, so their values differ from the library's enum. Painting
    ''' here tells only Grayscale apart: every other palette draws the same fixed colours, whereas
    ''' the library gives each palette its own colours.
    ''' </summary>
    Public Enum ChartColorPalette
        None
        Excel
        Fire
        Grayscale
        Pastel
        SeaGreen
    End Enum

    <Flags>
    Public Enum AreaAlignmentOrientations
        None = 0
        Vertical = 1
        Horizontal = 2
        All = 3
    End Enum

    Public Enum AxisArrowStyle
        None
        Triangle
    End Enum

    Public Enum GradientStyle
        None
        Center
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        [Partial]
        Yes
        No
    End Enum

    ''' <summary>An element of a chart that has a name (chart area, series, legend, title).</summary>
    Public MustInherit Class ChartNamedElement
        Private _name As String = ""
        Friend Owner As Chart

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = If(value, "")
            End Set
        End Property

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Repaint()
        End Sub
    End Class

    ''' <summary>A list of named chart elements: indexed by position or by name; names are unique.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Private ReadOnly _chart As Chart
        Private ReadOnly _prefix As String

        Friend Sub New(chart As Chart, prefix As String)
            _chart = chart
            _prefix = prefix
        End Sub

        Default Public Overloads Property Item(name As String) As T
            Get
                Dim i As Integer = IndexOf(name)
                If i < 0 Then Throw New ArgumentException("A chart element with the name '" & name & "' could not be found in the '" & Me.GetType().Name & "'.")
                Return Items(i)
            End Get
            Set(value As T)
                Dim i As Integer = IndexOf(name)
                If i < 0 Then Throw New ArgumentException("A chart element with the name '" & name & "' could not be found in the '" & Me.GetType().Name & "'.")
                Me(i) = value
            End Set
        End Property

        Public Overloads Function IndexOf(name As String) As Integer
            For i As Integer = 0 To Items.Count - 1
                If String.Equals(Items(i).Name, name, StringComparison.Ordinal) Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If item Is Nothing Then Throw New ArgumentNullException(NameOf(item))
            If item.Name = "" Then
                Dim n As Integer = 1
                While IndexOf(_prefix & n) >= 0
                    n += 1
                End While
                item.Name = _prefix & n
            ElseIf IndexOf(item.Name) >= 0 Then
                Throw New ArgumentException("A chart element with the name '" & item.Name & "' already exists in the '" & Me.GetType().Name & "'.")
            End If
            item.Owner = _chart
            MyBase.InsertItem(index, item)
            _chart.Repaint()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            If item Is Nothing Then Throw New ArgumentNullException(NameOf(item))
            item.Owner = _chart
            MyBase.SetItem(index, item)
            _chart.Repaint()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index).Owner = Nothing
            MyBase.RemoveItem(index)
            _chart.Repaint()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each item As T In Items
                item.Owner = Nothing
            Next
            MyBase.ClearItems()
            _chart.Repaint()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)
        Friend Sub New(chart As Chart)
            MyBase.New(chart, "ChartArea")
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)
        Friend Sub New(chart As Chart)
            MyBase.New(chart, "Series")
        End Sub

        ''' <summary>Adds a new series with this name and returns it.</summary>
        Public Overloads Function Add(name As String) As Series
            Dim s As New Series(name)
            Add(s)
            Return s
        End Function
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)
        Friend Sub New(chart As Chart)
            MyBase.New(chart, "Legend")
        End Sub
    End Class

    Public Class TitleCollection
        Inherits ChartNamedElementCollection(Of Title)
        Friend Sub New(chart As Chart)
            MyBase.New(chart, "Title")
        End Sub

        ''' <summary>Adds a new title with this text and returns it.</summary>
        Public Overloads Function Add(text As String) As Title
            Dim t As New Title(text)
            Add(t)
            Return t
        End Function
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class TickMark
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class Axis
        Public Property IsLabelAutoFit As Boolean = True
        Public Property TitleFont As Font
        Public Property ArrowStyle As AxisArrowStyle = AxisArrowStyle.None
        Public Property Maximum As Double = Double.NaN
        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
    End Class

    ''' <summary>
    ''' In this stub, setting a chart area's properties never asks for a repaint, and painting reads
    ''' only BackColor, AxisX.LabelStyle Font and ForeColor, and AxisY Maximum and LineColor. In the
    ''' library, changing these properties updates the drawn chart.
    ''' </summary>
    Public Class ChartArea
        Inherits ChartNamedElement

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property AlignmentOrientation As AreaAlignmentOrientations = AreaAlignmentOrientations.Vertical
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public Property BackColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle = GradientStyle.None
        Public Property BorderColor As Color = Color.Black
        Public Property ShadowColor As Color = Color.FromArgb(128, 0, 0, 0)
    End Class

    Public Class Legend
        Inherits ChartNamedElement

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property AutoFitMinFontSize As Integer = 7
        Public Property BackColor As Color = Color.Empty
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property Enabled As Boolean = True
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black
        Public Property IsTextAutoFit As Boolean = True
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color = Color.Black
    End Class

    Public Class Title
        Inherits ChartNamedElement

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Public Property Text As String = ""
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Font As Font
        Public Property Visible As Boolean = True
    End Class

    Public Class SmartLabelStyle
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle = LabelOutsidePlotAreaStyle.Partial
    End Class

    Public Class DataPoint
        Public Sub New()
        End Sub

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            Me.YValues = New Double() {yValue}
        End Sub

        Public Property XValue As Double
        Public Property YValues As Double() = New Double() {0.0R}
        Public Property AxisLabel As String = ""
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>
        ''' Replaces the points with one point per X value; each of yValues holds one Y value per
        ''' point. Text X values become the points' labels.
        ''' </summary>
        Public Sub DataBindXY(xValue As IEnumerable, ParamArray yValues As IEnumerable())
            Dim xs As New List(Of Object)
            If xValue IsNot Nothing Then
                For Each v As Object In xValue
                    xs.Add(v)
                Next
            End If
            Dim ys As New List(Of List(Of Object))
            If yValues IsNot Nothing Then
                For Each yv As IEnumerable In yValues
                    Dim l As New List(Of Object)
                    If yv IsNot Nothing Then
                        For Each v As Object In yv
                            l.Add(v)
                        Next
                    End If
                    ys.Add(l)
                Next
            End If
            Items.Clear()
            For i As Integer = 0 To xs.Count - 1
                Dim p As New DataPoint()
                Dim x As Object = xs(i)
                If TypeOf x Is String Then
                    p.AxisLabel = CStr(x)
                    p.XValue = 0
                ElseIf x IsNot Nothing Then
                    p.XValue = Convert.ToDouble(x)
                End If
                Dim y(Math.Max(ys.Count, 1) - 1) As Double
                For k As Integer = 0 To ys.Count - 1
                    If i < ys(k).Count AndAlso ys(k)(i) IsNot Nothing Then y(k) = Convert.ToDouble(ys(k)(i))
                Next
                p.YValues = y
                Items.Add(p)
            Next
            Changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As DataPoint)
            MyBase.SetItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub

        Private Sub Changed()
            If _series IsNot Nothing Then _series.Changed()
        End Sub
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Private ReadOnly _custom As New Dictionary(Of String, String)(StringComparer.Ordinal)
        Private ReadOnly _points As DataPointCollection

        Public Sub New()
            _points = New DataPointCollection(Me)
        End Sub

        Public Sub New(name As String)
            Me.New()
            Me.Name = name
        End Sub

        ''' <summary>A custom property of the series, such as "PieLabelStyle".</summary>
        Default Public Property Item(name As String) As String
            Get
                Dim v As String = Nothing
                If _custom.TryGetValue(name, v) Then Return v
                Return Nothing
            End Get
            Set(value As String)
                _custom(name) = value
            End Set
        End Property

        Public ReadOnly Property Points As DataPointCollection
            Get
                Return _points
            End Get
        End Property

        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        ''' <summary>
        ''' In this stub this string is stored apart from the named values behind the Item indexer.
        ''' In the library, CustomProperties and the indexer read and write the same set of custom
        ''' properties.
        ''' </summary>
        Public Property CustomProperties As String = ""
        Public Property Font As Font
        Public Property LabelBackColor As Color = Color.Empty
        Public Property LabelBorderColor As Color = Color.Empty
        Public Property Color As Color = Color.Empty
        Public Property IsValueShownAsLabel As Boolean
        Public Property IsVisibleInLegend As Boolean = True
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
    End Class

    ''' <summary>The chart control: holds its areas, series, legends and titles and paints them plainly.</summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _areas As ChartAreaCollection
        Private ReadOnly _series As SeriesCollection
        Private ReadOnly _legends As LegendCollection
        Private ReadOnly _titles As TitleCollection
        Private _borderlineColor As Color = Color.White
        ''' <summary>
        ''' The palette starts as None here, unlike the library's Chart, whose Palette defaults to
        ''' BrightPastel.
        ''' </summary>
        Private _palette As ChartColorPalette = ChartColorPalette.None

        ' Plain colours given to the points (pie slices) or series in turn.
        Private Shared ReadOnly PlainColors As Color() = {
            Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed, Color.MediumPurple,
            Color.SandyBrown, Color.HotPink, Color.Gray, Color.YellowGreen, Color.CadetBlue, Color.Goldenrod}

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw, True)
            _areas = New ChartAreaCollection(Me)
            _series = New SeriesCollection(Me)
            _legends = New LegendCollection(Me)
            _titles = New TitleCollection(Me)
            BackColor = Color.White
        End Sub

        Public ReadOnly Property ChartAreas As ChartAreaCollection
            Get
                Return _areas
            End Get
        End Property

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        Public ReadOnly Property Legends As LegendCollection
            Get
                Return _legends
            End Get
        End Property

        Public ReadOnly Property Titles As TitleCollection
            Get
                Return _titles
            End Get
        End Property

        Public Property BorderlineColor As Color
            Get
                Return _borderlineColor
            End Get
            Set(value As Color)
                _borderlineColor = value
                Repaint()
            End Set
        End Property

        Public Property Palette As ChartColorPalette
            Get
                Return _palette
            End Get
            Set(value As ChartColorPalette)
                _palette = value
                Repaint()
            End Set
        End Property

        Public Property IsSoftShadows As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Repaint()
        End Sub

        ''' <summary>Asks for a repaint, from whichever thread changed the chart.</summary>
        Friend Sub Repaint()
            If Not IsHandleCreated OrElse IsDisposed Then Return
            Try
                If InvokeRequired Then
                    BeginInvoke(New MethodInvoker(AddressOf Invalidate))
                Else
                    Invalidate()
                End If
            Catch ex As InvalidOperationException
            End Try
        End Sub

        Private Shared Function IsShown(c As Color) As Boolean
            Return Not c.IsEmpty AndAlso c.A > 0
        End Function

        Private Function PointColor(s As Series, index As Integer, usePointIndex As Boolean) As Color
            If Not usePointIndex AndAlso Not s.Color.IsEmpty Then Return s.Color
            Dim c As Color = PlainColors(index Mod PlainColors.Length)
            If _palette = ChartColorPalette.Grayscale Then
                Dim g As Integer = CInt(c.R * 0.3 + c.G * 0.59 + c.B * 0.11)
                c = Color.FromArgb(g, g, g)
            End If
            Return c
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim bounds As Rectangle = ClientRectangle
            If bounds.Width <= 2 OrElse bounds.Height <= 2 Then Return

            If IsShown(_borderlineColor) Then
                Using pen As New Pen(_borderlineColor)
                    g.DrawRectangle(pen, 0, 0, bounds.Width - 1, bounds.Height - 1)
                End Using
            End If

            Dim top As Integer = 4
            ' Titles, one under the other.
            For Each t As Title In _titles
                If Not t.Visible OrElse String.IsNullOrEmpty(t.Text) Then Continue For
                Dim f As Font = If(t.Font, Font)
                Dim size As SizeF = g.MeasureString(t.Text, f)
                Dim r As New RectangleF(0, top, bounds.Width, size.Height)
                If IsShown(t.BackColor) Then
                    Using b As New SolidBrush(t.BackColor)
                        g.FillRectangle(b, r)
                    End Using
                End If
                Using b As New SolidBrush(t.ForeColor), sf As New StringFormat With {.Alignment = StringAlignment.Center}
                    g.DrawString(t.Text, f, b, r, sf)
                End Using
                top += CInt(Math.Ceiling(size.Height)) + 2
            Next

            ' Legend entries: each point of a pie series, or the series itself.
            Dim entries As New List(Of KeyValuePair(Of String, Color))
            For si As Integer = 0 To _series.Count - 1
                Dim s As Series = _series(si)
                If Not s.IsVisibleInLegend Then Continue For
                If s.ChartType = SeriesChartType.Pie Then
                    For pi As Integer = 0 To s.Points.Count - 1
                        entries.Add(New KeyValuePair(Of String, Color)(s.Points(pi).AxisLabel, PointColor(s, pi, True)))
                    Next
                Else
                    ' Every visible series goes into one legend whatever its Legend property
                    ' names. The library puts each series in the legend it names.
                    entries.Add(New KeyValuePair(Of String, Color)(s.Name, PointColor(s, si, False)))
                End If
            Next
            Dim shownLegend As Legend = Nothing
            ' Only the first enabled legend is drawn. The library draws every enabled legend.
            For Each l As Legend In _legends
                If l.Enabled Then
                    shownLegend = l
                    Exit For
                End If
            Next

            Dim plot As New Rectangle(8, top + 4, bounds.Width - 16, bounds.Height - top - 12)
            If shownLegend IsNot Nothing AndAlso entries.Count > 0 Then
                Dim f As Font = If(shownLegend.Font, Font)
                Dim tf As Font = If(shownLegend.TitleFont, f)
                Dim width As Single = 0
                For Each en In entries
                    width = Math.Max(width, g.MeasureString(en.Key, f).Width)
                Next
                If Not String.IsNullOrEmpty(shownLegend.Title) Then width = Math.Max(width, g.MeasureString(shownLegend.Title, tf).Width)
                Dim lw As Integer = Math.Min(CInt(width) + 24, bounds.Width \ 2)
                Dim lineH As Integer = CInt(Math.Ceiling(f.GetHeight(g))) + 2
                Dim lh As Integer = entries.Count * lineH + 8
                If Not String.IsNullOrEmpty(shownLegend.Title) Then lh += CInt(Math.Ceiling(tf.GetHeight(g))) + 2
                Dim lr As New Rectangle(bounds.Width - lw - 6, top + 4, lw, Math.Min(lh, Math.Max(bounds.Height - top - 8, 0)))
                If IsShown(shownLegend.BackColor) Then
                    Using b As New SolidBrush(shownLegend.BackColor)
                        g.FillRectangle(b, lr)
                    End Using
                End If
                Dim y As Integer = lr.Top + 4
                If Not String.IsNullOrEmpty(shownLegend.Title) Then
                    Using b As New SolidBrush(shownLegend.TitleForeColor)
                        g.DrawString(shownLegend.Title, tf, b, lr.Left + 4, y)
                    End Using
                    y += CInt(Math.Ceiling(tf.GetHeight(g))) + 2
                End If
                Using textBrush As New SolidBrush(shownLegend.ForeColor)
                    For Each en In entries
                        Using b As New SolidBrush(en.Value)
                            g.FillRectangle(b, lr.Left + 4, y + 2, 10, lineH - 6)
                        End Using
                        g.DrawString(en.Key, f, textBrush, lr.Left + 18, y)
                        y += lineH
                    Next
                End Using
                plot.Width = lr.Left - plot.Left - 8
            End If
            If _areas.Count = 0 OrElse plot.Width < 10 OrElse plot.Height < 10 Then Return

            ' All series are drawn into the first chart area, and Series.ChartArea is ignored. The
            ' library draws each series in the chart area it names.
            Dim area As ChartArea = _areas(0)
            If IsShown(area.BackColor) Then
                Using b As New SolidBrush(area.BackColor)
                    g.FillRectangle(b, plot)
                End Using
            End If

            ' Series: pie slices for a pie series, bars for the others.
            Dim bars As New List(Of Series)
            For Each s As Series In _series
                If s.ChartType = SeriesChartType.Pie Then
                    Dim total As Double = 0
                    For Each p As DataPoint In s.Points
                        If p.YValues(0) > 0 Then total += p.YValues(0)
                    Next
                    If total <= 0 Then Continue For
                    Dim d As Integer = Math.Min(plot.Width, plot.Height) - 8
                    Dim pieRect As New Rectangle(plot.Left + (plot.Width - d) \ 2, plot.Top + (plot.Height - d) \ 2, d, d)
                    Dim start As Single = -90
                    For pi As Integer = 0 To s.Points.Count - 1
                        Dim v As Double = s.Points(pi).YValues(0)
                        If v <= 0 Then Continue For
                        Dim sweep As Single = CSng(v / total * 360)
                        Using b As New SolidBrush(PointColor(s, pi, True))
                            g.FillPie(b, pieRect, start, sweep)
                        End Using
                        start += sweep
                    Next
                Else
                    ' Radar series fall through to here and are drawn as columns, unlike the
                    ' library, which draws them as radar charts.
                    bars.Add(s)
                End If
            Next
            If bars.Count = 0 Then Return

            Dim max As Double = area.AxisY.Maximum
            If Double.IsNaN(max) OrElse max <= 0 Then
                max = 0
                For Each s As Series In bars
                    For Each p As DataPoint In s.Points
                        max = Math.Max(max, p.YValues(0))
                    Next
                Next
            End If
            Using axisPen As New Pen(area.AxisY.LineColor)
                g.DrawLine(axisPen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawLine(axisPen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            End Using
            If max <= 0 Then Return
            Dim labelFont As Font = If(area.AxisX.LabelStyle.Font, Font)
            Dim labelH As Integer = CInt(Math.Ceiling(labelFont.GetHeight(g)))
            For si As Integer = 0 To bars.Count - 1
                Dim s As Series = bars(si)
                Dim n As Integer = s.Points.Count
                If n = 0 Then Continue For
                Dim slot As Single = CSng(plot.Width / n)
                Dim barW As Single = Math.Max(1.0F, slot * 0.6F / bars.Count)
                Using b As New SolidBrush(PointColor(s, si, False)), lb As New SolidBrush(area.AxisX.LabelStyle.ForeColor)
                    For pi As Integer = 0 To n - 1
                        ' Negative Y values are clamped to 0, so they draw no bar, unlike the
                        ' library, which draws negative columns below the zero line.
                        Dim v As Double = Math.Max(0, Math.Min(max, s.Points(pi).YValues(0)))
                        Dim h As Single = CSng(v / max * (plot.Height - labelH - 2))
                        Dim x As Single = plot.Left + pi * slot + slot * 0.2F + si * barW
                        g.FillRectangle(b, x, plot.Bottom - labelH - 2 - h, barW, h)
                        If si = 0 AndAlso Not String.IsNullOrEmpty(s.Points(pi).AxisLabel) Then
                            Using sf As New StringFormat With {.Alignment = StringAlignment.Center}
                                g.DrawString(s.Points(pi).AxisLabel, labelFont, lb, New RectangleF(plot.Left + pi * slot, plot.Bottom - labelH, slot, labelH), sf)
                            End Using
                        End If
                    Next
                End Using
            Next
        End Sub
    End Class

End Namespace
