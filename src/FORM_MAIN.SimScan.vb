' Scans twelve install slots for their launcher, updater and model viewer, reads those files'
' versions, the platform and the update branch, and writes each result into that slot's shared
' SLOTn values through ByRef parameters. FOLDER_SCAN_AND_VERIFY is the entry point: it refuses to
' start while the T2 worker is alive, and otherwise runs the worker directly during startup or on
' a fresh thread. The worker scans the slots in order and can derive a profile folder per slot.
' Only after every slot is filled does it marshal the caption rebuild, SG_SCAN and the timer stop
' onto the form's thread, because those read the values just written. SG_SCAN then lists the app
' folder and those of slots 1 to 6 whose profile folder exists.
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "SIM SCAN ENGINE"

    ''' <summary>
    ''' Starts a sim scan of the twelve slots unless the last T2 worker is still running. During
    ''' startup the scan runs on the calling thread, as the module scan does.
    ''' </summary>
    Sub FOLDER_SCAN_AND_VERIFY()
        ' This is the only guard against overlapping scans. T2 must already hold a Thread object,
        ' and one that was never started or has finished reports IsAlive as False, so a new scan
        ' may begin.
        If T2.IsAlive = False Then
            ' APP_STARTUP is compared as text, so only the exact string "True" selects the
            ' synchronous path.
            If APP_STARTUP = "True" Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Starting Sim Scan Engine on Thread 00")
                FOLDER_SCAN_AND_VERIFY_MULTI_THREAD()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Starting Sim Scan Engine on Thread 02")
                ' The timer is reset and enabled before the worker starts. The worker turns it off
                ' again through the same delegate with False once it finishes.
                Timer_SCAN_RESET()
                Try
                    ' This method already writes HOME_LOG_TEXTBOX directly, so it runs on the
                    ' form's thread, where Invoke simply runs the delegate in place. A failure
                    ' here is only logged, and the worker still starts.
                    Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), True)
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
                End Try
                ' A new Thread is created each time because a Thread object cannot be started a
                ' second time after it has run to completion.
                T2 = New Threading.Thread(AddressOf FOLDER_SCAN_AND_VERIFY_MULTI_THREAD)
                T2.Start()
            End If
        Else
            ' A request that arrives mid-scan is dropped rather than queued. The caller must
            ' trigger another scan after this one ends.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Sim Scan Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub

    ''' <summary>
    ''' Worker of T2. For each slot it finds the launcher, updater and model viewer in the install
    ''' (kept relative, with a leading backslash), reads their file versions, the platform and the
    ''' branch, and sets the auto profile path when the slot's auto profile is on. It then rebuilds
    ''' the slot captions and re-applies the selected build on the form's thread.
    ''' </summary>
    Sub FOLDER_SCAN_AND_VERIFY_MULTI_THREAD()
        Try
            ' The worker cannot touch controls directly, so every UI write below goes through
            ' Invoke. On the startup path Invoke runs inline on the form's thread.
            Me.Invoke(New MethodInvoker(Sub() HOME_APP_STATUS.Text = "APP STATUS: SCANNING SIM BUILDS"))

            ' Each SLOT1_* value passed ByRef is overwritten by the call, first with "Not
            ' Detected" and then with whatever is found.
            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #01", SLOT1_BUILDPATH, SLOT1_LAUNCHER, SLOT1_BUILDVERSION, SLOT1_UPDATER, SLOT1_UPDATERVERSION, SLOT1_MODELVIEWER, SLOT1_MODELVIEWERVERSION, SLOT1_PLATFORM, SLOT1_BRANCH)
            ' The folder test repeats the one inside the slot scan. When the folder is missing,
            ' the slot's previous SG path and setting are left untouched instead of being
            ' replaced. And evaluates both operands, which has no side effect here.
            If SLOT01_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT1_BUILDPATH) Then
                SLOT1_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT1_BUILDPATH)
                ' The derived path is copied into the application setting so it matches the field.
                ' Nothing is saved to disk in this method.
                My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
            End If

            ' Slots 2 to 12 repeat the same two steps with their own fields. A change to one
            ' slot's handling has to be made in all twelve blocks to keep them consistent.
            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #02", SLOT2_BUILDPATH, SLOT2_LAUNCHER, SLOT2_BUILDVERSION, SLOT2_UPDATER, SLOT2_UPDATERVERSION, SLOT2_MODELVIEWER, SLOT2_MODELVIEWERVERSION, SLOT2_PLATFORM, SLOT2_BRANCH)
            If SLOT02_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT2_BUILDPATH) Then
                SLOT2_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT2_BUILDPATH)
                My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #03", SLOT3_BUILDPATH, SLOT3_LAUNCHER, SLOT3_BUILDVERSION, SLOT3_UPDATER, SLOT3_UPDATERVERSION, SLOT3_MODELVIEWER, SLOT3_MODELVIEWERVERSION, SLOT3_PLATFORM, SLOT3_BRANCH)
            If SLOT03_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT3_BUILDPATH) Then
                SLOT3_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT3_BUILDPATH)
                My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #04", SLOT4_BUILDPATH, SLOT4_LAUNCHER, SLOT4_BUILDVERSION, SLOT4_UPDATER, SLOT4_UPDATERVERSION, SLOT4_MODELVIEWER, SLOT4_MODELVIEWERVERSION, SLOT4_PLATFORM, SLOT4_BRANCH)
            If SLOT04_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT4_BUILDPATH) Then
                SLOT4_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT4_BUILDPATH)
                My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #05", SLOT5_BUILDPATH, SLOT5_LAUNCHER, SLOT5_BUILDVERSION, SLOT5_UPDATER, SLOT5_UPDATERVERSION, SLOT5_MODELVIEWER, SLOT5_MODELVIEWERVERSION, SLOT5_PLATFORM, SLOT5_BRANCH)
            If SLOT05_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT5_BUILDPATH) Then
                SLOT5_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT5_BUILDPATH)
                My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #06", SLOT6_BUILDPATH, SLOT6_LAUNCHER, SLOT6_BUILDVERSION, SLOT6_UPDATER, SLOT6_UPDATERVERSION, SLOT6_MODELVIEWER, SLOT6_MODELVIEWERVERSION, SLOT6_PLATFORM, SLOT6_BRANCH)
            If SLOT06_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT6_BUILDPATH) Then
                SLOT6_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT6_BUILDPATH)
                My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #07", SLOT7_BUILDPATH, SLOT7_LAUNCHER, SLOT7_BUILDVERSION, SLOT7_UPDATER, SLOT7_UPDATERVERSION, SLOT7_MODELVIEWER, SLOT7_MODELVIEWERVERSION, SLOT7_PLATFORM, SLOT7_BRANCH)
            If SLOT07_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT7_BUILDPATH) Then
                SLOT7_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT7_BUILDPATH)
                My.Settings.SLOT7_SG_PATH = SLOT7_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #08", SLOT8_BUILDPATH, SLOT8_LAUNCHER, SLOT8_BUILDVERSION, SLOT8_UPDATER, SLOT8_UPDATERVERSION, SLOT8_MODELVIEWER, SLOT8_MODELVIEWERVERSION, SLOT8_PLATFORM, SLOT8_BRANCH)
            If SLOT08_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT8_BUILDPATH) Then
                SLOT8_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT8_BUILDPATH)
                My.Settings.SLOT8_SG_PATH = SLOT8_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #09", SLOT9_BUILDPATH, SLOT9_LAUNCHER, SLOT9_BUILDVERSION, SLOT9_UPDATER, SLOT9_UPDATERVERSION, SLOT9_MODELVIEWER, SLOT9_MODELVIEWERVERSION, SLOT9_PLATFORM, SLOT9_BRANCH)
            If SLOT09_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT9_BUILDPATH) Then
                SLOT9_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT9_BUILDPATH)
                My.Settings.SLOT9_SG_PATH = SLOT9_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #10", SLOT10_BUILDPATH, SLOT10_LAUNCHER, SLOT10_BUILDVERSION, SLOT10_UPDATER, SLOT10_UPDATERVERSION, SLOT10_MODELVIEWER, SLOT10_MODELVIEWERVERSION, SLOT10_PLATFORM, SLOT10_BRANCH)
            If SLOT10_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT10_BUILDPATH) Then
                SLOT10_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT10_BUILDPATH)
                My.Settings.SLOT10_SG_PATH = SLOT10_SGPATH
            End If

            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #11", SLOT11_BUILDPATH, SLOT11_LAUNCHER, SLOT11_BUILDVERSION, SLOT11_UPDATER, SLOT11_UPDATERVERSION, SLOT11_MODELVIEWER, SLOT11_MODELVIEWERVERSION, SLOT11_PLATFORM, SLOT11_BRANCH)
            If SLOT11_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT11_BUILDPATH) Then
                SLOT11_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT11_BUILDPATH)
                My.Settings.SLOT11_SG_PATH = SLOT11_SGPATH
            End If

            ' Slot 12 is the last to be scanned. Everything after this reads the values all twelve
            ' slots have just written.
            FOLDER_SCAN_AND_VERIFY_SLOT("Slot #12", SLOT12_BUILDPATH, SLOT12_LAUNCHER, SLOT12_BUILDVERSION, SLOT12_UPDATER, SLOT12_UPDATERVERSION, SLOT12_MODELVIEWER, SLOT12_MODELVIEWERVERSION, SLOT12_PLATFORM, SLOT12_BRANCH)
            If SLOT12_AUTO_PROFILE = True And My.Computer.FileSystem.DirectoryExists(SLOT12_BUILDPATH) Then
                SLOT12_SGPATH = FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(SLOT12_BUILDPATH)
                My.Settings.SLOT12_SG_PATH = SLOT12_SGPATH
            End If

            ' The captions and the selected build are rebuilt on the thread that owns the form.
            Me.Invoke(New UPDATE_BUILDS(AddressOf UPDATE_BUILDS_Enable), True)
            ' SG_SCAN runs after the auto profile paths above are set, so its folder tests see the
            ' freshly derived SG paths.
            Me.Invoke(New MethodInvoker(AddressOf SG_SCAN))
            ' Every delegate here goes through Me.Invoke, so they run one after another, in this
            ' order, on the form's thread.
            Me.Invoke(New MethodInvoker(AddressOf BUILD_NAMES_UPDATE))
            ' This stops the timer enabled before T2 started. On the startup path it is called
            ' even though this code did not enable the timer.
            Me.Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), False)
            WORKER_LOG(CAT_SCN, "Sim Scan Complete")
            ' The status returns to idle only after all the UI updates above have been marshalled.
            ' An exception earlier in the Try leaves the scanning text in place.
            Me.Invoke(New MethodInvoker(Sub() HOME_APP_STATUS.Text = "APP STATUS: IDLE"))
        Catch ex As Exception When IsDisposed OrElse Not IsHandleCreated
            ' The window has closed, so the last Invoke found no handle: T2 ends with no more writes.
        End Try
    End Sub

    ''' <summary>
    ''' Fills one slot's detected values. Everything starts as "Not Detected", so a slot whose
    ''' install folder is missing keeps that marker everywhere.
    ''' </summary>
    Private Sub FOLDER_SCAN_AND_VERIFY_SLOT(SLOT_NAME As String, BUILDPATH As String, ByRef LAUNCHER As String, ByRef BUILDVERSION As String,
                                            ByRef UPDATER As String, ByRef UPDATERVERSION As String, ByRef MODELVIEWER As String,
                                            ByRef MODELVIEWERVERSION As String, ByRef PLATFORM As String, ByRef BRANCH As String)
        ' Every output is reset first, so no value from a previous scan of this slot can survive a
        ' path change or a removed file.
        LAUNCHER = "Not Detected" : BUILDVERSION = "Not Detected" : UPDATER = "Not Detected" : UPDATERVERSION = "Not Detected"
        MODELVIEWER = "Not Detected" : MODELVIEWERVERSION = "Not Detected" : PLATFORM = "Not Detected" : BRANCH = "Not Detected"

        ' An unset slot holding an empty path fails this test too, because DirectoryExists returns
        ' False for an empty string. Such a slot therefore keeps all eight markers.
        If Not My.Computer.FileSystem.DirectoryExists(BUILDPATH) Then
            WORKER_LOG(CAT_SKP, SLOT_NAME & " Build Path Not Configured, Skipping")
            Exit Sub
        End If
        WORKER_LOG(CAT_SCN, "Scanning " & SLOT_NAME)

        ' Same probe order as the launch code: DCS.exe, MAC.exe, DCS_server.exe.
        If My.Computer.FileSystem.FileExists(BUILDPATH & "\bin\DCS.exe") Then
            ' Paths are stored relative to the install with a leading backslash, so plain
            ' concatenation builds the full path. For example, an install at C:\Games\Sim gives
            ' C:\Games\Sim\bin\… for the version read.
            LAUNCHER = "\bin\DCS.exe" : PLATFORM = "DCS World"
        ElseIf My.Computer.FileSystem.FileExists(BUILDPATH & "\bin\MAC.exe") Then
            LAUNCHER = "\bin\MAC.exe" : PLATFORM = "MAC"
        ElseIf My.Computer.FileSystem.FileExists(BUILDPATH & "\bin\DCS_server.exe") Then
            LAUNCHER = "\bin\DCS_server.exe" : PLATFORM = "DCS Server"
        End If
        ' The marker string doubles as the "nothing found" test. Any change to "Not Detected" must
        ' be made in these comparisons as well.
        If LAUNCHER <> "Not Detected" Then
            ' The same version helper is used for all three executables in this method.
            BUILDVERSION = GetUpdaterVersionInfo(BUILDPATH & LAUNCHER)
            WORKER_LOG(CAT_NFO, "ED Sim Detected: " & BUILDVERSION)
        Else
            WORKER_LOG(CAT_ERR, "ED Sim Not Detected")
        End If

        ' The updater is probed on its own, so a slot can report an updater and its version even
        ' when no launcher was found.
        If My.Computer.FileSystem.FileExists(BUILDPATH & "\bin\DCS_updater.exe") Then
            UPDATER = "\bin\DCS_updater.exe"
            UPDATERVERSION = GetUpdaterVersionInfo(BUILDPATH & UPDATER)
            WORKER_LOG(CAT_NFO, "ED Updater Detected: " & UPDATERVERSION)
        Else
            WORKER_LOG(CAT_ERR, "ED Updater Not Detected")
        End If

        ' The ModelViewer2 file is tried first and wins when both viewer files are present.
        If My.Computer.FileSystem.FileExists(BUILDPATH & "\bin\ModelViewer2.exe") Then
            MODELVIEWER = "\bin\ModelViewer2.exe"
        ElseIf My.Computer.FileSystem.FileExists(BUILDPATH & "\bin\ModelViewer.exe") Then
            MODELVIEWER = "\bin\ModelViewer.exe"
        End If
        ' Unlike the launcher and updater, a missing viewer is not logged. It only keeps the
        ' marker.
        If MODELVIEWER <> "Not Detected" Then
            MODELVIEWERVERSION = GetUpdaterVersionInfo(BUILDPATH & MODELVIEWER)
            WORKER_LOG(CAT_NFO, "ED ModelViewer Detected: " & MODELVIEWERVERSION)
        End If

        ' The updater keeps the install's branch in autoupdate.cfg ("branch": "openbeta",
        ' "dcs_server.release", ...). Server branches carry "Dedicated Server", which the slot menus test.
        If My.Computer.FileSystem.FileExists(BUILDPATH & "\autoupdate.cfg") Then
            Try
                ' A file that is not valid JSON, or a branch value that cannot become a string,
                ' throws here and lands in the Catch with BRANCH still "Not Detected". A missing
                ' "branch" key gives an empty result, which falls to Case Else and also keeps the
                ' marker.
                Dim CFG_BRANCH As String = CStr(JObject.Parse(My.Computer.FileSystem.ReadAllText(BUILDPATH & "\autoupdate.cfg"))("branch"))
                Select Case CFG_BRANCH
                    Case "release" : BRANCH = "Release Branch"
                    Case "openbeta" : BRANCH = "Open Beta Branch"
                    Case "openalpha" : BRANCH = "Open Alpha Branch"
                    Case "dcs_server.release" : BRANCH = "Release Branch Dedicated Server"
                    Case "dcs_server.openbeta" : BRANCH = "Open Beta Branch Dedicated Server"
                    ' Any unrecognised branch is shown exactly as written in the file. For
                    ' example, "mybranch" is displayed as mybranch, with no suffix.
                    Case Else : If CFG_BRANCH <> "" Then BRANCH = CFG_BRANCH
                End Select
                ' The log line is written even when the branch stayed "Not Detected".
                WORKER_LOG(CAT_NFO, "Branch Detected: " & BRANCH)
            Catch ex As Exception
                WORKER_LOG(CAT_ERR, "Unable to Read Branch")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The profile folder the sim uses for an install: Saved Games\DCS, or Saved Games\DCS.variant
    ''' when the install has a dcs_variant.txt.
    ''' </summary>
    Private Function FOLDER_SCAN_AND_VERIFY_AUTO_PROFILE(BUILDPATH As String) As String
        ' An empty suffix means an install with no variant file maps to the base profile folder.
        Dim VARIANT_NAME As String = ""
        If My.Computer.FileSystem.FileExists(BUILDPATH & "\dcs_variant.txt") Then
            ' Trim removes surrounding spaces and line breaks, so a file holding "beta" followed
            ' by a newline gives the suffix ".beta". A blank file gives a lone "." suffix.
            VARIANT_NAME = "." & My.Computer.FileSystem.ReadAllText(BUILDPATH & "\dcs_variant.txt").Trim()
        End If
        ' The returned folder is not checked for existence here. SG_SCAN performs that test before
        ' listing a slot.
        Return USER_PROFILE_DEF_PATH & "\Saved Games\DCS" & VARIANT_NAME
    End Function

    ''' <summary>
    ''' Rebuilds the slot captions from the SLOTn fields already in memory; nothing is scanned here.
    ''' The compact window's captions are rebuilt by SET_THEME_MINI.
    ''' </summary>
    Sub FOLDER_SCAN_AND_VERIFY_UPDATE_BUILDS()
        ' Each caption has six lines: the build name, then indented lines for status, platform and
        ' branch, versions, install path, and SG path. A slot that was skipped shows "Not
        ' Detected" in its platform, branch and version fields. This touches controls, so it must
        ' run on the form's thread.
        HOME_SLOT1_BUTTON.Text = "   " & SLOT1_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT1_STATUS & ", Updater Status: " & SLOT1_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT1_PLATFORM & ", Branch: " & SLOT1_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT1_BUILDVERSION & ", Updater Version : " & SLOT1_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT1_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT1_SGPATH
        HOME_SLOT2_BUTTON.Text = "   " & SLOT2_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT2_STATUS & ", Updater Status: " & SLOT2_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT2_PLATFORM & ", Branch: " & SLOT2_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT2_BUILDVERSION & ", Updater Version : " & SLOT2_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT2_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT2_SGPATH
        HOME_SLOT3_BUTTON.Text = "   " & SLOT3_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT3_STATUS & ", Updater Status: " & SLOT3_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT3_PLATFORM & ", Branch: " & SLOT3_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT3_BUILDVERSION & ", Updater Version : " & SLOT3_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT3_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT3_SGPATH
        HOME_SLOT4_BUTTON.Text = "   " & SLOT4_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT4_STATUS & ", Updater Status: " & SLOT4_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT4_PLATFORM & ", Branch: " & SLOT4_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT4_BUILDVERSION & ", Updater Version : " & SLOT4_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT4_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT4_SGPATH
        HOME_SLOT5_BUTTON.Text = "   " & SLOT5_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT5_STATUS & ", Updater Status: " & SLOT5_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT5_PLATFORM & ", Branch: " & SLOT5_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT5_BUILDVERSION & ", Updater Version : " & SLOT5_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT5_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT5_SGPATH
        HOME_SLOT6_BUTTON.Text = "   " & SLOT6_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT6_STATUS & ", Updater Status: " & SLOT6_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT6_PLATFORM & ", Branch: " & SLOT6_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT6_BUILDVERSION & ", Updater Version : " & SLOT6_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT6_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT6_SGPATH
        HOME_SLOT7_BUTTON.Text = "   " & SLOT7_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT7_STATUS & ", Updater Status: " & SLOT7_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT7_PLATFORM & ", Branch: " & SLOT7_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT7_BUILDVERSION & ", Updater Version : " & SLOT7_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT7_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT7_SGPATH
        HOME_SLOT8_BUTTON.Text = "   " & SLOT8_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT8_STATUS & ", Updater Status: " & SLOT8_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT8_PLATFORM & ", Branch: " & SLOT8_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT8_BUILDVERSION & ", Updater Version : " & SLOT8_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT8_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT8_SGPATH
        HOME_SLOT9_BUTTON.Text = "   " & SLOT9_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT9_STATUS & ", Updater Status: " & SLOT9_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT9_PLATFORM & ", Branch: " & SLOT9_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT9_BUILDVERSION & ", Updater Version : " & SLOT9_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT9_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT9_SGPATH
        HOME_SLOT10_BUTTON.Text = "   " & SLOT10_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT10_STATUS & ", Updater Status: " & SLOT10_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT10_PLATFORM & ", Branch: " & SLOT10_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT10_BUILDVERSION & ", Updater Version : " & SLOT10_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT10_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT10_SGPATH
        HOME_SLOT11_BUTTON.Text = "   " & SLOT11_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT11_STATUS & ", Updater Status: " & SLOT11_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT11_PLATFORM & ", Branch: " & SLOT11_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT11_BUILDVERSION & ", Updater Version : " & SLOT11_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT11_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT11_SGPATH
        HOME_SLOT12_BUTTON.Text = "   " & SLOT12_BUILDNAME & Environment.NewLine & "      Sim Status: " & SLOT12_STATUS & ", Updater Status: " & SLOT12_UPDATER_STATUS & Environment.NewLine & "      Platform: " & SLOT12_PLATFORM & ", Branch: " & SLOT12_BRANCH & Environment.NewLine & "      Sim Version : " & SLOT12_BUILDVERSION & ", Updater Version : " & SLOT12_UPDATERVERSION & Environment.NewLine & "      Sim Path: " & SLOT12_BUILDPATH & Environment.NewLine & "      SG Path: " & SLOT12_SGPATH
        ' The compact window is themed last, after all twelve full captions have been rebuilt from
        ' the same fields.
        SET_THEME_MINI()
    End Sub

#End Region

    ''' <summary>
    ''' Fills the build management tab's config source and destination lists: the app folder
    ''' first, then slots 1 to 6 whose Saved Games folder exists, by build name (the names the
    ''' copy, backup and delete handlers look up).
    ''' </summary>
    Private Sub SG_SCAN()
        ' Both lists are cleared first, so repeated scans do not stack duplicate entries.
        BUILD_MANAGEMENT_SOURCE_COMBOBOX.Items.Clear()
        BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Items.Clear()
        ' The app entry is listed only when its folder exists, and it always comes before any slot
        ' entries.
        If My.Computer.FileSystem.DirectoryExists(USER_PROFILE_APP_PATH) Then
            BUILD_MANAGEMENT_SOURCE_COMBOBOX.Items.Add("ED Updater Utility")
            BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Items.Add("ED Updater Utility")
        End If
        ' Only slots 1 to 6 are offered here. Each pair holds the SG path at index 0 and the build
        ' name at index 1.
        For Each SLOT In {New String() {SLOT1_SGPATH, SLOT1_BUILDNAME}, New String() {SLOT2_SGPATH, SLOT2_BUILDNAME},
                          New String() {SLOT3_SGPATH, SLOT3_BUILDNAME}, New String() {SLOT4_SGPATH, SLOT4_BUILDNAME},
                          New String() {SLOT5_SGPATH, SLOT5_BUILDNAME}, New String() {SLOT6_SGPATH, SLOT6_BUILDNAME}}
            ' A slot with an empty or missing SG folder is left out. Two slots with the same build
            ' name both appear, because Items.Add does not remove duplicates.
            If My.Computer.FileSystem.DirectoryExists(SLOT(0)) Then
                BUILD_MANAGEMENT_SOURCE_COMBOBOX.Items.Add(SLOT(1))
                BUILD_MANAGEMENT_DESTINATION_COMBOBOX.Items.Add(SLOT(1))
            End If
        Next
    End Sub

End Class
