' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a combo box (the Windows Forms ComboBox). When the program makes it owner-drawn, it draws
' its items in the kept colours (BackgroundColor and ForeColor, SelectedItemBackColor and
' SelectedItemForeColor for the highlighted item, the Disabled colours when disabled).

Namespace MetroSet_UI.Controls

    Public Class MetroSetComboBox
        Inherits ComboBox

        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True

        Public Property BackgroundColor As Color = Color.White
        Public Property BorderColor As Color = Color.FromArgb(150, 150, 150)
        Public Property ArrowColor As Color = Color.FromArgb(150, 150, 150)
        Public Property SelectedItemBackColor As Color = SystemColors.Highlight
        Public Property SelectedItemForeColor As Color = SystemColors.HighlightText
        Public Property DisabledBackColor As Color = Color.FromArgb(204, 204, 204)
        Public Property DisabledBorderColor As Color = Color.FromArgb(155, 155, 155)
        Public Property DisabledForeColor As Color = Color.FromArgb(136, 136, 136)

        ''' <summary>A ComboBox can't show through to its parent: a transparent colour is not taken.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim highlighted As Boolean = (e.State And DrawItemState.Selected) = DrawItemState.Selected
            Dim back As Color
            Dim fore As Color
            If Not Enabled Then
                back = DisabledBackColor
                fore = DisabledForeColor
            ElseIf highlighted Then
                back = SelectedItemBackColor
                fore = SelectedItemForeColor
            Else
                back = BackgroundColor
                fore = ForeColor
            End If
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, fore,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
            MyBase.OnDrawItem(e)
        End Sub

    End Class

End Namespace
