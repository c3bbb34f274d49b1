' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a track bar. Value stays within Minimum..Maximum; pressing or dragging the mouse on it sets
' Value from the pointer's position and raises Scroll(sender) when the value changes.

Namespace MetroSet_UI.Controls

    Public Class MetroSetTrackBar
        Inherits Control

        Public Event Scroll(sender As Object)

        Private Const HandleWidth As Integer = 8
        Private _minimum As Integer = 0
        Private _maximum As Integer = 100
        Private _value As Integer = 0
        Private _dragging As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            Cursor = Cursors.Hand
        End Sub

        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True

        ''' <summary>Colour of the empty part of the track.</summary>
        Public Property BackgroundColor As Color = Color.FromArgb(205, 205, 205)
        ''' <summary>Colour of the filled part of the track, up to the value.</summary>
        Public Property ValueColor As Color = Color.FromArgb(65, 120, 200)
        ''' <summary>Colour of the handle.</summary>
        Public Property HandlerColor As Color = Color.FromArgb(180, 180, 180)
        Public Property DisabledBackColor As Color = Color.FromArgb(235, 235, 235)
        Public Property DisabledValueColor As Color = Color.FromArgb(205, 205, 205)
        Public Property DisabledHandlerColor As Color = Color.FromArgb(196, 196, 196)
        Public Property DisabledBorderColor As Color = Color.Empty

        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(value As Integer)
                _minimum = value
                If _maximum < _minimum Then _maximum = _minimum
                If _value < _minimum Then _value = _minimum
                Invalidate()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = value
                If _minimum > _maximum Then _minimum = _maximum
                If _value > _maximum Then _value = _maximum
                Invalidate()
            End Set
        End Property

        ''' <summary>The position, kept within Minimum..Maximum.</summary>
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                _value = Math.Max(_minimum, Math.Min(_maximum, value))
                Invalidate()
            End Set
        End Property

        Private Sub SetValueFromMouse(x As Integer)
            Dim usable As Integer = Math.Max(1, ClientSize.Width - HandleWidth)
            Dim fraction As Double = Math.Max(0.0, Math.Min(1.0, (x - HandleWidth / 2.0) / usable))
            Dim newValue As Integer = _minimum + CInt(Math.Round(fraction * (_maximum - _minimum)))
            If newValue <> _value Then
                Value = newValue
                RaiseEvent Scroll(Me)
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then
                _dragging = True
                SetValueFromMouse(e.X)
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _dragging Then SetValueFromMouse(e.X)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _dragging = False
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim trackHeight As Integer = Math.Max(2, ClientSize.Height \ 4)
            Dim track As New Rectangle(HandleWidth \ 2, (ClientSize.Height - trackHeight) \ 2,
                                       Math.Max(1, ClientSize.Width - HandleWidth), trackHeight)
            Dim span As Integer = _maximum - _minimum
            Dim fraction As Double = If(span = 0, 0.0, (_value - _minimum) / CDbl(span))
            Dim filled As Integer = CInt(track.Width * fraction)
            Using back As New SolidBrush(If(Enabled, BackgroundColor, DisabledBackColor))
                g.FillRectangle(back, track)
            End Using
            Using fill As New SolidBrush(If(Enabled, ValueColor, DisabledValueColor))
                g.FillRectangle(fill, track.Left, track.Top, filled, track.Height)
            End Using
            If Not Enabled AndAlso DisabledBorderColor.A > 0 Then
                Using p As New Pen(DisabledBorderColor)
                    g.DrawRectangle(p, track)
                End Using
            End If
            Using handle As New SolidBrush(If(Enabled, HandlerColor, DisabledHandlerColor))
                g.FillRectangle(handle, track.Left + filled - HandleWidth \ 2, 0, HandleWidth, Math.Max(1, ClientSize.Height - 1))
            End Using
        End Sub

    End Class

End Namespace
