Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' The module tiles' handlers take the action buttons' Click, which Mono raises with plain
    ' EventArgs, and the main button's MouseDown: only the MouseDown tells a mouse button.
    Private Function MOUSE_BUTTON(e As EventArgs) As MouseButtons
        If TypeOf e Is MouseEventArgs Then Return CType(e, MouseEventArgs).Button
        Return MouseButtons.None
    End Function
End Class
