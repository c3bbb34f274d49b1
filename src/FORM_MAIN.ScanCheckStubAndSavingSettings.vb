' Adds to the main form an empty version-check routine and a public method that delegates settings
' saving.
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Has no body, so calling it has no effect.
    ''' </summary>
    Private Sub MODULE_SCAN_CHECK_VERSIONS()
    End Sub
    Public Sub SAVING_SETTINGS()
        FORM_MASTER_SAVE_SETTINGS()
    End Sub
End Class
