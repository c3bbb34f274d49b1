' Tests the main window's module catalogue from end to end through the Harness module. Each test
' starts the default FORM_MAIN with slot 1 pointed at an install made by make-standin.sh. It
' selects that slot so the module scan runs on T1, then calls handlers by name through CallOn and
' reads tiles, fields and the log back on the UI thread. Updater starts are read from the
' install's standin.log, whose tab-separated fields hold the program name second, its arguments
' third and a folder fourth. The shared install's log grows from test to test, so checks match
' exact argument text.
Imports DCS_Updater_GUI_Utility

''' <summary>
''' Module catalogue: scan and status filters, install and uninstall through the selected
''' build's updater, several checked tiles in one call, manuals and shop. Slot 1 points at a release
''' stand-in, which has P-51D, FA-18C, F-16C, A-10C and the Caucasus installed.
''' </summary>
<TestFixture>
Public Class ModulesTests

    ''' <summary>
    ''' Created once for the fixture and reused by every test that doesn't build its own install, so
    ''' its standin.log keeps lines from earlier tests.
    ''' </summary>
    Private Release As StandIn

    <OneTimeSetUp>
    Public Sub MakeInstall()
        ' NewInstall throws when make-standin.sh exits non-zero, so a failing script stops the
        ' whole fixture here rather than in each test.
        Release = NewInstall("release")
    End Sub

    ''' <summary>Starts the window with slot 1 selected; selecting a build runs the module scan on T1.</summary>
    Private Function StartSelected(Optional install As StandIn = Nothing) As FORM_MAIN
        ' Nothing means the shared install; the F-4E test passes its own so the folders it adds
        ' don't change what other tests' scans find.
        If install Is Nothing Then install = Release
        ' Start runs this action on the UI thread after hiding the previous windows and before
        ' showing the new default instance, so its Load reads these paths.
        Dim main = Start(Sub()
                             Dim s = Settings()
                             s("SLOT1_MN_PATH") = install.Install
                             s("SLOT1_SG_PATH") = install.SavedGames
                             s("SLOT1_NAME") = "Release Build"
                         End Sub)
        ' A left click on slot 1's info handler selects the build, and that starts the scan on T1;
        ' Start itself waited only for T2.
        CallOn(main, "MASTER_BUILD_MENU_SLOT01_INFO", main.HOME_SLOT1_BUTTON, Mouse(MouseButtons.Left))
        ' Tile checks made while T1 is still running could read tags the scan hasn't set yet, so a
        ' scan longer than 60 seconds fails here.
        Assert.IsTrue(WaitFor(Function() Not main.T1.IsAlive, 60))
        Return main
    End Function

    Private Shared Function Mouse(button As MouseButtons) As MouseEventArgs
        ' A left or right press with one click at point 0,0 and no wheel delta, as a real mouse
        ' press on the tile would pass it.
        Return New MouseEventArgs(button, 1, 0, 0, 0)
    End Function

    Private Shared Function Tile(main As FORM_MAIN, name As String) As Control
        ' Find searches all nested children; indexing the empty result throws, so a misspelt tile
        ' name fails the test at once.
        Return main.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Selects every tab page above the control, so its own Visible state shows.</summary>
    Private Shared Sub ShowPage(control As Control)
        OnUi(Sub()
                 Dim c = control
                 Do While c IsNot Nothing
                     ' Walks up to the form, selecting each enclosing tab page; a control on an
                     ' unselected page reports Visible as False whatever its filter state, which
                     ' would make the filter checks pass or fail for the wrong reason.
                     If TypeOf c Is TabPage AndAlso TypeOf c.Parent Is TabControl Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
                     c = c.Parent
                 Loop
             End Sub)
    End Sub

    Private Function UpdaterCalls(args As String) As String()
        ' Field 1 must be DCS_updater.exe and field 2 must equal args exactly, so "install UH-1H"
        ' never matches an "uninstall UH-1H" line; StandInLines waits up to ten seconds for the
        ' text to appear.
        Return StandInLines(Release.Install, args).Where(Function(l) l.Split(ControlChars.Tab)(1) = "DCS_updater.exe" AndAlso l.Split(ControlChars.Tab)(2) = args).ToArray()
    End Function

    <Test>
    Public Sub TheScanMarksInstalledAndMissingModulesAndTheStatusFiltersShowThem()
        Dim main = StartSelected()
        For Each installed In {"MODULES_PANEL_JETS_F16CM", "MODULES_PANEL_JETS_F18C", "MODULES_PANEL_JETS_A10CV1", "MODULES_PANEL_PROPELLER_P51D", "MODULES_PANEL_THEATER_CAUCASUS"}
            ' After the scan each tile's Tag ends with its install state; the tile name is the
            ' failure message.
            StringAssert.EndsWith(", IS_INSTALLED", OnUi(Function() CStr(Tile(main, installed).Tag)), installed)
        Next
        For Each missing In {"MODULES_PANEL_JETS_F15C", "MODULES_PANEL_THEATER_NEVADA", "MODULES_PANEL_HELICOPTERS_MI8MTV2"}
            StringAssert.EndsWith(", NOT_INSTALLED", OnUi(Function() CStr(Tile(main, missing).Tag)), missing)
        Next
        StringAssert.Contains("• INSTALLED", OnUi(Function() main.MODULES_JETS_F16C_BUTTON_MAIN.Text))
        StringAssert.Contains("• NOT INSTALLED", OnUi(Function() main.MODULES_THEATER_NEVADA_BUTTON_MAIN.Text))
        ' The counters the module chart draws: three jets, one propeller aircraft, one theater.
        Assert.AreEqual({"3", "1", "1", "5"}, {GetValue(main, "JTMODS"), GetValue(main, "PRMODS"), GetValue(main, "TRMODS"), GetValue(main, "TOTALMODS")})
        StringAssert.Contains("Module Scan Complete", LogText(main))

        Dim f16 = Tile(main, "MODULES_PANEL_JETS_F16CM")
        Dim nevada = Tile(main, "MODULES_PANEL_THEATER_NEVADA")
        ShowPage(f16)
        ' With the not-installed filter off, the F-16C tile must stay visible while Nevada hides;
        ' each tile's page is selected before Visible is read.
        OnUi(Sub() main.MODULE_FILTER_STATUS_NOTINSTALLED.Checked = False)
        Assert.IsTrue(OnUi(Function() f16.Visible))
        ShowPage(nevada)
        Assert.IsFalse(OnUi(Function() nevada.Visible))
        ' Not-installed is turned back on before installed is turned off, so only one status
        ' filter is off at any time.
        OnUi(Sub() main.MODULE_FILTER_STATUS_NOTINSTALLED.Checked = True)
        OnUi(Sub() main.MODULE_FILTER_STATUS_INSTALLED.Checked = False)
        Assert.IsTrue(OnUi(Function() nevada.Visible))
        ShowPage(f16)
        Assert.IsFalse(OnUi(Function() f16.Visible))
        OnUi(Sub() main.MODULE_FILTER_STATUS_INSTALLED.Checked = True)
    End Sub

    <Test>
    Public Sub TheScanFindsTheF4EAndTheOH58DInTheirAircraftFolders()
        Dim own = NewInstall("release")
        For Each folder In {"F-4E", "OH-58D"}
            ' A folder with an entry.lua under Mods/aircraft is all the test adds; the scan is
            ' expected to count each as installed.
            IO.Directory.CreateDirectory(Path.Combine(own.Install, "Mods", "aircraft", folder))
            IO.File.WriteAllText(Path.Combine(own.Install, "Mods", "aircraft", folder, "entry.lua"), "")
        Next
        Dim main = StartSelected(own)
        For Each installed In {"MODULES_PANEL_JETS_F4E", "MODULES_PANEL_HELICOPTERS_OH58D"}
            StringAssert.EndsWith(", IS_INSTALLED", OnUi(Function() CStr(Tile(main, installed).Tag)), installed)
        Next
    End Sub

    <Test>
    Public Sub ATilesInstallAndUninstallStartTheUpdaterWithItsId()
        Dim main = StartSelected()
        ' The UH-1H tile's fields, then its menu items.
        CallOn(main, "MODULES_ROTARYWING_UH1H_MODULE_INFO", main.MODULES_ROTARYWING_UH1H_BUTTON_MAIN, Mouse(MouseButtons.Left))
        CallOn(main, "MODULE_MENU_INSTALL_Click", main.MODULE_MENU_INSTALL, EventArgs.Empty)
        CallOn(main, "MODULE_MENU_UNINSTALL_Click", main.MODULE_MENU_UNINSTALL, EventArgs.Empty)
        ' Both menu handlers were called before this check, so the log can hold the install and
        ' the uninstall line, told apart by exact arguments.
        Dim install = UpdaterCalls("install UH-1H")
        Assert.IsNotEmpty(install)
        ' The fourth field, with trailing slashes of either kind trimmed, must end in "bin".
        StringAssert.EndsWith("bin", install(0).Split(ControlChars.Tab)(3).TrimEnd("\"c, "/"c))
        Assert.IsNotEmpty(UpdaterCalls("uninstall UH-1H"))
        ' The Caucasus and Nevada tiles' own buttons: the handler acts for the focused one.
        ShowPage(main.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL)
        OnUi(Sub() main.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.Focus())
        ' The sender is the install button, but per the handler's rule the focused button decides;
        ' the next call passes the uninstall button with it focused.
        CallOn(main, "MODULES_THEATER_CAUCASUS_MODULE_INFO", main.MODULES_THEATER_CAUCASUS_BUTTON_INSTALL, Mouse(MouseButtons.Left))
        Assert.IsNotEmpty(UpdaterCalls("install CAUCASUS_terrain"))
        OnUi(Sub() main.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.Focus())
        CallOn(main, "MODULES_THEATER_NEVADA_MODULE_INFO", main.MODULES_THEATER_NEVADA_BUTTON_UNINSTALL, Mouse(MouseButtons.Left))
        Assert.IsNotEmpty(UpdaterCalls("uninstall NEVADA_terrain"))
        StringAssert.Contains("Un-Installing DCS: Nevada / NTTR Theater", LogText(main))
        ' A press on a campaign's title label runs none of its buttons, though one still has focus.
        ShowPage(main.MODULES_CAMPAIGNS_KA50_TR_BUTTON_INSTALL)
        OnUi(Sub() main.MODULES_CAMPAIGNS_KA50_TR_BUTTON_INSTALL.Focus())
        CallOn(main, "CPN_KA50_TR_MODULE_INFO", main.MODULES_CAMPAIGNS_KA50_TR_BUTTON_INSTALL, Mouse(MouseButtons.Left))
        CallOn(main, "CPN_KA50_TR_MODULE_INFO", main.MODULES_CAMPAIGNS_KA50_TR_LABEL_TITLE, Mouse(MouseButtons.Left))
        ' Exactly one match: the press with the focused button installed the campaign, and the
        ' press on the title label added no second install line.
        Assert.AreEqual(1, Text.RegularExpressions.Regex.Matches(LogText(main), "Installing The Republic Campaign").Count)
    End Sub

    <Test>
    Public Sub ATilesInstallButtonRunsOnAClickWithPlainEventArgs()
        Dim main = StartSelected()
        ' The earlier tests' calls go; Mono raises a clicked button's Click with plain EventArgs, as PerformClick does.
        IO.File.Delete(Path.Combine(Release.Install, "standin.log"))
        ShowPage(main.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL)
        OnUi(Sub()
                 main.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.Focus()
                 ' PerformClick on the UI thread raises Click with plain EventArgs, so the handler
                 ' must not need mouse args.
                 main.MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.PerformClick()
             End Sub)
        Assert.IsNotEmpty(UpdaterCalls("install UH-1H"))
    End Sub

    <Test>
    Public Sub ATilesMenuAndInfoPanelShowTheModule()
        Dim main = StartSelected()
        ' A right press opens the tile's menu instead of acting; it is closed straight after so it
        ' doesn't hold the UI thread.
        CallOn(main, "MODULES_ROTARYWING_UH1H_MODULE_INFO", main.MODULES_ROTARYWING_UH1H_BUTTON_MAIN, Mouse(MouseButtons.Right))
        StringAssert.Contains("Opening Module Menu for DCS: UH-1H Huey", LogText(main))
        Assert.IsTrue(OnUi(Function() main.MODULE_MENU_INSTALL.Enabled))
        OnUi(Sub() main.MODULE_MAIN_MENU.Close())
        ShowPage(main.MODULES_THEATER_CAUCASUS_BUTTON_MAIN)
        OnUi(Sub() main.MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Focus())
        CallOn(main, "MODULES_THEATER_CAUCASUS_MODULE_INFO", main.MODULES_THEATER_CAUCASUS_BUTTON_MAIN, Mouse(MouseButtons.Left))
        Assert.AreEqual("DCS: Caucasus Theater (2.5 Remaster) | Eagle Dynamics", OnUi(Function() main.MODULE_INFO_TITLE.Text))
        Assert.AreEqual("INSTALLED", OnUi(Function() main.MODULE_INFO_STATE.Text))

        ' The menu's select item ticks the checkbox of the tile it was opened on.
        ShowPage(main.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN)
        CallOn(main, "CPN_F18C_RAM_MODULE_INFO", main.MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN, Mouse(MouseButtons.Right))
        OnUi(Sub() main.MODULE_MAIN_MENU.Close())
        ' The select item ticks the tile the menu was last opened on, the F/A-18C campaign; the
        ' second check shows another campaign's box stays clear.
        CallOn(main, "MODULE_MENU_SELECT_Click", main.MODULE_MENU_SELECT, EventArgs.Empty)
        Assert.IsTrue(OnUi(Function() main.MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Checked))
        Assert.IsFalse(OnUi(Function() main.MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Checked))
    End Sub

    <Test>
    Public Sub SeveralCheckedTilesGoToTheUpdaterInOneCall()
        Dim main = StartSelected()
        ' Nothing checked: nothing starts.
        CallOn(main, "MODULES_MANAGER_INSTALL_MODULES_Click", main.MODULES_MANAGER_INSTALL_MODULES, EventArgs.Empty)
        StringAssert.Contains("No Module(s) Selected", LogText(main))
        OnUi(Sub()
                 main.MODULES_JETS_F16C_CHECKBOX.Checked = True
                 main.MODULES_THEATER_NEVADA_CHECKBOX.Checked = True
                 main.MODULES_THEATER_NORMANDY_CHECKBOX.Checked = True
             End Sub)
        ' Ticking a box also turns the tile's main button border to the theme's highlight colour.
        Assert.AreEqual(GetValue(main, "THEME_HIGHLIGHTED_CONTROL"), OnUi(Function() main.MODULES_THEATER_NORMANDY_BUTTON_MAIN.FlatAppearance.BorderColor))
        CallOn(main, "MODULES_MANAGER_INSTALL_MODULES_Click", main.MODULES_MANAGER_INSTALL_MODULES, EventArgs.Empty)
        CallOn(main, "MODULES_MANAGER_UNINSTALL_MODULES_Click", main.MODULES_MANAGER_UNINSTALL_MODULES, EventArgs.Empty)
        For Each verb In {"install", "uninstall"}
            Dim expected = {verb, "F-16C", "NEVADA_terrain", "NORMANDY_terrain"}
            Dim calls As String() = {}
            ' Up to 50 polls 200 ms apart, about ten seconds, because StandInLines with no text
            ' returns as soon as the file exists.
            For i = 1 To 50
                ' Words are compared after sorting, so "install F-16C NEVADA_terrain
                ' NORMANDY_terrain" matches in any module order, but each word must appear exactly
                ' once and no extra module may be present.
                calls = StandInLines(Release.Install).Select(Function(l) l.Split(ControlChars.Tab)).
                    Where(Function(f) f(1) = "DCS_updater.exe" AndAlso f(2).Split(" "c).OrderBy(Function(a) a).SequenceEqual(expected.OrderBy(Function(a) a))).
                    Select(Function(f) f(2)).ToArray()
                If calls.Length > 0 Then Exit For
                Threading.Thread.Sleep(200)
            Next
            ' One line means one updater start for all three modules, not one start per tile; the
            ' whole log is the failure message.
            Assert.AreEqual(1, calls.Length, verb & vbLf & String.Join(vbLf, StandInLines(Release.Install)))
            ' Sorting ignored word order, so this checks that the verb comes first.
            StringAssert.StartsWith(verb & " ", calls(0))
        Next
    End Sub

    <Test>
    Public Sub CheckedTilesGoToTheUpdaterWhenARescanReloadsTheCatalogueMeanwhile()
        Dim main = StartSelected()
        OnUi(Sub()
                 main.MODULES_JETS_F16C_CHECKBOX.Checked = True
                 main.MODULES_THEATER_NEVADA_CHECKBOX.Checked = True
             End Sub)
        ' The catalogue is reloaded, as a module scan does, once the install loop logs its first tile.
        Dim reload = GetType(FORM_MAIN).GetMethod("MODULE_CATALOGUE_LOAD", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Fires on each log change; when the log ends with the F-16C install line, the catalogue
        ' is reloaded by reflection while the install loop is part-way through the checked tiles.
        OnUi(Sub() AddHandler main.HOME_LOG_TEXTBOX.TextChanged, Sub() If main.HOME_LOG_TEXTBOX.Text.EndsWith("Installing DCS: F-16CM Viper") Then reload.Invoke(main, Nothing))
        CallOn(main, "MODULES_MANAGER_INSTALL_MODULES_Click", main.MODULES_MANAGER_INSTALL_MODULES, EventArgs.Empty)
        ' Both ticked modules must still reach the updater in one call despite the reload.
        Assert.IsNotEmpty(UpdaterCalls("install F-16C NEVADA_terrain"), String.Join(vbLf, StandInLines(Release.Install)))
    End Sub

    <Test>
    Public Sub ClosingTheWindowWhileAModuleScanRunsEndsTheScanQuietly()
        Dim main = StartSelected()
        ' T1's body on a thread of the test's own, so what it lets out fails this test rather than
        ' ending the test process as an unhandled exception.
        Dim escaped As Exception = Nothing
        Dim scan As New Threading.Thread(Sub()
                                             Try
                                                 main.MODULE_SCAN_AND_VERIFY_MULTI_THREAD()
                                             Catch ex As Exception
                                                 escaped = ex
                                             End Try
                                         End Sub)
        scan.Start()
        ' The scanner button's text is polled on the UI thread to see that the scan has begun.
        Assert.IsTrue(WaitFor(Function() main.HOME_PROCESS_MODULE_SCANNER_BUTTON.Text = "Module Scan : Active", 10))
        Threading.Thread.Sleep(500)
        ' After the half-second pause the scan must still be running, so the close below lands
        ' mid-scan rather than after it.
        Assert.IsTrue(scan.IsAlive)
        CallOn(main, "HOME_CLOSE_BUTTON_Click", main.HOME_CLOSE_BUTTON, EventArgs.Empty)
        ' The scan must end within 30 seconds of the close.
        Assert.IsTrue(scan.Join(TimeSpan.FromSeconds(30)))
        ' The failure message carries the full text of any exception the scan let out.
        Assert.IsNull(escaped, If(escaped Is Nothing, "", escaped.ToString()))
    End Sub

    <Test>
    Public Sub AMissingManualFolderIsReported()
        Dim main = StartSelected()
        ' The stand-in Caucasus has no Doc folder.
        Dim opened = ShellOpens(Sub()
                                    CallOn(main, "MODULES_THEATER_CAUCASUS_MODULE_INFO", main.MODULES_THEATER_CAUCASUS_BUTTON_MAIN, Mouse(MouseButtons.Left))
                                    CallOn(main, "MODULE_MENU_MANUALS_Click", main.MODULE_MENU_MANUALS, EventArgs.Empty)
                                End Sub)
        StringAssert.Contains("No Manuals For DCS: Caucasus Theater", LogText(main))
        ' Empty means no shell open was attempted for the missing folder.
        CollectionAssert.IsEmpty(opened)
    End Sub

    ''' <summary>
    ''' Explicit tests run only when chosen by name.
    ''' </summary>
    <Test, Explicit("Under Mono, Process.Start of a folder or URL through the shell does not reach xdg-open yet")>
    Public Sub ManualsOpenTheModulesDocFolder()
        Dim main = StartSelected()
        Dim opened = ShellOpens(Sub()
                                    CallOn(main, "MODULES_JETS_F16C_MODULE_INFO", main.MODULES_JETS_F16C_BUTTON_MAIN, Mouse(MouseButtons.Left))
                                    CallOn(main, "MODULE_MENU_MANUALS_Click", main.MODULE_MENU_MANUALS, EventArgs.Empty)
                                End Sub)
        StringAssert.DoesNotContain("No Manuals For DCS: F-16CM Viper", LogText(main))
        ' The expected path joins the install path with backslashes, the form the program stores.
        CollectionAssert.AreEqual({Release.Install & "\Mods\Aircraft\F-16C\Doc"}, opened)
    End Sub

    <Test, Explicit("Under Mono, Process.Start of a folder or URL through the shell does not reach xdg-open yet")>
    Public Sub TheShopOpensTheTilesProductPage()
        Dim main = StartSelected()
        Dim opened = ShellOpens(Sub()
                                    CallOn(main, "MODULES_THEATER_NEVADA_MODULE_INFO", main.MODULES_THEATER_NEVADA_BUTTON_MAIN, Mouse(MouseButtons.Left))
                                    ' The handler's name differs from the menu item's name, so it
                                    ' is found by name and given the MODULE_MENU_EDSTORE item as
                                    ' sender.
                                    CallOn(main, "MODULE_MENU_ESHOP_Click", main.MODULE_MENU_EDSTORE, EventArgs.Empty)
                                End Sub)
        StringAssert.Contains("Opening DCS: Nevada / NTTR Theater E-Shop", LogText(main))
        ' Exactly one shell open is expected, for the theater's product page.
        CollectionAssert.AreEqual({"https://www.digitalcombatsimulator.com/en/shop/terrains/nttr_terrain/"}, opened)
    End Sub

End Class
