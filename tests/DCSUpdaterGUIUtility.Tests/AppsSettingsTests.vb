Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports DCS_Updater_GUI_Utility

''' <summary>
''' External apps and their launch order, the network and versions panel, the settings tab, the
''' tray menu, the log console, the mini window and the links.
''' The servers the panel pings and reads are set to this machine (127.0.0.1); nothing leaves it.
''' </summary>
<TestFixture>
Public Class AppsSettingsTests

    ''' <summary>Points the four server settings at this machine; runs inside Start's configure.</summary>
    Private Shared Sub LocalServers()
        ' These are the hosts the servers panel pings and reads, so setting all four keeps every
        ' probe on the loopback interface.
        For Each name In {"NETWORK_EXTERNAL_HOST", "NETWORK_EDMASTER_HOST", "NETWORK_CDNMASTER_HOST", "NETWORK_TELDEVIK_HOST"}
            Settings()(name) = "127.0.0.1"
        Next
    End Sub

    ''' <summary>Starts the window with local servers, the given settings, and no saved app order.</summary>
    Private Shared Function StartWith(Optional configure As Action = Nothing) As FORM_MAIN
        ' Reset runs first so nothing from an earlier test carries over, and configure runs last
        ' so a test can still override a local host.
        Return Start(Sub()
                         Settings().Reset()
                         LocalServers()
                         If configure IsNot Nothing Then configure()
                     End Sub)
    End Function

    ''' <summary>Slot 1 holds the stand-in install; the window is started and slot 1 selected.</summary>
    Private Shared Function StartWithSlot1(install As StandIn, Optional configure As Action = Nothing) As FORM_MAIN
        Dim main = StartWith(Sub()
                                 Settings()("SLOT1_NAME") = "Stand-in"
                                 Settings()("SLOT1_MN_PATH") = install.Install
                                 Settings()("SLOT1_SG_PATH") = install.SavedGames
                                 If configure IsNot Nothing Then configure()
                             End Sub)
        ' Selection is started by calling the window's own select routine by name. BUILD_SELECTED
        ' is compared as the string "True", because that is how the window stores it.
        CallOn(main, "SLOT1_BUILD_SELECT")
        ' A selection that never completes fails here, instead of surfacing later as a confusing
        ' launch or log failure.
        Assert.IsTrue(WaitFor(Function() main.BUILD_SELECTED = "True", 30), "slot 1 not selected")
        ' The module scan the selection starts writes to the log from its own thread.
        WaitFor(Function() Not main.T1.IsAlive, 60)
        Return main
    End Function

    ''' <summary>A copy of the stand-in under another name in the install's bin folder, as an external app.</summary>
    Private Shared Function AppIn(install As StandIn, name As String) As String
        ' The copy goes into the install's bin folder beside the original, so each external app is
        ' a real executable that leaves a record under its own file name when started.
        Dim app = Path.Combine(install.Install, "bin", name)
        ' Overwrite is on, so asking twice for the same name replaces the copy instead of
        ' throwing.
        File.Copy(Path.Combine(install.Install, "bin", "DCS_updater.exe"), app, True)
        Return app
    End Function

    ''' <summary>
    ''' PerformClick raises the item's Click on the UI thread, the same path a menu selection takes.
    ''' </summary>
    Private Shared Sub Click(item As ToolStripItem)
        OnUi(Sub() item.PerformClick())
    End Sub

    ''' <summary>Raises the control's Click as a click does, whether or not its tab is on screen.</summary>
    Private Shared Sub Click(control As Control)
        ' OnClick is protected, so it is reached by reflection. Unlike Button.PerformClick, this
        ' does not require the control to be selectable, which lets controls on hidden tabs or in
        ' the hidden mini window be clicked.
        OnUi(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty}))
    End Sub

    ''' <summary>
    ''' Each record line is tab-separated and field 1 is the executable's file name; for example
    ''' "x&lt;TAB&gt;FirstApp.exe&lt;TAB&gt;--first&lt;TAB&gt;C:\dir" gives "FirstApp.exe". The
    ''' tests read field 2 as the arguments and field 3 as the working folder.
    ''' </summary>
    Private Shared Function Names(lines As String()) As String()
        Return lines.Select(Function(l) l.Split(ControlChars.Tab)(1)).ToArray()
    End Function

    ''' <summary>
    ''' Serves the given bodies, by request path, to plain HTTP requests on 127.0.0.1 at the given port
    ''' until the returned listener is stopped. Returns the paths requested.
    ''' </summary>
    Private Shared Function Serve(port As Integer, bodies As Dictionary(Of String, String), requested As List(Of String)) As TcpListener
        ' Binding to IPAddress.Loopback means only this machine can connect.
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        ' The accept loop ends only when Stop makes AcceptTcpClient throw; the empty Catch absorbs
        ' that and the worker exits.
        Dim worker As New Thread(Sub()
                                     Try
                                         Do
                                             ' One request is handled per connection, and the
                                             ' Using closes it, which matches the "Connection:
                                             ' close" header in the reply.
                                             Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                                                 Dim reader As New StreamReader(stream, Encoding.ASCII)
                                                 Dim first = reader.ReadLine()
                                                 ' Skips the headers up to the blank line. In VB a
                                                 ' Nothing string compares equal to "", so the loop
                                                 ' also ends if the client closes the stream early.
                                                 Do While reader.ReadLine() <> ""
                                                 Loop
                                                 ' The request line looks like "GET /path HTTP/1.1",
                                                 ' so token 1 is the path matched against the bodies'
                                                 ' keys.
                                                 Dim target = first.Split(" "c)(1)
                                                 ' The list is locked because the worker adds to it
                                                 ' while the test thread later reads it.
                                                 SyncLock requested
                                                     requested.Add(target)
                                                 End SyncLock
                                                 ' An unknown path gets a 404 with an empty body and
                                                 ' Content-Length 0, so the window sees a failed
                                                 ' fetch instead of a hang.
                                                 Dim body = If(bodies.ContainsKey(target), bodies(target), "")
                                                 Dim status = If(bodies.ContainsKey(target), "200 OK", "404 Not Found")
                                                 ' Content-Length is the ASCII byte count of the
                                                 ' body, matching the bytes written.
                                                 Dim bytes = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Length: " & Encoding.ASCII.GetByteCount(body) & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & body)
                                                 stream.Write(bytes, 0, bytes.Length)
                                             End Using
                                         Loop
                                     Catch ex As Exception
                                     End Try
                                 End Sub)
        ' As a background thread, the worker cannot keep the test process alive if Stop is never
        ' reached.
        worker.IsBackground = True
        worker.Start()
        ' The caller stops the returned listener to end serving. The paths requested build up in
        ' the list passed in.
        Return listener
    End Function

    '==================================================================================== external apps

    <Test>
    Public Sub ExternalAppsLaunchInTheSavedOrderAroundTheSim()
        Dim install = NewInstall()
        ' These three copies are the launchable apps. The path for "first" is not set in the
        ' settings; it arrives through the browse dialog below.
        Dim teamspeak = AppIn(install, "ts3client_win64.exe")
        Dim first = AppIn(install, "FirstApp.exe")
        Dim last = AppIn(install, "LastApp.exe")
        ' The order puts custom app 1 in slot 1, the simulator in slot 2 and custom app 2 in slot
        ' 3, so the expected launch sequence is First, simulator, Last.
        Dim main = StartWithSlot1(install, Sub()
                                               Settings()("CUS_01_NAME") = "First App"
                                               Settings()("CUS01_PARAM") = "--first"
                                               Settings()("CUS_01_WORKDIR") = install.SavedGames
                                               Settings()("CUS_02_NAME") = "Last App"
                                               Settings()("CUS_02_PATH") = last
                                               Settings()("APP_SETTING_EXTERNAL_APPS_ORDER_SLOT01") = "CUSTOM01"
                                               Settings()("APP_SETTING_EXTERNAL_APPS_ORDER_SLOT02") = "SIMULATOR"
                                               Settings()("APP_SETTING_EXTERNAL_APPS_ORDER_SLOT03") = "CUSTOM02"
                                               Settings()("APP_SETTING_EXTERNAL_APPS_DELAY") = "500"
                                               Settings()("EXT_APP_LAUNCH") = "True"
                                               Settings()("TEAMSPEAKPATH") = teamspeak
                                           End Sub)

        ' The dialog must be answered before the click, because the browse click opens a modal
        ' dialog, and the polling timer has to be running already to fill it in.
        AnswerFileDialog(first)
        Click(main.EXTERNAL_APPS_MENU_CUS01_BROWSE)
        Assert.AreEqual(first, GetValue(main, "EXTERNAL_APPS_CUS_01_FILEPATH"))

        Click(main.HOME_LAUNCH)

        ' The read is keyed on LastApp.exe, the final entry of the configured order.
        Dim lines = StandInLines(install.Install, "LastApp.exe", 20)
        ' Records from the updater's own executable name are filtered out, so only the three
        ' launches in the order are compared.
        CollectionAssert.AreEqual({"FirstApp.exe", "DCS.exe", "LastApp.exe"}, Names(lines).Where(Function(n) n <> "DCS_updater.exe").ToArray())
        ' Field 2 must carry CUS01_PARAM and field 3 must equal CUS_01_WORKDIR, which proves the
        ' settings were passed to the launched process.
        Dim firstLine = lines.First(Function(l) l.Contains("FirstApp.exe")).Split(ControlChars.Tab)
        StringAssert.Contains("--first", firstLine(2))
        Assert.AreEqual(install.SavedGames, firstLine(3))
        ' Slot 3 is the last occupied slot in the order, so its log line shows the launch went
        ' through the whole order.
        StringAssert.Contains("Launching App in Slot 3", LogText(main))
        ' The loaded order shows in the launch order menu.
        Click(main.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON)
        ' EndsWith is used because the slot's text has other text before the app name.
        StringAssert.EndsWith("First App", OnUi(Function() main.EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT01.Text))
        OnUi(Sub() main.EXTERNAL_APPS_LAUNCH_SETTINGS.Close())

        ' An app found at its configured path gets its home button; the button launches it from its
        ' folder, and clearing the path takes the button away.
        Assert.IsTrue(OnUi(Function() main.HOME_TS_LAUNCH.Enabled))
        Click(main.HOME_TS_LAUNCH)
        Dim ts = StandInLines(install.Install, "ts3client_win64.exe", 20).First(Function(l) l.Contains("ts3client_win64.exe")).Split(ControlChars.Tab)
        ' The working folder must be the executable's own folder. Trailing separators of either
        ' kind are trimmed before comparing.
        Assert.AreEqual(Path.GetDirectoryName(teamspeak), ts(3).TrimEnd("\"c, "/"c))
        ' Clearing the path in the menu has to disable the home button straight away, without a
        ' restart.
        Click(main.EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR)
        Assert.IsFalse(OnUi(Function() main.HOME_TS_LAUNCH.Enabled))
    End Sub

    <Test>
    Public Sub AStoredDelayThatIsNotAWholeNumberStillLaunchesTheOrder()
        Dim install = NewInstall()
        Dim main = StartWithSlot1(install, Sub()
                                               Settings()("APP_SETTING_EXTERNAL_APPS_ORDER_SLOT01") = "SIMULATOR"
                                               Settings()("APP_SETTING_EXTERNAL_APPS_DELAY") = "1.5"
                                               Settings()("EXT_APP_LAUNCH") = "True"
                                           End Sub)
        Click(main.HOME_LAUNCH)
        CollectionAssert.Contains(Names(StandInLines(install.Install, "DCS.exe", 20)), "DCS.exe")
        StringAssert.Contains("Launching App in Slot 1", LogText(main))
    End Sub

    <Test>
    Public Sub TheTacview32BitItemChoosesTheExecutableLaunched()
        Dim install = NewInstall()
        ' Both the plain and the "64" executables exist, so the choice between them depends only
        ' on the 32-bit menu item.
        AppIn(install, "Tacview.exe")
        AppIn(install, "Tacview64.exe")
        Try
            ' TACVIEWPATH is a folder with a trailing backslash, not a file, so the window adds
            ' the executable's name to it.
            Dim main = StartWithSlot1(install, Sub() Settings()("TACVIEWPATH") = Path.Combine(install.Install, "bin") & "\")
            Click(main.EXTERNAL_APPS_MENU_TACVIEW_32BIT)
            Assert.IsTrue(OnUi(Function() main.EXTERNAL_APPS_MENU_TACVIEW_32BIT.Checked))
            Click(main.HOME_TV_LAUNCH)
            ' The read is keyed on the common prefix, and the assert requires the name without the
            ' 64 suffix.
            CollectionAssert.Contains(Names(StandInLines(install.Install, "Tacview", 20)), "Tacview.exe")
        Finally
            ' Cleared in Finally so the folder setting is removed even when an assert above fails.
            Settings()("TACVIEWPATH") = ""
        End Try
    End Sub

    '==================================================================================== network and versions

    <Test>
    Public Sub TheVersionsPanelPingsTheServersAndReadsTheVersionsTheyPublish()
        Dim page As New StringBuilder()
        For line = 0 To 60
            page.Append(If(line = 51, "<p>Latest stable version is 2.9.10.4160</p>", If(line = 56, "<p>Latest released DCS_updater is 2.9.10.100</p>", "<div>" & line & "</div>")) & vbLf)
        Next
        Dim bodies As New Dictionary(Of String, String) From {
            {"/", page.ToString()},
            {"/DCS%20Updater%20Utility/Updater_Versions.txt", "4.5.6.7" & vbLf & "99.0.0.0" & vbLf & "changes"}}
        Dim requested As New List(Of String)
        Dim main = StartWith()
        Dim server = Serve(80, bodies, requested)
        Try
            ' Each click runs that panel's fetch. The listener is stopped in Finally so the port
            ' is freed even if a click throws.
            Click(main.HOME_SERVERS_DATA)
            Click(main.HOME_VERSIONS_DATA)
            Click(main.HOME_TELDEVIK_VERSIONS_DATA)
        Finally
            server.Stop()
        End Try

        ' Servers count as "Online" because the local hosts answer; "Connected" covers the local
        ' network check.
        Dim servers = OnUi(Function() main.HOME_SERVERS_DATA.Text)
        StringAssert.Contains(">> Local Network: Connected", servers)
        StringAssert.Contains(">> External Network: Online", servers)
        StringAssert.Contains(">> ED Master Update Server: Online", servers)
        StringAssert.Contains(">> CDN Update Server: Online", servers)
        StringAssert.Contains(">> TELDEVIK Server: Online", OnUi(Function() main.HOME_TELDEVIK_SERVERS_DATA.Text))
        StringAssert.Contains(">> DCS World: 2.9.10.4160", OnUi(Function() main.HOME_VERSIONS_DATA.Text))
        StringAssert.Contains("64-Bit Version: 2.9.10.100", OnUi(Function() main.HOME_VERSIONS_DATA.Text))
        StringAssert.Contains("Utility Version: 99.0.0.0", OnUi(Function() main.HOME_TELDEVIK_VERSIONS_DATA.Text))
        StringAssert.Contains("Utility Build: 4.5.6.7", OnUi(Function() main.HOME_TELDEVIK_VERSIONS_DATA.Text))
        ' The header announces the update from the second line of the versions file, 99.0.0.0.
        StringAssert.Contains("* Update Available: Latest Version: 99.0.0.0 *", OnUi(Function() main.APP_HOME_HEADER_LABEL.Text))
        ' AreEquivalent requires exactly these two paths, each once, in any order, so a repeated
        ' or extra request fails the test.
        CollectionAssert.AreEquivalent({"/", "/DCS%20Updater%20Utility/Updater_Versions.txt"}, requested)
    End Sub

    '==================================================================================== settings tab

    <Test>
    Public Sub TheSettingsTabAppliesThemeScaleOpacityAndProfileFolder()
        Dim main = StartWith()
        ' Backslashes become forward slashes so the profile path combines and opens where '/' is
        ' the separator.
        Dim appDir = main.USER_PROFILE_APP_PATH.Replace("\", "/")

        Click(main.THEMES_MENU_DARK)
        ' The wait covers the window not being visible straight after the theme click.
        Assert.IsTrue(WaitFor(Function() main.Visible, 10))
        Assert.AreEqual("Selected Theme: Dark", OnUi(Function() main.SETTINGS_APP_THEME.Text))
        ' The theme choice must reach THEME.XML in the profile folder, not just the label.
        StringAssert.Contains("Dark", File.ReadAllText(Path.Combine(appDir, "THEME.XML")))

        Dim width = OnUi(Function() main.HOME_LAUNCH.Width)
        Click(main.APP_SCALE_MENU_125)
        ' The 1-pixel tolerance absorbs rounding; for example, a 200-pixel button must become 250
        ' within 1.
        Assert.AreEqual(CInt(width * 1.25), OnUi(Function() main.HOME_LAUNCH.Width), 1)
        Assert.IsTrue(OnUi(Function() main.APP_SCALE_MENU_125.Checked AndAlso Not main.APP_SCALE_MENU_100.Checked))

        OnUi(Sub()
                 ' SetValueFromMouse is the path a mouse drag takes, so its handlers run. The
                 ' value it lands on depends on the trackbar's geometry, so the result is read
                 ' back instead of assumed to be 70.
                 main.SETTINGS_APP_OPACITY_TRACKBAR.Value = 80
                 main.SETTINGS_APP_OPACITY_TRACKBAR.GetType().GetMethod("SetValueFromMouse", BindingFlags.NonPublic Or BindingFlags.Instance) _
                     .Invoke(main.SETTINGS_APP_OPACITY_TRACKBAR, {CInt(main.SETTINGS_APP_OPACITY_TRACKBAR.Width * 0.7)})
             End Sub)
        Dim percent = OnUi(Function() main.SETTINGS_APP_OPACITY_TRACKBAR.Value)
        ' Opacity is expected to be the trackbar percent divided by 100; for example, 70 gives
        ' 0.70 within 0.01.
        Assert.AreEqual(percent / 100, OnUi(Function() main.Opacity), 0.01)

        ' Eight hex characters of a new GUID give each run its own profile folder under the temp
        ' path.
        Dim custom = Path.Combine(Path.GetTempPath(), "apps-profile-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        SetValue(main, "USER_PROFILE_CUSTOM_PATH", custom)
        ' The check must create the folder's Backup subfolder, store the path with a trailing
        ' backslash and show it without one in the label.
        CallOn(main, "CUS_PROFILE_CHECK")
        Assert.IsTrue(Directory.Exists(Path.Combine(custom, "Backup")))
        Assert.AreEqual(custom & "\", main.USER_PROFILE_APP_PATH)
        Assert.AreEqual("User Profile Path: " & custom, OnUi(Function() main.SETTINGS_USER_PROFILE_PATH.Text))

        ' Settings are saved first so the export reflects the theme, scale and opacity just
        ' applied.
        CallOn(main, "FORM_MASTER_SAVE_SETTINGS")
        Dim exported = Path.Combine(custom, "exported.AppSettings")
        AnswerFileDialog(exported)
        Click(main.USER_SETTINGS_MANAGEMENT_EXPORT)
        Dim lines = File.ReadAllLines(exported)
        ' The export writes one "KEY,value" line per setting, so whole lines are compared.
        CollectionAssert.Contains(lines, "THEME_MODE,Dark")
        CollectionAssert.Contains(lines, "APP_SETTING_USER_SCALING,1.25")
        Assert.AreEqual("1.25", Settings()("APP_SETTING_USER_SCALING"))
        ' The opacity setting is stored as a fraction and parsed with CDbl for the comparison.
        Assert.AreEqual(percent / 100, CDbl(Settings()("APP_SETTING_OPACITY")), 0.01)
        Assert.AreEqual("Dark", Settings()("THEME_MODE"))
        Assert.AreEqual(custom, Settings()("UserP_CUSTOM"))
    End Sub

    '==================================================================================== tray menu

    <Test>
    Public Sub TrayItemsReachTheirJobs()
        Dim install = NewInstall()
        Dim main = StartWithSlot1(install)

        Click(main.SYSTEM_TRAY_LAUNCH_SIM)
        ' A launch from the tray must pass --launcher to the simulator's executable.
        StringAssert.Contains("--launcher", String.Join(vbLf, StandInLines(install.Install, "DCS.exe", 20)))

        ' Each toggle is compared with the state it had before, so the test holds whatever the
        ' defaults are.
        Dim notifications = OnUi(Function() main.SETTINGS_NOTIFICATIONS_SWITCH.Switched)
        Click(main.SYSTEM_TRAY_APP_NOTIFICATION)
        Assert.AreEqual(Not notifications, OnUi(Function() main.SETTINGS_NOTIFICATIONS_SWITCH.Switched))

        Dim ext = OnUi(Function() main.EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked)
        Click(main.SYSTEM_TRAY_EXTERNAL_APPS)
        Assert.AreEqual(Not ext, OnUi(Function() main.EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked))

        ' The first click swaps to the mini window and the second swaps back, and only one window
        ' is visible at a time.
        Click(main.SYSTEM_TRAY_APP_UI)
        Assert.IsTrue(OnUi(Function() Mini().Visible AndAlso Not main.Visible))
        Click(main.SYSTEM_TRAY_APP_UI)
        Assert.IsTrue(OnUi(Function() main.Visible AndAlso Not Mini().Visible))
    End Sub

    '==================================================================================== log console

    <Test>
    Public Sub ALogFileThatCannotBeWrittenIsReportedOnce()
        Dim main = StartWith()
        ' The log's full path is built the same way the settings test builds the theme file's
        ' path.
        Dim logFile = Path.Combine(main.USER_PROFILE_APP_PATH.Replace("\", "/"), "ED Updater Utility v2.log")
        File.Delete(logFile)
        ' A folder with the log's name makes every write to the log fail.
        Directory.CreateDirectory(logFile)
        Try
            OnUi(Sub() main.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & "a line"))
            ' Splitting on the message gives two pieces for exactly one occurrence; for example,
            ' "a Unable to Write to Log b" splits into 2, and two reports would give 3.
            Assert.AreEqual(2, LogText(main).Split({"Unable to Write to Log"}, StringSplitOptions.None).Length)
        Finally
            ' The folder is removed in Finally so later tests can write the log again.
            Directory.Delete(logFile)
        End Try
    End Sub

    <Test>
    Public Sub TheLogRollsOverAndItsMenuSavesClearsCopiesExpandsAndHides()
        Dim main = StartWith()
        Dim logFile = Path.Combine(main.USER_PROFILE_APP_PATH.Replace("\", "/"), "ED Updater Utility v2.log")
        Dim oldLog = Path.Combine(main.USER_PROFILE_APP_PATH.Replace("\", "/"), "ED Updater Utility v2.old.log")
        ' Any leftover old log is deleted, so the check below sees only the one this rollover
        ' produces.
        If File.Exists(oldLog) Then File.Delete(oldLog)
        StringAssert.Contains("Log Start", File.ReadAllText(logFile))

        ' More than 10,000 lines: the file is moved to the .old.log and a new session file begins.
        OnUi(Sub() main.HOME_LOG_TEXTBOX.Text = String.Join(Environment.NewLine, Enumerable.Range(1, 10001).Select(Function(i) "line " & i)))
        ' The old log keeps the session's original "Log Start" line, and the new file begins with
        ' its own header.
        StringAssert.Contains("Log Start", File.ReadAllText(oldLog))
        StringAssert.Contains("SESSION LOG FILE CREATED", File.ReadAllText(logFile))
        ' After the rollover the on-screen log is empty.
        Assert.AreEqual("", LogText(main))

        OnUi(Sub() main.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & "a line to save"))
        ' Saving writes the screen's text into the new session file.
        Click(main.LOG_MENU_LOGSAVE)
        StringAssert.Contains("a line to save", File.ReadAllText(logFile))

        ' Copy All is preceded by Select All, and the clipboard is read on the UI thread.
        Click(main.LOG_MENU_SELECTALL)
        Click(main.LOG_MENU_COPYALL)
        StringAssert.Contains("a line to save", OnUi(Function() Clipboard.GetText()))

        Click(main.LOG_MENU_EXPAND)
        Assert.IsTrue(OnUi(Function() main.HOME_LOG_TEXTBOX_LARGE.Visible))
        StringAssert.Contains("a line to save", OnUi(Function() main.HOME_LOG_TEXTBOX_LARGE.Text))

        Click(main.LOG_MENU_LOGCLEAR)
        ' Clearing leaves only the cleared notice on screen.
        StringAssert.EndsWith("Log Screen Cleared", LogText(main))
        StringAssert.DoesNotContain("a line to save", LogText(main))

        Click(main.LOG_MENU_HIDE)
        Assert.IsFalse(OnUi(Function() main.HOME_LOG_TEXTBOX.Visible))
    End Sub

    '==================================================================================== mini window

    <Test>
    Public Sub TheMiniWindowLaunchesTheChosenSlotAndReturnsToTheMainWindow()
        Dim install = NewInstall()
        Dim main = StartWithSlot1(install)

        Click(main.HOME_MINI_BUTTON)
        Assert.IsTrue(OnUi(Function() Mini().Visible AndAlso Not main.Visible))

        ' The mini window's buttons are clicked through the reflection-based Click because that
        ' window is a separate default-instance form.
        Click(MiniButton("MINI_HOME_LAUNCH_BUTTON"))
        StringAssert.Contains("--launcher", String.Join(vbLf, StandInLines(install.Install, "DCS.exe", 20)))

        Click(MiniButton("MINI_HOME_MINI_BUTTON"))
        Assert.IsTrue(OnUi(Function() main.Visible AndAlso Not Mini().Visible))
    End Sub

    '==================================================================================== links

    <Test, Explicit("Under Mono, Process.Start of a URL through the shell does not reach xdg-open yet")>
    Public Sub HelpDonateAndProductLinksOpenTheirPagesThroughTheShell()
        Dim main = StartWith()
        Dim opened = ShellOpens(Sub()
                                    Click(main.HELP_MENU_MANUAL)
                                    Click(main.DONATE_LINKS_MENU_YOUTUBE)
                                    Click(main.TELDEVIK_PRODUCT_LIVERY_EDPACK_SHOP_BUTTON)
                                End Sub)
        ' The expected list follows the click order, so each menu item must open its own page.
        CollectionAssert.AreEqual({"https://manual.example/user-guide", "https://www.youtube.com/@TellaToSimulations", "https://www.digitalcombatsimulator.com/en/files/3302267/"}, opened)
    End Sub

    '==================================================================================== faults

    <Test>
    Public Sub AThemeChosenInTheMenuIsKeptByTheSaveItMakes()
        Dim main = StartWith()
        Click(main.THEMES_MENU_DARK)
        ' The menu's own save must store THEME_MODE without a separate save call.
        Assert.AreEqual("Dark", Settings()("THEME_MODE"))
    End Sub

    <Test>
    Public Sub TheProfileFolderPromptLeavesTheNewInstallPathAlone()
        Dim main = StartWith()
        Dim custom = Path.Combine(Path.GetTempPath(), "apps-profile-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        SetValue(main, "NEW_INSTALL_PATH", "Not Configured")
        AnswerInputBox(custom)
        ' The handler is called by name with a right-button MouseDown; the answer queued above
        ' fills its input prompt.
        CallOn(main, "Button_UserP_CUST_FOLDER_BUTTON_MouseDown", main.SETTINGS_UserP_CUST_FOLDER_BUTTON, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0))
        ' NEW_INSTALL_PATH must be unchanged by the prompt, while the custom profile setting takes
        ' the answer and the folder is created.
        Assert.AreEqual("Not Configured", GetValue(main, "NEW_INSTALL_PATH"))
        Assert.AreEqual(custom, Settings()("UserP_CUSTOM"))
        Assert.IsTrue(Directory.Exists(custom))
    End Sub

    <Test>
    Public Sub ALaunchOrderChosenInTheMenuIsLoadedAtTheNextStart()
        Dim install = NewInstall()
        Dim app = AppIn(install, "OrderApp.exe")
        Dim main = StartWith(Sub()
                                 Settings()("CUS_02_NAME") = "Order App"
                                 Settings()("CUS_02_PATH") = app
                             End Sub)
        ' Hovering slot 4 makes it the slot the items menu assigns to, so the click below puts
        ' custom app 2 in slot 4.
        CallOn(main, "EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04_MouseHover", main.EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04, EventArgs.Empty)
        Click(main.EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM02)
        ' Save, close and Reload take the order through the persisted settings instead of memory.
        CallOn(main, "FORM_MASTER_SAVE_SETTINGS")
        CallOn(main, "HOME_CLOSE_BUTTON_Click", main.HOME_CLOSE_BUTTON, EventArgs.Empty)
        OnUi(Sub() Settings().Reload())

        ' Start is called directly instead of StartWith, so the settings are not reset and the
        ' saved order is what gets loaded.
        main = Start(AddressOf LocalServers)
        Assert.AreEqual("CUSTOM02", GetValue(main, "EXTERNAL_APPS_ORDER_SLOT04"))
        Click(main.SETTINGS_MANAGE_EXT_APPS_ORDER_BUTTON)
        StringAssert.EndsWith("Order App", OnUi(Function() main.EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04.Text))
        OnUi(Sub() main.EXTERNAL_APPS_LAUNCH_SETTINGS.Close())
        ' Hovering the slot ticks its app, and only that app, in the items menu.
        CallOn(main, "EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04_MouseHover", main.EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT04, EventArgs.Empty)
        ' Every ticked item name is collected, so a second ticked item would fail the exact
        ' comparison.
        Dim ticked = OnUi(Function() main.EXTERNAL_APPS_LAUNCH_ITEMS.Items.OfType(Of ToolStripMenuItem)().Where(Function(i) i.Checked).Select(Function(i) i.Name).ToArray())
        CollectionAssert.AreEqual({"EXTERNAL_APPS_LAUNCH_ITEMS_CUSTOM02"}, ticked)
        ' Slot 5 holds nothing, so hovering it ticks the clear item instead of an app.
        CallOn(main, "EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT05_MouseHover", main.EXTERNAL_APPS_LAUNCH_SETTINGS_SLOT05, EventArgs.Empty)
        Assert.IsTrue(OnUi(Function() main.EXTERNAL_APPS_LAUNCH_ITEMS_CLEAR_SLOT.Checked))
    End Sub

    <Test>
    Public Sub ClearingTheThirdCustomAppsWorkingFolderClearsIt()
        ' A working folder is preset so the clear item has something to clear.
        Dim main = StartWith(Sub() Settings()("CUS_03_WORKDIR") = "/tmp")
        Click(main.EXTERNAL_APPS_MENU_CUS03_WORKDIR_CLEAR)
        Assert.AreEqual("", GetValue(main, "EXTERNAL_APPS_CUS_03_WORKDIR"))
    End Sub

    <Test>
    Public Sub ScalingUsesTheScaleNumberWhateverTheCultureAndGivesFontsASize()
        Dim main = StartWith()
        Dim culture = OnUi(Function() Thread.CurrentThread.CurrentCulture)
        Dim width = OnUi(Function() main.HOME_LAUNCH.Width)
        Try
            ' de-DE uses a comma as its decimal separator, so a culture-dependent parse of the
            ' scale would give the wrong number. The UI thread's culture is set because the click
            ' runs there.
            OnUi(Sub() Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE"))
            Click(main.APP_SCALE_MENU_125)
        Finally
            ' The original culture is restored in Finally so later tests on the same UI thread are
            ' not affected.
            OnUi(Sub() Thread.CurrentThread.CurrentCulture = culture)
        End Try
        Assert.AreEqual(CInt(width * 1.25), OnUi(Function() main.HOME_LAUNCH.Width), 1)
        ' A size of 12.5 at scale 1.25 means a base font of 10 points, scaled by the same factor
        ' as the widths.
        Assert.AreEqual(12.5, OnUi(Function() main.HOME_LAUNCH.Font.Size), 0.01)
    End Sub

    <Test>
    Public Sub AScaleSavedEarlierIsAppliedAtStart()
        Dim unscaled = StartWith()
        ' The unscaled window gives the design width that the saved scale is measured against.
        Dim designWidth = OnUi(Function() unscaled.HOME_LAUNCH.Width)
        Dim main = StartWith(Sub() Settings()("APP_SETTING_USER_SCALING") = "1.50")
        Assert.AreEqual(CInt(designWidth * 1.5), OnUi(Function() main.HOME_LAUNCH.Width), 1)
        ' "1.50" must be read as 1.5: the width grows by half and the 10-point font becomes 15.
        Assert.AreEqual(15.0, OnUi(Function() main.HOME_LAUNCH.Font.Size), 0.01)
    End Sub

    <Test>
    Public Sub TheExpandedLogShowsLinesAddedWhileItIsOpen()
        Dim main = StartWith()
        Click(main.LOG_MENU_EXPAND)
        ' A line added to the small log after expanding must also appear in the expanded view.
        OnUi(Sub() main.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & "added while expanded"))
        StringAssert.Contains("added while expanded", OnUi(Function() main.HOME_LOG_TEXTBOX_LARGE.Text))
    End Sub

    <Test>
    Public Sub ATacviewFolderWithoutTheChosenExecutableLetsTheStartupFinish()
        Dim install = NewInstall()
        ' Only the plain executable exists, so if the window looks for the 64 one, it is missing.
        AppIn(install, "Tacview.exe")
        Try
            Dim main = StartWith(Sub() Settings()("TACVIEWPATH") = Path.Combine(install.Install, "bin") & "\")
            ' A later startup log message and the running master clock timer show that startup got
            ' past the missing executable.
            StringAssert.Contains("Checking For Oculus Software", LogText(main))
            Assert.IsTrue(OnUi(Function() main.MASTER_CLOCK_TIMER.Enabled))
        Finally
            Settings()("TACVIEWPATH") = ""
        End Try
    End Sub

    <Test>
    Public Sub ATeamSpeakClientOfAnotherFileNameGetsItsButtonAndLaunches()
        Dim install = NewInstall()
        ' A client file with a different name must still enable the button and be the one
        ' launched.
        Dim teamspeak = AppIn(install, "ts3client_win32.exe")
        Dim main = StartWith(Sub() Settings()("TEAMSPEAKPATH") = teamspeak)
        Assert.IsTrue(OnUi(Function() main.HOME_TS_LAUNCH.Enabled))
        Click(main.HOME_TS_LAUNCH)
        CollectionAssert.Contains(Names(StandInLines(install.Install, "ts3client_win32.exe", 20)), "ts3client_win32.exe")
    End Sub

    <Test>
    Public Sub CancelInTheRenamePromptKeepsACustomAppsOwnName()
        Dim main = StartWith(Sub() Settings()("CUS_01_NAME") = "Flight Notes")
        ' The input box answers Cancel with empty text, which must leave the existing name
        ' untouched.
        AnswerInputBox("", "Cancel")
        Click(main.EXTERNAL_APPS_MENU_CUS01_RENAME)
        Assert.AreEqual("Flight Notes", GetValue(main, "EXTERNAL_APPS_CUS_01_APPNAME"))
    End Sub

    <Test>
    Public Sub AToolkitPathClearedInTheMenuIsNotStartedWithTheSim()
        Dim install = NewInstall()
        Dim toolkit = AppIn(install, "companion.exe")
        ' The toolkit is placed before the simulator in the order, so clearing its path is the
        ' only thing that keeps it from launching.
        Dim main = StartWithSlot1(install, Sub()
                                               Settings()("OpenXRTOOLKITUSERPATH") = toolkit
                                               Settings()("APP_SETTING_EXTERNAL_APPS_ORDER_SLOT01") = "OPENXR"
                                               Settings()("APP_SETTING_EXTERNAL_APPS_ORDER_SLOT02") = "SIMULATOR"
                                               Settings()("APP_SETTING_EXTERNAL_APPS_DELAY") = "500"
                                               Settings()("EXT_APP_LAUNCH") = "True"
                                           End Sub)
        Click(main.EXTERNAL_APPS_MENU_OPENXR_CLEAR)
        Click(main.HOME_LAUNCH)
        ' The launch records must not include the toolkit's executable.
        CollectionAssert.DoesNotContain(Names(StandInLines(install.Install, "DCS.exe", 20)), "companion.exe")
    End Sub

    '==================================================================================== helpers

    ''' <summary>The mini window (FORM_MINI's default instance).</summary>
    Private Shared Function Mini() As Form
        ' The window's My.MyProject type is reached by reflection, and its Forms property is found
        ' with nonpublic and static flags.
        Dim project = GetType(FORM_MAIN).Assembly.GetType("DCS_Updater_GUI_Utility.My.MyProject")
        Dim forms = project.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing)
        ' FORM_MINI is read from Forms, the same default instance the main window shows and hides.
        Return CType(forms.GetType().GetProperty("FORM_MINI").GetValue(forms), Form)
    End Function

    Private Shared Function MiniButton(name As String) As Button
        ' The button property can be public or not, so both flags are passed; Mini() is read again
        ' to get the same default instance.
        Return CType(Mini().GetType().GetProperty(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Mini()), Button)
    End Function

    ''' <summary>
    ''' Answers the next file dialog with the given full path. Under Mono a file dialog is shown in a
    ''' form that keeps its dialog in "owner"; its file name box and Open/Save button are set and pressed.
    ''' </summary>
    Private Shared Sub AnswerFileDialog(fullPath As String)
        OnUi(Sub()
                 ' The timer runs on the UI thread and keeps ticking inside the modal dialog's
                 ' message loop, polling every 100 ms until the dialog appears.
                 Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                 AddHandler timer.Tick, Sub()
                                            ' OpenForms is copied first because pressing Open or
                                            ' Save closes the dialog's form and changes the
                                            ' collection.
                                            For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                Dim ownerField = open.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                ' Forms without an "owner" field, or whose owner is
                                                ' not a FileDialog, are skipped.
                                                Dim dialog = If(ownerField Is Nothing, Nothing, TryCast(ownerField.GetValue(open), FileDialog))
                                                If dialog IsNot Nothing Then
                                                    ' The timer stops before acting, so a later tick
                                                    ' cannot answer the same dialog twice.
                                                    timer.Stop()
                                                    CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), ComboBox).Text = fullPath
                                                    CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), Button).PerformClick()
                                                End If
                                            Next
                                        End Sub
                 timer.Start()
             End Sub)
    End Sub

End Class

