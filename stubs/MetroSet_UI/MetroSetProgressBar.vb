' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a progress bar. Value stays within Minimum..Maximum and each change raises ValueChanged(sender).
' It paints the filled part in ProgressColor (from the right when RightToLeft is Yes).

Namespace MetroSet_UI.Controls

    Public Class MetroSetProgressBar
        Inherits Control

        Public Event ValueChanged(sender As Object)

        Private _minimum As Integer = 0
        Private _maximum As Integer = 100
        Private _value As Integer = 0

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>
        ''' In this stub, setting Style or StyleManager only stores the value, and the colours below
        ''' stay as set. In MetroSet_UI, setting Style to Light or Dark replaces the bar's colours
        ''' with that theme's.
        ''' </summary>
        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True
        Public Property Orientation As Global.MetroSet_UI.Enums.ProgressOrientation = Global.MetroSet_UI.Enums.ProgressOrientation.Horizontal

        Public Property BackgroundColor As Color = Color.FromArgb(238, 238, 238)
        Public Property BorderColor As Color = Color.FromArgb(238, 238, 238)
        Public Property ProgressColor As Color = Color.FromArgb(65, 120, 200)
        Public Property DisabledBackColor As Color = Color.FromArgb(238, 238, 238)
        Public Property DisabledBorderColor As Color = Color.FromArgb(238, 238, 238)
        Public Property DisabledProgressColor As Color = Color.FromArgb(120, 150, 200)

        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(value As Integer)
                _minimum = value
                If _maximum < _minimum Then _maximum = _minimum
                If _value < _minimum Then Me.Value = _minimum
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
                If _value > _maximum Then Me.Value = _maximum
                Invalidate()
            End Set
        End Property

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                Dim v As Integer = Math.Max(_minimum, Math.Min(_maximum, value))
                If v = _value Then Return
                _value = v
                Invalidate()
                RaiseEvent ValueChanged(Me)
            End Set
        End Property

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim bounds As New Rectangle(0, 0, Math.Max(1, ClientSize.Width - 1), Math.Max(1, ClientSize.Height - 1))
            Dim backColour As Color = If(Enabled, BackgroundColor, DisabledBackColor)
            If backColour.A > 0 Then
                Using back As New SolidBrush(backColour)
                    g.FillRectangle(back, bounds)
                End Using
            End If
            Dim span As Integer = _maximum - _minimum
            Dim filled As Integer = If(span = 0, 0, CInt(ClientSize.Width * CDbl(_value - _minimum) / span))
            If filled > 0 Then
                Dim x As Integer = If(RightToLeft = RightToLeft.Yes, ClientSize.Width - filled, 0)
                Using fill As New SolidBrush(If(Enabled, ProgressColor, DisabledProgressColor))
                    g.FillRectangle(fill, x, 0, filled, ClientSize.Height)
                End Using
            End If
            Dim borderColour As Color = If(Enabled, BorderColor, DisabledBorderColor)
            If borderColour.A > 0 Then
                Using p As New Pen(borderColour)
                    g.DrawRectangle(p, bounds)
                End Using
            End If
        End Sub

    End Class

End Namespace
