' Stand-in for the MetroSet_UI control library, written from the program's calls:
' the style manager component the forms and controls point at. It keeps the theme settings
' it is given; the program sets every colour on the controls itself.

Namespace MetroSet_UI.Components

    Public Class StyleManager
        Inherits Component

        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        ''' <summary>Path of the custom theme file.</summary>
        Public Property CustomTheme As String = ""
        ''' <summary>The form this manager belongs to.</summary>
        Public Property MetroForm As Form
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""

        ''' <summary>Takes the theme file at the given path as the custom theme.</summary>
        Public Sub SetTheme(path As String)
            CustomTheme = path
        End Sub

    End Class

End Namespace
