' Starts the main form through the shared Start helper and checks three things: the startup
' output, that a setting survives a close and a reload, and that the process checks keep working
' while other processes come and go. Private members are reached by name through CallOn and
' GetValue, and controls are read only inside OnUi. The third test keeps a bash loop running and
' kills it in Finally, so the loop never outlives the test.
Imports DCS_Updater_GUI_Utility

<TestFixture>
Public Class StartupTests

    <Test>
    Public Sub StartupLogsToTheWindowAndTheLogFileAndEndsStartupMode()
        Dim main = Start()
        Dim log = LogText(main)
        StringAssert.Contains("Log Start", log)
        StringAssert.Contains("App Memory Address Thread Check Complete", log)
        Assert.AreEqual("False", CStr(GetValue(main, "APP_STARTUP")))
        Assert.IsTrue(OnUi(Function() main.MASTER_CLOCK_TIMER.Enabled))
        StringAssert.Contains(", Build: ", OnUi(Function() main.APP_HOME_HEADER_LABEL.Text))
        ' Backslashes in the profile path are turned into forward slashes before the join, so the
        ' log file is found on a host whose separator is "/".
        Dim logFile = Path.Combine(main.USER_PROFILE_APP_PATH.Replace("\", "/"), "ED Updater Utility v2.log")
        StringAssert.Contains("App Memory Address Thread Check Complete", File.ReadAllText(logFile))
    End Sub

    <Test>
    Public Sub ASettingChangedInTheWindowIsSavedOnCloseAndLoadedAtTheNextStart()
        Dim main = Start()
        Dim was = OnUi(Function() main.SETTINGS_NOTIFICATIONS_SWITCH.Switched)
        OnUi(Sub() main.SETTINGS_NOTIFICATIONS_SWITCH.Switched = Not was)
        ' The close handler is the step that saves settings. Reload then drops the in-memory
        ' values, so the next Start must read the switch back from storage.
        CallOn(main, "HOME_CLOSE_BUTTON_Click", main.HOME_CLOSE_BUTTON, EventArgs.Empty)
        OnUi(Sub() Settings().Reload())
        main = Start()
        Assert.AreEqual(Not was, OnUi(Function() main.SETTINGS_NOTIFICATIONS_SWITCH.Switched))
    End Sub

    <Test>
    Public Sub TheStartAndItsProcessChecksBearProcessesThatEndWhileTheyWalkTheList()
        ' Short-lived processes start and end all the while, as on a busy machine.
        Dim churn = Process.Start(New ProcessStartInfo("bash", "-c ""end=$((SECONDS+300)); while [ $SECONDS -lt $end ]; do sleep 0.01; done""") With {.UseShellExecute = False})
        Try
            ' Two starts times five passes over three checks gives thirty check calls. Each call
            ' walks the process list while the bash loop keeps spawning short sleep processes
            ' every ten milliseconds.
            For i = 1 To 2
                Dim main = Start()
                For j = 1 To 5
                    For Each check In {"CHECK_SIM_PROCESSES", "CHECK_SERVER_PROCESSES", "CHECK_SIM_MODELVIEWER_PROCESSES"}
                        CallOn(main, check)
                    Next
                Next
            Next
        Finally
            ' Killing the loop in Finally stops it even when a check throws; otherwise it would
            ' run on for up to 300 seconds.
            churn.Kill()
        End Try
    End Sub

End Class
