Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

End Class
