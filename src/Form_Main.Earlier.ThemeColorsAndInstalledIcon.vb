' Writes the chosen theme's settings file and adjusts theme-dependent colors and icons on the main
' form. SET_THEME_COLORS compares the shared THEME string against a fixed set of names. It copies
' the text of the matching text box into THEME.XML under APP_UserP, records that path in
' ThemePath, and for some themes recolors the selected-tab text on four tab controls.
' SET_THEME_INSTALLED_ICON works apart from that file and swaps the image on already-iconed
' buttons in SetContainer for THEME_ICON_INSTALLED. Both read form-wide values such as THEME,
' APP_UserP and the theme colors rather than taking parameters.
Imports MetroSet_UI.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.ComponentModel


Imports System.Management
Imports Microsoft.Win32
Imports System.IO
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Xml
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Text
Imports System.Math
Imports System.Media

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' <GLOBAL VARIABLES>
    '</GLOBAL VARIABLES>

    ' <GENERIC FORM PROPERTY SETTERS>


    Dim ThemePath


    Public Sub SET_THEME_COLORS()

        ' Any exception from the file write or the property sets lands in the Catch, which logs
        ' one error line instead of passing it to the caller. A THEME value that matches no branch
        ' writes nothing and leaves ThemePath and the tab colors unchanged.
        Try

            ' Each branch overwrites the whole file, because append is False, with the text of one
            ' text box. The text is encoded as ASCII, so any non-ASCII character is stored as a
            ' question mark.
            If THEME = "Navy" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                    TextBox_USN.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"
                ' Only the Navy, USAF, ED MSN EDITOR, STEEL, USNF and TEAM RED branches recolor
                ' the selected tab text. The others keep whatever color the previous theme left on
                ' the four tab controls.
                MetroSetTabControl_MAIN.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                MetroSetTabControl_BUILD_MGMNT.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                MetroSetTabControl_MODULES.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                MetroSetTabControl_OPTIONS_EDITOR.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR


            ElseIf THEME = "Army" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                   TextBox_ARMY.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"


            ElseIf THEME = "USAF" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                   TextBox_USAF.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"
                MetroSetTabControl_MAIN.SelectedTextColor = Color.Black
                MetroSetTabControl_BUILD_MGMNT.SelectedTextColor = Color.Black
                MetroSetTabControl_MODULES.SelectedTextColor = Color.Black
                MetroSetTabControl_OPTIONS_EDITOR.SelectedTextColor = Color.Black

            ElseIf THEME = "MATRIX" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                   TextBox_MATRIX.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"


            ElseIf THEME = "Light" Then

                ' Light, Dark, ED MSN EDITOR, TRON and SOFT BLUE all write the same TextBox_DEF
                ' content, so their files differ only if that text box changes between calls.
                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                   TextBox_DEF.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"

            ElseIf THEME = "Dark" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                      TextBox_DEF.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"

            ElseIf THEME = "ED MSN EDITOR" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                       TextBox_DEF.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"

                MetroSetTabControl_MAIN.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                MetroSetTabControl_BUILD_MGMNT.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                MetroSetTabControl_MODULES.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR
                MetroSetTabControl_OPTIONS_EDITOR.SelectedTextColor = THEME_BACKGROUND_MAIN_COLOR

            ElseIf THEME = "TRON" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                      TextBox_DEF.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"

            ElseIf THEME = "SOFT BLUE" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                      TextBox_DEF.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"


            ElseIf THEME = "STEEL" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                     TextBox_STL.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"

                MetroSetTabControl_MAIN.SelectedTextColor = Color.White
                MetroSetTabControl_BUILD_MGMNT.SelectedTextColor = Color.White
                MetroSetTabControl_MODULES.SelectedTextColor = Color.White
                MetroSetTabControl_OPTIONS_EDITOR.SelectedTextColor = Color.White

            ElseIf THEME = "USNF" Then

                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                      TextBox_USNF.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"

                MetroSetTabControl_MAIN.SelectedTextColor = Color.White
                MetroSetTabControl_BUILD_MGMNT.SelectedTextColor = Color.White
                MetroSetTabControl_MODULES.SelectedTextColor = Color.White
                MetroSetTabControl_OPTIONS_EDITOR.SelectedTextColor = Color.White

            ElseIf THEME = "TEAM RED" Then

                ' TEAM RED reuses TextBox_USAF and the same black tab text as the USAF branch, so
                ' both themes produce identical files and tab colors.
                My.Computer.FileSystem.WriteAllText(APP_UserP & "\THEME.XML",
                    TextBox_USAF.Text, False, System.Text.Encoding.ASCII)

                ThemePath = APP_UserP & "\THEME.XML"

                MetroSetTabControl_MAIN.SelectedTextColor = Color.Black
                MetroSetTabControl_BUILD_MGMNT.SelectedTextColor = Color.Black
                MetroSetTabControl_MODULES.SelectedTextColor = Color.Black
                MetroSetTabControl_OPTIONS_EDITOR.SelectedTextColor = Color.Black

            End If

        Catch ex As Exception

            ' The message is appended after a new line, with CUR_DATE, TIME and CAT_ERR joined
            ' directly in front of it.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Theme File Error, Check User profile path")

        End Try

    End Sub


    ''' <summary>
    ''' Walks only the direct children of SetContainer, so buttons inside nested panels are not
    ''' touched. A button whose Image is Nothing is skipped, which means only buttons already
    ''' showing an icon are switched to THEME_ICON_INSTALLED.
    ''' </summary>
    Private Sub SET_THEME_INSTALLED_ICON()
        For Each btn As Control In SetContainer.Controls
            If TypeOf btn Is Button Then
                ' DirectCast cannot fail here because the TypeOf check above already confirmed the
                ' control is a Button or a subclass of Button.
                If DirectCast(btn, Button).Image IsNot Nothing Then
                    DirectCast(btn, Button).Image = THEME_ICON_INSTALLED
                End If
            End If
        Next
    End Sub

    ' </GENERIC FORM PROPERTY SETTERS>

End Class
