' Stand-in for the MetroSet_UI control library, written from the program's calls:
' a check box. A click toggles Checked; every change of Checked (by click or by code) raises
' CheckedChanged(sender). CheckState is kept in step with Checked.

Namespace MetroSet_UI.Controls

    Public Class MetroSetCheckBox
        Inherits Control

        Public Event CheckedChanged(sender As Object)

        Private _checked As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            ' Every click toggles, also two quick ones.
            SetStyle(ControlStyles.StandardDoubleClick, False)
            Cursor = Cursors.Hand
        End Sub

        ''' <summary>
        ''' In this stub, setting Style or StyleManager only stores the value and changes no colour.
        ''' In MetroSet_UI, setting Style to Light or Dark applies that theme's built-in colours to
        ''' the control.
        ''' </summary>
        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True
        Public Property SignStyle As Global.MetroSet_UI.Enums.SignStyle = Global.MetroSet_UI.Enums.SignStyle.Sign

        Public Property BackgroundColor As Color = Color.White
        Public Property BorderColor As Color = Color.FromArgb(155, 155, 155)
        Public Property DisabledBorderColor As Color = Color.FromArgb(205, 205, 205)
        Public Property CheckSignColor As Color = Color.FromArgb(65, 65, 65)

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                _checked = value
                Invalidate()
                RaiseEvent CheckedChanged(Me)
            End Set
        End Property

        Public Property CheckState As Global.MetroSet_UI.Enums.CheckState
            Get
                Return If(_checked, Global.MetroSet_UI.Enums.CheckState.Checked, Global.MetroSet_UI.Enums.CheckState.Unchecked)
            End Get
            Set(value As Global.MetroSet_UI.Enums.CheckState)
                Checked = (value = Global.MetroSet_UI.Enums.CheckState.Checked)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim side As Integer = Math.Max(4, Math.Min(ClientSize.Height - 1, 16))
            Dim box As New Rectangle(0, (ClientSize.Height - side) \ 2, side, side)
            Using back As New SolidBrush(BackgroundColor)
                g.FillRectangle(back, box)
            End Using
            Using border As New Pen(If(Enabled, BorderColor, DisabledBorderColor))
                g.DrawRectangle(border, box)
            End Using
            If _checked Then
                Using sign As New Pen(CheckSignColor, 2)
                    g.DrawLines(sign, New Point() {
                        New Point(box.Left + side \ 5, box.Top + side \ 2),
                        New Point(box.Left + side * 2 \ 5, box.Bottom - side \ 4),
                        New Point(box.Right - side \ 5, box.Top + side \ 4)})
                End Using
            End If
            If Not String.IsNullOrEmpty(Text) Then
                Dim area As New Rectangle(side + 4, 0, Math.Max(0, ClientSize.Width - side - 4), ClientSize.Height)
                TextRenderer.DrawText(g, Text, Font, area, If(Enabled, ForeColor, SystemColors.GrayText),
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
        End Sub

    End Class

End Namespace
