Imports System.Reflection
Imports System.Threading
Imports DCS_Updater_GUI_Utility

''' <summary>
''' Runs the program's main window as the program does: its default instance (the one FORM_MINI and
''' the tray reach), shown on one UI thread with a message loop, so worker threads can Invoke back.
''' Message boxes are answered and their texts kept; stand-in installs come from stubs/make-standin.sh.
''' </summary>
Public Module Harness

    Private Host As Control
    Private UiThread As Thread
    Private ReadOnly BoxTimerLock As New Object
    Private LastUiError As Exception

    ''' <summary>Texts of the message boxes the program showed, oldest first.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>How the next message boxes are answered.</summary>
    Public Answer As DialogResult = DialogResult.OK

    Public ReadOnly Property TestDir As String
        Get
            Return Path.GetDirectoryName(GetType(Harness).Assembly.Location)
        End Get
    End Property

    Public ReadOnly Property RepoDir As String
        Get
            Dim folder = If(Environment.GetEnvironmentVariable("TESTS_REPO"), TestDir)
            Do Until File.Exists(Path.Combine(folder, "stubs", "make-standin.sh"))
                folder = Path.GetDirectoryName(folder)
            Loop
            Return folder
        End Get
    End Property

    Private Sub EnsureUi()
        If Host IsNot Nothing AndAlso UiThread.IsAlive Then Return
        Dim ready As New ManualResetEvent(False)
        UiThread = New Thread(Sub()
                                  ' An exception in an event handler is reported, as the program's
                                  ' unhandled-exception dialog would, and the message loop goes on.
                                  Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                  AddHandler Application.ThreadException, Sub(sender, e)
                                                                                 LastUiError = e.Exception
                                                                                 Console.WriteLine("Exception on the UI thread: " & e.Exception.ToString())
                                                                             End Sub
                                  Host = New Control()
                                  Host.CreateControl()
                                  Dim h = Host.Handle
                                  Dim boxes As New System.Windows.Forms.Timer With {.Interval = 150}
                                  AddHandler boxes.Tick, AddressOf AnswerMessageBoxes
                                  boxes.Start()
                                  ready.Set()
                                  Application.Run()
                              End Sub)
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.IsBackground = True
        UiThread.Start()
        If Not ready.WaitOne(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The UI thread did not start")
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open.GetType().Name = "MessageBoxForm" Then
                Dim text = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                SyncLock Messages
                    Messages.Add(If(text Is Nothing, open.Text, CStr(text.GetValue(open))))
                End SyncLock
                open.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub [Stop]()
        If Host Is Nothing Then Return
        OnUi(Sub()
                 For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                     open.Hide()
                 Next
                 Application.ExitThread()
             End Sub)
        UiThread.Join(5000)
        Host = Nothing
    End Sub

    ''' <summary>Runs code on the UI thread and returns its result.</summary>
    ''' A UI thread that doesn't answer within two minutes (a window left modal) fails the test.
    Public Function OnUi(Of T)(code As Func(Of T)) As T
        EnsureUi()
        Dim pending = Host.BeginInvoke(code)
        If Not pending.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The UI thread did not answer")
        Try
            Return CType(Host.EndInvoke(pending), T)
        Catch ex As TargetInvocationException When ex.InnerException IsNot Nothing
            Throw ex.InnerException
        End Try
    End Function

    Public Sub OnUi(code As Action)
        OnUi(Function()
                 code()
                 Return True
             End Function)
    End Sub

    Private Function Forms() As Object
        Dim project = GetType(FORM_MAIN).Assembly.GetType("DCS_Updater_GUI_Utility.My.MyProject")
        Return project.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing)
    End Function

    ''' <summary>
    ''' Starts the main window afresh: closes the one before, lets the test set My.Settings, then shows
    ''' the default instance (its Load runs the startup routine) and waits for the slot scan to end.
    ''' </summary>
    Public Function Start(Optional configure As Action = Nothing) As FORM_MAIN
        WaitForStandInsToExit()
        Dim main = OnUi(Function()
                            Dim myForms = Forms()
                            Dim formsType = myForms.GetType()
                            For Each name In {"FORM_MINI", "FORM_MAIN"}
                                Dim old = CType(formsType.GetField("m_" & name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(myForms), Form)
                                If old IsNot Nothing Then
                                    old.Hide()
                                    formsType.GetProperty(name).SetValue(myForms, Nothing)
                                End If
                            Next
                            SyncLock Messages
                                Messages.Clear()
                            End SyncLock
                            Answer = DialogResult.OK
                            If configure IsNot Nothing Then configure()
                            Dim f = CType(formsType.GetProperty("FORM_MAIN").GetValue(myForms), FORM_MAIN)
                            LastUiError = Nothing
                            f.Show()
                            If LastUiError IsNot Nothing AndAlso TypeOf LastUiError Is InvalidOperationException Then Throw LastUiError
                            Return f
                        End Function)
        WaitFor(Function() Not main.T2.IsAlive, 60)
        Return main
    End Function

    ''' <summary>The program's My.Settings.</summary>
    Public Function Settings() As System.Configuration.ApplicationSettingsBase
        Dim settingsType = GetType(FORM_MAIN).Assembly.GetType("DCS_Updater_GUI_Utility.My.MySettings")
        Return CType(settingsType.GetProperty("Default", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
    End Function

    ''' <summary>
    ''' Earlier tests' stand-ins are let end first, so they don't show in this start's process checks.
    ''' </summary>
    Private Sub WaitForStandInsToExit()
        Dim until = DateTime.Now.AddSeconds(15)
        Do While DateTime.Now < until
            Dim running = Directory.GetDirectories("/proc").Any(Function(d)
                                                                     Try
                                                                         Return File.ReadAllText(Path.Combine(d, "cmdline")).Contains("standin-")
                                                                     Catch ex As Exception
                                                                         Return False
                                                                     End Try
                                                                 End Function)
            If Not running Then Return
            Thread.Sleep(200)
        Loop
    End Sub

    ''' <summary>Calls a member of the form (private ones too) on the UI thread.</summary>
    Public Function CallOn(target As Object, name As String, ParamArray args() As Object) As Object
        Dim method = target.GetType().GetMethods(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).
            First(Function(m) m.Name = name AndAlso m.GetParameters().Length = args.Length)
        Return OnUi(Function()
                        Try
                            Return method.Invoke(target, args)
                        Catch ex As TargetInvocationException
                            Throw ex.InnerException
                        End Try
                    End Function)
    End Function

    Public Function GetValue(target As Object, name As String) As Object
        Dim field = target.GetType().GetField(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
        Return OnUi(Function() field.GetValue(target))
    End Function

    Public Sub SetValue(target As Object, name As String, value As Object)
        Dim field = target.GetType().GetField(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
        OnUi(Sub() field.SetValue(target, value))
    End Sub

    ''' <summary>Waits, with the UI thread free to run, until the condition holds on it.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), seconds As Double) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do
            If OnUi(condition) Then Return True
            Thread.Sleep(100)
        Loop While DateTime.Now < until
        Return False
    End Function

    ''' <summary>The window's log console text.</summary>
    Public Function LogText(main As FORM_MAIN) As String
        Return OnUi(Function() main.HOME_LOG_TEXTBOX.Text)
    End Function

    ''' <summary>
    ''' Lays out a stand-in install and Saved Games folder under a new temporary folder and returns
    ''' their paths with the backslash-joined form the program stores.
    ''' </summary>
    Public Function NewInstall(Optional branch As String = "release", Optional version As String = "2.9.10.4160") As StandIn
        Dim root = Path.Combine(Path.GetTempPath(), "standin-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim info As New ProcessStartInfo("bash") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        info.Arguments = """" & Path.Combine(RepoDir, "stubs", "make-standin.sh") & """ """ & Path.Combine(root, "sim") & """ """ & Path.Combine(root, "sg") & """"
        info.EnvironmentVariables("STANDIN_EXE") = Path.Combine(TestDir, "Simulator.exe")
        info.EnvironmentVariables("STANDIN_BRANCH") = branch
        info.EnvironmentVariables("STANDIN_VERSION") = version
        Using p = Process.Start(info)
            Dim output = p.StandardOutput.ReadToEnd() & p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New Exception("make-standin.sh failed: " & output)
        End Using
        Return New StandIn With {.Install = Path.Combine(root, "sim"), .SavedGames = Path.Combine(root, "sg")}
    End Function

    ''' <summary>Lines the stand-in programs of an install wrote, waiting up to the given time for one that contains the text.</summary>
    Public Function StandInLines(install As String, Optional containing As String = "", Optional seconds As Double = 10) As String()
        Dim file = Path.Combine(install, "standin.log")
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do
            If IO.File.Exists(file) Then
                Dim lines = IO.File.ReadAllLines(file)
                If containing = "" OrElse lines.Any(Function(l) l.Contains(containing)) Then Return lines
            End If
            Thread.Sleep(200)
        Loop While DateTime.Now < until
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    ''' <summary>
    ''' Runs the actions with the stand-in's shell wrappers (xdg-open) first on PATH and returns what
    ''' they were asked to open.
    ''' </summary>
    Public Function ShellOpens(actions As Action) As String()
        Dim root = Path.Combine(Path.GetTempPath(), "shell-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim info As New ProcessStartInfo("bash") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        info.Arguments = String.Join(" ", {Path.Combine(RepoDir, "stubs", "make-standin.sh"), Path.Combine(root, "sim"), Path.Combine(root, "sg"), Path.Combine(root, "wrap")}.Select(Function(a) """" & a & """"))
        info.EnvironmentVariables("STANDIN_EXE") = Path.Combine(TestDir, "Simulator.exe")
        Using p = Process.Start(info)
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Path.Combine(root, "wrap") & ":" & oldPath)
        Try
            actions()
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
        Dim log = Path.Combine(root, "wrap", "standin.log")
        Thread.Sleep(3000)
        If Not IO.File.Exists(log) Then Return New String() {}
        Return IO.File.ReadAllLines(log).Select(Function(l) l.Split(ControlChars.Tab)(2)).ToArray()
    End Function

    ''' <summary>Answers the next input box (a plain form with a text box under Mono) with the given text and the given button (OK by default).</summary>
    Public Sub AnswerInputBox(text As String, Optional button As String = "OK")
        OnUi(Sub()
                 Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                 AddHandler timer.Tick, Sub()
                                            For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                If open.GetType() Is GetType(Form) AndAlso open.Controls.OfType(Of TextBox)().Any() Then
                                                    timer.Stop()
                                                    open.Controls.OfType(Of TextBox)().First().Text = text
                                                    open.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                                                End If
                                            Next
                                        End Sub
                 timer.Start()
             End Sub)
    End Sub

End Module

Public Class StandIn
    Public Install As String
    Public SavedGames As String
End Class

''' <summary>
''' Before the first test, points the servers the program pings at this machine; after the last,
''' ends the UI thread's message loop so the runner can exit.
''' </summary>
<SetUpFixture>
Public Class HarnessShutdown

    <OneTimeSetUp>
    Public Sub PointServersAtThisMachine()
        For Each name In {"NETWORK_EXTERNAL_HOST", "NETWORK_EDMASTER_HOST", "NETWORK_CDNMASTER_HOST", "NETWORK_TELDEVIK_HOST"}
            Settings()(name) = "127.0.0.1"
        Next
        Settings().Save()
    End Sub

    <OneTimeTearDown>
    Public Sub EndUiThread()
        Harness.Stop()
    End Sub

End Class
