' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a button (the Windows Forms Button). The program only tests for it and enables or disables it.

Namespace MetroSet_UI.Controls

    Public Class MetroSetDefaultButton
        Inherits Button
    End Class

End Namespace
