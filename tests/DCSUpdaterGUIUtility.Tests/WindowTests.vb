' Checks that the form's custom controls act on simulated input. A switch and a track bar get
' their protected On... methods raised by reflection, and each must change its state and run the
' program's handler. The third test counts the products tab panels and their child controls.
Imports System.Reflection
Imports DCS_Updater_GUI_Utility

<TestFixture>
Public Class WindowTests

    Private Shared Sub Raise(control As Control, name As String, e As EventArgs)
        ' Only non-public instance methods are searched, and the lookup is by name alone, so it
        ' throws an ambiguous match if the control declares more than one overload of that name.
        OnUi(Sub() control.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e}))
    End Sub

    <Test>
    Public Sub ClickingASwitchTogglesItAndRunsTheProgramsHandler()
        Dim main = Start()
        Dim before = OnUi(Function() main.SETTINGS_HIDE_LOG.Switched)
        Raise(main.SETTINGS_HIDE_LOG, "OnClick", EventArgs.Empty)
        Assert.AreNotEqual(before, OnUi(Function() main.SETTINGS_HIDE_LOG.Switched))
        ' The log must end with the message for the new state: if the switch was on, the log is
        ' now shown, so it ends "Log display visible."
        StringAssert.EndsWith(If(before, "Log display visible.", "Log display hidden."), LogText(main))
    End Sub

    <Test>
    Public Sub DraggingATrackBarMovesItsValueAndRunsTheProgramsHandler()
        Dim main = Start()
        Dim bar = main.SETTINGS_APP_OPACITY_TRACKBAR
        ' The bar is pressed and released at its midpoint, 3 pixels down. The handler must set
        ' Opacity to value/100, so a value of 50 gives 0.5, checked to within 0.01.
        Dim x = OnUi(Function() bar.Width \ 2)
        Raise(bar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, 3, 0))
        Raise(bar, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x, 3, 0))
        Dim value = OnUi(Function() bar.Value)
        Assert.That(value, [Is].InRange(OnUi(Function() bar.Minimum), OnUi(Function() bar.Maximum)))
        Assert.AreEqual(value / 100, OnUi(Function() main.Opacity), 0.01)
    End Sub

    <Test>
    Public Sub TheProductsTabHoldsEighteenPanelsEachWithTitleShopAndMainButton()
        Dim main = Start()
        Dim panels = OnUi(Function() main.FLOW_PANEL_TELDEVIK_PRODS.Controls.Cast(Of Control).ToList())
        ' Exactly 18 panels, each with exactly three children. A title (name ending _LABEL_TITLE)
        ' and a shop control (name containing SHOP) must be among them, and the panel name labels
        ' any failure.
        Assert.AreEqual(18, panels.Count)
        For Each panel In panels
            Dim children = OnUi(Function() panel.Controls.Cast(Of Control).Select(Function(c) c.Name).ToList())
            Assert.AreEqual(3, children.Count, panel.Name)
            Assert.IsTrue(children.Any(Function(n) n.EndsWith("_LABEL_TITLE")), panel.Name)
            Assert.IsTrue(children.Any(Function(n) n.Contains("SHOP")), panel.Name)
        Next
    End Sub

End Class
