Imports System.Reflection

Public Class Splash_Form
    ' GET PATH VERSION FUNCTIONS
    Private Function GetFileVersionInfo(filename As String) As Version
        Dim vi As FileVersionInfo = FileVersionInfo.GetVersionInfo(filename)
        ' Version.Parse throws if FileVersion is missing or not in dotted numeric form.
        Return Version.Parse(vi.FileVersion)
    End Function

    Private Sub Splash_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim graphicDPI As Graphics = CreateGraphics()
        ' At 144 DPI, 96 / 144 rounds to 0.67, so the factor falls below 1.
        Dim DPIFACTOR As Double = Math.Round((96 / CDbl(graphicDPI.DpiX.ToString)), 2)
        graphicDPI.Dispose()

        If DPIFACTOR < 1 Then
            BackgroundImageLayout = ImageLayout.Center
            ' Only controls placed directly on the form are visited, so labels nested in
            ' containers keep their size.
            For Each ctrl As Control In Controls
                If TypeOf ctrl Is Label Then
                    ' A 9-point label at factor 0.67 becomes Floor(6.03) = 6 points.
                    DirectCast(ctrl, Label).Font = New Font(ctrl.Font.FontFamily, CInt(Math.Floor(ctrl.Font.Size * DPIFACTOR)))
                End If
            Next
        End If

        Dim APP_VERSION = Me.GetType().Assembly.GetName.Version.ToString
        ' GetVersionInfo throws if this executable is absent from the application directory.
        Dim BUILD_VERSION = GetFileVersionInfo(My.Application.Info.DirectoryPath & "/DCS Updater GUI Utility.exe").ToString

        Label_APP_COPYRIGHT.Text = "VERSION: " & APP_VERSION & " - BUILD: " & BUILD_VERSION
    End Sub
End Class
