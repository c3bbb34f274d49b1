' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a divider: a line of the given Thickness across the middle of the control, horizontal or
' vertical, in ForeColor.

Namespace MetroSet_UI.Controls

    Public Class MetroSetDivider
        Inherits Control

        Private _orientation As Global.MetroSet_UI.Enums.DividerStyle = Global.MetroSet_UI.Enums.DividerStyle.Horizontal
        Private _thickness As Integer = 1

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            ForeColor = Color.FromArgb(150, 150, 150)
        End Sub

        ''' <summary>
        ''' In this stub, setting Style or StyleManager only stores the value, so the line keeps
        ''' ForeColor and Thickness. In MetroSet_UI, setting Style to Light or Dark applies that
        ''' theme's colours to the divider.
        ''' </summary>
        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True

        Public Property Orientation As Global.MetroSet_UI.Enums.DividerStyle
            Get
                Return _orientation
            End Get
            Set(value As Global.MetroSet_UI.Enums.DividerStyle)
                _orientation = value
                Invalidate()
            End Set
        End Property

        Public Property Thickness As Integer
            Get
                Return _thickness
            End Get
            Set(value As Integer)
                _thickness = Math.Max(1, value)
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using b As New SolidBrush(ForeColor)
                If _orientation = Global.MetroSet_UI.Enums.DividerStyle.Horizontal Then
                    e.Graphics.FillRectangle(b, 0, (ClientSize.Height - _thickness) \ 2, ClientSize.Width, _thickness)
                Else
                    e.Graphics.FillRectangle(b, (ClientSize.Width - _thickness) \ 2, 0, _thickness, ClientSize.Height)
                End If
            End Using
        End Sub

    End Class

End Namespace
