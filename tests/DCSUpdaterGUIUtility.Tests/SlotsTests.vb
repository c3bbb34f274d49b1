' Drives the updater's main window through its slot settings and event handlers, then checks the
' text it shows, the fields it keeps and the command lines the StandIn executables recorded. Two
' StandIn installs are made once for the fixture and shared by every test. StartWithSlots writes
' them into slots 1 and 2 before the window starts, and most tests then pick a build with
' SelectSlot. Launch tests read the recorded calls through StandInCalls and then call Settle, so
' the timers and the scan thread are idle before the next step or test. Tests that set other slot
' settings put them back in Finally blocks, so later tests start from the same values.
Imports DCS_Updater_GUI_Utility

''' <summary>
''' Slots, build selection, launch, process monitor and model viewer:
''' slot 1 points at a release stand-in, slot 2 at an open beta one, slot 3 has no path.
''' </summary>
<TestFixture>
Public Class SlotsTests

    ''' <summary>
    ''' Created once in MakeInstalls and shared by all tests. Release is made with "release" and
    ''' Beta with "openbeta", which the scan reports as the Release and Open Beta branches.
    ''' </summary>
    Private Release As StandIn
    Private Beta As StandIn

    <OneTimeSetUp>
    Public Sub MakeInstalls()
        Release = NewInstall("release")
        Beta = NewInstall("openbeta")
    End Sub

    ''' <summary>
    ''' The settings lambda is handed to Start, so the slot values are in place for the window's
    ''' startup scan. Slot 3 gets the literal "Not Configured" path, which the scan shows as Branch:
    ''' Not Detected and which selection refuses.
    ''' </summary>
    Private Function StartWithSlots() As FORM_MAIN
        Return Start(Sub()
                         Dim s = Settings()
                         s("SLOT1_MN_PATH") = Release.Install
                         s("SLOT1_SG_PATH") = Release.SavedGames
                         s("SLOT1_NAME") = "Release Build"
                         s("SLOT2_MN_PATH") = Beta.Install
                         s("SLOT2_SG_PATH") = Beta.SavedGames
                         s("SLOT2_NAME") = "Beta Build"
                         s("SLOT3_MN_PATH") = "Not Configured"
                         s("SLOT3_SG_PATH") = "Not Configured"
                     End Sub)
    End Function

    ''' <summary>The compact window's default instance (My.Forms.FORM_MINI).</summary>
    Private Shared Function Mini() As FORM_MINI
        ' My.MyProject is found by name in the application's assembly. Its Forms property is read
        ' with both public and non-public flags, so the test gets the FORM_MINI instance the
        ' program itself uses rather than a new form.
        Dim project = GetType(FORM_MAIN).Assembly.GetType("DCS_Updater_GUI_Utility.My.MyProject")
        Dim myForms = project.GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Return CType(myForms.GetType().GetProperty("FORM_MINI").GetValue(myForms), FORM_MINI)
    End Function

    ''' <summary>
    ''' One click at (0,0) with no wheel delta; only the button matters to the handlers this is
    ''' passed to.
    ''' </summary>
    Private Shared Function Mouse(button As MouseButtons) As MouseEventArgs
        Return New MouseEventArgs(button, 1, 0, 0, 0)
    End Function

    Private Shared Function StandInCalls(install As String, name As String, args As String) As String()
        ' Each recorded line is tab-separated: field 1 is the executable name, field 2 the
        ' argument string and field 3 (used later) the working folder. Arguments must match
        ' exactly, so "--no-launcher --force_enable_VR" does not match a line that also carries "
        ' --force_steam_VR".
        Return StandInLines(install, args).Where(Function(l) l.Split(ControlChars.Tab)(1) = name AndAlso l.Split(ControlChars.Tab)(2) = args).ToArray()
    End Function

    Private Shared Function Lines(install As StandIn) As String
        ' Used only as an assertion message: the install path, then every recorded line, one per
        ' line, so a failed launch check shows what did run.
        Return install.Install & vbLf & String.Join(vbLf, StandInLines(install.Install, "", 0))
    End Function

    ' After a launch the sim timer watches the stand-in (seen by name, as DCS) until it ends, then
    ' ends the session and re-applies the selected build, which starts a module scan: wait for both.
    Private Shared Sub Settle(main As FORM_MAIN)
        ' All three are checked together, because a scan thread started when the selected build is
        ' re-applied can still be running after the sim timer has stopped.
        WaitFor(Function() Not main.MASTER_SIM_TIMER.Enabled AndAlso Not main.MASTER_MDL_TIMER.Enabled AndAlso Not main.T1.IsAlive, 60)
    End Sub

    ' Whether a process runs whose command line names the install (its stand-ins).
    Private Shared Function Running(install As String) As Boolean
        ' Reads every /proc entry's cmdline as text. Arguments there are NUL-separated, but a
        ' substring test still finds the install path. Entries that fail to read, such as ended
        ' processes or non-process folders, count as no match.
        Return Directory.GetDirectories("/proc").Any(Function(d)
                                                         Try
                                                             Return File.ReadAllText(d & "/cmdline").Contains(install)
                                                         Catch ex As Exception
                                                             Return False
                                                         End Try
                                                     End Function)
    End Function

    Private Shared Sub SteamVr(main As FORM_MAIN)
        OnUi(Sub()
                 ' The item is added only when absent, so calling this in several tests never
                 ' lists it twice. Selecting it makes a VR-on launch append --force_steam_VR, as
                 ' the launch tests expect.
                 If Not main.ADV_LAUNCH_OPTIONS_RENDER_API.Items.Contains("Steam VR Runtimes") Then main.ADV_LAUNCH_OPTIONS_RENDER_API.Items.Add("Steam VR Runtimes")
                 main.ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Steam VR Runtimes"
             End Sub)
    End Sub

    Private Function SelectSlot(main As FORM_MAIN, n As Integer) As FORM_MAIN
        ' The handler name is built as "SLOT0" & n, so this helper only fits slots 1 to 9. Slot 12
        ' would give SLOT012, which is why the slot 12 test clicks the menu item instead. Find
        ' searches nested controls, and (0) throws if no button matches. Selection starts the T1
        ' thread, so the wait keeps later asserts from racing it.
        CallOn(main, "MASTER_BUILD_MENU_SLOT0" & n & "_INFO", main.Controls.Find("HOME_SLOT" & n & "_BUTTON", True)(0), Mouse(MouseButtons.Left))
        WaitFor(Function() Not main.T1.IsAlive, 60)
        Return main
    End Function

    <Test>
    Public Sub TheScanShowsEachSlotsVersionAndBranchOnItsButton()
        Dim main = StartWithSlots()
        Dim slot1 = OnUi(Function() main.HOME_SLOT1_BUTTON.Text)
        Dim slot2 = OnUi(Function() main.HOME_SLOT2_BUTTON.Text)
        StringAssert.Contains("Release Build", slot1)
        StringAssert.Contains("Branch: Release Branch", slot1)
        ' The main window reads "Sim Version : " and the mini window "Version: ". Both come from
        ' the same scan result.
        StringAssert.Contains("Sim Version : 2.9.10.4160", slot1)
        StringAssert.Contains("Branch: Open Beta Branch", slot2)
        StringAssert.Contains("Version: 2.9.10.4160", OnUi(Function() Mini().MINI_HOME_SLOT2_BUTON.Text))
        ' Per slot the scan stores paths relative to the install. On selection they are joined to
        ' the install path, as the next test shows with Beta.Install & "\bin\DCS.exe".
        Assert.AreEqual("\bin\DCS.exe", GetValue(main, "SLOT2_LAUNCHER"))
        Assert.AreEqual("\bin\DCS_updater.exe", GetValue(main, "SLOT2_UPDATER"))
        Assert.AreEqual("\bin\ModelViewer2.exe", GetValue(main, "SLOT2_MODELVIEWER"))
        StringAssert.Contains("Branch: Not Detected", OnUi(Function() main.HOME_SLOT3_BUTTON.Text))
    End Sub

    <Test>
    Public Sub ALeftClickOnASlotSelectsItsBuild()
        Dim main = SelectSlot(StartWithSlots(), 2)
        Assert.AreEqual("True", GetValue(main, "BUILD_SELECTED"))
        Assert.AreEqual(Beta.Install, CStr(GetValue(main, "SELECTED_BUILDPATH")))
        Assert.AreEqual(Beta.SavedGames, CStr(GetValue(main, "SELECTED_SAVEGPATH")))
        Assert.AreEqual(Beta.Install & "\bin\DCS.exe", CStr(GetValue(main, "SELECTED_LAUNCHER")))
        Assert.AreEqual(Beta.Install & "\bin\DCS_updater.exe", CStr(GetValue(main, "SELECTED_UPDATER")))
        Assert.AreEqual(Beta.Install & "\bin\ModelViewer2.exe", CStr(GetValue(main, "SELECTED_MODELVIEWER")))
        Assert.AreEqual("2.9.10.4160", GetValue(main, "SELECTED_BUILDVERS"))
        Assert.IsTrue(OnUi(Function() main.BUILDS_MENU_SLOT_02.Checked AndAlso Not main.BUILDS_MENU_SLOT_01.Checked))
        Assert.IsTrue(OnUi(Function() main.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Visible))
        ' The highlight sits exactly 2 pixels above the selected slot's button, so moving the
        ' buttons without the highlight breaks this.
        Assert.AreEqual(OnUi(Function() main.HOME_SLOT2_BUTTON.Top - 2), OnUi(Function() main.HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Top))
        Assert.IsTrue(OnUi(Function() main.HOME_LAUNCH.Visible))
        StringAssert.Contains("Beta Build", OnUi(Function() main.SYSTEM_TRAY_SELECTED_BUILD.Text))
        Assert.AreEqual("MT_ENABLED", OnUi(Function() CStr(main.HOME_MT_MODE_TOGGLE.Tag)))
    End Sub

    <Test>
    Public Sub LaunchVrOnAndVrOffStartTheSelectedBuildsSim()
        Dim main = SelectSlot(StartWithSlots(), 1)
        ' Multi-threading off: the single-thread DCS.exe in bin.
        OnUi(Sub() main.HOME_MT_MODE_TOGGLE.Checked = False)
        ' The toggle's handler writes the slot's MT mode at once, so the following launches take
        ' the single-thread path.
        Assert.AreEqual("Disabled", GetValue(main, "SLOT1_MT_MODE"))
        SteamVr(main)
        ' Three launch paths, three argument strings: the launcher button gives "--launcher", VR
        ' off gives "--no-launcher --force_disable_VR", and VR on with Steam VR selected adds
        ' "--force_enable_VR --force_steam_VR". Settle runs between them so each launch starts
        ' after the previous session has ended.
        CallOn(main, "HOME_LAUNCH_Click", main.HOME_LAUNCH, EventArgs.Empty)
        Assert.IsNotEmpty(StandInCalls(Release.Install, "DCS.exe", "--launcher"), Lines(Release))
        Settle(main)
        CallOn(main, "HOME_LAUNCH_VR_OFF_Click", main.HOME_LAUNCH_VR_OFF, EventArgs.Empty)
        Assert.IsNotEmpty(StandInCalls(Release.Install, "DCS.exe", "--no-launcher --force_disable_VR"), Lines(Release))
        Settle(main)
        CallOn(main, "HOME_LAUNCH_VR_ON_Click", main.HOME_LAUNCH_VR_ON, EventArgs.Empty)
        Dim vr = StandInCalls(Release.Install, "DCS.exe", "--no-launcher --force_enable_VR --force_steam_VR")
        Assert.IsNotEmpty(vr, Lines(Release))
        ' Trailing separators of either kind are trimmed, so "...\bin\" and ".../bin/" both end in
        ' "bin". With MT off this must not be bin-mt.
        StringAssert.EndsWith("bin", vr.Last().Split(ControlChars.Tab)(3).TrimEnd("\"c, "/"c))
        Settle(main)
    End Sub

    <Test>
    Public Sub TheBuildMenuLaunchItemsStartTheirOwnSlot()
        Dim main = SelectSlot(StartWithSlots(), 1)
        SteamVr(main)
        ' The build menu of slot 2, while slot 1 stays selected.
        CallOn(main, "MASTER_BUILD_MENU_SLOT02_INFO", main.HOME_SLOT2_BUTTON, Mouse(MouseButtons.Right))
        CallOn(main, "MASTER_BUILD_MENU_LAUNCH_VROFF_Click", main.MASTER_BUILD_MENU_LAUNCH_VROFF, EventArgs.Empty)
        Assert.IsNotEmpty(StandInCalls(Beta.Install, "DCS.exe", "--no-launcher --force_disable_VR"), Lines(Beta))
        Settle(main)
        CallOn(main, "MASTER_BUILD_MENU_SLOT02_INFO", main.HOME_SLOT2_BUTTON, Mouse(MouseButtons.Right))
        CallOn(main, "MASTER_BUILD_MENU_LAUNCH_LAUNCHER_Click", main.MASTER_BUILD_MENU_LAUNCH_LAUNCHER, EventArgs.Empty)
        Assert.IsNotEmpty(StandInCalls(Beta.Install, "DCS.exe", "--launcher"), Lines(Beta))
        Settle(main)
        CallOn(main, "MASTER_BUILD_MENU_SLOT02_INFO", main.HOME_SLOT2_BUTTON, Mouse(MouseButtons.Right))
        CallOn(main, "MASTER_BUILD_MENU_LAUNCH_VRON_Click", main.MASTER_BUILD_MENU_LAUNCH_VRON, EventArgs.Empty)
        Assert.IsNotEmpty(StandInCalls(Beta.Install, "DCS.exe", "--no-launcher --force_enable_VR --force_steam_VR"), Lines(Beta))
        Settle(main)
        ' Launching three times from slot 2's menu must leave slot 1 as the selected build.
        Assert.AreEqual(Release.Install, CStr(GetValue(main, "SELECTED_BUILDPATH")))
    End Sub

    <Test>
    Public Sub AnOldMultiThreadBuildStartsFromBinMtWithItsManifestAheadOfTheArguments()
        Dim old = NewInstall("release", "2.5.8.12613")
        File.WriteAllText(Path.Combine(old.Install, "dcs_mt_manifest.bin"), "")
        Try
            Dim main = Start(Sub()
                                 Settings()("SLOT4_MN_PATH") = old.Install
                                 Settings()("SLOT4_SG_PATH") = old.SavedGames
                                 Settings()("SLOT4_MT_ON") = "Enabled"
                             End Sub)
            ' The scan reads the version of bin\DCS.exe, and every stand-in carries 2.9.10.4160: the slot
            ' gets the version this install stands for.
            SetValue(main, "SLOT4_BUILDVERSION", "2.5.8.12613")
            CallOn(main, "MASTER_BUILD_MENU_SLOT04_INFO", main.HOME_SLOT4_BUTTON, Mouse(MouseButtons.Right))
            CallOn(main, "MASTER_BUILD_MENU_LAUNCH_VROFF_Click", main.MASTER_BUILD_MENU_LAUNCH_VROFF, EventArgs.Empty)
            ' Only DCS.exe lines are kept. calls(0) is the first of them, and its field 2 must
            ' open with the manifest option followed by the VR-off arguments.
            Dim calls = StandInLines(old.Install, "--manifest-name", 20).Select(Function(l) l.Split(ControlChars.Tab)).Where(Function(f) f(1) = "DCS.exe").ToArray()
            Assert.IsNotEmpty(calls, Lines(old))
            StringAssert.StartsWith("--manifest-name dcs_mt_manifest.bin --no-launcher --force_disable_VR", calls(0)(2))
            StringAssert.Contains("bin-mt", calls(0)(3))
            Settle(main)
        Finally
            ' Slot 4 goes back to an empty path with MT "Not Set", even when an assert fails, so
            ' other tests see it unconfigured.
            Settings()("SLOT4_MN_PATH") = ""
            Settings()("SLOT4_SG_PATH") = ""
            Settings()("SLOT4_MT_ON") = "Not Set"
        End Try
    End Sub

    <Test>
    Public Sub ACurrentMultiThreadBuildStartsFromBin()
        ' 2.9.10.4160 is past the 2.9.8.753 split, where the MT sim moved from bin-mt to bin.
        Dim current = NewInstall("release", "2.9.10.4160")
        Try
            Dim main = Start(Sub()
                                 Settings()("SLOT4_MN_PATH") = current.Install
                                 Settings()("SLOT4_SG_PATH") = current.SavedGames
                                 Settings()("SLOT4_MT_ON") = "Enabled"
                             End Sub)
            CallOn(main, "MASTER_BUILD_MENU_SLOT04_INFO", main.HOME_SLOT4_BUTTON, Mouse(MouseButtons.Right))
            CallOn(main, "MASTER_BUILD_MENU_LAUNCH_VROFF_Click", main.MASTER_BUILD_MENU_LAUNCH_VROFF, EventArgs.Empty)
            ' No SetValue is needed here, because the version the scan reads already equals the
            ' version this install is made with.
            Dim calls = StandInLines(current.Install, "--force_disable_VR", 20).Select(Function(l) l.Split(ControlChars.Tab)).Where(Function(f) f(1) = "DCS.exe").ToArray()
            Assert.IsNotEmpty(calls, Lines(current))
            StringAssert.EndsWith("bin", calls(0)(3).TrimEnd("\"c, "/"c))
            Settle(main)
        Finally
            Settings()("SLOT4_MN_PATH") = ""
            Settings()("SLOT4_SG_PATH") = ""
            Settings()("SLOT4_MT_ON") = "Not Set"
        End Try
    End Sub

    <Test>
    Public Sub TheModelViewerStartsModelViewer2()
        Dim main = SelectSlot(StartWithSlots(), 2)
        ' From the build menu of slot 1, then for the selected build (slot 2).
        CallOn(main, "MASTER_BUILD_MENU_SLOT01_INFO", main.HOME_SLOT1_BUTTON, Mouse(MouseButtons.Right))
        ' The build menu of slot 1 must start the viewer from slot 1's install even though slot 2
        ' is selected. The launch button afterwards uses the selected build. Matching the name
        ' between tabs keeps a path that merely contains "ModelViewer2.exe" from counting.
        CallOn(main, "MASTER_BUILD_MENU_LAUNCH_MDLVWR_Click", main.MASTER_BUILD_MENU_LAUNCH_MDLVWR, EventArgs.Empty)
        Assert.IsTrue(StandInLines(Release.Install, "ModelViewer2.exe").Any(Function(l) l.Contains(ControlChars.Tab & "ModelViewer2.exe" & ControlChars.Tab)))
        CallOn(main, "HOME_MODELVIEWER_Click", main.HOME_LAUNCH_MODELVIEWER, EventArgs.Empty)
        Assert.IsTrue(StandInLines(Beta.Install, "ModelViewer2.exe").Any(Function(l) l.Contains(ControlChars.Tab & "ModelViewer2.exe" & ControlChars.Tab)))
    End Sub

    <Test>
    Public Sub SelectingAndRescanningWriteTheLogOnTheWindowsThread()
        ' Under Mono a log write from a scan worker ends the program at random.
        Dim main = StartWithSlots()
        Dim fromWorkers = 0
        ' Counts TextChanged events raised while InvokeRequired is true, that is, off the window's
        ' thread. Interlocked keeps the count right if several workers raise it.
        OnUi(Sub() AddHandler main.HOME_LOG_TEXTBOX.TextChanged, Sub() If main.InvokeRequired Then Threading.Interlocked.Increment(fromWorkers))
        SelectSlot(main, 1)
        CallOn(main, "BUILDS_MENU_RESCAN_Click", main.HOME_BUILDS_RESCAN, EventArgs.Empty)
        ' The rescan runs on T2 and the selection on T1; both must end before the log and the
        ' counter are read.
        WaitFor(Function() Not main.T2.IsAlive AndAlso Not main.T1.IsAlive, 60)
        StringAssert.Contains("Sim Scan Complete", LogText(main))
        Assert.AreEqual(0, fromWorkers)
    End Sub

    <Test>
    Public Sub ASlotWithNoPathIsRefused()
        Dim main = SelectSlot(StartWithSlots(), 1)
        ' A left click on slot 3 only logs and skips, so slot 1 stays selected.
        CallOn(main, "MASTER_BUILD_MENU_SLOT03_INFO", main.HOME_SLOT3_BUTTON, Mouse(MouseButtons.Left))
        StringAssert.Contains("Build Path Not Configured, Skipping", LogText(main))
        Assert.AreEqual(Release.Install, CStr(GetValue(main, "SELECTED_BUILDPATH")))
        ' Picked from the builds menu instead, the slot's missing launcher clears the selection.
        CallOn(main, "BUILDS_MENU_SLOT_03_Click", main.BUILDS_MENU_SLOT_03, EventArgs.Empty)
        Settle(main)
        StringAssert.Contains("ED Sim Not Detected", LogText(main))
        ' BUILD_SELECTED holds the text "False", not a Boolean, which is why it is compared as a
        ' string.
        Assert.AreEqual("False", GetValue(main, "BUILD_SELECTED"))
        Assert.IsFalse(OnUi(Function() main.BUILDS_MENU_SLOT_03.Checked))
    End Sub

    <Test>
    Public Sub TheProcessMonitorReportsTheSimProcesses()
        Dim main = StartWithSlots()
        CallOn(main, "PROCESSES_SIM_RESCAN_Click", main.PROCESSES_SIM_RESCAN, EventArgs.Empty)
        ' Start lets earlier tests' stand-ins end first, so no DCS process runs.
        StringAssert.Contains("ED Sim Not Running", LogText(main))
        ' The zero-process form reads "ED SIM | 0 Processes". With one running sim it reads
        ' "D.C.S. | 1 Process", as a later test waits for.
        Assert.AreEqual("ED SIM | 0 Processes", OnUi(Function() main.HOME_PROCESS_DCS_BUTTON.Text))
        Assert.AreEqual("APP STATUS: IDLE", OnUi(Function() main.HOME_APP_STATUS.Text))
    End Sub

    <Test>
    Public Sub ASimClosingAsItsMinutesReachSixtyLogsAWholeHour()
        Dim main = StartWithSlots()
        ' The sim timer one tick before the hour; with no DCS process this tick ends the session.
        OnUi(Sub()
                 ' Set on the window's thread so no tick reads a half-set time. From 0:59:59 the
                 ' tick's added second must carry through both the seconds and the minutes to give
                 ' 1 hr : 0 min : 0 sec.
                 main.hr = 0
                 main.min = 59
                 main.sec = 59
             End Sub)
        CallOn(main, "MASTER_SIM_TIMER_Tick", main.MASTER_SIM_TIMER, EventArgs.Empty)
        StringAssert.Contains("Duration 1 hr : 0 min : 0 sec", LogText(main))
        Settle(main)
    End Sub

    <Test>
    Public Sub TheProcessPanelSeesTheLaunchedSimAndForceCloseEndsIt()
        Dim main = SelectSlot(StartWithSlots(), 1)
        ' The variable is set only around the click, so the process started during the click sees
        ' it. Finally clears it for later launches even if the click throws.
        Environment.SetEnvironmentVariable("STANDIN_SECONDS", "20")
        Try
            CallOn(main, "HOME_LAUNCH_VR_OFF_Click", main.HOME_LAUNCH_VR_OFF, EventArgs.Empty)
        Finally
            Environment.SetEnvironmentVariable("STANDIN_SECONDS", Nothing)
        End Try
        ' WaitFor returns whether the condition held in time. On failure the message shows the
        ' button's current text.
        Assert.IsTrue(WaitFor(Function() main.HOME_PROCESS_DCS_BUTTON.Text = "D.C.S. | 1 Process", 10), OnUi(Function() main.HOME_PROCESS_DCS_BUTTON.Text))
        ' A left click on the process button is the force-close path; the log line below confirms
        ' it ran.
        CallOn(main, "HOME_PROCESS_DCS_BUTTON_Click", main.HOME_PROCESS_DCS_BUTTON, Mouse(MouseButtons.Left))
        StringAssert.Contains("Terminating DCS World Process", LogText(main))
        Assert.IsNotEmpty(StandInCalls(Release.Install, "DCS.exe", "--no-launcher --force_disable_VR"), Lines(Release))
        ' The stand-in ends with its sim process, long before its 20 seconds.
        Assert.IsTrue(WaitFor(Function() Process.GetProcessesByName("DCS").Length = 0 AndAlso Not Running(Release.Install), 5))
        Settle(main)
        StringAssert.Contains("ED Sim Closed", LogText(main))
    End Sub

    <Test>
    Public Sub ParametersTypedInABuildMenuGoToThatSlot()
        Dim main = SelectSlot(StartWithSlots(), 1)
        OnUi(Sub() main.ADV_LAUNCH_OPTIONS_LAUNCH_PARAMS_TEXTBOX.Text = "--from-advanced-tab")
        ' While slot 1 is selected, the advanced tab's box writes straight into slot 1's
        ' parameters.
        Assert.AreEqual("--from-advanced-tab", GetValue(main, "SLOT01_PARAMS"))
        SelectSlot(main, 2)
        ' Snapshot of slot 2's parameters before its build menu opens, to prove that opening the
        ' menu leaves them unchanged.
        Dim slot2 = GetValue(main, "SLOT02_PARAMS")
        ' Opening slot 2's build menu fills its box with slot 2's parameters; that must not copy the
        ' advanced tab's text into slot 2.
        CallOn(main, "MASTER_BUILD_MENU_SLOT02_INFO", main.HOME_SLOT2_BUTTON, Mouse(MouseButtons.Right))
        Assert.AreEqual(slot2, GetValue(main, "SLOT02_PARAMS"))
        ' The box sits in the "Launch Parameters" submenu.
        OnUi(Sub() main.MASTER_BUILD_MENU_LAUNCH_PARAMETERS.ShowDropDown())
        OnUi(Sub() main.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = "--from-build-menu")
        Assert.AreEqual("--from-build-menu", GetValue(main, "SLOT02_PARAMS"))
        ' Slot 1 must keep the advanced tab's text after slot 2's box is edited.
        Assert.AreEqual("--from-advanced-tab", GetValue(main, "SLOT01_PARAMS"))
    End Sub

    <Test>
    Public Sub ASlotsAutoProfileChoiceIsLoadedAtStart()
        Try
            Dim main = Start(Sub()
                                 Settings()("SLOT2_MN_PATH") = Beta.Install
                                 Settings()("SLOT2_SG_PATH") = "Not Configured"
                                 Settings()("SLOT02_AUTO_SG") = "True"
                             End Sub)
            ' With auto profile on and the saved-games path "Not Configured", the path is built
            ' from the user profile folder plus "\Saved Games\DCS.openbeta", taken from the
            ' openbeta branch. The field is SLOT2_SGPATH, while the setting is SLOT2_SG_PATH.
            Assert.AreEqual(CStr(GetValue(main, "USER_PROFILE_DEF_PATH")) & "\Saved Games\DCS.openbeta", GetValue(main, "SLOT2_SGPATH"))
        Finally
            Settings()("SLOT02_AUTO_SG") = "False"
        End Try
    End Sub

    <Test>
    Public Sub ASlotsLaunchParametersAreLoadedAtStart()
        Try
            Dim main = Start(Sub() Settings()("APP_SETTING_ADVANCED_LAUNCH_SLOT01_PARAMS") = "--saved-params")
            Assert.AreEqual("--saved-params", GetValue(main, "SLOT01_PARAMS"))
        Finally
            Settings()("APP_SETTING_ADVANCED_LAUNCH_SLOT01_PARAMS") = ""
        End Try
    End Sub

    <Test>
    Public Sub ARightClickOnAMiniWindowSlotShowsThatSlotsParametersAndAutoProfile()
        Try
            Dim main = Start(Sub()
                                 Settings()("APP_SETTING_ADVANCED_LAUNCH_SLOT01_PARAMS") = "--slot-one"
                                 Settings()("APP_SETTING_ADVANCED_LAUNCH_SLOT02_PARAMS") = "--slot-two"
                                 Settings()("SLOT02_AUTO_SG") = "True"
                             End Sub)
            ' A right click on a mini window slot fills the main window's build menu for that
            ' slot. The menu is hidden right after, so it does not stay open for later tests.
            CallOn(Mini(), "Button_MINI_SLOT2_Click", Mini().MINI_HOME_SLOT2_BUTON, Mouse(MouseButtons.Right))
            OnUi(Sub() main.MASTER_BUILD_MENU.Hide())
            Assert.AreEqual("--slot-two", OnUi(Function() main.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text))
            Assert.IsTrue(OnUi(Function() main.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked))
            Assert.AreEqual("--slot-one", GetValue(main, "SLOT01_PARAMS"))
        Finally
            Settings()("APP_SETTING_ADVANCED_LAUNCH_SLOT01_PARAMS") = ""
            Settings()("APP_SETTING_ADVANCED_LAUNCH_SLOT02_PARAMS") = ""
            Settings()("SLOT02_AUTO_SG") = "False"
        End Try
    End Sub

    <Test>
    Public Sub TheBuildMenuItemOfSlot12SelectsSlot12()
        Try
            Dim main = Start(Sub()
                                 Settings()("SLOT12_MN_PATH") = Beta.Install
                                 Settings()("SLOT12_SG_PATH") = Beta.SavedGames
                             End Sub)
            ' PerformClick goes through the menu item's own Click wiring, the only route to a
            ' two-digit slot here.
            OnUi(Sub() main.BUILDS_MENU_SLOT_12.PerformClick())
            Settle(main)
            Assert.IsTrue(OnUi(Function() main.BUILDS_MENU_SLOT_12.Checked))
            Assert.AreEqual(Beta.Install, CStr(GetValue(main, "SELECTED_BUILDPATH")))
        Finally
            Settings()("SLOT12_MN_PATH") = ""
            Settings()("SLOT12_SG_PATH") = ""
        End Try
    End Sub

    <Test>
    Public Sub VrOnWithNoRenderApiChosenStillForcesVr()
        Dim main = SelectSlot(StartWithSlots(), 1)
        OnUi(Sub()
                 main.HOME_MT_MODE_TOGGLE.Checked = False
                 ' With no render API selected, the VR-on arguments must still carry
                 ' --force_enable_VR and nothing more.
                 main.ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = Nothing
             End Sub)
        CallOn(main, "HOME_LAUNCH_VR_ON_Click", main.HOME_LAUNCH_VR_ON, EventArgs.Empty)
        Assert.IsNotEmpty(StandInCalls(Release.Install, "DCS.exe", "--no-launcher --force_enable_VR"), Lines(Release))
        Settle(main)
    End Sub

    <Test>
    Public Sub CancellingTheProfilePathPromptKeepsTheSlotsPath()
        Dim main = StartWithSlots()
        Dim before = CStr(GetValue(main, "SLOT1_SGPATH"))
        CallOn(main, "MASTER_BUILD_MENU_SLOT01_INFO", main.HOME_SLOT1_BUTTON, Mouse(MouseButtons.Right))
        OnUi(Sub() main.MASTER_BUILD_MENU.Hide())
        ' The answer is queued before the handler runs, so the prompt it shows is cancelled.
        AnswerInputBox("", "Cancel")
        CallOn(main, "MASTER_BUILD_MENU_PROFILE_PATH_MANUAL_Click", main.MASTER_BUILD_MENU_PROFILE_PATH_MANUAL, EventArgs.Empty)
        WaitFor(Function() Not main.T2.IsAlive, 60)
        ' This guards the test: if the slot had no real path, keeping it unchanged would prove
        ' nothing.
        Assert.AreNotEqual("Not Configured", before)
        Assert.AreEqual(before, CStr(GetValue(main, "SLOT1_SGPATH")))
        ' Both the field and the saved setting must still hold the old path after the cancel.
        Assert.AreEqual(before, CStr(OnUi(Function() Settings()("SLOT1_SG_PATH"))))
    End Sub

    <Test>
    Public Sub RenameAndRestoreChangeTheSlotName()
        Dim main = StartWithSlots()
        CallOn(main, "MASTER_BUILD_MENU_SLOT02_INFO", main.HOME_SLOT2_BUTTON, Mouse(MouseButtons.Right))
        CallOn(main, "MASTER_BUILD_MENU_RESTORE_Click", main.MASTER_BUILD_MENU_RESTORE, EventArgs.Empty)
        Assert.AreEqual("SIM BUILD SLOT #02", GetValue(main, "SLOT2_BUILDNAME"))
        ' The button text starts with three spaces before the name, unlike the menu item's text.
        StringAssert.StartsWith("   SIM BUILD SLOT #02", OnUi(Function() main.HOME_SLOT2_BUTTON.Text))
        Assert.AreEqual("SIM BUILD SLOT #02", OnUi(Function() main.BUILDS_MENU_SLOT_02.Text))
    End Sub

End Class
