' Stand-in for the MetroSet_UI control library, written from the program's calls:
' the themed message box, shown here as the standard Windows Forms message box.

Namespace MetroSet_UI.Forms

    Public NotInheritable Class MetroSetMessageBox

        Private Sub New()
        End Sub

        ''' <summary>Shows a message box over the owner form and returns the button the user chose.</summary>
        Public Shared Function Show(owner As Form, text As String, Optional caption As String = "",
                                    Optional buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                    Optional icon As MessageBoxIcon = MessageBoxIcon.None) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function

    End Class

End Namespace
