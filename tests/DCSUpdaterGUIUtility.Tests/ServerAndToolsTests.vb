' Calls FORM_MAIN's handlers by name for the dedicated server, the serverSettings.lua editor, the
' logbook, profile scans, backups, copies and deletes, autoexec and script files, launch arguments
' and dxdiag. Each test then checks controls, the log and the files or processes that result.
' MakeInstall gives every test a new Si, and StartOnSlot1 points slot 1 at it, selects it with a
' left click, waits for T1 and switches off external apps and launch scripts. Launches are checked
' through StandInLines, searching for the exe name and arguments between tabs. Modal file dialogs
' are answered by a Forms timer from AnswerFileDialogs, stopped by disposing what it returns.
Imports System.Threading
Imports DCS_Updater_GUI_Utility

''' <summary>
''' Dedicated server, server settings editor, logbook, build management, advanced launch options and
''' dxdiag: slot 1 points at a new stand-in install and profile,
''' selected by a left click on its button.
''' </summary>
<TestFixture>
Public Class ServerAndToolsTests

    ''' <summary>
    ''' Replaced before each test by MakeInstall; SgFile and the slot path settings read it.
    ''' </summary>
    Private Si As StandIn

    <SetUp>
    Public Sub MakeInstall()
        Si = NewInstall()
    End Sub

    ''' <summary>
    ''' Returns the window rather than storing it in a field, so each test holds its own instance.
    ''' </summary>
    Private Function StartOnSlot1() As FORM_MAIN
        Dim main = Start(Sub()
                             Dim s = Settings()
                             s("SLOT1_MN_PATH") = Si.Install
                             s("SLOT1_SG_PATH") = Si.SavedGames
                         End Sub)
        ' A left click on the slot's home button selects the build, unlike the right click used
        ' further down, which opens the build menu.
        CallOn(main, "MASTER_BUILD_MENU_SLOT01_INFO", main.HOME_SLOT1_BUTTON, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        ' Up to 60 seconds for T1, then BUILD_SELECTED must be the String "True".
        WaitFor(Function() Not main.T1.IsAlive, 60)
        Assert.AreEqual("True", GetValue(main, "BUILD_SELECTED"))
        ' External app launch and custom launch scripts are switched off, so a launch check sees
        ' only the arguments its own switches produce.
        OnUi(Sub()
                 main.EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = False
                 main.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_SWITCH.Switched = False
             End Sub)
        Return main
    End Function

    ''' <summary>
    ''' Joins the profile folder with any number of parts in order, e.g. SgFile("Config",
    ''' "serverSettings.lua") gives &lt;profile&gt;/Config/serverSettings.lua.
    ''' </summary>
    Private Function SgFile(ParamArray parts() As String) As String
        Return Path.Combine({Si.SavedGames}.Concat(parts).ToArray())
    End Function

    ''' <summary>
    ''' Controls.Find searches child controls too; indexing (0) on an empty result throws, which
    ''' fails the test when a control name is wrong.
    ''' </summary>
    Private Shared Function Text(main As FORM_MAIN, control As String) As String
        Return OnUi(Function() main.Controls.Find(control, True)(0).Text)
    End Function

    ''' <summary>
    ''' Same lookup cast to TabPage; selecting the tab is what loads the server settings file in the
    ''' editor tests below.
    ''' </summary>
    Private Shared Sub SelectMainTab(main As FORM_MAIN, page As String)
        OnUi(Sub() main.TAB_CONTROL_MAIN.SelectedTab = CType(main.Controls.Find(page, True)(0), TabPage))
    End Sub

    ' ------------------------------------------------------------------ dedicated server

    <Test>
    Public Sub TheServerStartsWithTheArgumentsItsSwitchesBuild()
        Dim main = StartOnSlot1()
        OnUi(Sub()
                 ' Standard server on, 3D and VR rendering off, web GUI on and custom write off
                 ' give the four arguments --server --norender --force_disable_VR --webgui in that
                 ' order.
                 main.SERVER_SETTINGS_DEDSERV_STD_SWITCH.Switched = True
                 main.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Switched = False
                 main.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Switched = False
                 main.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Switched = True
                 main.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Switched = False
             End Sub)
        CallOn(main, "HOME_DEDICATEDSERVER_Click", main.HOME_LAUNCH_DED_SERVER_MODE, EventArgs.Empty)
        ' Tabs on both sides tie the argument string to one whole field of a recorded line.
        Dim expected = ControlChars.Tab & "DCS.exe" & ControlChars.Tab & "--server --norender --force_disable_VR --webgui" & ControlChars.Tab
        ' StandInLines also receives the expected text; every returned line is searched, and all
        ' of them form the failure message.
        Dim lines = StandInLines(Si.Install, expected)
        Assert.IsTrue(lines.Any(Function(l) l.Contains(expected)), String.Join(vbLf, lines))
    End Sub

    <Test>
    Public Sub AServerBesideARunningSimCountsAsOneServerProcess()
        Dim main = StartOnSlot1()
        ' Processes named as the sim's and the server's.
        Dim dir = Path.Combine(Path.GetTempPath(), "srv-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(dir)
        ' Copies of /bin/sleep named DCS and DCS_server give processes with exactly those names
        ' that live for 60 seconds.
        File.Copy("/bin/sleep", Path.Combine(dir, "DCS"))
        File.Copy("/bin/sleep", Path.Combine(dir, "DCS_server"))
        Using sim = Process.Start(New ProcessStartInfo(Path.Combine(dir, "DCS"), "60") With {.UseShellExecute = False}),
              server = Process.Start(New ProcessStartInfo(Path.Combine(dir, "DCS_server"), "60") With {.UseShellExecute = False})
            Try
                ' A new process may not be listed at once, so up to 10 seconds are allowed for
                ' both names to appear.
                Assert.IsTrue(WaitFor(Function() Process.GetProcessesByName("DCS").Length > 0 AndAlso Process.GetProcessesByName("DCS_server").Length > 0, 10))
                ' The timer tick is called directly rather than waiting for the timer to fire.
                CallOn(main, "MASTER_SRV_TIMER_Tick", main.MASTER_SRV_TIMER, EventArgs.Empty)
                Assert.AreEqual("SIM STATUS: DCS WORLD / SERVER RUNNING", OnUi(Function() main.HOME_SIM_STATUS.Text))
                ' The status names both, while the server button counts the one DCS_server
                ' process.
                Assert.AreEqual("SERVER | 1 Process", OnUi(Function() main.HOME_PROCESS_DCS_SERVER_BUTTON.Text))
            Finally
                ' Kill in Finally ends both copies even when an assert fails, before Using
                ' disposes the Process objects.
                sim.Kill()
                server.Kill()
            End Try
        End Using
    End Sub

    <Test>
    Public Sub TheBuildMenuStartsTheServerOfItsSlot()
        ' The build menu's launch probes <install>\bin itself and starts the file it found there.
        Dim main = StartOnSlot1()
        ' With 3D and VR rendering on and web GUI off, none of --norender, --force_disable_VR or
        ' --webgui is added, so only --server remains; MT mode is off and the expected exe is
        ' DCS.exe.
        OnUi(Sub()
                 main.SERVER_SETTINGS_DEDSERV_STD_SWITCH.Switched = True
                 main.SERVER_SETTINGS_DEDSERV_3DRENDERING_SWITCH.Switched = True
                 main.SERVER_SETTINGS_DEDSERV_VRRENDERING_SWITCH.Switched = True
                 main.SERVER_SETTINGS_DEDSERV_WEBGUIMODE_SWITCH.Switched = False
                 main.SERVER_SETTINGS_DEDSERV_CUSTWRITE_SWITCH.Switched = False
                 main.HOME_MT_MODE_TOGGLE.Checked = False
             End Sub)
        ' The right click opens slot 1's build menu, so its launch item acts on that slot.
        CallOn(main, "MASTER_BUILD_MENU_SLOT01_INFO", main.HOME_SLOT1_BUTTON, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        CallOn(main, "MASTER_BUILD_MENU_LAUNCH_SERVER_Click", main.MASTER_BUILD_MENU_LAUNCH_SERVER, EventArgs.Empty)
        Dim expected = ControlChars.Tab & "DCS.exe" & ControlChars.Tab & "--server" & ControlChars.Tab
        Dim lines = StandInLines(Si.Install, expected)
        ' The log is added to the failure message to show which file the launch tried.
        Assert.IsTrue(lines.Any(Function(l) l.Contains(expected)), String.Join(vbLf, lines) & vbLf & LogText(main))
    End Sub

    <Test, Explicit("Under Mono, Process.Start of a file through the shell does not reach xdg-open yet")>
    Public Sub TheWebGuiButtonOpensTheInstallsWebGuiPage()
        Dim main = StartOnSlot1()
        CallOn(main, "HOME_DEDICATEDSERVER_GUI_Click", main.HOME_LAUNCH_DED_SERVER_GUI, EventArgs.Empty)
        ' The check relies only on the log: the launch line must be there and the missing or
        ' corrupt message must not.
        Dim log = LogText(main)
        StringAssert.Contains("Launch ED Dedicated Server WebGUI", log)
        StringAssert.DoesNotContain("WebGUI is Missing Or Corrupt", log)
    End Sub

    ' ------------------------------------------------------------------ server settings editor

    <Test>
    Public Sub TheServerEditorShowsSavesBacksUpGeneratesAndImports()
        ' The server editor steps run in one test because each later step relies on files the
        ' earlier ones left.
        Dim main = StartOnSlot1()
        Dim settingsFile = SgFile("Config", "serverSettings.lua")
        ' A lambda, so each call lists the backups as they stand at that moment.
        Dim backups = Function() Directory.GetFiles(SgFile("Config"), "serverSettings_*.lua")

        ' Shown: the tab reads the existing file.
        SelectMainTab(main, "TAB_CONTROL_MAIN_SERVER_SETTINGS")
        ' Name and player count are read from the existing file when the tab is shown.
        Assert.AreEqual("Stand-in Server", OnUi(Function() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text))
        Assert.AreEqual("16", OnUi(Function() main.SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Text))

        ' Saved: the changed value goes into the file, the old file into a backup.
        OnUi(Sub() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = "Renamed Server")
        ' Saving rewrites only the changed value and first backs up the old file.
        CallOn(main, "SERVER_OPTIONS_SAVE_Click", main.SERVER_SETTINGS_PRESETS_MENU_SAVE, EventArgs.Empty)
        ' The name line keeps its four-space indent and trailing comma; maxPlayers must still be
        ' the quoted "16", untouched by saving the name.
        StringAssert.Contains("    [""name""] = ""Renamed Server"",", File.ReadAllText(settingsFile))
        StringAssert.Contains("""maxPlayers""] = ""16"",", File.ReadAllText(settingsFile))
        Assert.AreEqual(1, backups().Length)
        StringAssert.Contains("""Stand-in Server""", File.ReadAllText(backups()(0)))

        ' Backed up: a copy of the current file.
        Thread.Sleep(1100)
        ' The sleep before this keeps the new backup from reusing the time-stamped name of the one
        ' before.
        CallOn(main, "SERVER_OPTIONS_BACKUP_Click", main.SERVER_SETTINGS_PRESETS_MENU_BACKUP, EventArgs.Empty)
        Assert.AreEqual(2, backups().Length)
        ' The new backup matches the current file, which holds the renamed server.
        Assert.IsTrue(backups().Any(Function(b) File.ReadAllText(b) = File.ReadAllText(settingsFile)))

        ' Generated: the default text replaces the file and the editor shows it.
        Thread.Sleep(1100)
        ' Generate replaces the file with the default text and backs up what it replaced, making
        ' three backups.
        CallOn(main, "SERVER_OPTIONS_GENERATE_Click", main.SERVER_SETTINGS_PRESETS_MENU_GENERATE, EventArgs.Empty)
        Dim defaults = OnUi(Function() main.SERVER_SETTINGS_GENERATE_DEFAULT_TEXTBOX.Text)
        ' The file is the default box text followed by one newline.
        Assert.AreEqual(defaults & Environment.NewLine, File.ReadAllText(settingsFile))
        Assert.AreEqual(3, backups().Length)
        ' Takes the first default line holding ["name"] and strips the key, quotes and commas to
        ' get the bare name: a line like ["name"] = "X", becomes X.
        Dim defaultName = defaults.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).First(Function(l) l.Contains("[""name""]")).Trim()
        defaultName = defaultName.Replace("[""name""] = ", "").Replace("""", "").Replace(",", "")
        Assert.AreEqual(defaultName, OnUi(Function() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text))

        ' Imported: the file picked in the dialog fills the editor; a cancelled dialog imports nothing.
        Dim imported = Path.Combine(Si.SavedGames, "imported.lua")
        ' The oldest backup by name still holds the original name; the replacement puts a comma
        ' inside the name to show the value is read whole.
        File.WriteAllText(imported, File.ReadAllText(backups().OrderBy(Function(b) b).First()).Replace("Stand-in Server", "Imported, Server"))
        ' The Using block keeps the dialog timer running only around this one import.
        Using AnswerFileDialogs(main, imported)
            CallOn(main, "SERVER_PRESET_USER_BROWSE_BUTTON_Click", main.SERVER_SETTINGS_PRESETS_MENU_IMPORT, EventArgs.Empty)
        End Using
        Assert.AreEqual("Imported, Server", OnUi(Function() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text))
        StringAssert.Contains("Imported, Server", OnUi(Function() main.SERVER_SETTINGS_IMPORT_TEXTBOX.Text))
        ' Reset to the default name, so a cancelled dialog that still loaded something would show
        ' here.
        OnUi(Sub() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = defaultName)
        Using AnswerFileDialogs(main)
            ' With no file given, the timer answers every dialog with Cancel and the editor must
            ' keep the name.
            CallOn(main, "SERVER_PRESET_USER_BROWSE_BUTTON_Click", main.SERVER_SETTINGS_PRESETS_MENU_IMPORT, EventArgs.Empty)
        End Using
        Assert.AreEqual(defaultName, OnUi(Function() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text))
    End Sub

    <Test>
    Public Sub LeavingTheServerTabWithAChangeOffersToSaveIt()
        ' The tab is shown first, so the editor holds the loaded values the change is compared
        ' against.
        Dim main = StartOnSlot1()
        SelectMainTab(main, "TAB_CONTROL_MAIN_SERVER_SETTINGS")
        OnUi(Sub()
                 ' The compare prompt switch is on so that leaving the tab asks, and Answer is set
                 ' to Yes before the Leave handler runs.
                 main.SETTINGS_COMPARE_PROMPT_SWITCH.Switched = True
                 main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = "Renamed Server"
             End Sub)
        Answer = DialogResult.Yes
        CallOn(main, "TAB_CONTROL_MAIN_SERVER_SETTINGS_Leave", main.TAB_CONTROL_MAIN_SERVER_SETTINGS, EventArgs.Empty)
        ' The change list names the field by its section and label.
        StringAssert.Contains("Server Information / Name", OnUi(Function() main.SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Text))
        StringAssert.Contains("User Prompt to Save Changes", LogText(main))
        ' The Yes answer saved the change into the file.
        StringAssert.Contains("""Renamed Server""", File.ReadAllText(SgFile("Config", "serverSettings.lua")))
    End Sub

    <Test>
    Public Sub AnEmptyNameAndAPasswordFoundInItsKeyAreComparedAndSavedIntoTheirOwnLines()
        ' Empty name and password "pass" in the file make the old values "" and "pass", both
        ' compared against the new text.
        Dim settingsFile = SgFile("Config", "serverSettings.lua")
        File.WriteAllText(settingsFile, File.ReadAllText(settingsFile).Replace("= ""Stand-in Server""", "= """"").Replace("[""password""] = """"", "[""password""] = ""pass"""))
        Dim main = StartOnSlot1()
        SelectMainTab(main, "TAB_CONTROL_MAIN_SERVER_SETTINGS")
        OnUi(Sub()
                 main.SETTINGS_COMPARE_PROMPT_SWITCH.Switched = True
                 ' App compare on as well, so COMPARE.LUA in the app folder receives the same
                 ' lines as serverSettings.lua.
                 main.SETTINGS_APP_COMPARE_SWITCH.Switched = True
                 main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = "My Server"
                 main.SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text = "secret"
             End Sub)
        Answer = DialogResult.Yes
        CallOn(main, "TAB_CONTROL_MAIN_SERVER_SETTINGS_Leave", main.TAB_CONTROL_MAIN_SERVER_SETTINGS, EventArgs.Empty)
        ' USER_PROFILE_APP_PATH uses backslashes; they are turned into slashes for this platform's
        ' file paths.
        For Each written In {Path.Combine(main.USER_PROFILE_APP_PATH.Replace("\", "/"), "COMPARE.LUA"), settingsFile}
            ' Each file must hold both lines with four-space indent and trailing comma; the file
            ' path is the failure message.
            StringAssert.Contains("    [""name""] = ""My Server"",", File.ReadAllText(written), written)
            StringAssert.Contains("    [""password""] = ""secret"",", File.ReadAllText(written), written)
        Next
    End Sub

    <Test>
    Public Sub ALineTheSaveCannotUpdateStaysAndTypedQuotesAndBackslashesAreEscaped()
        Dim settingsFile = SgFile("Config", "serverSettings.lua")
        ' A description that also occurs in its key ("script" in "description") changes only the value.
        ' A name with a comma, written with no spaces around "=", is read whole.
        File.WriteAllText(settingsFile, File.ReadAllText(settingsFile).Replace("[""port""] = ""10308""", "[""port""] = """"").Replace("= ""Stand-in server""", "= ""script""").Replace("[""name""] = ""Stand-in Server""", "[""name""]=""Alpha, Bravo"""))
        Dim main = StartOnSlot1()
        SelectMainTab(main, "TAB_CONTROL_MAIN_SERVER_SETTINGS")
        ' The comma inside the quotes does not cut the name short.
        Assert.AreEqual("Alpha, Bravo", OnUi(Function() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text))
        OnUi(Sub() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = "Alpha, Charlie")
        ' The typed description holds double quotes and a backslash, which need escaping inside a
        ' Lua string.
        OnUi(Sub() main.SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text = "Say ""hi"" at C:\Missions")
        CallOn(main, "SERVER_OPTIONS_SAVE_Click", main.SERVER_SETTINGS_PRESETS_MENU_SAVE, EventArgs.Empty)
        Dim saved = File.ReadAllText(settingsFile)
        ' The empty port has no old value to replace: its line stays as it was.
        StringAssert.Contains("    [""port""] = """",", saved)
        ' Example: Say "hi" at C:\Missions is written as Say \"hi\" at C:\\Missions.
        StringAssert.Contains("    [""description""] = ""Say \""hi\"" at C:\\Missions"",", saved)
        ' The name line keeps its no-space form and gets the new value.
        StringAssert.Contains("[""name""]=""Alpha, Charlie"",", saved)
        ' Read back, the escaped description shows as it was typed.
        CallOn(main, "SERVER_OPTIONS_REFRESH_Click", main.SERVER_SETTINGS_PRESETS_MENU_REFRESH, EventArgs.Empty)
        ' Refresh reads the file again and turns \" and \\ back into the typed characters.
        Assert.AreEqual("Say ""hi"" at C:\Missions", OnUi(Function() main.SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text))
    End Sub

    <Test>
    Public Sub TheServerEditorReadsTheFileOfTheSelectedProfileEvenIfItCameAfterTheSelection()
        Dim settingsFile = SgFile("Config", "serverSettings.lua")
        Dim content = File.ReadAllText(settingsFile)
        ' The file is missing when the slot is selected and written only afterwards; the tab must
        ' read it when shown, not at selection.
        File.Delete(settingsFile)
        Dim main = StartOnSlot1()
        File.WriteAllText(settingsFile, content.Replace("Stand-in Server", "Later Server"))
        SelectMainTab(main, "TAB_CONTROL_MAIN_SERVER_SETTINGS")
        Assert.AreEqual("Later Server", OnUi(Function() main.SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text))
    End Sub

    <Test>
    Public Sub ABackupWithNoServerSettingsFileIsLoggedAndCopiesNothing()
        Dim main = StartOnSlot1()
        SelectMainTab(main, "TAB_CONTROL_MAIN_SERVER_SETTINGS")
        ' Deleted after the tab is shown, so the backup meets a missing file.
        File.Delete(SgFile("Config", "serverSettings.lua"))
        CallOn(main, "SERVER_OPTIONS_BACKUP_Click", main.SERVER_SETTINGS_PRESETS_MENU_BACKUP, EventArgs.Empty)
        StringAssert.Contains("Unable to Backup old serverSettings.lua", LogText(main))
        ' No serverSettings_*.lua copies exist afterwards.
        Assert.IsEmpty(Directory.GetFiles(SgFile("Config"), "serverSettings_*.lua"))
    End Sub

    ''' <summary>Answers the program's file dialogs with Cancel until disposed, or with OK on the given file.</summary>
    Private Shared Function AnswerFileDialogs(main As FORM_MAIN, Optional pick As String = Nothing) As IDisposable
        ' The timer is made through OnUi; a Forms timer ticks on the thread that created it, and
        ' that thread's message loop keeps running while a modal dialog is open.
        Dim timer = OnUi(Function()
                             Dim t As New System.Windows.Forms.Timer With {.Interval = 200}
                             AddHandler t.Tick, Sub()
                                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                        ' Only forms whose type name contains CommonDialog
                                                        ' are answered; every other form is left alone.
                                                        If Not open.GetType().FullName.Contains("CommonDialog") Then Continue For
                                                        If pick Is Nothing Then
                                                            ' Setting DialogResult to Cancel closes the dialog
                                                            ' without a file.
                                                            open.DialogResult = DialogResult.Cancel
                                                        Else
                                                            ' Mono's dialog gives OK only through its Open button, on the name in its file name box.
                                                            Dim all = Descendants(open)
                                                            ' The first combo box whose style is DropDown is
                                                            ' taken as the file name box.
                                                            all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = pick
                                                            ' The Open button is found by its text with the
                                                            ' mnemonic & removed.
                                                            all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                                                        End If
                                                    Next
                                                End Sub
                             t.Start()
                             Return t
                         End Function)
        ' Disposing stops the timer through OnUi; until then every tick answers any open dialog
        ' again, so the Using block should hold one call only.
        Return New Disposer(Sub() OnUi(Sub() timer.Dispose()))
    End Function

    ''' <summary>
    ''' Depth first: each child is added, then its own descendants, so the list covers every nested
    ''' control.
    ''' </summary>
    Private Shared Function Descendants(parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In parent.Controls
            all.Add(child)
            all.AddRange(Descendants(child))
        Next
        Return all
    End Function

    ''' <summary>
    ''' Wraps an Action as IDisposable so a Using block runs it at the end; each call to Dispose
    ''' runs it again.
    ''' </summary>
    Private Class Disposer
        Implements IDisposable
        Private ReadOnly Action As Action
        Public Sub New(action As Action)
            Me.Action = action
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Action()
        End Sub
    End Class

    ' ------------------------------------------------------------------ logbook

    <Test>
    Public Sub TheLogbookShowsThePilotAndFlightFiguresAndRereadsThemAfterAChange()
        ' Pilot, flight and mission figures are read from the profile's logbook.lua when the slot
        ' is selected.
        Dim main = StartOnSlot1()
        Dim pilot = Text(main, "HOME_LOGBOOK_PILOT_DATA")
        StringAssert.Contains("Pilot Name: Stand-in Pilot", pilot)
        StringAssert.Contains("Pilot Nation: United States", pilot)
        StringAssert.Contains("Pilot Callsign: Standin", pilot)
        StringAssert.Contains("Pilot Rank: Captain", pilot)
        Dim flight = Text(main, "HOME_LOGBOOK_FLIGHT_DATA")
        StringAssert.Contains("Total Flight Time (Hrs): 12.5 Hour(s)", flight)
        StringAssert.Contains("Total Missions Flown: 12", flight)
        StringAssert.Contains("Landings: 10 / Ejections: 1", flight)
        StringAssert.Contains("Air To Air Kills: 7", Text(main, "HOME_LOGBOOK_MISSION_DATA"))

        Dim logbook = SgFile("MissionEditor", "logbook.lua")
        ' The pilot name and missionsCount are changed in the file to show that the view reads it
        ' again.
        File.WriteAllText(logbook, File.ReadAllText(logbook).Replace("Stand-in Pilot", "Second Pilot").Replace("[""missionsCount""] = 12", "[""missionsCount""] = 13"))
        ' The logbook tab is left for the presets tab, autoscan is switched off, and the logbook
        ' tab is selected again.
        OnUi(Sub() main.TAB_CONTROL_INFORMATION.SelectedTab = main.TAB_CONTROL_INFORMATION_PRESETS)
        OnUi(Sub() main.SETTINGS_AUTOSCAN_SWITCH.Switched = False)
        OnUi(Sub() main.TAB_CONTROL_INFORMATION.SelectedTab = main.TAB_CONTROL_INFORMATION_LOGBOOK)
        StringAssert.Contains("Pilot Name: Second Pilot", Text(main, "HOME_LOGBOOK_PILOT_DATA"))
        StringAssert.Contains("Total Missions Flown: 13", Text(main, "HOME_LOGBOOK_FLIGHT_DATA"))
        ' No logbook_temp.lua is left behind after the read.
        Assert.IsFalse(File.Exists(SgFile("MissionEditor", "logbook_temp.lua")))
    End Sub

    ' ------------------------------------------------------------------ build and profile management

    <Test>
    Public Sub FolderSizesShowABackupCopiesAProfileFolderAndADeleteRemovesIt()
        ' Sizes come from scans running on T3 and T4, so each check waits for the thread to end.
        Dim main = StartOnSlot1()
        ' Cleared first, so WaitFor can tell when the scan has filled the label in.
        OnUi(Sub() main.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.Text = "")
        CallOn(main, "Button_SCAN_DETAILS_Click", main.BUILD_MANAGE_SCAN_DETAILS, EventArgs.Empty)
        ' The wait needs both T3 ended and a non-empty label.
        Assert.IsTrue(WaitFor(Function() Not main.T3.IsAlive AndAlso main.BUILD_MANAGEMENT_DCS_INSTALL_SIZE.Text <> "", 30))
        ' The install's size rounds to 0 GB.
        Assert.AreEqual("0 GB", Text(main, "BUILD_MANAGEMENT_DCS_INSTALL_SIZE"))
        StringAssert.Contains("BUILD STATISTICS CHART RENDER COMPLETE", LogText(main))
        Directory.CreateDirectory(SgFile("Mods", "Resource"))
        ' SetLength makes a file of 20 * 1024 * 1024 = 20,971,520 bytes without writing data,
        ' which the profile scan shows as 0.02 GB.
        Using big = File.Create(SgFile("Mods", "Resource", "big.bin"))
            big.SetLength(20 * 1024 * 1024)
        End Using
        CallOn(main, "Button_SCANSG_DETAILS_Click", main.BUILD_MANAGEMENT_SCANSG_DETAILS, EventArgs.Empty)
        Assert.IsTrue(WaitFor(Function() Not main.T4.IsAlive, 30))
        StringAssert.Contains("USER PROFILE STATISTICS CHART RENDER COMPLETE", LogText(main))
        Assert.AreEqual("0.02 GB", Text(main, "BUILD_MANAGEMENT_USER_RSC_SIZE"))
        ' A different size label must not take on the new file's size.
        Assert.AreNotEqual("0.02 GB", Text(main, "BUILD_MANAGEMENT_USER_SVC_SIZE"))

        ' The backup folder is what the folder dialog would have set.
        Dim backupFolder = Path.Combine(Path.GetTempPath(), "sg-backup-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        ' SetValue writes the form member directly, so the backup runs without the folder dialog.
        Directory.CreateDirectory(backupFolder)
        SetValue(main, "SG_BACKUP_FOLDER", backupFolder)
        CallOn(main, "SG_TRACKS_BU_Click", main.BUILD_MANAGEMENT_MENU_TRACKS_BACKUP, EventArgs.Empty)
        ' The backup runs on T5.
        Assert.IsTrue(WaitFor(Function() Not main.T5.IsAlive, 30))
        ' The copy is a Tracks_* folder inside the backup folder.
        Dim copies = Directory.GetDirectories(backupFolder, "Tracks_*")
        Assert.AreEqual(1, copies.Length, LogText(main))
        ' The copied file keeps its content, including the trailing line feed.
        Assert.AreEqual("stand-in content of Tracks" & vbLf, File.ReadAllText(Path.Combine(copies(0), "stand-in.txt")))
        ' The elapsed-time timer the backup started stops with it.
        Assert.IsFalse(OnUi(Function() main.MASTER_SCAN_TIMER.Enabled))

        ' The delete runs on T6.
        CallOn(main, "SG_TRACKS_DEL_Click", main.BUILD_MANAGEMENT_MENU_TRACKS_DELETE, EventArgs.Empty)
        Assert.IsTrue(WaitFor(Function() Not main.T6.IsAlive, 30))
        Assert.IsFalse(Directory.Exists(SgFile("Tracks")), LogText(main))
        ' Only Tracks is removed; Config beside it stays.
        Assert.IsTrue(Directory.Exists(SgFile("Config")))
        ' The elapsed-time timer is off again after the delete as well.
        Assert.IsFalse(OnUi(Function() main.MASTER_SCAN_TIMER.Enabled))
    End Sub

    <Test>
    Public Sub ABackupWithNoBackupFolderSetIsRefusedAlsoAfterAClose()
        ' SG_BACKUP_FOLDER is set to its settings default, which counts as not set.
        Dim main = Start(Sub() Settings()("SG_BACKUP_FOLDER") = Settings().Properties("SG_BACKUP_FOLDER").DefaultValue)
        ' The window is closed and a new one started, so the refusal must also hold after a close.
        CallOn(main, "HOME_CLOSE_BUTTON_Click", main.HOME_CLOSE_BUTTON, EventArgs.Empty)
        main = StartOnSlot1()
        CallOn(main, "SG_CONFIG_BU_Click", main.BUILD_MANAGEMENT_MENU_CONFIG_BACKUP, EventArgs.Empty)
        Assert.IsTrue(WaitFor(Function() Not main.T5.IsAlive, 30))
        StringAssert.Contains("UNABLE TO BACKUP FOLDER, DESTINATION FOLDER NOT SET", LogText(main))
    End Sub

    <Test>
    Public Sub TheConfigFolderIsCopiedBetweenSlotsChosenByBuildName()
        ' A second install, created with "openbeta", becomes slot 2.
        Dim beta = NewInstall("openbeta")
        Dim main = Start(Sub()
                             Dim s = Settings()
                             s("SLOT1_MN_PATH") = Si.Install
                             s("SLOT1_SG_PATH") = Si.SavedGames
                             s("SLOT1_NAME") = "Main"
                             s("SLOT2_MN_PATH") = beta.Install
                             s("SLOT2_SG_PATH") = beta.SavedGames
                             s("SLOT2_NAME") = "Beta"
                         End Sub)
        ' The source list holds a fixed first item, then each slot's name in slot order.
        CollectionAssert.AreEqual({"ED Updater Utility", "Main", "Beta"}, OnUi(Function() main.BUILD_MANAGEMENT_SOURCE_COMBOBOX.Items.Cast(Of Object).ToArray()))
        File.WriteAllText(SgFile("Config", "marker.cfg"), "from Main")
        OnUi(Sub()
                 main.BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = "Main"
                 main.BUILD_MANAGEMENT_DESTINATION_COMBOBOX.SelectedItem = "Beta"
             End Sub)
        ' With both source and destination chosen, the copy button is enabled.
        Assert.IsTrue(OnUi(Function() main.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER.Enabled))
        CallOn(main, "BUILD_MANAGEMENT_CONFIG_COPY_FOLDER_Click", main.BUILD_MANAGEMENT_CONFIG_COPY_FOLDER, EventArgs.Empty)
        ' The marker file written to slot 1's Config arrives in slot 2's Config.
        Assert.AreEqual("from Main", File.ReadAllText(Path.Combine(beta.SavedGames, "Config", "marker.cfg")))
    End Sub

    <Test>
    Public Sub AConfigBackupWithNoDestinationIsWrittenBesideTheSource()
        ' Only slot 1 is configured, so no destination is chosen.
        Dim main = Start(Sub()
                             Dim s = Settings()
                             s("SLOT1_MN_PATH") = Si.Install
                             s("SLOT1_SG_PATH") = Si.SavedGames
                             s("SLOT1_NAME") = "Main"
                         End Sub)
        File.WriteAllText(SgFile("Config", "marker.cfg"), "from Main")
        OnUi(Sub() main.BUILD_MANAGEMENT_SOURCE_COMBOBOX.SelectedItem = "Main")
        ' With only a source chosen, the backup button is enabled.
        Assert.IsTrue(OnUi(Function() main.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER.Enabled))
        CallOn(main, "BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER_Click", main.BUILD_MANAGEMENT_CONFIG_BACKUP_FOLDER, EventArgs.Empty)
        ' The backup is a folder beside Config in the source profile, named Config_BACKUP_<slot
        ' name>_*.
        Dim copies = Directory.GetDirectories(Si.SavedGames, "Config_BACKUP_Main_*")
        Assert.AreEqual(1, copies.Length, LogText(main))
        Assert.AreEqual("from Main", File.ReadAllText(Path.Combine(copies(0), "marker.cfg")))
    End Sub

    ' ------------------------------------------------------------------ advanced launch options

    <Test>
    Public Sub AutoexecAndScriptsShowSaveAndBackUp()
        Dim main = StartOnSlot1()
        SelectMainTab(main, "TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS")
        ' Both text boxes are filled from the profile's files when the tab is shown.
        StringAssert.Contains("options.graphics.maxfps = 120", OnUi(Function() main.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Text))
        StringAssert.Contains("rem DCS Updater Custom Scripts", OnUi(Function() main.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text))

        Dim autoexec = SgFile("Config", "autoexec.cfg")
        Dim before = File.ReadAllText(autoexec)
        ' The autoexec backup is an autoexec_*.cfg file beside the original, holding the text from
        ' before.
        CallOn(main, "ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON_Click", main.ADV_LAUNCH_OPTIONS_AUTOEXEC_BACKUP_BUTTON, EventArgs.Empty)
        Dim autoexecBackups = Directory.GetFiles(SgFile("Config"), "autoexec_*.cfg")
        Assert.AreEqual(1, autoexecBackups.Length)
        Assert.AreEqual(before, File.ReadAllText(autoexecBackups(0)))
        OnUi(Sub() main.ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Text = "options.graphics.maxfps = 90")
        CallOn(main, "ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON_Click", main.ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON, EventArgs.Empty)
        ' The saved text replaces the file exactly, with no newline added, unlike Generate in the
        ' editors.
        Assert.AreEqual("options.graphics.maxfps = 90", File.ReadAllText(autoexec))

        Dim scripts = SgFile("DCS Updater Custom Scripts.bat")
        OnUi(Sub() main.ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text = "echo saved")
        CallOn(main, "ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON_Click", main.ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON, EventArgs.Empty)
        ' The scripts file lives at the root of the profile, not in Config.
        Assert.AreEqual("echo saved", File.ReadAllText(scripts))
        ' Script backups go to the app folder, which may already hold copies from earlier runs, so
        ' only the file added by this click is counted through Except.
        Dim appDir = main.USER_PROFILE_APP_PATH.Replace("\", "/")
        Dim old = Directory.GetFiles(appDir, "DCS Updater Custom Scripts_*.bat")
        CallOn(main, "ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON_Click", main.ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON, EventArgs.Empty)
        Dim added = Directory.GetFiles(appDir, "DCS Updater Custom Scripts_*.bat").Except(old).ToArray()
        Assert.AreEqual(1, added.Length, LogText(main))
        Assert.AreEqual("echo saved", File.ReadAllText(added(0)))
    End Sub

    <Test>
    Public Sub TheRenderApiChoiceReachesTheVrLaunchArguments()
        ' The render API choice is set before the VR launch.
        Dim main = StartOnSlot1()
        OnUi(Sub()
                 ' MT mode off and the chosen render API item add --force_steam_VR after
                 ' --no-launcher --force_enable_VR.
                 main.HOME_MT_MODE_TOGGLE.Checked = False
                 main.ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Steam VR Runtimes"
             End Sub)
        CallOn(main, "HOME_LAUNCH_VR_ON_Click", main.HOME_LAUNCH_VR_ON, EventArgs.Empty)
        Dim expected = ControlChars.Tab & "--no-launcher --force_enable_VR --force_steam_VR"
        Dim lines = StandInLines(Si.Install, expected)
        Assert.IsTrue(lines.Any(Function(l) l.Contains(expected)), String.Join(vbLf, lines))
    End Sub

    ' ------------------------------------------------------------------ dxdiag

    <Test, Explicit("Under Mono, Process.Start of the report through the shell throws on the worker thread until it reaches xdg-open")>
    Public Sub DxdiagWritesItsReportThroughTheStandIn()
        ' dxdiag is a host program: the stand-in serves under that name from a wrapper first on PATH.
        Dim wrappers = Path.Combine(Path.GetTempPath(), "wrappers-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        ' Runs make-standin.sh through bash with the sim, profile and wrapper folder paths as
        ' arguments and STANDIN_EXE in its environment, then waits for it to finish.
        Dim info As New ProcessStartInfo("bash") With {.UseShellExecute = False}
        info.Arguments = """" & Path.Combine(RepoDir, "stubs", "make-standin.sh") & """ """ & Path.Combine(wrappers, "sim") & """ """ & Path.Combine(wrappers, "sg") & """ """ & wrappers & """"
        info.EnvironmentVariables("STANDIN_EXE") = Path.Combine(TestDir, "Simulator.exe")
        Using p = Process.Start(info)
            p.WaitForExit()
        End Using
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' The wrapper folder goes first on PATH, ':' being the separator here, so a program looked
        ' up by name is found there before the host's own.
        Environment.SetEnvironmentVariable("PATH", wrappers & ":" & oldPath)
        Try
            Dim main = StartOnSlot1()
            Dim report = Path.Combine(main.USER_PROFILE_APP_PATH.Replace("\", "/"), "dxdiag.txt")
            ' An old report is written first, so the check below can tell it was replaced.
            File.WriteAllText(report, "old report")
            CallOn(main, "Button_DXDIAG_GEN_Click", main.ADV_UPD_OPTIONS_DXDIAG_GEN_BUTTON, EventArgs.Empty)
            ' The report is generated on T7.
            Assert.IsTrue(WaitFor(Function() Not main.T7.IsAlive, 30))
            StringAssert.Contains("(written by the dxdiag stand-in)", File.ReadAllText(report))
            StringAssert.Contains("Opening DXDIAG file", LogText(main))
            ' Once T7 ends, the app status is back to idle.
            Assert.AreEqual("APP STATUS: IDLE", OnUi(Function() main.HOME_APP_STATUS.Text))
        Finally
            ' PATH is restored in Finally, so later tests in the same process find the host's
            ' programs again.
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

End Class
