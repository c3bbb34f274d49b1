' Stand-in for the MetroSet_UI control library, written from the program's calls:
' an on/off switch. A click toggles Switched; every change of Switched (by click or by code)
' raises SwitchedChanged(sender). CheckState is kept in step with Switched.

Namespace MetroSet_UI.Controls

    Public Class MetroSetSwitch
        Inherits Control

        Public Event SwitchedChanged(sender As Object)

        Private _switched As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            SetStyle(ControlStyles.StandardDoubleClick, False)
            Cursor = Cursors.Hand
        End Sub

        Public Property Style As Global.MetroSet_UI.Enums.Style = Global.MetroSet_UI.Enums.Style.Light
        Public Property StyleManager As Global.MetroSet_UI.Components.StyleManager
        Public Property ThemeAuthor As String = ""
        Public Property ThemeName As String = ""
        Public Property IsDerivedStyle As Boolean = True

        Public Property BackgroundColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.FromArgb(165, 159, 147)
        Public Property DisabledBorderColor As Color = Color.FromArgb(205, 205, 205)
        ''' <summary>Fill of the track when switched on.</summary>
        Public Property CheckColor As Color = Color.FromArgb(65, 120, 200)
        ''' <summary>Fill of the track when switched off.</summary>
        Public Property UnCheckColor As Color = Color.FromArgb(155, 155, 155)
        Public Property DisabledCheckColor As Color = Color.FromArgb(100, 140, 190)
        Public Property DisabledUnCheckColor As Color = Color.FromArgb(200, 200, 200)
        ''' <summary>Colour of the knob.</summary>
        Public Property SymbolColor As Color = Color.White

        Public Property Switched As Boolean
            Get
                Return _switched
            End Get
            Set(value As Boolean)
                If value = _switched Then Return
                _switched = value
                Invalidate()
                RaiseEvent SwitchedChanged(Me)
            End Set
        End Property

        Public Property CheckState As Global.MetroSet_UI.Enums.CheckState
            Get
                Return If(_switched, Global.MetroSet_UI.Enums.CheckState.Checked, Global.MetroSet_UI.Enums.CheckState.Unchecked)
            End Get
            Set(value As Global.MetroSet_UI.Enums.CheckState)
                Switched = (value = Global.MetroSet_UI.Enums.CheckState.Checked)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Switched = Not Switched
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim track As New Rectangle(0, 0, Math.Max(2, ClientSize.Width - 1), Math.Max(2, ClientSize.Height - 1))
            If BackgroundColor.A > 0 Then
                Using back As New SolidBrush(BackgroundColor)
                    g.FillRectangle(back, ClientRectangle)
                End Using
            End If
            Dim fill As Color
            If Enabled Then
                fill = If(_switched, CheckColor, UnCheckColor)
            Else
                fill = If(_switched, DisabledCheckColor, DisabledUnCheckColor)
            End If
            Using b As New SolidBrush(fill)
                g.FillRectangle(b, track)
            End Using
            Using p As New Pen(If(Enabled, BorderColor, DisabledBorderColor))
                g.DrawRectangle(p, track)
            End Using
            ' The knob sits right when on, left when off.
            Dim knobSide As Integer = Math.Max(1, track.Height - 3)
            Dim knobX As Integer = If(_switched, track.Right - knobSide - 1, track.Left + 2)
            Using k As New SolidBrush(SymbolColor)
                g.FillRectangle(k, knobX, track.Top + 2, knobSide - 1, knobSide - 1)
            End Using
        End Sub

    End Class

End Namespace
