' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a tab control (the Windows Forms TabControl, which switches pages) whose tab headers are
' painted in the kept colours: BackgroundColor behind the tabs, SelectedTextColor and
' UnselectedTextColor for the captions. TabStyle.Style1 fills the selected tab, Style2
' underlines it. The animation settings are kept; pages switch at once.

Namespace MetroSet_UI.Controls

    Public Class MetroSetTabControl
        Inherits TabControl

        Private _backgroundColor As Color = Color.White
        Private _selectedTextColor As Color = Color.White
        Private _unselectedTextColor As Color = Color.Gray
        Private _tabStyle As Global.MetroSet_UI.Enums.TabStyle = Global.MetroSet_UI.Enums.TabStyle.Style1

        Public Sub New()
            DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub

        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True

        Public Property UseAnimation As Boolean
        Public Property AnimateTime As Integer = 200
        Public Property Speed As Integer = 100
        Public Property AnimateEasingType As Global.MetroSet_UI.Enums.EasingType = Global.MetroSet_UI.Enums.EasingType.CubeOut

        Public Property TabStyle As Global.MetroSet_UI.Enums.TabStyle
            Get
                Return _tabStyle
            End Get
            Set(value As Global.MetroSet_UI.Enums.TabStyle)
                _tabStyle = value
                Invalidate()
            End Set
        End Property

        Public Property BackgroundColor As Color
            Get
                Return _backgroundColor
            End Get
            Set(value As Color)
                _backgroundColor = value
                Invalidate()
            End Set
        End Property

        Public Property SelectedTextColor As Color
            Get
                Return _selectedTextColor
            End Get
            Set(value As Color)
                _selectedTextColor = value
                Invalidate()
            End Set
        End Property

        Public Property UnselectedTextColor As Color
            Get
                Return _unselectedTextColor
            End Get
            Set(value As Color)
                _unselectedTextColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            If e.Index < 0 OrElse e.Index >= TabPages.Count Then Return
            Dim g As Graphics = e.Graphics
            Dim bounds As Rectangle = GetTabRect(e.Index)
            Dim selected As Boolean = (e.Index = SelectedIndex)
            Using back As New SolidBrush(BackgroundColor)
                g.FillRectangle(back, bounds)
            End Using
            If selected Then
                Using mark As New SolidBrush(SystemColors.Highlight)
                    If _tabStyle = Global.MetroSet_UI.Enums.TabStyle.Style1 Then
                        g.FillRectangle(mark, bounds)
                    Else
                        g.FillRectangle(mark, bounds.Left, bounds.Bottom - 3, bounds.Width, 3)
                    End If
                End Using
            End If
            Dim textColour As Color
            If selected AndAlso _tabStyle = Global.MetroSet_UI.Enums.TabStyle.Style1 Then
                textColour = SelectedTextColor
            ElseIf selected Then
                textColour = ForeColor
            Else
                textColour = UnselectedTextColor
            End If
            TextRenderer.DrawText(g, TabPages(e.Index).Text, Font, bounds, textColour,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            MyBase.OnDrawItem(e)
        End Sub

    End Class

End Namespace
