' Drives the main form's updater features end to end against three installs made once per fixture.
' Each install's standin.log shows which DCS_updater.exe calls were made, with which arguments and
' from which folder. StartWithSlots writes the slot settings before the form starts and then waits
' through Settle. TearDown settles again, because the timers and rescans of a run write to the log
' console and must not spill into the next test. SetUp removes the per-test files so each test
' sees only its own calls, and the helpers call FORM_MAIN's private handlers by their names as
' they stand.
Imports System.Reflection
Imports DCS_Updater_GUI_Utility

''' <summary>
''' Updater jobs: update, repair, clean, settings, branch and version through a slot's
''' updater, update all now and at a set time, local source, new install, language. Slot 1 holds a
''' release stand-in, slot 2 an open beta one, slot 3 an install whose updater is missing.
''' </summary>
<TestFixture>
Public Class UpdaterTests

    ''' <summary>
    ''' Made once in OneTimeSetUp and shared by every test. Only the two files cleared in SetUp are
    ''' reset between tests, so anything else a test leaves in an install stays there.
    ''' </summary>
    Private Release As StandIn
    Private Beta As StandIn
    Private NoUpdater As StandIn

    <OneTimeSetUp>
    Public Sub MakeInstalls()
        Release = NewInstall("release")
        Beta = NewInstall("openbeta")
        NoUpdater = NewInstall("release")
        ' Removing bin/DCS_updater.exe makes the third install a build without an updater, which
        ' ASlotWithoutAnUpdaterIsRefused relies on.
        File.Delete(Path.Combine(NoUpdater.Install, "bin", "DCS_updater.exe"))
    End Sub

    <SetUp>
    Public Sub ClearStandInLogs()
        ' Both files go from all three installs. File.Delete does nothing when a file is absent,
        ' so the first run needs no existence check.
        For Each install In {Release.Install, Beta.Install, NoUpdater.Install}
            For Each f In {"standin.log", "dcs_local_source.txt"}
                File.Delete(Path.Combine(install, f))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Set by StartWithSlots so TearDown can settle the last form a test started. A form started by
    ''' calling Start directly is not tracked here.
    ''' </summary>
    Private Main As FORM_MAIN

    ''' <summary>
    ''' Waits until the updater timers have seen their run end and the rescans that follow are done: a
    ''' scan's worker threads write to the log console, so nothing else should run meanwhile.
    ''' </summary>
    Private Shared Sub Settle(main As FORM_MAIN)
        ' The first wait needs the update, repair and update-all timers off and neither T1 nor T2
        ' alive. The second wait catches a rescan thread that starts just after the timers stop.
        ' Each wait allows up to 60 seconds.
        WaitFor(Function() Not (main.MASTER_UPD_TIMER.Enabled Or main.MASTER_RPR_TIMER.Enabled Or main.MASTER_UPDATE_ALL_TIMER.Enabled Or
                                main.T1.IsAlive Or main.T2.IsAlive), 60)
        WaitFor(Function() Not (main.T1.IsAlive Or main.T2.IsAlive), 60)
    End Sub

    <TearDown>
    Public Sub LetTheRunEnd()
        ' Settling before the field is cleared keeps a run started by this test from writing into
        ' the next test's log.
        If Main IsNot Nothing Then Settle(Main)
        Main = Nothing
    End Sub

    Private Function StartWithSlots(Optional more As Action(Of Configuration.ApplicationSettingsBase) = Nothing) As FORM_MAIN
        Main = Start(Sub()
                         Dim s = Settings()
                         s("SLOT1_MN_PATH") = Release.Install
                         s("SLOT1_SG_PATH") = Release.SavedGames
                         s("SLOT1_NAME") = "Release Build"
                         s("SLOT2_MN_PATH") = Beta.Install
                         s("SLOT2_SG_PATH") = Beta.SavedGames
                         s("SLOT2_NAME") = "Beta Build"
                         s("SLOT3_MN_PATH") = NoUpdater.Install
                         s("SLOT3_SG_PATH") = NoUpdater.SavedGames
                         s("SLOT3_NAME") = "No Updater"
                         ' Slot 9 also points at the beta install. This lets the slot 9
                         ' update-available label test expect its call in Beta's log and none in
                         ' Release's.
                         s("SLOT9_MN_PATH") = Beta.Install
                         s("SLOT9_SG_PATH") = Beta.SavedGames
                         ' All twelve slots get an empty update-all order and an unset local
                         ' source. Values saved by an earlier test then cannot add slots to an
                         ' update all or cause a local source file to be written.
                         For n = 1 To 12
                             s("APP_SETTING_SLOT" & n & "_UPDATE_ALL_SOURCE_BUILD") = ""
                             s("SLOT" & n & "_LOCAL_SOURCE_PATH") = "Not Configured"
                             s("SLOT" & n & "_LOCAL_SOURCE_NAME") = "Not Configured"
                         Next
                         ' Each option starts off, so a test that needs one turns it on itself,
                         ' and the others cannot change the expected calls.
                         s("UPDATER_SILENT") = "False"
                         s("LOCAL_SOURCE_ENABLED") = "False"
                         s("MODS_PROMPT") = "False"
                         s("UPDATER_LAUNCH") = "False"
                         s("ADV_UPDATE_CLEAR_CACHE") = "False"
                         s("ScheduledTask") = "False"
                         ' more runs last, so its values override the defaults above; an example
                         ' is an update-all order for slot 1.
                         If more IsNot Nothing Then more(s)
                     End Sub)
        ' Waits out the startup scan before the test acts.
        Settle(Main)
        Return Main
    End Function

    Private Shared Function Mouse(button As MouseButtons) As MouseEventArgs
        ' One click at position 0,0; only the button varies between callers.
        Return New MouseEventArgs(button, 1, 0, 0, 0)
    End Function

    ''' <summary>Raises an event of a control or menu item through its protected On... method.</summary>
    Private Shared Sub Raise(target As Object, onMethod As String, Optional e As EventArgs = Nothing)
        ' The lookup asks for an overload that takes exactly one EventArgs, so OnClick or
        ' OnMouseHover is found whatever its visibility. If no such method exists, method is
        ' Nothing and the Invoke inside OnUi throws.
        Dim method = target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {GetType(EventArgs)}, Nothing)
        ' With no event args given, EventArgs.Empty is passed.
        OnUi(Sub() method.Invoke(target, {If(e, EventArgs.Empty)}))
    End Sub

    Private Shared Function SelectSlot(main As FORM_MAIN, n As Integer) As FORM_MAIN
        ' The slot's info handler is called with the slot's home button as sender and a left
        ' click, and then the helper waits up to 60 seconds for T1 to end. The name is built as
        ' "SLOT0" & n, so n=2 gives MASTER_BUILD_MENU_SLOT02_INFO with HOME_SLOT2_BUTTON, and only
        ' single-digit slots form valid names.
        CallOn(main, "MASTER_BUILD_MENU_SLOT0" & n & "_INFO", main.Controls.Find("HOME_SLOT" & n & "_BUTTON", True)(0), Mouse(MouseButtons.Left))
        WaitFor(Function() Not main.T1.IsAlive, 60)
        Return main
    End Function

    ''' <summary>The slot's build menu fields are set as a right click sets them, without opening the menu.</summary>
    Private Shared Sub PointAtSlot(main As FORM_MAIN, n As Integer)
        ' The same handler is called with a middle click, which the tests use to act from another
        ' slot's menu while the selected slot stays as it was.
        CallOn(main, "MASTER_BUILD_MENU_SLOT0" & n & "_INFO", main.Controls.Find("HOME_SLOT" & n & "_BUTTON", True)(0), Mouse(MouseButtons.Middle))
    End Sub

    ''' <summary>Starts the new-install worker on T8, as INITIALIZE_INSTALL_MERGED does, and waits for it.</summary>
    Private Shared Sub RunOnT8(main As FORM_MAIN)
        ' The worker is private, so it is fetched by reflection and run on a new thread kept in
        ' T8. The assert fails the test if the thread is still alive after 60 seconds.
        Dim worker = GetType(FORM_MAIN).GetMethod("INITILIZE_INSTALL_MERGED_MULTI_THREAD", BindingFlags.Instance Or BindingFlags.NonPublic)
        main.T8 = New Threading.Thread(Sub() worker.Invoke(main, Nothing))
        main.T8.Start()
        Assert.IsTrue(WaitFor(Function() Not main.T8.IsAlive, 60))
    End Sub

    ''' <summary>The updater calls (arguments and working folder) in an install's stand-in log.</summary>
    Private Shared Function UpdaterCalls(install As String, Optional waitFor As String = "DCS_updater", Optional seconds As Double = 15) As String()
        ' Log lines are tab-separated: field 1 names the program, field 2 holds the arguments and
        ' field 3 the working folder. Only DCS_updater.exe lines are kept, each turned into "args
        ' | folder", for example "--quiet update | <install>/bin". Callers pass seconds:=0 where
        ' no call is expected.
        Return StandInLines(install, waitFor, seconds).Where(Function(l) l.Split(ControlChars.Tab)(1) = "DCS_updater.exe").
            Select(Function(l) l.Split(ControlChars.Tab)(2) & " | " & l.Split(ControlChars.Tab)(3)).ToArray()
    End Function

    <Test>
    Public Sub UpdateRunsTheSelectedSlotsUpdaterAndRescansWhenItEnds()
        Dim main = SelectSlot(StartWithSlots(), 2)
        ' With silent on, the expected call has --quiet before the verb.
        OnUi(Sub() main.ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True)
        CallOn(main, "HOME_UPDATE_Click", main.HOME_LAUNCH_UPDATE, Mouse(MouseButtons.Left))
        ' Exactly one call, made from the install's bin folder joined with "/".
        CollectionAssert.AreEqual({"--quiet update | " & Beta.Install & "/bin"}, UpdaterCalls(Beta.Install))
        Assert.IsTrue(WaitFor(Function() Not main.MASTER_UPD_TIMER.Enabled, 30))
        Dim log = LogText(main)
        ' Only the log after the last "UPDATER Closed" is searched, so the scan found must be one
        ' that started after the updater ended, not the startup scan.
        StringAssert.Contains("Starting Sim Scan Engine", log.Substring(log.LastIndexOf("UPDATER Closed")))
        ' The install in slot 1 must see no call.
        Assert.IsEmpty(UpdaterCalls(Release.Install, seconds:=0))
    End Sub

    <Test>
    Public Sub RepairCleanAndSettingsRunTheUpdaterWithTheirVerb()
        Dim main = SelectSlot(StartWithSlots(), 1)
        CallOn(main, "HOME_REPAIR_Click", main.HOME_LAUNCH_REPAIR, EventArgs.Empty)
        ' Each UpdaterCalls waits for its verb to show in the log. Settle then lets that run's
        ' timers and rescans end before the next button is pressed.
        UpdaterCalls(Release.Install, "repair")
        Settle(main)
        CallOn(main, "HOME_CLEAN_Click", main.HOME_LAUNCH_CLEAN, EventArgs.Empty)
        UpdaterCalls(Release.Install, "cleanup")
        Settle(main)
        CallOn(main, "ADV_UPD_OPTIONS_UPDATER_SETTINGS_BUTTON_Click", main.ADV_UPD_OPTIONS_UPDATER_SETTINGS_BUTTON, EventArgs.Empty)
        Dim bin = " | " & Release.Install & "/bin"
        ' AreEquivalent ignores order. All three calls collect in one log, because SetUp clears it
        ' only between tests.
        CollectionAssert.AreEquivalent({"repair" & bin, "cleanup" & bin, "settings" & bin}, UpdaterCalls(Release.Install, "settings"))
    End Sub

    <Test>
    Public Sub ABranchSwitchAndACustomVersionRunTheUpdaterOnThatBranch()
        Dim main = SelectSlot(StartWithSlots(), 1)
        ' The beta button on slot 1 adds "@openbeta" to the update verb, even though slot 1 holds
        ' a release install.
        CallOn(main, "Button_UPDATE_BETA_Click", main.ADV_UPD_OPTIONS_UPDATE_BETA, EventArgs.Empty)
        CollectionAssert.AreEqual({"update @openbeta | " & Release.Install & "/bin"}, UpdaterCalls(Release.Install, "@openbeta"))
        Settle(main)

        ' From slot 2's build menu, while slot 1 stays selected.
        PointAtSlot(main, 2)
        OnUi(Sub()
                 ' The version box is cleared so that the typed characters alone make the version;
                 ' the branch text becomes the part after "@".
                 main.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Text = ""
                 main.MASTER_BUILD_MENU_UPDATE_CUSTOM_BRANCH.Text = "release"
             End Sub)
        ' The version is typed: each key goes through the box's key filter first.
        For Each c In "2.9.9.2280"
            Dim key As New KeyPressEventArgs(c)
            CallOn(main, "RESTRICT_NON_NUMERICAL_KEYS_KeyPress", main.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION, key)
            Dim typed = c.ToString()
            If Not key.Handled Then OnUi(Sub() main.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.AppendText(typed))
        Next
        ' Launching from slot 2's menu must run Beta's updater with version@branch, even though
        ' slot 1 stays selected. On failure, the message carries the last 3000 log characters.
        CallOn(main, "MASTER_BUILD_MENU_UPDATE_CUSTOM_Click", main.MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH, EventArgs.Empty)
        Dim calls = UpdaterCalls(Beta.Install)
        Dim log = LogText(main)
        CollectionAssert.AreEqual({"update 2.9.9.2280@release | " & Beta.Install & "/bin"}, calls, log.Substring(Math.Max(0, log.Length - 3000)))
    End Sub

    <Test>
    Public Sub UpdateAllRunsEachOrderedSlotsUpdaterInTurn()
        Dim main = StartWithSlots()
        ' Update-all slot 1 takes build 2 and slot 2 takes build 1, through the order menu.
        Raise(main.UPDATE_ALL_SETTINGS_MENU_SLOT01, "OnMouseHover")
        OnUi(Sub() main.UPDATE_ALL_SLOT_MENU_SLOT02.PerformClick())
        Raise(main.UPDATE_ALL_SETTINGS_MENU_SLOT02, "OnMouseHover")
        OnUi(Sub() main.UPDATE_ALL_SLOT_MENU_SLOT01.PerformClick())
        Raise(main.UPDATE_ALL_SETTINGS_MENU_SLOT01, "OnMouseHover")
        Assert.IsTrue(OnUi(Function() main.UPDATE_ALL_SLOT_MENU_SLOT02.Checked AndAlso Not main.UPDATE_ALL_SLOT_MENU_SLOT01.Checked))

        CallOn(main, "ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON_Click", main.ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON, EventArgs.Empty)
        ' Beta is read first because update-all slot 1 was set to build 2. Each read waits up to
        ' 30 seconds for "--quiet update".
        Dim first = StandInLines(Beta.Install, "--quiet update", 30)
        Dim second = StandInLines(Release.Install, "--quiet update", 30)
        ' Single also fails the test if a build was updated more than once.
        Assert.AreEqual("--quiet update", first.Single().Split(ControlChars.Tab)(2))
        Assert.AreEqual("--quiet update", second.Single().Split(ControlChars.Tab)(2))
        ' Slot 2's updater starts only after slot 1's has ended.
        Assert.Less(first.Single().Split(ControlChars.Tab)(0), second.Single().Split(ControlChars.Tab)(0))
        Assert.IsTrue(WaitFor(Function() Not main.MASTER_UPDATE_ALL_TIMER.Enabled, 30))
        ' The timer must stop by itself and log the completion.
        StringAssert.Contains("Update All Builds Completed", LogText(main))
    End Sub

    <Test>
    Public Sub UpdateAllRunsAtTheScheduledTimeInTheStoredOrder()
        ' The order comes from the stored settings, as after a restart.
        Dim main = StartWithSlots(Sub(s)
                                      ' The order is put in settings before Start, so the form
                                      ' must read it at startup rather than take it from menu
                                      ' clicks. BUILD01 then BUILD02 means Release runs first,
                                      ' then Beta.
                                      s("APP_SETTING_SLOT1_UPDATE_ALL_SOURCE_BUILD") = "BUILD01"
                                      s("APP_SETTING_SLOT2_UPDATE_ALL_SOURCE_BUILD") = "BUILD02"
                                  End Sub)
        OnUi(Sub()
                 ' The time is set three seconds ahead before the switch is turned on.
                 main.ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER.Value = Date.Now.AddSeconds(3)
                 main.ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL.Switched = True
             End Sub)
        Dim first = UpdaterCalls(Release.Install, seconds:=30)
        Dim second = UpdaterCalls(Beta.Install, seconds:=30)
        Dim log = LogText(main)
        ' On failure, the message shows the form's UserSetTime and the last 2500 log characters.
        Dim why = GetValue(main, "UserSetTime") & " " & log.Substring(Math.Max(0, log.Length - 2500))
        Assert.AreEqual({"--quiet update | " & Release.Install & "/bin"}, first, why)
        Assert.AreEqual({"--quiet update | " & Beta.Install & "/bin"}, second, why)
        Assert.IsTrue(WaitFor(Function() Not main.MASTER_UPDATE_ALL_TIMER.Enabled, 30))
    End Sub

    <Test>
    Public Sub UpdateAllRunsAtTheScheduledTimeWhenNoClockTickLandsInThatSecond()
        Dim main = StartWithSlots(Sub(s) s("APP_SETTING_SLOT1_UPDATE_ALL_SOURCE_BUILD") = "BUILD01")
        ' The clock ticks by hand: once before the set second and once after it, as a late tick does.
        OnUi(Sub()
                 ' With the clock timer stopped, only the two manual ticks run. The first comes
                 ' about 2 seconds before the set time and the second about 1.5 seconds after it
                 ' (3.5 seconds of sleep), so no tick lands on the set second and the run must
                 ' still start.
                 main.MASTER_CLOCK_TIMER.Stop()
                 main.ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL_TIME_PICKER.Value = Date.Now.AddSeconds(2)
                 main.ADV_UPD_OPTIONS_SCHEDULED_UPDATE_ALL.Switched = True
             End Sub)
        CallOn(main, "MASTER_CLOCK_TIMER_Tick", main.MASTER_CLOCK_TIMER, EventArgs.Empty)
        Threading.Thread.Sleep(3500)
        CallOn(main, "MASTER_CLOCK_TIMER_Tick", main.MASTER_CLOCK_TIMER, EventArgs.Empty)
        Assert.AreEqual({"--quiet update | " & Release.Install & "/bin"}, UpdaterCalls(Release.Install, seconds:=30))
        Assert.IsTrue(WaitFor(Function() Not main.MASTER_UPDATE_ALL_TIMER.Enabled, 30))
    End Sub

    <Test>
    Public Sub TheUpdaterCountShowsNoProcessWhileARepairOrUpdateAllRunsWithoutOne()
        Dim main = StartWithSlots()
        ' No updater process runs: the repair is in its shader clean, the update all between builds.
        Dim recompile = GetValue(main, "RECOMPILE_STATUS")
        Dim updateAll = GetValue(main, "SCHEDULED_UPDATER_ALL_STATUS")
        ' One repair-timer tick with RUNNING set and no updater process must show a count of 0
        ' rather than leave the label as it was.
        SetValue(main, "RECOMPILE_STATUS", "RUNNING")
        CallOn(main, "MASTER_RPR_TIMER_Tick", main.MASTER_RPR_TIMER, EventArgs.Empty)
        Assert.AreEqual("Updater | 0 Processes", OnUi(Function() main.HOME_PROCESS_UPD_BUTTON.Text))
        SetValue(main, "RECOMPILE_STATUS", recompile)
        ' The label is cleared so that the second assert proves the update-all tick wrote it, and
        ' not leftover text from the repair tick.
        OnUi(Sub() main.HOME_PROCESS_UPD_BUTTON.Text = "")
        SetValue(main, "SCHEDULED_UPDATER_ALL_STATUS", True)
        CallOn(main, "MASTER_UPDATE_ALL_TIMER_Tick", main.MASTER_UPDATE_ALL_TIMER, EventArgs.Empty)
        Assert.AreEqual("Updater | 0 Processes", OnUi(Function() main.HOME_PROCESS_UPD_BUTTON.Text))
        SetValue(main, "SCHEDULED_UPDATER_ALL_STATUS", updateAll)
    End Sub

    <Test>
    Public Sub ALocalSourceIsWrittenForTheUpdater()
        Dim main = SelectSlot(StartWithSlots(), 2)
        ' Slot 2's local source is build 1.
        Raise(main.LOCAL_SOURCE_SETTINGS_MENU_SLOT02, "OnMouseHover")
        OnUi(Sub() main.LOCAL_SOURCE_MENU_SLOT_01.PerformClick())
        Assert.AreEqual(Release.Install, CStr(GetValue(main, "SLOT2_LOCAL_SOURCE_PATH")))
        Assert.IsTrue(OnUi(Function() main.LOCAL_SOURCE_MENU_SLOT_01.Checked AndAlso Not main.LOCAL_SOURCE_MENU_SLOT_CLEAR.Checked))

        ' With the switch on, the update writes the source path into the updated install's
        ' dcs_local_source.txt. UpdaterCalls here only waits until the updater has run.
        OnUi(Sub() main.ADV_UPD_OPTIONS_LOCALSOURCE.Switched = True)
        CallOn(main, "HOME_UPDATE_Click", main.HOME_LAUNCH_UPDATE, Mouse(MouseButtons.Left))
        UpdaterCalls(Beta.Install)
        Assert.AreEqual(Release.Install, File.ReadAllText(Path.Combine(Beta.Install, "dcs_local_source.txt")))
    End Sub

    <Test>
    Public Sub AnOldLocalSourceIsSetAsideWhenTheSwitchIsOff()
        Dim main = SelectSlot(StartWithSlots(), 2)
        Dim leftover = Path.Combine(Beta.Install, "dcs_local_source.txt")
        ' A unique temp path becomes the leftover's content, so the renamed copy can be found by
        ' what it holds.
        Dim oldSource = Path.Combine(Path.GetTempPath(), "old-source-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        File.WriteAllText(leftover, oldSource)
        CallOn(main, "HOME_UPDATE_Click", main.HOME_LAUNCH_UPDATE, Mouse(MouseButtons.Left))
        UpdaterCalls(Beta.Install)
        ' With the switch off, the update moves the file away: it is gone under its own name, and
        ' its content shows up in a dcs_local_source_*.txt file. SetUp deletes only the plain
        ' name, so the match is by content, which keeps renamed files from earlier runs from
        ' counting.
        Assert.IsFalse(File.Exists(leftover))
        Assert.IsTrue(Directory.GetFiles(Beta.Install, "dcs_local_source_*.txt").Any(Function(f) File.ReadAllText(f) = oldSource))
    End Sub

    <Test>
    Public Sub TheBuildMenusUpdateWritesThatSlotsLocalSourceNotTheSelectedOnes()
        ' Slot 2 gets Release as its local source while slot 1 is selected. The default update
        ' from slot 2's menu must write the file into Beta only, and none into Release.
        Dim main = SelectSlot(StartWithSlots(Sub(s) s("SLOT2_LOCAL_SOURCE_PATH") = Release.Install), 1)
        OnUi(Sub() main.ADV_UPD_OPTIONS_LOCALSOURCE.Switched = True)
        PointAtSlot(main, 2)
        OnUi(Sub() main.MASTER_BUILD_MENU_UPDATE_DEFAULT.PerformClick())
        UpdaterCalls(Beta.Install)
        Assert.AreEqual(Release.Install, File.ReadAllText(Path.Combine(Beta.Install, "dcs_local_source.txt")))
        Assert.IsFalse(File.Exists(Path.Combine(Release.Install, "dcs_local_source.txt")))
    End Sub

    <Test>
    Public Sub OneClickOnAnUpdateAvailableLabelRunsOneUpdate()
        Dim main = SelectSlot(StartWithSlots(), 1)
        PointAtSlot(main, 1)
        ' The slot 9 label points at Beta, while slot 1 is both selected and pointed at. One click
        ' must give exactly one Beta call and none in Release, and the 4 second sleep gives any
        ' second run time to appear before the count.
        Raise(main.HOME_UPDATE_AVAILABLE_LABEL_SLOT09, "OnClick")
        Threading.Thread.Sleep(4000)
        Assert.AreEqual(1, UpdaterCalls(Beta.Install).Length)
        Assert.IsEmpty(UpdaterCalls(Release.Install, seconds:=0))
    End Sub

    <Test>
    Public Sub ANewInstallRunsItsStagesToTheEnd()
        Dim main = StartWithSlots()
        Dim target = Path.Combine(Path.GetTempPath(), "newinstall-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        ' This branch choice becomes "@openbeta" in the expected call.
        OnUi(Sub() main.ADV_UPD_OPTIONS_NEWINSTBRANCH.SelectedItem = "Open Beta Branch")
        ' What INITIALIZE_INSTALL_MERGED takes from its file and folder dialogs.
        SetValue(main, "UPDATER_MANUAL_INIT_STATUS", "In Progress")
        ' The custom install timer is started by hand, and the test later waits for it to stop on
        ' its own.
        OnUi(Sub() main.MASTER_CUST_INSTALL_TIMER.Start())
        ' Each value is set and then its check is called. NEW_INSTALL_SOURCE is Release, which
        ' must end up in the new install's dcs_local_source.txt.
        SetValue(main, "UPDATER_PATH", Path.Combine(Release.Install, "bin", "DCS_updater.exe"))
        CallOn(main, "UPDATER_PATH_CHECK")
        SetValue(main, "NEW_INSTALL_PATH", target)
        CallOn(main, "NEW_PATH_CHECK")
        SetValue(main, "NEW_INSTALL_SOURCE", Release.Install)
        RunOnT8(main)

        ' The updater run is Release's copy, yet the call is read from the target's log and made
        ' from target/bin.
        Assert.AreEqual({"update @openbeta | " & target & "/bin"}, UpdaterCalls(target, seconds:=0))
        Assert.AreEqual(Release.Install, File.ReadAllText(Path.Combine(target, "dcs_local_source.txt")))
        Assert.AreEqual("Complete", GetValue(main, "UPDATER_MANUAL_INIT_STATUS"))
        ' The status text must end at stage 3 complete, and the custom install timer must stop
        ' within 10 seconds.
        StringAssert.EndsWith("Initialization Stage 3: Complete", OnUi(Function() main.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Text))
        Assert.IsTrue(WaitFor(Function() Not main.MASTER_CUST_INSTALL_TIMER.Enabled, 10))
    End Sub

    <Test>
    Public Sub ANewInstallWithoutADestinationStopsWithoutRunningTheUpdater()
        Dim main = StartWithSlots()
        OnUi(Sub() main.ADV_UPD_OPTIONS_NEWINSTBRANCH.SelectedItem = "Release Branch")
        SetValue(main, "UPDATER_MANUAL_INIT_STATUS", "In Progress")
        SetValue(main, "UPDATER_PATH", Path.Combine(Release.Install, "bin", "DCS_updater.exe"))
        CallOn(main, "UPDATER_PATH_CHECK")
        ' The typed entry, cancelled.
        SetValue(main, "NEW_INSTALL_PATH", "")
        CallOn(main, "NEW_PATH_CHECK")
        RunOnT8(main)
        ' The worker must end with Failed and report the path as not set, and Release's updater
        ' must see no call.
        Assert.AreEqual("Failed", GetValue(main, "UPDATER_MANUAL_INIT_STATUS"))
        StringAssert.Contains("New Install Path: Not Set", OnUi(Function() main.ADV_UPD_OPTIONS_MAN_INIT_BRANCH_STATUS.Text))
        Assert.IsEmpty(UpdaterCalls(Release.Install, seconds:=0))
    End Sub

    <Test>
    Public Sub ALanguageChangeWritesLangCfgAndRepairs()
        Dim main = SelectSlot(StartWithSlots(), 2)
        ' The first two letters of the item, "RU", are what lang.cfg must hold afterwards. The
        ' apply then runs a plain repair in slot 2's install.
        OnUi(Sub() main.ADV_UPD_OPTIONS_LOCALIZATIONS_COMBOBOX.SelectedItem = "RU - Russian")
        CallOn(main, "Button_APPLY_LOCAL_CHANGE_Click", main.ADV_UPD_OPTIONS_APPLY_LOCAL_CHANGE_BUTTON, EventArgs.Empty)
        Assert.AreEqual("RU", File.ReadAllText(Path.Combine(Beta.Install, "Config", "lang.cfg")))
        CollectionAssert.AreEqual({"repair | " & Beta.Install & "/bin"}, UpdaterCalls(Beta.Install))
    End Sub

    <Test>
    Public Sub ASlotWithoutAnUpdaterIsRefused()
        ' Update-all slot 1 takes build 3, the install without an updater, and slot 3 is selected,
        ' so both the single update and update all meet the missing file.
        Dim main = SelectSlot(StartWithSlots(Sub(s) s("APP_SETTING_SLOT1_UPDATE_ALL_SOURCE_BUILD") = "BUILD03"), 3)
        CallOn(main, "HOME_UPDATE_Click", main.HOME_LAUNCH_UPDATE, Mouse(MouseButtons.Left))
        StringAssert.Contains("DCS_Updater.EXE is Missing Or Corrupt", LogText(main))
        ' The refusal is only logged; Settle waits out any rescan before update all begins.
        Settle(main)

        CallOn(main, "ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON_Click", main.ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON, EventArgs.Empty)
        Assert.IsTrue(WaitFor(Function() Not main.MASTER_UPDATE_ALL_TIMER.Enabled, 30))
        ' Update all treats slot 1 as empty and skips it, so no standin.log ever appears in that
        ' install.
        StringAssert.Contains("UPDATE ALL SLOT #01 Empty, Skipping", LogText(main))
        Assert.IsFalse(File.Exists(Path.Combine(NoUpdater.Install, "standin.log")))
    End Sub

    <Test>
    Public Sub UpdateAllIsSkippedWhileTheSimRunsAndItsTimerStops()
        Dim main = StartWithSlots(Sub(s) s("APP_SETTING_SLOT1_UPDATE_ALL_SOURCE_BUILD") = "BUILD01")
        ' A process named DCS, as the sim's.
        Dim sim = Path.Combine(Path.GetTempPath(), "sim-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(sim)
        File.Copy("/bin/sleep", Path.Combine(sim, "DCS"))
        Using running = Process.Start(New ProcessStartInfo(Path.Combine(sim, "DCS"), "60") With {.UseShellExecute = False})
            Try
                CallOn(main, "ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON_Click", main.ADV_UPD_OPTIONS_UPDATE_ALL_BUTTON, EventArgs.Empty)
                ' After the skip, the update-all timer must stop by itself, with no call made in
                ' Release.
                Assert.IsTrue(WaitFor(Function() Not main.MASTER_UPDATE_ALL_TIMER.Enabled, 30))
                StringAssert.Contains("An ED Process is Running, Skipping Scheduled Update All", LogText(main))
                Assert.IsEmpty(UpdaterCalls(Release.Install, seconds:=0))
            Finally
                running.Kill()
            End Try
        End Using
    End Sub

End Class
