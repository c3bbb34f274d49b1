' When the Tacview delete menu item is clicked, the handler stores a subfolder and name in two
' form-level fields, then passes control to SAVED_GAMES_DELETE_INTERPOSER.
Imports MetroSet_UI.Forms
Imports System.CodeDom
Imports System.Security.Cryptography
Imports MetroSet_UI.Extensions
Imports Newtonsoft.Json
Imports System.IO.Compression
Imports System.Reflection.Emit
Imports System.Security.Policy
Imports MetroSet_UI


Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Typed As Object but given strings here; being private, only FORM_MAIN members can read them.
    ''' </summary>
    Private SG_SUBFOLDER_BU As Object
    Private SG_SUBFOLDER_BU_NAME As Object

    Private Sub SG_TACVIEW_DEL_Click(sender As System.Object, e As System.EventArgs) Handles BUILD_MANAGEMENT_MENU_TACVIEW_DELETE.Click

        SG_SUBFOLDER_BU = "\"
        SG_SUBFOLDER_BU_NAME = "TACVIEW"

        ' Both fields are assigned first, so their values are set before this call runs.
        SAVED_GAMES_DELETE_INTERPOSER()
    End Sub

End Class
