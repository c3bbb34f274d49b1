' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a tab page (the Windows Forms TabPage). Its BaseColor is its background colour.

Namespace MetroSet_UI.Child

    Public Class MetroSetSetTabPage
        Inherits TabPage

        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True

        ''' <summary>Kept here: the tab control draws no images, and Mono's TabPage throws on an image key
        ''' while its tab control has no image list.</summary>
        Public Shadows Property ImageKey As String

        ''' <summary>The page's background colour.</summary>
        Public Property BaseColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

    End Class

End Namespace
