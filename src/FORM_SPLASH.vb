''' <summary>
''' Splash form that, on load, picks one of six background images by the current second, shrinks
''' label fonts on screens above 96 DPI, and shows the assembly version beside the file version of
''' the executable in the application folder.
''' </summary>
Public Class FORM_SPLASH

    Private Function GetFileVersionInfo(filename As String) As Version

        Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(filename)

        ' Version.Parse throws if the file's version string is missing or not in dotted numeric
        ' form.
        Return version.Parse(myFileVersionInfo.FileVersion)

    End Function

    Private Sub Splash_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim CurrentSecond As String

        CurrentSecond = TimeOfDay.ToString("ss")

        ' The two-digit second string is compared as a number, so each ten-second band picks one
        ' image, e.g. "37" selects image 004.
        If CurrentSecond >= 0 And CurrentSecond <= 9 Then
            Me.BackgroundImage = My.Resources.SPLASH_BACKGROUND_2023_001
        ElseIf CurrentSecond >= 10 And CurrentSecond <= 19 Then
            Me.BackgroundImage = My.Resources.SPLASH_BACKGROUND_2023_002
        ElseIf CurrentSecond >= 20 And CurrentSecond <= 29 Then
            Me.BackgroundImage = My.Resources.SPLASH_BACKGROUND_2023_003
        ElseIf CurrentSecond >= 30 And CurrentSecond <= 39 Then
            Me.BackgroundImage = My.Resources.SPLASH_BACKGROUND_2023_004
        ElseIf CurrentSecond >= 40 And CurrentSecond <= 49 Then
            Me.BackgroundImage = My.Resources.SPLASH_BACKGROUND_2023_005
        ElseIf CurrentSecond >= 50 And CurrentSecond <= 59 Then
            Me.BackgroundImage = My.Resources.SPLASH_BACKGROUND_2023_006
        End If

        Dim Graphic As Graphics = Me.CreateGraphics()

        Dim Factor As Double

        ' At 120 DPI this gives 96 / 120 = 0.8, so the scaling below runs.
        Factor = Math.Round((96 / CDbl(Graphic.DpiX.ToString)), 2)
        Graphic.Dispose()

        If Factor < 1 Then
            Me.BackgroundImageLayout = ImageLayout.Center
            For Each ctrl As Control In Me.Controls
                If TypeOf ctrl Is Label Then
                    ' Only labels directly on the form are scaled, e.g. a 9-point font becomes
                    ' Floor(7.2) = 7 points.
                    TryCast(ctrl, Label).Font = New Font(ctrl.Font.FontFamily, CInt(Math.Floor(ctrl.Font.Size * Factor)))
                End If
            Next
        End If

        Dim Assembly_Version As String = Me.GetType().Assembly.GetName().Version.ToString()

        Dim Application_Version As String = GetFileVersionInfo(My.Application.Info.DirectoryPath & "/DCS Updater GUI Utility.exe").ToString

        SPLASH_APP_COPYRIGHT_LABEL.Text = "VERSION: " & Assembly_Version & " - BUILD: " & Application_Version


    End Sub

End Class
