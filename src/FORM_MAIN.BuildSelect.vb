' Holds the part of the main form that switches the active build to the slot checked in the builds
' menu. BUILD_SELECT reads the checked slot's SLOTn_ fields into locals. It then writes them into
' the form's shared SELECTED_ fields, the BUILD_SELECTED flag, DCS_MAC and the size totals, which
' other parts of the form read afterwards. Each later feature (preset buttons, preset editor,
' server editor, logbook, charts) is switched on or off from what is found on disk. The call ends
' in one of two paths: NoBuildSelected with the no-data helpers, or the module version check
' followed by the module scan. BUILD_SELECT_MULTI_THREAD has an empty body.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "BUILD SELECT"

    ''' <summary>
    ''' Applies whichever build slot is checked in BUILDS_MENU. It copies that slot's SLOTn_ fields
    ''' into the SELECTED_ fields, probes the launcher, updater and model viewer (each becomes an
    ''' absolute path only when its file exists), sets the multi-threading toggle, probes the saved
    ''' games folder for presets, server settings and logbook, then zeroes the size totals and
    ''' reruns the scans. Only a launcher found on disk sets BUILD_SELECTED to "True"; with none, or
    ''' with no slot checked, the form ends in the no-build state.
    ''' </summary>
    Sub BUILD_SELECT()
        ' The flag is a string, not a Boolean, and is reset before anything else. A selection from
        ' an earlier call therefore never survives; only the launcher check further down can set
        ' it back to "True".
        BUILD_SELECTED = "False"
        ' Each log line is built from the same prefix, CUR_DATE & TIME & a category tag. The tag
        ' is CAT_APP, CAT_NFO, CAT_ERR, CAT_CHK, CAT_WRN or CAT_USI, and the message follows it.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning For Build Selection")

        ' The first checked slot wins; SLOTn_BUILD_SELECT leaves exactly one checked.
        Dim SLOT_NUMBER As Integer = 0
        ' The ElseIf chain stops at the first checked item, so slot 1 beats slot 5 if both were
        ' ever checked. With none checked, SLOT_NUMBER stays 0 and the whole selection block below
        ' is skipped.
        If BUILDS_MENU_SLOT_01.Checked = True Then
            SLOT_NUMBER = 1
        ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
            SLOT_NUMBER = 2
        ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
            SLOT_NUMBER = 3
        ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
            SLOT_NUMBER = 4
        ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
            SLOT_NUMBER = 5
        ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
            SLOT_NUMBER = 6
        ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
            SLOT_NUMBER = 7
        ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
            SLOT_NUMBER = 8
        ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
            SLOT_NUMBER = 9
        ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
            SLOT_NUMBER = 10
        ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
            SLOT_NUMBER = 11
        ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
            SLOT_NUMBER = 12
        End If

        ' These locals are assigned only inside the Select Case. When SLOT_NUMBER is 0 they stay
        ' unassigned, but every read of them sits inside the SLOT_NUMBER > 0 block.
        Dim SLOT_BUILDNAME, SLOT_BUILDPATH, SLOT_BUILDVERSION, SLOT_SGPATH, SLOT_LAUNCHER, SLOT_UPDATER, SLOT_MODELVIEWER As String
        Dim SLOT_PLATFORM, SLOT_UPDATERVERSION, SLOT_MODELVIEWERVERSION, SLOT_MT_MODE, SLOT_SETPRESET, SLOT_PARAMS As String
        Dim SLOT_PRESET01_NAME, SLOT_PRESET02_NAME, SLOT_PRESET03_NAME, SLOT_PRESET04_NAME, SLOT_PRESET05_NAME, SLOT_PRESETVR_NAME As String
        ' Typed Object because it takes SLOTn_LOCAL_SOURCE_PATH as it is and passes it on
        ' unchanged to SELECTED_LOCAL_SOURCE.
        Dim SLOT_LOCAL_SOURCE_PATH As Object = Nothing
        ' Holds the home-tab button of the chosen slot. Its Top is used to place the highlight
        ' bars, so it must be set in every Case.
        Dim SLOT_BUTTON As Button = Nothing

        ' All twelve cases copy the same set of values from slot n. The preset names and launch
        ' parameters use a two-digit prefix (SLOT01_PRESET01_NAME, SLOT01_PARAMS), while the other
        ' fields use SLOT1_. Adding a per-slot value means adding it to all twelve cases.
        Select Case SLOT_NUMBER
            Case 1
                SLOT_BUILDNAME = SLOT1_BUILDNAME : SLOT_BUILDPATH = SLOT1_BUILDPATH : SLOT_BUILDVERSION = SLOT1_BUILDVERSION : SLOT_SGPATH = SLOT1_SGPATH
                SLOT_LAUNCHER = SLOT1_LAUNCHER : SLOT_UPDATER = SLOT1_UPDATER : SLOT_MODELVIEWER = SLOT1_MODELVIEWER : SLOT_PLATFORM = SLOT1_PLATFORM
                SLOT_UPDATERVERSION = SLOT1_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT1_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT1_MT_MODE
                SLOT_SETPRESET = SLOT1_SETPRESET : SLOT_PARAMS = SLOT01_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT1_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT01_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT01_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT01_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT01_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT01_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT01_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT1_BUTTON
            Case 2
                SLOT_BUILDNAME = SLOT2_BUILDNAME : SLOT_BUILDPATH = SLOT2_BUILDPATH : SLOT_BUILDVERSION = SLOT2_BUILDVERSION : SLOT_SGPATH = SLOT2_SGPATH
                SLOT_LAUNCHER = SLOT2_LAUNCHER : SLOT_UPDATER = SLOT2_UPDATER : SLOT_MODELVIEWER = SLOT2_MODELVIEWER : SLOT_PLATFORM = SLOT2_PLATFORM
                SLOT_UPDATERVERSION = SLOT2_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT2_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT2_MT_MODE
                SLOT_SETPRESET = SLOT2_SETPRESET : SLOT_PARAMS = SLOT02_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT2_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT02_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT02_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT02_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT02_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT02_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT02_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT2_BUTTON
            Case 3
                SLOT_BUILDNAME = SLOT3_BUILDNAME : SLOT_BUILDPATH = SLOT3_BUILDPATH : SLOT_BUILDVERSION = SLOT3_BUILDVERSION : SLOT_SGPATH = SLOT3_SGPATH
                SLOT_LAUNCHER = SLOT3_LAUNCHER : SLOT_UPDATER = SLOT3_UPDATER : SLOT_MODELVIEWER = SLOT3_MODELVIEWER : SLOT_PLATFORM = SLOT3_PLATFORM
                SLOT_UPDATERVERSION = SLOT3_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT3_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT3_MT_MODE
                SLOT_SETPRESET = SLOT3_SETPRESET : SLOT_PARAMS = SLOT03_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT3_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT03_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT03_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT03_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT03_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT03_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT03_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT3_BUTTON
            Case 4
                SLOT_BUILDNAME = SLOT4_BUILDNAME : SLOT_BUILDPATH = SLOT4_BUILDPATH : SLOT_BUILDVERSION = SLOT4_BUILDVERSION : SLOT_SGPATH = SLOT4_SGPATH
                SLOT_LAUNCHER = SLOT4_LAUNCHER : SLOT_UPDATER = SLOT4_UPDATER : SLOT_MODELVIEWER = SLOT4_MODELVIEWER : SLOT_PLATFORM = SLOT4_PLATFORM
                SLOT_UPDATERVERSION = SLOT4_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT4_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT4_MT_MODE
                SLOT_SETPRESET = SLOT4_SETPRESET : SLOT_PARAMS = SLOT04_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT4_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT04_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT04_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT04_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT04_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT04_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT04_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT4_BUTTON
            Case 5
                SLOT_BUILDNAME = SLOT5_BUILDNAME : SLOT_BUILDPATH = SLOT5_BUILDPATH : SLOT_BUILDVERSION = SLOT5_BUILDVERSION : SLOT_SGPATH = SLOT5_SGPATH
                SLOT_LAUNCHER = SLOT5_LAUNCHER : SLOT_UPDATER = SLOT5_UPDATER : SLOT_MODELVIEWER = SLOT5_MODELVIEWER : SLOT_PLATFORM = SLOT5_PLATFORM
                SLOT_UPDATERVERSION = SLOT5_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT5_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT5_MT_MODE
                SLOT_SETPRESET = SLOT5_SETPRESET : SLOT_PARAMS = SLOT05_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT5_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT05_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT05_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT05_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT05_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT05_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT05_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT5_BUTTON
            Case 6
                SLOT_BUILDNAME = SLOT6_BUILDNAME : SLOT_BUILDPATH = SLOT6_BUILDPATH : SLOT_BUILDVERSION = SLOT6_BUILDVERSION : SLOT_SGPATH = SLOT6_SGPATH
                SLOT_LAUNCHER = SLOT6_LAUNCHER : SLOT_UPDATER = SLOT6_UPDATER : SLOT_MODELVIEWER = SLOT6_MODELVIEWER : SLOT_PLATFORM = SLOT6_PLATFORM
                SLOT_UPDATERVERSION = SLOT6_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT6_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT6_MT_MODE
                SLOT_SETPRESET = SLOT6_SETPRESET : SLOT_PARAMS = SLOT06_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT6_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT06_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT06_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT06_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT06_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT06_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT06_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT6_BUTTON
            Case 7
                SLOT_BUILDNAME = SLOT7_BUILDNAME : SLOT_BUILDPATH = SLOT7_BUILDPATH : SLOT_BUILDVERSION = SLOT7_BUILDVERSION : SLOT_SGPATH = SLOT7_SGPATH
                SLOT_LAUNCHER = SLOT7_LAUNCHER : SLOT_UPDATER = SLOT7_UPDATER : SLOT_MODELVIEWER = SLOT7_MODELVIEWER : SLOT_PLATFORM = SLOT7_PLATFORM
                SLOT_UPDATERVERSION = SLOT7_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT7_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT7_MT_MODE
                SLOT_SETPRESET = SLOT7_SETPRESET : SLOT_PARAMS = SLOT07_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT7_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT07_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT07_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT07_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT07_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT07_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT07_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT7_BUTTON
            Case 8
                SLOT_BUILDNAME = SLOT8_BUILDNAME : SLOT_BUILDPATH = SLOT8_BUILDPATH : SLOT_BUILDVERSION = SLOT8_BUILDVERSION : SLOT_SGPATH = SLOT8_SGPATH
                SLOT_LAUNCHER = SLOT8_LAUNCHER : SLOT_UPDATER = SLOT8_UPDATER : SLOT_MODELVIEWER = SLOT8_MODELVIEWER : SLOT_PLATFORM = SLOT8_PLATFORM
                SLOT_UPDATERVERSION = SLOT8_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT8_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT8_MT_MODE
                SLOT_SETPRESET = SLOT8_SETPRESET : SLOT_PARAMS = SLOT08_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT8_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT08_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT08_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT08_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT08_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT08_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT08_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT8_BUTTON
            Case 9
                SLOT_BUILDNAME = SLOT9_BUILDNAME : SLOT_BUILDPATH = SLOT9_BUILDPATH : SLOT_BUILDVERSION = SLOT9_BUILDVERSION : SLOT_SGPATH = SLOT9_SGPATH
                SLOT_LAUNCHER = SLOT9_LAUNCHER : SLOT_UPDATER = SLOT9_UPDATER : SLOT_MODELVIEWER = SLOT9_MODELVIEWER : SLOT_PLATFORM = SLOT9_PLATFORM
                SLOT_UPDATERVERSION = SLOT9_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT9_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT9_MT_MODE
                SLOT_SETPRESET = SLOT9_SETPRESET : SLOT_PARAMS = SLOT09_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT9_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT09_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT09_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT09_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT09_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT09_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT09_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT9_BUTTON
            Case 10
                SLOT_BUILDNAME = SLOT10_BUILDNAME : SLOT_BUILDPATH = SLOT10_BUILDPATH : SLOT_BUILDVERSION = SLOT10_BUILDVERSION : SLOT_SGPATH = SLOT10_SGPATH
                SLOT_LAUNCHER = SLOT10_LAUNCHER : SLOT_UPDATER = SLOT10_UPDATER : SLOT_MODELVIEWER = SLOT10_MODELVIEWER : SLOT_PLATFORM = SLOT10_PLATFORM
                SLOT_UPDATERVERSION = SLOT10_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT10_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT10_MT_MODE
                SLOT_SETPRESET = SLOT10_SETPRESET : SLOT_PARAMS = SLOT10_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT10_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT10_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT10_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT10_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT10_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT10_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT10_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT10_BUTTON
            Case 11
                SLOT_BUILDNAME = SLOT11_BUILDNAME : SLOT_BUILDPATH = SLOT11_BUILDPATH : SLOT_BUILDVERSION = SLOT11_BUILDVERSION : SLOT_SGPATH = SLOT11_SGPATH
                SLOT_LAUNCHER = SLOT11_LAUNCHER : SLOT_UPDATER = SLOT11_UPDATER : SLOT_MODELVIEWER = SLOT11_MODELVIEWER : SLOT_PLATFORM = SLOT11_PLATFORM
                SLOT_UPDATERVERSION = SLOT11_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT11_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT11_MT_MODE
                SLOT_SETPRESET = SLOT11_SETPRESET : SLOT_PARAMS = SLOT11_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT11_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT11_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT11_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT11_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT11_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT11_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT11_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT11_BUTTON
            Case 12
                SLOT_BUILDNAME = SLOT12_BUILDNAME : SLOT_BUILDPATH = SLOT12_BUILDPATH : SLOT_BUILDVERSION = SLOT12_BUILDVERSION : SLOT_SGPATH = SLOT12_SGPATH
                SLOT_LAUNCHER = SLOT12_LAUNCHER : SLOT_UPDATER = SLOT12_UPDATER : SLOT_MODELVIEWER = SLOT12_MODELVIEWER : SLOT_PLATFORM = SLOT12_PLATFORM
                SLOT_UPDATERVERSION = SLOT12_UPDATERVERSION : SLOT_MODELVIEWERVERSION = SLOT12_MODELVIEWERVERSION : SLOT_MT_MODE = SLOT12_MT_MODE
                SLOT_SETPRESET = SLOT12_SETPRESET : SLOT_PARAMS = SLOT12_PARAMS : SLOT_LOCAL_SOURCE_PATH = SLOT12_LOCAL_SOURCE_PATH
                SLOT_PRESET01_NAME = SLOT12_PRESET01_NAME : SLOT_PRESET02_NAME = SLOT12_PRESET02_NAME : SLOT_PRESET03_NAME = SLOT12_PRESET03_NAME
                SLOT_PRESET04_NAME = SLOT12_PRESET04_NAME : SLOT_PRESET05_NAME = SLOT12_PRESET05_NAME : SLOT_PRESETVR_NAME = SLOT12_PRESETVR_NAME
                SLOT_BUTTON = HOME_SLOT12_BUTTON
        End Select

        ' Everything up to the icon choice happens only for a checked slot. With SLOT_NUMBER 0,
        ' the highlight bars, SELECTED_ fields, editors and charts are left as they were, and the
        ' end of the method takes the no-build path.
        If SLOT_NUMBER > 0 Then
            ' Slots 1 to 6 sit on the client tab and 7 to 12 on the server tab; the bars of that
            ' tab are lined up with the slot button and the other tab's bars are hidden.
            If SLOT_NUMBER <= 6 Then
                ' The bars are placed 2 pixels above the button: a button with Top 120 puts both
                ' client bars at 118.
                HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Top = SLOT_BUTTON.Top - 2
                HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Top = SLOT_BUTTON.Top - 2
                HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Visible = True
                HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Visible = True
                HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Visible = False
                HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Visible = False
            Else
                ' Same 2-pixel offset as the client bars, applied to the server-tab pair. For
                ' example, slot 9's button at Top 200 puts these bars at 198.
                HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Top = SLOT_BUTTON.Top - 2
                HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Top = SLOT_BUTTON.Top - 2
                HOME_BUILD_HIGHLIGHT_LEFT_SERVER.Visible = True
                HOME_BUILD_HIGHLIGHT_RIGHT_SERVER.Visible = True
                HOME_BUILD_HIGHLIGHT_LEFT_CLIENT.Visible = False
                HOME_BUILD_HIGHLIGHT_RIGHT_CLIENT.Visible = False
            End If

            ' SELECTED_LAUNCHER, SELECTED_UPDATER and SELECTED_MODELVIEWER first get the slot's
            ' relative values; each is replaced by the full path only if its file is found below.
            SELECTED_BUILDPATH = SLOT_BUILDPATH
            ' Cleared on every selection so a version from the previous slot cannot remain. It is
            ' filled again only inside the launcher-found branch.
            SELECTED_BUILDVERS = Nothing
            SELECTED_SAVEGPATH = SLOT_SGPATH
            SELECTED_LAUNCHER = SLOT_LAUNCHER
            SELECTED_UPDATER = SLOT_UPDATER
            SELECTED_MODELVIEWER = SLOT_MODELVIEWER
            SELECTED_PLATFORM = SLOT_PLATFORM
            ' SELECTED_LOCAL_SOURCE takes the slot's Object value without any conversion or
            ' existence check.
            SELECTED_LOCAL_SOURCE = SLOT_LOCAL_SOURCE_PATH
            SELECTED_LAUNCHER_PARAMS = SLOT_PARAMS
            ' The name and version shown on the home tab and tray menu come from the slot, whether
            ' or not the launcher exists. The tray version text is overwritten with "Not Detected"
            ' a few lines on when the launcher is missing.
            HOME_BUILDS.Text = "Selected Build: " & SLOT_BUILDNAME & " (" & SLOT_BUILDVERSION & ")"
            SYSTEM_TRAY_SELECTED_BUILD.Text = "SELECTED BUILD: " & SLOT_BUILDNAME
            SYSTEM_TRAY_SELECTED_BUILD_VERSION.Text = "SELECTED BUILD VERSION: " & SLOT_BUILDVERSION
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SLOT_BUILDNAME & " Build Selected")

            ' CHECK_LOCALIZATION reads <build>\Config\lang.cfg and throws when it is missing.
            Try
                ' The Catch handles any exception from CHECK_LOCALIZATION by showing "N/A" and
                ' "Not Detected" in the locale labels, so a failure there never stops the rest of
                ' the selection.
                CHECK_LOCALIZATION()
            Catch ex As Exception
                ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "N/A"
                ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Not Detected"
            End Try

            ' The slot values carry their own leading backslash: "D:\Sim" & "\bin\DCS.exe".
            If My.Computer.FileSystem.FileExists(SLOT_BUILDPATH & SLOT_LAUNCHER) Then
                ' The version logged and stored here is the one saved with the slot, not one read
                ' from the launcher file.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Detected: " & SLOT_BUILDVERSION)
                SELECTED_LAUNCHER = SLOT_BUILDPATH & SLOT_LAUNCHER
                ' The version is kept only with its launcher: the editors parse it, and Nothing
                ' reads as 0.0.0.0 there while "Not Detected" throws.
                SELECTED_BUILDVERS = SLOT_BUILDVERSION
                ' Only this launcher check marks a build as selected.
                BUILD_SELECTED = "True"
                ' Both launch buttons are made visible only here. The not-found branch does not
                ' hide them; the no-build path at the end of the method runs NoBuildSelected
                ' instead.
                HOME_LAUNCH.Visible = True
                FORM_MINI.MINI_HOME_LAUNCH_BUTTON.Visible = True
            Else
                ' Only the tray version label changes here. The home-tab text set above keeps the
                ' slot's version, and SELECTED_LAUNCHER keeps the slot's relative value.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Sim Not Detected")
                SYSTEM_TRAY_SELECTED_BUILD_VERSION.Text = "SELECTED BUILD VERSION: Not Detected"
            End If
            ' DCS_MAC is decided from the slot's stored launcher value alone, whether or not that
            ' file exists. It must match "\bin\MAC.exe" exactly, using VB's default string
            ' comparison. The flag picks the launch icon near the end of the method.
            If SLOT_LAUNCHER = "\bin\MAC.exe" Then
                DCS_MAC = True
            Else
                DCS_MAC = False
            End If

            ' Like the launcher, a missing updater leaves SELECTED_UPDATER holding the slot's
            ' relative value, for example "\bin\Updater.exe" rather than a full path. Its absence
            ' does not affect BUILD_SELECTED.
            If My.Computer.FileSystem.FileExists(SLOT_BUILDPATH & SLOT_UPDATER) Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Detected: " & SLOT_UPDATERVERSION)
                SELECTED_UPDATER = SLOT_BUILDPATH & SLOT_UPDATER
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Not Detected")
            End If
            ' The model viewer is probed the same way. A missing file only logs an error and
            ' leaves SELECTED_MODELVIEWER relative.
            If My.Computer.FileSystem.FileExists(SLOT_BUILDPATH & SLOT_MODELVIEWER) Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED ModelViewer Detected: " & SLOT_MODELVIEWERVERSION)
                SELECTED_MODELVIEWER = SLOT_BUILDPATH & SLOT_MODELVIEWER
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer Not Detected")
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For MT Binaries")
            ' Multi-threading counts as available only when bin-mt\DCS.exe exists. "Enabled" and
            ' "Not Set" both switch the toggle on; the Tag records that the binaries exist.
            If My.Computer.FileSystem.FileExists(SLOT_BUILDPATH & "\bin-mt\DCS.exe") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Detected")
                ' The Tag is set in both branches before the check state, so it always describes
                ' the current build's binaries rather than the previous one's.
                HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED"
                ' Any stored value other than "Enabled" or "Not Set", such as "Disabled" or an
                ' empty string, turns the toggle off while the binaries are present.
                If SLOT_MT_MODE = "Enabled" Or SLOT_MT_MODE = "Not Set" Then
                    HOME_MT_MODE_TOGGLE.Checked = True
                    HOME_MT_MODE_TOGGLE.Text = "Multi-Threading : ON "
                Else
                    HOME_MT_MODE_TOGGLE.Checked = False
                    HOME_MT_MODE_TOGGLE.Text = "Multi-Threading : OFF"
                End If
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Not Detected")
                ' Without the binaries the toggle is forced off whatever the slot's stored mode
                ' says.
                HOME_MT_MODE_TOGGLE.Tag = "MT_DISABLED"
                HOME_MT_MODE_TOGGLE.Checked = False
                HOME_MT_MODE_TOGGLE.Text = "Multi-Threading : N/A "
            End If
            ' The mini form copies the text and check state after both branches have set them, so
            ' it always mirrors the home toggle for this build.
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.Text = HOME_MT_MODE_TOGGLE.Text
            FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.CheckState = HOME_MT_MODE_TOGGLE.CheckState

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Saved Games")
            ' Saved games count as present only if the Config subfolder exists.
            If My.Computer.FileSystem.DirectoryExists(SLOT_SGPATH & "\Config") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Detected")
                ' The advanced launch scan runs only when the saved games Config folder exists. It
                ' runs before the preset texts and editors are set.
                ADV_LAUNCH_SCAN()
                ' The buttons and the menu items show this slot's preset names.
                HOME_PRESET_01.Text = SLOT_PRESET01_NAME
                HOME_PRESET_02.Text = SLOT_PRESET02_NAME
                HOME_PRESET_03.Text = SLOT_PRESET03_NAME
                HOME_PRESET_04.Text = SLOT_PRESET04_NAME
                HOME_PRESET_05.Text = SLOT_PRESET05_NAME
                HOME_PRESET_VR.Text = SLOT_PRESETVR_NAME
                PRESETS_MENU_PRESET_01.Text = SLOT_PRESET01_NAME
                PRESETS_MENU_PRESET_02.Text = SLOT_PRESET02_NAME
                PRESETS_MENU_PRESET_03.Text = SLOT_PRESET03_NAME
                PRESETS_MENU_PRESET_04.Text = SLOT_PRESET04_NAME
                PRESETS_MENU_PRESET_05.Text = SLOT_PRESET05_NAME
                PRESETS_MENU_PRESET_VR.Text = SLOT_PRESETVR_NAME

                ' The preset editor depends only on the default Options.lua directly under Config,
                ' not on any of the numbered preset folders.
                If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Options.lua") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Detected")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESETS")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Enabling PRESET EDITOR")
                    PRESET_EDITOR_ENABLE()
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Not Detected")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
                    ' NoPresetData runs before the editor is disabled. The same call is made again
                    ' on the saved-games-missing path and the no-build path.
                    NoPresetData()
                    PRESET_EDITOR_DISABLE()
                End If
                ' Every preset button is enabled whether or not its file exists; the file check
                ' only decides whether "Detected" is logged.
                PRESET_BUTTONS_ON()
                ' The folder name is "Preset" followed by the code. For example, "VR" gives <saved
                ' games>\Config\Presets\PresetVR\Options.lua and "03" gives
                ' ...\Preset03\Options.lua. The loop only writes log lines.
                For Each PRESET_FOLDER As String In {"01", "02", "03", "04", "05", "VR"}
                    If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Presets\Preset" & PRESET_FOLDER & "\Options.lua") Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset " & PRESET_FOLDER & " Detected")
                    End If
                Next

                ' Restores the slot's saved preset choice when its Options.lua exists.
                If SLOT_SETPRESET = "Default" Then
                    If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Options.lua") Then PRESET_SELECT_DEF()
                ElseIf SLOT_SETPRESET = "Preset #1" Then
                    If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Presets\Preset01\Options.lua") Then PRESET_SELECT_01()
                ElseIf SLOT_SETPRESET = "Preset #2" Then
                    If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Presets\Preset02\Options.lua") Then PRESET_SELECT_02()
                ElseIf SLOT_SETPRESET = "Preset #3" Then
                    If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Presets\Preset03\Options.lua") Then PRESET_SELECT_03()
                ElseIf SLOT_SETPRESET = "Preset #4" Then
                    If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Presets\Preset04\Options.lua") Then PRESET_SELECT_04()
                ElseIf SLOT_SETPRESET = "Preset #5" Then
                    If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Presets\Preset05\Options.lua") Then PRESET_SELECT_05()
                ElseIf SLOT_SETPRESET = "VR Headset" Or SLOT_SETPRESET = "Preset VR" Then
                    If My.Computer.FileSystem.FileExists(SLOT_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then PRESET_SELECT_VR()
                End If

                ' SELECTED_SAVEGPATH was set from SLOT_SGPATH above, so this probes the same
                ' folder. When the file is missing, this branch neither enables nor disables the
                ' server editor.
                If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\serverSettings.lua") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Enabling SERVER EDITOR")
                    ' The scan file path is stored before SERVER_OPTIONS_EDITOR_ENABLE runs, so it
                    ' already names this build's serverSettings.lua when the enable call starts.
                    SERVER_OPTIONS_EDITOR_SERVERSCANFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
                    SERVER_OPTIONS_EDITOR_ENABLE()
                End If

                ' The logbook is scanned only when the Mission Editor's logbook.lua exists under
                ' the saved games folder; otherwise its no-data state is shown.
                If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua") Then
                    LOGBOOK_SCAN()
                Else
                    LOGBOOK_NODATA()
                End If
            Else
                ' With no saved games Config folder, every dependent feature is switched off
                ' together: preset buttons, preset editor, server editor, logbook and preset data.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Not Detected")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
                PRESET_BUTTONS_OFF()
                PRESET_EDITOR_DISABLE()
                SERVER_OPTIONS_EDITOR_DISABLE()
                LOGBOOK_NODATA()
                NoPresetData()
            End If

            ' Totals are zeroed before the chart scans, so no figure of the previous build is left.
            BUILD_TOTAL_CORE_SIZE = 0.0
            BUILD_TOTAL_AIRCRAFT = 0.0
            BUILD_TOTAL_TERRAIN = 0.0
            BUILD_TOTAL_TECH = 0.0
            BUILD_TOTAL_CAMPAIGN = 0.0
            ' The build totals are reset with 0.0 and the saved-games sizes with 0. All of them
            ' must be zero before the three scans below run, since those scans start from these
            ' values.
            SG_CONFIG_SIZE = 0
            SG_SHADER_SIZE = 0
            SG_LOGS_SIZE = 0
            SG_MISS_SIZE = 0
            SG_SCRSHT_SIZE = 0
            SG_TRACK_SIZE = 0
            SG_LIVERY_SIZE = 0
            SG_USERMODS_SIZE = 0
            ' The three chart scans run for every checked slot, even when the launcher or saved
            ' games were not found.
            SCAN_BUILD_DETAILS_CHART()
            SCAN_USER_DETAILS_CHART()
            SCAN_PRESET_RESOURCE_DETAILS_CHART()

            ' Only the tab on screen is refreshed for the new build.
            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
                ' Runs only when the advanced launch tab is the one on screen; other tabs keep
                ' their content until refreshed elsewhere.
                ADV_LAUNCH_CONTROL()
            End If
            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_SERVER_SETTINGS Then
                SERVER_OPTIONS_EDITOR_CONTROL()
            End If
        End If

        ' This runs even when no slot is checked. DCS_MAC is then not recomputed, so the icon
        ' follows the value left by the last selection that had a slot.
        If DCS_MAC = True Then
            HOME_LAUNCH.Image = My.Resources.MAC_ICON
            FORM_MINI.MINI_HOME_LAUNCH_BUTTON.Image = My.Resources.MAC_ICON
        Else
            HOME_LAUNCH.Image = My.Resources.DCS_ICON
            FORM_MINI.MINI_HOME_LAUNCH_BUTTON.Image = My.Resources.DCS_ICON
        End If

        ' Reached with "False" when no slot is checked or the slot's launcher is missing;
        ' NoBuildSelected starts the module scan itself. The scan (a worker thread) starts last.
        If BUILD_SELECTED = "False" Then
            ' NoBuildSelected runs first, then the preset and logbook no-data calls. Both no-data
            ' calls may already have run earlier in this same call.
            NoBuildSelected()
            NoPresetData()
            LOGBOOK_NODATA()
        Else
            ' Versions are checked before the module scan starts. Both run only when the launcher
            ' was found.
            MODULE_SCAN_CHECK_VERSIONS()
            MODULE_SCAN_AND_VERIFY()
        End If
    End Sub

    ''' <summary>
    ''' Target of T12, which nothing starts. Nothing depends on what it does.
    ''' </summary>
    Sub BUILD_SELECT_MULTI_THREAD()
    End Sub

#End Region

End Class
