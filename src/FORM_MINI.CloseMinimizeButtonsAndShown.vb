' Handles the mini window's title-bar buttons and, once the window is shown, applies the main
' form's opacity setting to it, writing an error line to the main form's log box if that fails.
Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Hide MINI Application"

    Private Sub Button_HOME_CLOSE_Click(sender As Object, e As EventArgs) Handles MINI_HOME_CLOSE_BUTTON.Click
        Me.Close()
        ' This form closes first, then the main form's CLOSE_FORM is called.
        FORM_MAIN.CLOSE_FORM()
    End Sub
    Private Sub Button_HOME_MINIMIZE_Click(sender As Object, e As EventArgs) Handles MINI_HOME_MINIMIZE_BUTTON.Click
        ' Only minimizes; the form stays open.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Button_HOME_MINI_Click(sender As Object, e As EventArgs) Handles MINI_HOME_MINI_BUTTON.Click
        ' Unchecks the main form's tray option instead of acting on this form directly.
        FORM_MAIN.SYSTEM_TRAY_APP_UI.Checked = False
    End Sub

#End Region


    Private Sub FORM_MINI_Show(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            ' ASSIGN CURRENT MAIN_OPACITY_VALUE ON FORM MINI SHOW
            Me.Opacity = CDbl(FORM_MAIN.APP_OPACITY_VALUE)
        Catch ex As Exception
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_ERR & "Unable to Set Mini Form Opacity")
        End Try
    End Sub
End Class
