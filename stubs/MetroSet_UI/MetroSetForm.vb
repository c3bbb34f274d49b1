' Stand-in for the MetroSet_UI control library, written from the program's calls:
' the borderless themed window every form of the program inherits. It is a plain Form without
' a frame; it keeps its theme properties, paints its title in the header when ShowTitle is on,
' and can be moved by dragging the header.

Namespace MetroSet_UI.Forms

    Public Class MetroSetForm
        Inherits Form

        Private _backgroundColor As Color = Color.White
        Private _dragging As Boolean
        Private _dragStart As Point

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True

        ''' <summary>Kept; the window is sized by the program.</summary>
        Public Property AllowResize As Boolean = True
        Public Property ShowLeftRect As Boolean = True

        Private _headerHeight As Integer = 30
        ''' <summary>Height of the header band, where the title is drawn and the window is dragged.</summary>
        Public Property HeaderHeight As Integer
            Get
                Return _headerHeight
            End Get
            Set(value As Integer)
                _headerHeight = value
                Invalidate()
            End Set
        End Property

        Private _showTitle As Boolean = True
        Public Property ShowTitle As Boolean
            Get
                Return _showTitle
            End Get
            Set(value As Boolean)
                _showTitle = value
                Invalidate()
            End Set
        End Property

        Private _headerColor As Color = Color.Black
        ''' <summary>Colour of the title text in the header.</summary>
        Public Property HeaderColor As Color
            Get
                Return _headerColor
            End Get
            Set(value As Color)
                _headerColor = value
                Invalidate()
            End Set
        End Property

        Private _textColor As Color = Color.Black
        Public Property TextColor As Color
            Get
                Return _textColor
            End Get
            Set(value As Color)
                _textColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The window's background; also becomes its BackColor.</summary>
        Public Property BackgroundColor As Color
            Get
                Return _backgroundColor
            End Get
            Set(value As Color)
                _backgroundColor = value
                If value.A = 255 Then BackColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ShowTitle AndAlso Not String.IsNullOrEmpty(Text) Then
                Dim area As New Rectangle(10, 0, Math.Max(0, ClientSize.Width - 20), HeaderHeight)
                TextRenderer.DrawText(e.Graphics, Text, Font, area, HeaderColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left AndAlso e.Y < HeaderHeight AndAlso WindowState = FormWindowState.Normal Then
                _dragging = True
                _dragStart = e.Location
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _dragging Then
                Location = New Point(Location.X + e.X - _dragStart.X, Location.Y + e.Y - _dragStart.Y)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _dragging = False
        End Sub

    End Class

End Namespace
