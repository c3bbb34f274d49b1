' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a label (the Windows Forms Label).

Namespace MetroSet_UI.Controls

    Public Class MetroSetLabel
        Inherits Label
    End Class

End Namespace
