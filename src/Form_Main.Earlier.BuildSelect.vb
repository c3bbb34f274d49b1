' Applies the build slot chosen in the Home menu to the main form. BUILD_SELECT copies the slot's
' stored paths and settings into the shared SELECTED_* fields. It then checks the disk for the
' launcher, updater, model viewer, multi-threaded binaries and the saved-games Config folder, and
' turns buttons, tray items and editors on or off to match. Later steps in each slot block read
' SELECTED_* values set earlier in that block, so the copying must come first. A shared tail
' recomputes DCS_MAC, mirrors the multi-threading box onto Form_Mini and falls back to the
' no-build state when no launcher was found.
Imports System.IO
Imports System.Management
Imports Microsoft.Win32
Imports System.Threading.Thread
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs six slot blocks in order, 1 to 6. They are separate If statements, not an ElseIf chain,
    ''' so when more than one HOME_SLOTn menu item is checked, every checked block runs. The last
    ''' block to run leaves its values in SELECTED_*, the highlight bar and the preset captions.
    ''' When no slot is checked, no block runs and SELECTED_* keeps its previous contents. Only the
    ''' shared tail after the blocks executes, and it then reads those old values.
    ''' </summary>
    Sub BUILD_SELECT()
        ' BUILD_SELECTED is a string flag compared as the literal text "True" or "False". It is
        ' reset here and set to "True" only inside a slot block whose launcher file exists. The
        ' test after the slot blocks depends on this reset, so a success on an earlier call cannot
        ' hide a failure on this one.
        BUILD_SELECTED = "False"
        ' The flag was reset just before, so this condition holds and the scanning entry is logged
        ' on every call.
        If BUILD_SELECTED = "False" Then
            ' Each log entry begins with Environment.NewLine rather than ending with one. The
            ' date, time and category fields that follow are joined here with no separator added
            ' between them.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning For Build Selection")
        End If

        ' Slot 1. The highlight bar moves by its Top property, and the six slots are 107 pixels
        ' apart. Slot n therefore uses 22 + 107 × (n − 1), which gives 22, 129, 236, 343, 450 and
        ' 557 for slots 1 to 6.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then 'Slot #1
            BUILDS_SLOT_HIGHLIGHT.Visible = True
            BUILDS_SLOT_HIGHLIGHT.Top = 22
            ' The SELECTED_* assignments copy slot 1's stored configuration into the shared
            ' fields. Later steps in this block read them, for example SERVERFILE from
            ' SELECTED_SAVEGPATH and the DCS_MAC comparison from SELECTED_LAUNCHER.
            SELECTED_BUILDPATH = SLOT1_BUILDPATH
            SELECTED_BUILDVERS = SLOT1_BUILDVERSION
            SELECTED_SAVEGPATH = SLOT1_SGPATH
            ' The launcher, updater and model viewer fields first receive the slot's stored values
            ' unchanged. Each is replaced by build path plus stored value only when that file is
            ' found below. A missing file leaves the raw stored value in place.
            SELECTED_LAUNCHER = SLOT1_LAUNCHER
            SELECTED_UPDATER = SLOT1_UPDATER
            SELECTED_MODELVIEWER = SLOT1_MODELVIEWER
            SELECTED_PLATFORM = SLOT1_PLATFORM
            SELECTED_BRANCH = SLOT1_BRANCH
            SELECTED_LOCAL_SOURCE = SLOT1_LOCAL_SOURCE_PATH
            ' Only this slot's tray item is checked here. This method does not uncheck the other
            ' SYSTRAY_BUILD items.
            SYSTRAY_BUILD01ToolStripMenuItem.Checked = True
            ' The caption joins name and version in parentheses. For a slot named Stable with
            ' version 2.9 it reads "Selected Build: Stable (2.9)". The tray item set next shows
            ' the name without the version.
            Button_BUILDS.Text = "Selected Build: " & SLOT1_BUILDNAME & " (" & SLOT1_BUILDVERSION & ")"
            SYSTRAY_SELECTEDBUILDToolStripMenuItem.Text = "Selected Build: " & SLOT1_BUILDNAME
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SLOT1_BUILDNAME & " Build Selected")
            ' If setting the tray version text throws, an error and a check-the-path warning are
            ' logged and the block continues. Nothing assigned earlier in the block is undone.
            Try
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: " & SELECTED_BUILDVERS
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Version")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Build Path")
            End Try
            ' CHECK_LOCALIZATION is called once the SELECTED_* fields already hold slot 1's
            ' values.
            CHECK_LOCALIZATION()
            ' The build path and launcher are joined with & and no separator is inserted. The
            ' stored launcher value must therefore start with its own backslash, as the
            ' "\bin-mt\DCS.exe" literal below does. For example, "D:\Sim" and "\bin\run.exe" give
            ' "D:\Sim\bin\run.exe".
            If My.Computer.FileSystem.FileExists(SLOT1_BUILDPATH & SLOT1_LAUNCHER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Detected: " & SLOT1_BUILDVERSION)
                ' On a hit SELECTED_LAUNCHER becomes the full path and the build counts as
                ' selected. That stops the no-build fallback after the slot blocks from running.
                SELECTED_LAUNCHER = SLOT1_BUILDPATH & SLOT1_LAUNCHER
                BUILD_SELECTED = "True"
            Else
                ' On a miss BUILD_SELECTED is left as it was. The tray version text set in the Try
                ' above is replaced with "Not Detected". The rest of the block still runs,
                ' including the saved-games checks.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Sim Not Detected")
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: Not Detected"
            End If
            ' This compares strings, not the disk: it tests whether the launcher string equals the
            ' build path with "\Bin\MAC.exe" appended. The result does not last, because DCS_MAC
            ' is reset and recomputed from a file check after all slot blocks.
            If SELECTED_LAUNCHER = SELECTED_BUILDPATH & "\Bin\MAC.exe" Then
                DCS_MAC = True
            Else
                DCS_MAC = False
            End If

            ' The updater follows the launcher pattern: its path becomes absolute only when the
            ' file exists. The version in the log comes from the stored SLOT1_UPDATERVERSION
            ' field, not from the file.
            If My.Computer.FileSystem.FileExists(SLOT1_BUILDPATH & SLOT1_UPDATER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Detected: " & SLOT1_UPDATERVERSION)
                SELECTED_UPDATER = SLOT1_BUILDPATH & SLOT1_UPDATER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Not Detected")
            End If
            ' The model viewer follows the same rule. A miss only logs an error and leaves
            ' SELECTED_MODELVIEWER holding the stored value. The logged version is the stored
            ' SLOT1_MODELVIEWERVERSION.
            If My.Computer.FileSystem.FileExists(SLOT1_BUILDPATH & SLOT1_MODELVIEWER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED ModelViewer Detected: " & SLOT1_MODELVIEWERVERSION)
                SELECTED_MODELVIEWER = SLOT1_BUILDPATH & SLOT1_MODELVIEWER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer Not Detected:")
            End If

            ' Multi-threaded binaries count as present when "\bin-mt\DCS.exe" exists under the
            ' build path. This path is a fixed literal and does not depend on the slot's launcher
            ' setting.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For MT Binaries")
            If My.Computer.FileSystem.FileExists(SLOT1_BUILDPATH & "\bin-mt\DCS.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Detected")
                ' The stored mode maps as follows: "Enabled" and "Not Set" both tick the box and
                ' show ON. Any other value, such as "Disabled", unticks it and shows OFF. All
                ' three are exact string comparisons against SLOT1_MT_MODE.
                If SLOT1_MT_MODE = "Enabled" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                ElseIf SLOT1_MT_MODE = "Not Set" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                Else
                    CheckBox_MT_MODE_ENABLE.Checked = False
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : OFF"
                End If
                ' The Tag records that the binaries exist, separately from Checked, which records
                ' the chosen mode. "MT_ENABLED" with Checked False means available but switched
                ' off. The ON and N/A texts end in a space, so any code matching on Text must
                ' include it.
                CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED"
            Else
                ' Without the binaries the box is unticked, tagged "MT_DISABLED" and shown as N/A,
                ' whatever SLOT1_MT_MODE says. This method does not change the stored mode.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Not Detected")
                CheckBox_MT_MODE_ENABLE.Checked = False
                CheckBox_MT_MODE_ENABLE.Tag = "MT_DISABLED"
                CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : N/A "
            End If

            ' Saved games count as present only when the Config subfolder of the slot's
            ' saved-games path exists. The root folder alone is not enough.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Saved Games")
            If My.Computer.FileSystem.DirectoryExists(SLOT1_SGPATH & "\Config") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Detected")
                ' This assigns the same value that was copied at the top of the block.
                ' ADV_LAUNCH_SCAN, called next, therefore runs with SELECTED_SAVEGPATH holding
                ' slot 1's saved-games path.
                SELECTED_SAVEGPATH = SLOT1_SGPATH
                ADV_LAUNCH_SCAN()
                ' Captions for presets 1 to 4 come from the SLOT01_ fields, which use a two-digit
                ' slot number unlike the SLOT1_ fields. They go to three sets of controls: the
                ' preset buttons, the PRESET_nn menu items and the import buttons. The default and
                ' VR presets keep their existing captions.
                Button_PRESET_01.Text = SLOT01_PRESET01_NAME
                Button_PRESET_02.Text = SLOT01_PRESET02_NAME
                Button_PRESET_03.Text = SLOT01_PRESET03_NAME
                Button_PRESET_04.Text = SLOT01_PRESET04_NAME
                PRESET_01_MenuItem.Text = SLOT01_PRESET01_NAME
                PRESET_02_MenuItem.Text = SLOT01_PRESET02_NAME
                PRESET_03_MenuItem.Text = SLOT01_PRESET03_NAME
                PRESET_04_MenuItem.Text = SLOT01_PRESET04_NAME
                Button_PRESET_IMPORT_01.Text = SLOT01_PRESET01_NAME
                Button_PRESET_IMPORT_02.Text = SLOT01_PRESET02_NAME
                Button_PRESET_IMPORT_03.Text = SLOT01_PRESET03_NAME
                Button_PRESET_IMPORT_04.Text = SLOT01_PRESET04_NAME

                ' The root Options.lua decides the preset editor: present means
                ' PRESET_EDITOR_ENABLE, absent means the preset data is cleared and the editor
                ' disabled. In both branches Button_PRESET_DEF is enabled and its two menu items
                ' shown, so the default preset button does not depend on this file.
                If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Enabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_ENABLE()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Not Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    ' In slot 1, NoPresetData runs before PRESET_EDITOR_DISABLE. Slots 2 to 6 call
                    ' the two in the opposite order.
                    NoPresetData()
                    PRESET_EDITOR_DISABLE()
                End If
                ' For presets 1 to 4 and VR, both branches enable the button and show both menu
                ' items. The file check only decides whether a "Detected" line is logged. This
                ' method does not disable these controls; the no-saved-games branch calls
                ' PRESET_BUTTONS_OFF instead.
                If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 01 Detected")
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                Else
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                End If

                ' Preset 2 follows the preset 1 rule: the Preset02 file affects only the log.
                If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 02 Detected")
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                Else
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 03 Detected")
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                Else
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                End If

                ' Preset 4 is handled the same way. Missing or present, the button ends up enabled
                ' and both menu items visible.
                If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 04 Detected")
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                Else
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                End If

                ' The VR preset lives in a folder named PresetVR rather than a numbered one. Its
                ' button and menu items are enabled whether or not the file is there.
                If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset VR Detected")
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True
                Else
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True

                End If
                ' Restores the slot's saved preset. SLOT1_SETPRESET must equal one of six exact
                ' strings, and the matching Options.lua must also exist; otherwise no
                ' PRESET_SELECT_ method runs. For example, "Preset #3" with Preset03\Options.lua
                ' present calls PRESET_SELECT_03, while "Preset 3" without the hash selects
                ' nothing.
                If SLOT1_SETPRESET = "Default" Then
                    If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Options.lua") Then
                        PRESET_SELECT_DEF()
                    End If
                ElseIf SLOT1_SETPRESET = "Preset #1" Then
                    If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                        PRESET_SELECT_01()
                    End If
                ElseIf SLOT1_SETPRESET = "Preset #2" Then
                    If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                        PRESET_SELECT_02()
                    End If
                ElseIf SLOT1_SETPRESET = "Preset #3" Then
                    If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                        PRESET_SELECT_03()
                    End If
                ElseIf SLOT1_SETPRESET = "Preset #4" Then
                    If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                        PRESET_SELECT_04()
                    End If
                ElseIf SLOT1_SETPRESET = "VR Headset" Then
                    If My.Computer.FileSystem.FileExists(SLOT1_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                        PRESET_SELECT_VR()
                    End If
                End If

                ' Built from SELECTED_SAVEGPATH, which equals SLOT1_SGPATH at this point.
                ' SERVERSCANFILE is assigned and the server editor enabled only when the file
                ' exists; otherwise the editor is disabled and SERVERSCANFILE cleared.
                SERVERFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
                If My.Computer.FileSystem.FileExists(SERVERFILE) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Enabling SERVER EDITOR")
                    SERVERSCANFILE = SERVERFILE
                    SERVER_EDITOR_ENABLE()
                Else
                    SERVERSCANFILE = ""
                    SERVER_EDITOR_DISABLE()
                End If

                ' The logbook is read from MissionEditor\logbook.lua under the saved-games path.
                ' LOGBOOKFILE is assigned even when the file is absent, and in that case
                ' LOGBOOK_NODATA runs instead of LOGBOOK_SCAN.
                LOGBOOKFILE = SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua"
                If My.Computer.FileSystem.FileExists(LOGBOOKFILE) Then
                    LOGBOOK_SCAN()
                Else
                    LOGBOOK_NODATA()
                End If
                ' Only the tab on screen is refreshed: the server settings tab through
                ' SERVER_SETTINGS_CONTROL, the advanced launch tab through ADV_LAUNCH_CONTROL. The
                ' preset editor tab test has an empty body, so that tab gets no refresh here.
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_SERVER_SETTINGS Then
                    SERVER_SETTINGS_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
                    ADV_LAUNCH_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
                End If
            Else
                ' Without a Config folder, the preset buttons, both editors and the logbook are
                ' switched to their empty state. SERVERFILE, SERVERSCANFILE and LOGBOOKFILE are
                ' not assigned in this branch, so they keep whatever an earlier call left in them.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Not Detected")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling SERVER EDITOR")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Disabling PRESET EDITOR")
                PRESET_BUTTONS_OFF()
                PRESET_EDITOR_DISABLE()
                SERVER_EDITOR_DISABLE()
                LOGBOOK_NODATA()
                NoPresetData()
            End If
            ' Control.Invoke runs UPDATE_PRESETS_Enable on the form's thread and waits for it to
            ' finish, passing True as its single argument. It runs after the saved-games check,
            ' whichever branch was taken.
            Me.Invoke(New UPDATE_PRESETS(AddressOf UPDATE_PRESETS_Enable), {True})
            ' The build and saved-games size figures are set to the string "0" before the chart
            ' scans below. No figure from a previously selected slot is left in them when those
            ' scans run.
            BUILD_TOTAL_CORE_SIZE = CStr(0)
            BUILD_TOTAL_AIRCRAFT = CStr(0)
            BUILD_TOTAL_TERRAIN = CStr(0)
            BUILD_TOTAL_TECH = CStr(0)
            BUILD_TOTAL_CAMPAIGN = CStr(0)
            SG_CONFIG_SIZE = CStr(0)
            SG_SHADER_SIZE = CStr(0)
            SG_LOGS_SIZE = CStr(0)
            SG_MISS_SIZE = CStr(0)
            SG_SCRSHT_SIZE = CStr(0)
            SG_TRACK_SIZE = CStr(0)
            SG_LIVERY_SIZE = CStr(0)
            SG_USERMODS_SIZE = CStr(0)
            ' The three chart scans and the two module scans run last, once this slot's SELECTED_*
            ' values and the zeroed totals are in place. Their order is the same in every slot
            ' block.
            SCAN_BUILD_DETAILS_CHART()
            SCAN_USER_DETAILS_CHART()
            SCAN_PRESET_RESOURCE_DETAILS_CHART()
            MODULE_SCAN_CHECK_VERSIONS()
            MODULE_SCAN_AND_VERIFY()
        End If

        ' Slot 2 repeats the slot 1 steps with SLOT2_ and SLOT02_ fields. Its highlight Top is
        ' 129, that is 22 + 107 × 1.
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then 'Slot #2
            BUILDS_SLOT_HIGHLIGHT.Visible = True
            BUILDS_SLOT_HIGHLIGHT.Top = 129
            SELECTED_BUILDPATH = SLOT2_BUILDPATH
            SELECTED_BUILDVERS = SLOT2_BUILDVERSION
            SELECTED_SAVEGPATH = SLOT2_SGPATH
            SELECTED_LAUNCHER = SLOT2_LAUNCHER
            SELECTED_UPDATER = SLOT2_UPDATER
            SELECTED_MODELVIEWER = SLOT2_MODELVIEWER
            SELECTED_PLATFORM = SLOT2_PLATFORM
            SELECTED_BRANCH = SLOT2_BRANCH
            SELECTED_LOCAL_SOURCE = SLOT2_LOCAL_SOURCE_PATH
            ' Only the slot 2 tray item is ticked; the tray items of other slots are left as they
            ' are.
            SYSTRAY_BUILD02ToolStripMenuItem.Checked = True
            Button_BUILDS.Text = "Selected Build: " & SLOT2_BUILDNAME & " (" & SLOT2_BUILDVERSION & ")"
            SYSTRAY_SELECTEDBUILDToolStripMenuItem.Text = "Selected Build: " & SLOT2_BUILDNAME
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SLOT2_BUILDNAME & " Build Selected")
            Try
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: " & SELECTED_BUILDVERS
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Version")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Build Path")
            End Try
            ' CHECK_LOCALIZATION runs once SELECTED_* holds slot 2's values.
            CHECK_LOCALIZATION()
            ' Launcher check for slot 2. Build path and stored launcher are joined directly. A hit
            ' makes SELECTED_LAUNCHER absolute and sets BUILD_SELECTED to "True"; a miss
            ' overwrites the tray version text.
            If My.Computer.FileSystem.FileExists(SLOT2_BUILDPATH & SLOT2_LAUNCHER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Detected: " & SLOT2_BUILDVERSION)
                SELECTED_LAUNCHER = SLOT2_BUILDPATH & SLOT2_LAUNCHER
                BUILD_SELECTED = "True"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Sim Not Detected")
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: Not Detected"
            End If
            ' Slot 2 compares the launcher string against "\bin\MAC.exe". Whatever this assigns is
            ' replaced by the file check on "\Bin\MAC.exe" after the slot blocks.
            If SELECTED_LAUNCHER = SELECTED_BUILDPATH & "\bin\MAC.exe" Then
                DCS_MAC = True
            Else
                DCS_MAC = False
            End If
            ' The updater and model viewer checks follow the launcher rule. A hit stores the
            ' absolute path; a miss keeps the stored value and logs an error.
            If My.Computer.FileSystem.FileExists(SLOT2_BUILDPATH & SLOT2_UPDATER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Detected: " & SLOT2_UPDATERVERSION)
                SELECTED_UPDATER = SLOT2_BUILDPATH & SLOT2_UPDATER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Not Detected")
            End If
            If My.Computer.FileSystem.FileExists(SLOT2_BUILDPATH & SLOT2_MODELVIEWER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED ModelViewer Detected: " & SLOT2_MODELVIEWERVERSION)
                SELECTED_MODELVIEWER = SLOT2_BUILDPATH & SLOT2_MODELVIEWER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer Not Detected:")
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For MT Binaries")
            ' The MT mapping is the same as in slot 1 but driven by SLOT2_MT_MODE. "Enabled" or
            ' "Not Set" ticks the box, any other value unticks it. Without bin-mt\DCS.exe the box
            ' shows N/A with Tag "MT_DISABLED".
            If My.Computer.FileSystem.FileExists(SLOT2_BUILDPATH & "\bin-mt\DCS.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Detected")
                If SLOT2_MT_MODE = "Enabled" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                ElseIf SLOT2_MT_MODE = "Not Set" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                Else
                    CheckBox_MT_MODE_ENABLE.Checked = False
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : OFF"
                End If
                CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Not Detected")
                CheckBox_MT_MODE_ENABLE.Checked = False
                CheckBox_MT_MODE_ENABLE.Tag = "MT_DISABLED"
                CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : N/A "
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Saved Games")
            ' Config folder test for slot 2's saved-games path. Everything down to the matching
            ' Else depends on it.
            If My.Computer.FileSystem.DirectoryExists(SLOT2_SGPATH & "\Config") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Detected")
                SELECTED_SAVEGPATH = SLOT2_SGPATH
                ADV_LAUNCH_SCAN()
                ' Slot 2's preset captions come from the SLOT02_PRESETnn_NAME fields and go to the
                ' buttons, menu items and import buttons.
                Button_PRESET_01.Text = SLOT02_PRESET01_NAME
                Button_PRESET_02.Text = SLOT02_PRESET02_NAME
                Button_PRESET_03.Text = SLOT02_PRESET03_NAME
                Button_PRESET_04.Text = SLOT02_PRESET04_NAME
                PRESET_01_MenuItem.Text = SLOT02_PRESET01_NAME
                PRESET_02_MenuItem.Text = SLOT02_PRESET02_NAME
                PRESET_03_MenuItem.Text = SLOT02_PRESET03_NAME
                PRESET_04_MenuItem.Text = SLOT02_PRESET04_NAME
                Button_PRESET_IMPORT_01.Text = SLOT02_PRESET01_NAME
                Button_PRESET_IMPORT_02.Text = SLOT02_PRESET02_NAME
                Button_PRESET_IMPORT_03.Text = SLOT02_PRESET03_NAME
                Button_PRESET_IMPORT_04.Text = SLOT02_PRESET04_NAME

                ' The editor is enabled only when the root Options.lua exists, and the default
                ' preset button is enabled either way. In the Else branch, PRESET_EDITOR_DISABLE
                ' runs before NoPresetData.
                If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_ENABLE()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Not Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_DISABLE()
                    NoPresetData()
                End If
                ' Presets 1 to 4 and VR are enabled in both branches. A found file adds a log line
                ' and nothing else.
                If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 01 Detected")
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                Else
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 02 Detected")
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                Else
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 03 Detected")
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                Else
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 04 Detected")
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                Else
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset VR Detected")
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True
                Else
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True

                End If
                ' Restoring slot 2's saved preset needs both an exact match on SLOT2_SETPRESET and
                ' that preset's Options.lua on disk. Any other text selects nothing.
                If SLOT2_SETPRESET = "Default" Then
                    If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Options.lua") Then
                        PRESET_SELECT_DEF()
                    End If
                ElseIf SLOT2_SETPRESET = "Preset #1" Then
                    If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                        PRESET_SELECT_01()
                    End If
                ElseIf SLOT2_SETPRESET = "Preset #2" Then
                    If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                        PRESET_SELECT_02()
                    End If
                ElseIf SLOT2_SETPRESET = "Preset #3" Then
                    If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                        PRESET_SELECT_03()
                    End If
                ElseIf SLOT2_SETPRESET = "Preset #4" Then
                    If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                        PRESET_SELECT_04()
                    End If
                ElseIf SLOT2_SETPRESET = "VR Headset" Then
                    If My.Computer.FileSystem.FileExists(SLOT2_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                        PRESET_SELECT_VR()
                    End If
                End If

                ' Without serverSettings.lua the server editor is disabled and SERVERSCANFILE cleared.
                SERVERFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
                If My.Computer.FileSystem.FileExists(SERVERFILE) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling SERVER EDITOR")
                    SERVERSCANFILE = SERVERFILE
                    SERVER_EDITOR_ENABLE()
                Else
                    SERVERSCANFILE = ""
                    SERVER_EDITOR_DISABLE()
                End If

                ' The logbook path is built from SELECTED_SAVEGPATH, which at this point equals
                ' SLOT2_SGPATH. A missing file leads to LOGBOOK_NODATA.
                LOGBOOKFILE = SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua"
                If My.Computer.FileSystem.FileExists(LOGBOOKFILE) Then
                    LOGBOOK_SCAN()
                Else
                    LOGBOOK_NODATA()
                End If
                ' Only the selected tab is refreshed. The preset editor tab test that follows has
                ' no body.
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_SERVER_SETTINGS Then
                    SERVER_SETTINGS_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
                    ADV_LAUNCH_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
                End If
            Else
                ' Empty-state branch for slot 2. The server, scan and logbook file fields keep the
                ' values they had before this call.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Not Detected")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                PRESET_BUTTONS_OFF()
                PRESET_EDITOR_DISABLE()
                SERVER_EDITOR_DISABLE()
                LOGBOOK_NODATA()
                NoPresetData()
            End If
            ' Runs UPDATE_PRESETS_Enable(True) synchronously on the form's thread, then clears the
            ' size totals before the rescans.
            Me.Invoke(New UPDATE_PRESETS(AddressOf UPDATE_PRESETS_Enable), {True})
            BUILD_TOTAL_CORE_SIZE = CStr(0)
            BUILD_TOTAL_AIRCRAFT = CStr(0)
            BUILD_TOTAL_TERRAIN = CStr(0)
            BUILD_TOTAL_TECH = CStr(0)
            BUILD_TOTAL_CAMPAIGN = CStr(0)
            SG_CONFIG_SIZE = CStr(0)
            SG_SHADER_SIZE = CStr(0)
            SG_LOGS_SIZE = CStr(0)
            SG_MISS_SIZE = CStr(0)
            SG_SCRSHT_SIZE = CStr(0)
            SG_TRACK_SIZE = CStr(0)
            SG_LIVERY_SIZE = CStr(0)
            SG_USERMODS_SIZE = CStr(0)
            ' The rescans start only after every size total above is back at "0".
            SCAN_BUILD_DETAILS_CHART()
            SCAN_USER_DETAILS_CHART()
            SCAN_PRESET_RESOURCE_DETAILS_CHART()
            MODULE_SCAN_CHECK_VERSIONS()
            MODULE_SCAN_AND_VERIFY()
        End If

        ' Slot 3, highlight Top 236 = 22 + 107 × 2. Unlike slots 1 and 2, slots 3 to 6 do not
        ' assign DCS_MAC inside their block; it is set only by the file check after the slot
        ' blocks.
        If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then 'Slot #3
            BUILDS_SLOT_HIGHLIGHT.Visible = True
            BUILDS_SLOT_HIGHLIGHT.Top = 236
            SELECTED_BUILDPATH = SLOT3_BUILDPATH
            SELECTED_BUILDVERS = SLOT3_BUILDVERSION
            SELECTED_SAVEGPATH = SLOT3_SGPATH
            SELECTED_LAUNCHER = SLOT3_LAUNCHER
            SELECTED_UPDATER = SLOT3_UPDATER
            SELECTED_MODELVIEWER = SLOT3_MODELVIEWER
            SELECTED_PLATFORM = SLOT3_PLATFORM
            SELECTED_BRANCH = SLOT3_BRANCH
            SELECTED_LOCAL_SOURCE = SLOT3_LOCAL_SOURCE_PATH
            ' Ticks the slot 3 tray item without clearing the others.
            SYSTRAY_BUILD03ToolStripMenuItem.Checked = True
            Button_BUILDS.Text = "Selected Build: " & SLOT3_BUILDNAME & " (" & SLOT3_BUILDVERSION & ")"
            SYSTRAY_SELECTEDBUILDToolStripMenuItem.Text = "Selected Build: " & SLOT3_BUILDNAME
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SLOT3_BUILDNAME & " Build Selected")
            Try
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: " & SELECTED_BUILDVERS
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Version")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Build Path")
            End Try
            CHECK_LOCALIZATION()
            ' A found launcher puts the full path in SELECTED_LAUNCHER and sets BUILD_SELECTED to
            ' "True". A missing one shows "Not Detected" in the tray and leaves the flag as it
            ' was, which may already be "True" if an earlier checked slot found its launcher.
            If My.Computer.FileSystem.FileExists(SLOT3_BUILDPATH & SLOT3_LAUNCHER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Detected: " & SLOT3_BUILDVERSION)
                SELECTED_LAUNCHER = SLOT3_BUILDPATH & SLOT3_LAUNCHER
                BUILD_SELECTED = "True"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Sim Not Detected")
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: Not Detected"
            End If
            ' The updater path becomes absolute on a hit. On a miss it stays the stored
            ' SLOT3_UPDATER value.
            If My.Computer.FileSystem.FileExists(SLOT3_BUILDPATH & SLOT3_UPDATER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Detected: " & SLOT3_UPDATERVERSION)
                SELECTED_UPDATER = SLOT3_BUILDPATH & SLOT3_UPDATER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Not Detected")
            End If
            If My.Computer.FileSystem.FileExists(SLOT3_BUILDPATH & SLOT3_MODELVIEWER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED ModelViewer Detected: " & SLOT3_MODELVIEWERVERSION)
                SELECTED_MODELVIEWER = SLOT3_BUILDPATH & SLOT3_MODELVIEWER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer Not Detected:")
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For MT Binaries")
            ' MT detection for slot 3 uses the same fixed bin-mt path and the same mapping of
            ' SLOT3_MT_MODE.
            If My.Computer.FileSystem.FileExists(SLOT3_BUILDPATH & "\bin-mt\DCS.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Detected")
                If SLOT3_MT_MODE = "Enabled" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                ElseIf SLOT3_MT_MODE = "Not Set" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                Else
                    CheckBox_MT_MODE_ENABLE.Checked = False
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : OFF"
                End If
                ' Tag "MT_ENABLED" is set whenever the binaries exist, even when the mode unticked
                ' the box.
                CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Not Detected")
                CheckBox_MT_MODE_ENABLE.Checked = False
                CheckBox_MT_MODE_ENABLE.Tag = "MT_DISABLED"
                CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : N/A "
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Saved Games")
            ' Slot 3's saved-games section runs only when its Config folder exists.
            If My.Computer.FileSystem.DirectoryExists(SLOT3_SGPATH & "\Config") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Detected")
                SELECTED_SAVEGPATH = SLOT3_SGPATH
                ADV_LAUNCH_SCAN()
                ' Captions for presets 1 to 4 come from the SLOT03_ fields.
                Button_PRESET_01.Text = SLOT03_PRESET01_NAME
                Button_PRESET_02.Text = SLOT03_PRESET02_NAME
                Button_PRESET_03.Text = SLOT03_PRESET03_NAME
                Button_PRESET_04.Text = SLOT03_PRESET04_NAME
                PRESET_01_MenuItem.Text = SLOT03_PRESET01_NAME
                PRESET_02_MenuItem.Text = SLOT03_PRESET02_NAME
                PRESET_03_MenuItem.Text = SLOT03_PRESET03_NAME
                PRESET_04_MenuItem.Text = SLOT03_PRESET04_NAME
                Button_PRESET_IMPORT_01.Text = SLOT03_PRESET01_NAME
                Button_PRESET_IMPORT_02.Text = SLOT03_PRESET02_NAME
                Button_PRESET_IMPORT_03.Text = SLOT03_PRESET03_NAME
                Button_PRESET_IMPORT_04.Text = SLOT03_PRESET04_NAME

                ' The root Options.lua decides whether the preset editor is enabled. The default
                ' preset controls are enabled in both branches.
                If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_ENABLE()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Not Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_DISABLE()
                    NoPresetData()
                End If
                ' Both branches enable preset 1's controls; only the log line depends on the file.
                If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 01 Detected")
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                Else
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 02 Detected")
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                Else
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 03 Detected")
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                Else
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 04 Detected")
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                Else
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset VR Detected")
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True
                Else
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True

                End If
                ' Saved preset for slot 3: an exact string match plus an existing Options.lua is
                ' needed before a PRESET_SELECT_ method is called.
                If SLOT3_SETPRESET = "Default" Then
                    If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Options.lua") Then
                        PRESET_SELECT_DEF()
                    End If
                ElseIf SLOT3_SETPRESET = "Preset #1" Then
                    If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                        PRESET_SELECT_01()
                    End If
                ElseIf SLOT3_SETPRESET = "Preset #2" Then
                    If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                        PRESET_SELECT_02()
                    End If
                ElseIf SLOT3_SETPRESET = "Preset #3" Then
                    If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                        PRESET_SELECT_03()
                    End If
                ElseIf SLOT3_SETPRESET = "Preset #4" Then
                    If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                        PRESET_SELECT_04()
                    End If
                ElseIf SLOT3_SETPRESET = "VR Headset" Then
                    If My.Computer.FileSystem.FileExists(SLOT3_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                        PRESET_SELECT_VR()
                    End If
                End If

                ' Without serverSettings.lua the server editor is disabled and SERVERSCANFILE cleared.
                SERVERFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
                If My.Computer.FileSystem.FileExists(SERVERFILE) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling SERVER EDITOR")
                    SERVERSCANFILE = SERVERFILE
                    SERVER_EDITOR_ENABLE()
                Else
                    SERVERSCANFILE = ""
                    SERVER_EDITOR_DISABLE()
                End If

                ' Logbook scan or fallback, using the saved-games path that now equals
                ' SLOT3_SGPATH.
                LOGBOOKFILE = SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua"
                If My.Computer.FileSystem.FileExists(LOGBOOKFILE) Then
                    LOGBOOK_SCAN()
                Else
                    LOGBOOK_NODATA()
                End If
                ' Refreshes only the server settings or advanced launch tab, and only if it is the
                ' tab on screen.
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_SERVER_SETTINGS Then
                    SERVER_SETTINGS_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
                    ADV_LAUNCH_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
                End If
            Else
                ' Empty-state branch for slot 3. The preset buttons are switched off here, the
                ' only place this method calls PRESET_BUTTONS_OFF.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Not Detected")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                PRESET_BUTTONS_OFF()
                PRESET_EDITOR_DISABLE()
                SERVER_EDITOR_DISABLE()
                LOGBOOK_NODATA()
                NoPresetData()
            End If
            ' UPDATE_PRESETS_Enable runs with True through Invoke whichever saved-games branch
            ' ran.
            Me.Invoke(New UPDATE_PRESETS(AddressOf UPDATE_PRESETS_Enable), {True})
            BUILD_TOTAL_CORE_SIZE = CStr(0)
            BUILD_TOTAL_AIRCRAFT = CStr(0)
            BUILD_TOTAL_TERRAIN = CStr(0)
            BUILD_TOTAL_TECH = CStr(0)
            BUILD_TOTAL_CAMPAIGN = CStr(0)
            SG_CONFIG_SIZE = CStr(0)
            SG_SHADER_SIZE = CStr(0)
            SG_LOGS_SIZE = CStr(0)
            SG_MISS_SIZE = CStr(0)
            SG_SCRSHT_SIZE = CStr(0)
            SG_TRACK_SIZE = CStr(0)
            SG_LIVERY_SIZE = CStr(0)
            SG_USERMODS_SIZE = CStr(0)
            ' Chart and module scans follow the reset of the thirteen size totals.
            SCAN_BUILD_DETAILS_CHART()
            SCAN_USER_DETAILS_CHART()
            SCAN_PRESET_RESOURCE_DETAILS_CHART()
            MODULE_SCAN_CHECK_VERSIONS()
            MODULE_SCAN_AND_VERIFY()
        End If

        ' Slot 4, highlight Top 343 = 22 + 107 × 3. The steps mirror slot 3, using SLOT4_ and
        ' SLOT04_ fields.
        If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then 'Slot #4
            BUILDS_SLOT_HIGHLIGHT.Visible = True
            BUILDS_SLOT_HIGHLIGHT.Top = 343
            SELECTED_BUILDPATH = SLOT4_BUILDPATH
            SELECTED_BUILDVERS = SLOT4_BUILDVERSION
            SELECTED_SAVEGPATH = SLOT4_SGPATH
            SELECTED_LAUNCHER = SLOT4_LAUNCHER
            SELECTED_UPDATER = SLOT4_UPDATER
            SELECTED_MODELVIEWER = SLOT4_MODELVIEWER
            SELECTED_PLATFORM = SLOT4_PLATFORM
            SELECTED_BRANCH = SLOT4_BRANCH
            SELECTED_LOCAL_SOURCE = SLOT4_LOCAL_SOURCE_PATH
            ' Ticks only the slot 4 tray item.
            SYSTRAY_BUILD04ToolStripMenuItem.Checked = True
            Button_BUILDS.Text = "Selected Build: " & SLOT4_BUILDNAME & " (" & SLOT4_BUILDVERSION & ")"
            SYSTRAY_SELECTEDBUILDToolStripMenuItem.Text = "Selected Build: " & SLOT4_BUILDNAME
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SLOT4_BUILDNAME & " Build Selected")
            Try
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: " & SELECTED_BUILDVERS
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Version")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Build Path")
            End Try
            CHECK_LOCALIZATION()
            ' Launcher check for slot 4. Only a hit can set BUILD_SELECTED, and a miss changes the
            ' tray version text to "Not Detected".
            If My.Computer.FileSystem.FileExists(SLOT4_BUILDPATH & SLOT4_LAUNCHER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Detected: " & SLOT4_BUILDVERSION)
                SELECTED_LAUNCHER = SLOT4_BUILDPATH & SLOT4_LAUNCHER
                BUILD_SELECTED = "True"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Sim Not Detected")
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: Not Detected"
            End If
            ' On a miss the updater and model viewer fields keep their stored, unjoined values.
            If My.Computer.FileSystem.FileExists(SLOT4_BUILDPATH & SLOT4_UPDATER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Detected: " & SLOT4_UPDATERVERSION)
                SELECTED_UPDATER = SLOT4_BUILDPATH & SLOT4_UPDATER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Not Detected")
            End If
            If My.Computer.FileSystem.FileExists(SLOT4_BUILDPATH & SLOT4_MODELVIEWER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED ModelViewer Detected: " & SLOT4_MODELVIEWERVERSION)
                SELECTED_MODELVIEWER = SLOT4_BUILDPATH & SLOT4_MODELVIEWER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer Not Detected:")
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For MT Binaries")
            ' Slot 4's MT state comes from SLOT4_MT_MODE when bin-mt\DCS.exe exists, otherwise it
            ' is N/A.
            If My.Computer.FileSystem.FileExists(SLOT4_BUILDPATH & "\bin-mt\DCS.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Detected")
                If SLOT4_MT_MODE = "Enabled" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                ElseIf SLOT4_MT_MODE = "Not Set" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                Else
                    CheckBox_MT_MODE_ENABLE.Checked = False
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : OFF"
                End If
                CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Not Detected")
                CheckBox_MT_MODE_ENABLE.Checked = False
                CheckBox_MT_MODE_ENABLE.Tag = "MT_DISABLED"
                CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : N/A "
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Saved Games")
            ' Slot 4's saved-games section depends on the Config folder under SLOT4_SGPATH.
            If My.Computer.FileSystem.DirectoryExists(SLOT4_SGPATH & "\Config") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Detected")
                SELECTED_SAVEGPATH = SLOT4_SGPATH
                ADV_LAUNCH_SCAN()
                ' Slot 4's preset captions come from the SLOT04_PRESETnn_NAME fields.
                Button_PRESET_01.Text = SLOT04_PRESET01_NAME
                Button_PRESET_02.Text = SLOT04_PRESET02_NAME
                Button_PRESET_03.Text = SLOT04_PRESET03_NAME
                Button_PRESET_04.Text = SLOT04_PRESET04_NAME
                PRESET_01_MenuItem.Text = SLOT04_PRESET01_NAME
                PRESET_02_MenuItem.Text = SLOT04_PRESET02_NAME
                PRESET_03_MenuItem.Text = SLOT04_PRESET03_NAME
                PRESET_04_MenuItem.Text = SLOT04_PRESET04_NAME
                Button_PRESET_IMPORT_01.Text = SLOT04_PRESET01_NAME
                Button_PRESET_IMPORT_02.Text = SLOT04_PRESET02_NAME
                Button_PRESET_IMPORT_03.Text = SLOT04_PRESET03_NAME
                Button_PRESET_IMPORT_04.Text = SLOT04_PRESET04_NAME

                ' Editor enabled or disabled by the root Options.lua; the default preset button is
                ' enabled in both branches.
                If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_ENABLE()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Not Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_DISABLE()
                    NoPresetData()
                End If
                ' Presets 1 to 4 and VR are enabled whether or not their files exist.
                If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 01 Detected")
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                Else
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 02 Detected")
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                Else
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 03 Detected")
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                Else
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 04 Detected")
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                Else
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset VR Detected")
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True
                Else
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True

                End If
                ' Saved preset restore for slot 4: SLOT4_SETPRESET must match exactly and the
                ' preset's file must be on disk.
                If SLOT4_SETPRESET = "Default" Then
                    If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Options.lua") Then
                        PRESET_SELECT_DEF()
                    End If
                ElseIf SLOT4_SETPRESET = "Preset #1" Then
                    If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                        PRESET_SELECT_01()
                    End If
                ElseIf SLOT4_SETPRESET = "Preset #2" Then
                    If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                        PRESET_SELECT_02()
                    End If
                ElseIf SLOT4_SETPRESET = "Preset #3" Then
                    If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                        PRESET_SELECT_03()
                    End If
                ElseIf SLOT4_SETPRESET = "Preset #4" Then
                    If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                        PRESET_SELECT_04()
                    End If
                ElseIf SLOT4_SETPRESET = "VR Headset" Then
                    If My.Computer.FileSystem.FileExists(SLOT4_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                        PRESET_SELECT_VR()
                    End If
                End If

                ' Without serverSettings.lua the server editor is disabled and SERVERSCANFILE cleared.
                SERVERFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
                If My.Computer.FileSystem.FileExists(SERVERFILE) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling SERVER EDITOR")
                    SERVERSCANFILE = SERVERFILE
                    SERVER_EDITOR_ENABLE()
                Else
                    SERVERSCANFILE = ""
                    SERVER_EDITOR_DISABLE()
                End If

                ' Logbook for slot 4, scanned when the file exists and cleared otherwise.
                LOGBOOKFILE = SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua"
                If My.Computer.FileSystem.FileExists(LOGBOOKFILE) Then
                    LOGBOOK_SCAN()
                Else
                    LOGBOOK_NODATA()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_SERVER_SETTINGS Then
                    SERVER_SETTINGS_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
                    ADV_LAUNCH_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
                End If
            Else
                ' No Config folder for slot 4: the same empty-state calls as the other slots, and
                ' the file path fields are not touched.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Not Detected")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                PRESET_BUTTONS_OFF()
                PRESET_EDITOR_DISABLE()
                SERVER_EDITOR_DISABLE()
                LOGBOOK_NODATA()
                NoPresetData()
            End If
            ' UPDATE_PRESETS_Enable(True) runs through Invoke after the saved-games section for
            ' slot 4.
            Me.Invoke(New UPDATE_PRESETS(AddressOf UPDATE_PRESETS_Enable), {True})
            BUILD_TOTAL_CORE_SIZE = CStr(0)
            BUILD_TOTAL_AIRCRAFT = CStr(0)
            BUILD_TOTAL_TERRAIN = CStr(0)
            BUILD_TOTAL_TECH = CStr(0)
            BUILD_TOTAL_CAMPAIGN = CStr(0)
            SG_CONFIG_SIZE = CStr(0)
            SG_SHADER_SIZE = CStr(0)
            SG_LOGS_SIZE = CStr(0)
            SG_MISS_SIZE = CStr(0)
            SG_SCRSHT_SIZE = CStr(0)
            SG_TRACK_SIZE = CStr(0)
            SG_LIVERY_SIZE = CStr(0)
            SG_USERMODS_SIZE = CStr(0)
            SCAN_BUILD_DETAILS_CHART()
            SCAN_USER_DETAILS_CHART()
            SCAN_PRESET_RESOURCE_DETAILS_CHART()
            MODULE_SCAN_CHECK_VERSIONS()
            MODULE_SCAN_AND_VERIFY()
        End If

        ' Slot 5, highlight Top 450 = 22 + 107 × 4. Apart from the order of the server and preset
        ' steps, its probes match slot 1 with SLOT5_ and SLOT05_ fields.
        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then 'Slot #5
            BUILDS_SLOT_HIGHLIGHT.Visible = True
            BUILDS_SLOT_HIGHLIGHT.Top = 450
            SELECTED_BUILDPATH = SLOT5_BUILDPATH
            SELECTED_BUILDVERS = SLOT5_BUILDVERSION
            SELECTED_SAVEGPATH = SLOT5_SGPATH
            SELECTED_LAUNCHER = SLOT5_LAUNCHER
            SELECTED_UPDATER = SLOT5_UPDATER
            SELECTED_MODELVIEWER = SLOT5_MODELVIEWER
            SELECTED_PLATFORM = SLOT5_PLATFORM
            SELECTED_BRANCH = SLOT5_BRANCH
            SELECTED_LOCAL_SOURCE = SLOT5_LOCAL_SOURCE_PATH
            SYSTRAY_BUILD05ToolStripMenuItem.Checked = True
            Button_BUILDS.Text = "Selected Build: " & SLOT5_BUILDNAME & " (" & SLOT5_BUILDVERSION & ")"
            SYSTRAY_SELECTEDBUILDToolStripMenuItem.Text = "Selected Build: " & SLOT5_BUILDNAME
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SLOT5_BUILDNAME & " Build Selected")
            Try
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: " & SELECTED_BUILDVERS
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Version")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Build Path")
            End Try
            CHECK_LOCALIZATION()
            ' Launcher check for slot 5. A hit sets the full launcher path and BUILD_SELECTED; a
            ' miss marks the tray version as not detected.
            If My.Computer.FileSystem.FileExists(SLOT5_BUILDPATH & SLOT5_LAUNCHER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Detected: " & SLOT5_BUILDVERSION)
                SELECTED_LAUNCHER = SLOT5_BUILDPATH & SLOT5_LAUNCHER
                BUILD_SELECTED = "True"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Sim Not Detected")
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: Not Detected"
            End If
            ' The updater and model viewer fields become absolute only when their files exist.
            If My.Computer.FileSystem.FileExists(SLOT5_BUILDPATH & SLOT5_UPDATER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Detected: " & SLOT5_UPDATERVERSION)
                SELECTED_UPDATER = SLOT5_BUILDPATH & SLOT5_UPDATER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Not Detected")
            End If
            If My.Computer.FileSystem.FileExists(SLOT5_BUILDPATH & SLOT5_MODELVIEWER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED ModelViewer Detected: " & SLOT5_MODELVIEWERVERSION)
                SELECTED_MODELVIEWER = SLOT5_BUILDPATH & SLOT5_MODELVIEWER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer Not Detected:")
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For MT Binaries")
            ' MT state for slot 5. "Enabled" or "Not Set" ticks the box, any other value unticks
            ' it, and no binaries means N/A.
            If My.Computer.FileSystem.FileExists(SLOT5_BUILDPATH & "\bin-mt\DCS.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Detected")
                If SLOT5_MT_MODE = "Enabled" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                ElseIf SLOT5_MT_MODE = "Not Set" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                Else
                    CheckBox_MT_MODE_ENABLE.Checked = False
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : OFF"
                End If
                CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Not Detected")
                CheckBox_MT_MODE_ENABLE.Checked = False
                CheckBox_MT_MODE_ENABLE.Tag = "MT_DISABLED"
                CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : N/A "
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Saved Games")
            ' Slot 5's saved-games section runs only when its Config folder exists.
            If My.Computer.FileSystem.DirectoryExists(SLOT5_SGPATH & "\Config") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Detected")
                SELECTED_SAVEGPATH = SLOT5_SGPATH
                ADV_LAUNCH_SCAN()
                ' Captions for presets 1 to 4 come from the SLOT05_ fields.
                Button_PRESET_01.Text = SLOT05_PRESET01_NAME
                Button_PRESET_02.Text = SLOT05_PRESET02_NAME
                Button_PRESET_03.Text = SLOT05_PRESET03_NAME
                Button_PRESET_04.Text = SLOT05_PRESET04_NAME
                PRESET_01_MenuItem.Text = SLOT05_PRESET01_NAME
                PRESET_02_MenuItem.Text = SLOT05_PRESET02_NAME
                PRESET_03_MenuItem.Text = SLOT05_PRESET03_NAME
                PRESET_04_MenuItem.Text = SLOT05_PRESET04_NAME
                Button_PRESET_IMPORT_01.Text = SLOT05_PRESET01_NAME
                Button_PRESET_IMPORT_02.Text = SLOT05_PRESET02_NAME
                Button_PRESET_IMPORT_03.Text = SLOT05_PRESET03_NAME
                Button_PRESET_IMPORT_04.Text = SLOT05_PRESET04_NAME

                ' The root Options.lua switches the preset editor; the default preset button is
                ' enabled either way.
                If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_ENABLE()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Not Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_DISABLE()
                    NoPresetData()
                End If

                ' Both branches enable preset 1's controls for slot 5.
                If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 01 Detected")
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                Else
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 02 Detected")
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                Else
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 03 Detected")
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                Else
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 04 Detected")
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                Else
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset VR Detected")
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True
                Else
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True

                End If

                ' In this block the server settings file is probed before the saved preset is
                ' restored. Without the file the server editor is disabled and SERVERSCANFILE cleared.
                SERVERFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
                If My.Computer.FileSystem.FileExists(SERVERFILE) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling SERVER EDITOR")
                    SERVERSCANFILE = SERVERFILE
                    SERVER_EDITOR_ENABLE()
                Else
                    SERVERSCANFILE = ""
                    SERVER_EDITOR_DISABLE()
                End If

                ' Uses the same six exact strings and per-preset file checks as the other slots,
                ' read from SLOT5_SETPRESET.
                If SLOT5_SETPRESET = "Default" Then
                    If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Options.lua") Then
                        PRESET_SELECT_DEF()
                    End If
                ElseIf SLOT5_SETPRESET = "Preset #1" Then
                    If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                        PRESET_SELECT_01()
                    End If
                ElseIf SLOT5_SETPRESET = "Preset #2" Then
                    If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                        PRESET_SELECT_02()
                    End If
                ElseIf SLOT5_SETPRESET = "Preset #3" Then
                    If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                        PRESET_SELECT_03()
                    End If
                ElseIf SLOT5_SETPRESET = "Preset #4" Then
                    If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                        PRESET_SELECT_04()
                    End If
                ElseIf SLOT5_SETPRESET = "VR Headset" Then
                    If My.Computer.FileSystem.FileExists(SLOT5_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                        PRESET_SELECT_VR()
                    End If
                End If

                ' The logbook step for slot 5 comes after the preset restore and reads the same
                ' saved-games path.
                LOGBOOKFILE = SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua"
                If My.Computer.FileSystem.FileExists(LOGBOOKFILE) Then
                    LOGBOOK_SCAN()
                Else
                    LOGBOOK_NODATA()
                End If
                ' Only the visible server settings or advanced launch tab is refreshed.
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_SERVER_SETTINGS Then
                    SERVER_SETTINGS_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
                    ADV_LAUNCH_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
                End If
            Else
                ' Empty-state branch for slot 5; SERVERFILE, SERVERSCANFILE and LOGBOOKFILE stay
                ' unchanged.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Not Detected")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                PRESET_BUTTONS_OFF()
                PRESET_EDITOR_DISABLE()
                SERVER_EDITOR_DISABLE()
                LOGBOOK_NODATA()
                NoPresetData()
            End If
            ' Invoke runs UPDATE_PRESETS_Enable(True) on the form's thread before the totals are
            ' cleared.
            Me.Invoke(New UPDATE_PRESETS(AddressOf UPDATE_PRESETS_Enable), {True})
            BUILD_TOTAL_CORE_SIZE = CStr(0)
            BUILD_TOTAL_AIRCRAFT = CStr(0)
            BUILD_TOTAL_TERRAIN = CStr(0)
            BUILD_TOTAL_TECH = CStr(0)
            BUILD_TOTAL_CAMPAIGN = CStr(0)
            SG_CONFIG_SIZE = CStr(0)
            SG_SHADER_SIZE = CStr(0)
            SG_LOGS_SIZE = CStr(0)
            SG_MISS_SIZE = CStr(0)
            SG_SCRSHT_SIZE = CStr(0)
            SG_TRACK_SIZE = CStr(0)
            SG_LIVERY_SIZE = CStr(0)
            SG_USERMODS_SIZE = CStr(0)
            SCAN_BUILD_DETAILS_CHART()
            SCAN_USER_DETAILS_CHART()
            SCAN_PRESET_RESOURCE_DETAILS_CHART()
            MODULE_SCAN_CHECK_VERSIONS()
            MODULE_SCAN_AND_VERIFY()
        End If

        ' Slot 6, highlight Top 557 = 22 + 107 × 5. It is the last block, so when several slots
        ' are checked its values are the ones left in SELECTED_* and on the preset controls.
        If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then 'Slot #6
            BUILDS_SLOT_HIGHLIGHT.Visible = True
            BUILDS_SLOT_HIGHLIGHT.Top = 557
            SELECTED_BUILDPATH = SLOT6_BUILDPATH
            SELECTED_BUILDVERS = SLOT6_BUILDVERSION
            SELECTED_SAVEGPATH = SLOT6_SGPATH
            SELECTED_LAUNCHER = SLOT6_LAUNCHER
            SELECTED_UPDATER = SLOT6_UPDATER
            SELECTED_MODELVIEWER = SLOT6_MODELVIEWER
            SELECTED_PLATFORM = SLOT6_PLATFORM
            SELECTED_BRANCH = SLOT6_BRANCH
            SELECTED_LOCAL_SOURCE = SLOT6_LOCAL_SOURCE_PATH
            SYSTRAY_BUILD06ToolStripMenuItem.Checked = True
            Button_BUILDS.Text = "Selected Build: " & SLOT6_BUILDNAME & " (" & SLOT6_BUILDVERSION & ")"
            SYSTRAY_SELECTEDBUILDToolStripMenuItem.Text = "Selected Build: " & SLOT6_BUILDNAME
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SLOT6_BUILDNAME & " Build Selected")
            Try
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: " & SELECTED_BUILDVERS
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Detect Version")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Build Path")
            End Try
            CHECK_LOCALIZATION()
            ' Launcher check for slot 6. Only here, in this block, can BUILD_SELECTED become
            ' "True" for slot 6.
            If My.Computer.FileSystem.FileExists(SLOT6_BUILDPATH & SLOT6_LAUNCHER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Sim Detected: " & SLOT6_BUILDVERSION)
                SELECTED_LAUNCHER = SLOT6_BUILDPATH & SLOT6_LAUNCHER
                BUILD_SELECTED = "True"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Sim Not Detected")
                SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: Not Detected"
            End If
            ' The updater and model viewer follow the same found/absolute, missing/stored rule.
            If My.Computer.FileSystem.FileExists(SLOT6_BUILDPATH & SLOT6_UPDATER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Detected: " & SLOT6_UPDATERVERSION)
                SELECTED_UPDATER = SLOT6_BUILDPATH & SLOT6_UPDATER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Not Detected")
            End If
            If My.Computer.FileSystem.FileExists(SLOT6_BUILDPATH & SLOT6_MODELVIEWER) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED ModelViewer Detected: " & SLOT6_MODELVIEWERVERSION)
                SELECTED_MODELVIEWER = SLOT6_BUILDPATH & SLOT6_MODELVIEWER
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer Not Detected:")
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For MT Binaries")
            ' Slot 6's MT state comes from SLOT6_MT_MODE when the bin-mt binaries exist.
            If My.Computer.FileSystem.FileExists(SLOT6_BUILDPATH & "\bin-mt\DCS.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Detected")
                If SLOT6_MT_MODE = "Enabled" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                ElseIf SLOT6_MT_MODE = "Not Set" Then
                    CheckBox_MT_MODE_ENABLE.Checked = True
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : ON "
                Else
                    CheckBox_MT_MODE_ENABLE.Checked = False
                    CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : OFF"
                End If
                CheckBox_MT_MODE_ENABLE.Tag = "MT_ENABLED"
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "MT Binaries Not Detected")
                CheckBox_MT_MODE_ENABLE.Checked = False
                CheckBox_MT_MODE_ENABLE.Tag = "MT_DISABLED"
                CheckBox_MT_MODE_ENABLE.Text = "Multi-Threading : N/A "
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Saved Games")
            ' Slot 6's saved-games section depends on the Config folder under SLOT6_SGPATH.
            If My.Computer.FileSystem.DirectoryExists(SLOT6_SGPATH & "\Config") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Detected")
                SELECTED_SAVEGPATH = SLOT6_SGPATH
                ADV_LAUNCH_SCAN()
                ' Captions for presets 1 to 4 come from the SLOT06_ fields.
                Button_PRESET_01.Text = SLOT06_PRESET01_NAME
                Button_PRESET_02.Text = SLOT06_PRESET02_NAME
                Button_PRESET_03.Text = SLOT06_PRESET03_NAME
                Button_PRESET_04.Text = SLOT06_PRESET04_NAME
                PRESET_01_MenuItem.Text = SLOT06_PRESET01_NAME
                PRESET_02_MenuItem.Text = SLOT06_PRESET02_NAME
                PRESET_03_MenuItem.Text = SLOT06_PRESET03_NAME
                PRESET_04_MenuItem.Text = SLOT06_PRESET04_NAME
                Button_PRESET_IMPORT_01.Text = SLOT06_PRESET01_NAME
                Button_PRESET_IMPORT_02.Text = SLOT06_PRESET02_NAME
                Button_PRESET_IMPORT_03.Text = SLOT06_PRESET03_NAME
                Button_PRESET_IMPORT_04.Text = SLOT06_PRESET04_NAME
                ' The root Options.lua enables or disables the preset editor for slot 6; the
                ' default preset button is enabled in both branches.
                If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_ENABLE()
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Default Graphics Preset Not Detected")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                    Button_PRESET_DEF.Enabled = True
                    SYSTRAY_PRESET_DF_MenuItem.Visible = True
                    PRESET_DF_MenuItem.Visible = True
                    PRESET_EDITOR_DISABLE()
                    NoPresetData()
                End If
                ' Preset 1 to 4 and VR controls are enabled regardless of their files; a found
                ' file only adds a log line.
                If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 01 Detected")
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                Else
                    Button_PRESET_01.Enabled = True
                    SYSTRAY_PRESET_01_MenuItem.Visible = True
                    PRESET_01_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 02 Detected")
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                Else
                    Button_PRESET_02.Enabled = True
                    SYSTRAY_PRESET_02_MenuItem.Visible = True
                    PRESET_02_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 03 Detected")
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                Else
                    Button_PRESET_03.Enabled = True
                    SYSTRAY_PRESET_03_MenuItem.Visible = True
                    PRESET_03_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset 04 Detected")
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                Else
                    Button_PRESET_04.Enabled = True
                    SYSTRAY_PRESET_04_MenuItem.Visible = True
                    PRESET_04_MenuItem.Visible = True
                End If

                If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Preset VR Detected")
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True
                Else
                    Button_PRESET_VR.Enabled = True
                    SYSTRAY_PRESET_VR_MenuItem.Visible = True
                    PRESET_VR_MenuItem.Visible = True

                End If
                ' Saved preset restore for slot 6, with the same exact-string and file-exists
                ' conditions.
                If SLOT6_SETPRESET = "Default" Then
                    If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Options.lua") Then
                        PRESET_SELECT_DEF()
                    End If
                ElseIf SLOT6_SETPRESET = "Preset #1" Then
                    If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
                        PRESET_SELECT_01()
                    End If
                ElseIf SLOT6_SETPRESET = "Preset #2" Then
                    If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
                        PRESET_SELECT_02()
                    End If
                ElseIf SLOT6_SETPRESET = "Preset #3" Then
                    If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
                        PRESET_SELECT_03()
                    End If
                ElseIf SLOT6_SETPRESET = "Preset #4" Then
                    If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
                        PRESET_SELECT_04()
                    End If
                ElseIf SLOT6_SETPRESET = "VR Headset" Then
                    If My.Computer.FileSystem.FileExists(SLOT6_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
                        PRESET_SELECT_VR()
                    End If
                End If

                ' Without serverSettings.lua the server editor is disabled and SERVERSCANFILE cleared.
                SERVERFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
                If My.Computer.FileSystem.FileExists(SERVERFILE) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Enabling SERVER EDITOR")
                    SERVERSCANFILE = SERVERFILE
                    SERVER_EDITOR_ENABLE()
                Else
                    SERVERSCANFILE = ""
                    SERVER_EDITOR_DISABLE()
                End If

                ' Logbook scan or fallback for slot 6's saved-games path.
                LOGBOOKFILE = SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua"
                If My.Computer.FileSystem.FileExists(LOGBOOKFILE) Then
                    LOGBOOK_SCAN()
                Else
                    LOGBOOK_NODATA()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_SERVER_SETTINGS Then
                    SERVER_SETTINGS_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
                    ADV_LAUNCH_CONTROL()
                End If
                If Me.MetroSetTabControl_MAIN.SelectedTab Is Me.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then
                End If
            Else
                ' Empty-state branch for slot 6; the file path fields keep their earlier values.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Saved Games Not Detected")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
                PRESET_BUTTONS_OFF()
                PRESET_EDITOR_DISABLE()
                SERVER_EDITOR_DISABLE()
                LOGBOOK_NODATA()
                NoPresetData()
            End If
            ' Slot 6 copies its multi-threading text and CheckState to Form_Mini here, before
            ' UPDATE_PRESETS_Enable runs. The copy after the slot blocks repeats it.
            Form_Mini.CheckBox_MT_MODE_ENABLE.Text = CheckBox_MT_MODE_ENABLE.Text
            Form_Mini.CheckBox_MT_MODE_ENABLE.CheckState = CheckBox_MT_MODE_ENABLE.CheckState
            Me.Invoke(New UPDATE_PRESETS(AddressOf UPDATE_PRESETS_Enable), {True})
            BUILD_TOTAL_CORE_SIZE = CStr(0)
            BUILD_TOTAL_AIRCRAFT = CStr(0)
            BUILD_TOTAL_TERRAIN = CStr(0)
            BUILD_TOTAL_TECH = CStr(0)
            BUILD_TOTAL_CAMPAIGN = CStr(0)
            SG_CONFIG_SIZE = CStr(0)
            SG_SHADER_SIZE = CStr(0)
            SG_LOGS_SIZE = CStr(0)
            SG_MISS_SIZE = CStr(0)
            SG_SCRSHT_SIZE = CStr(0)
            SG_TRACK_SIZE = CStr(0)
            SG_LIVERY_SIZE = CStr(0)
            SG_USERMODS_SIZE = CStr(0)
            SCAN_BUILD_DETAILS_CHART()
            SCAN_USER_DETAILS_CHART()
            SCAN_PRESET_RESOURCE_DETAILS_CHART()
            MODULE_SCAN_CHECK_VERSIONS()
            MODULE_SCAN_AND_VERIFY()
        End If

        ' Keeps the mini form's multi-threading box in step with the slot just applied.
        Form_Mini.CheckBox_MT_MODE_ENABLE.Text = CheckBox_MT_MODE_ENABLE.Text
        Form_Mini.CheckBox_MT_MODE_ENABLE.CheckState = CheckBox_MT_MODE_ENABLE.CheckState
        ' DCS_MAC is recomputed from the disk using SELECTED_BUILDPATH. It reflects the last slot
        ' block that ran, or the earlier selection if no slot is checked. The values set inside
        ' slots 1 and 2 do not survive past this point.
        DCS_MAC = False
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\Bin\MAC.exe") Then
            DCS_MAC = True
        Else
            DCS_MAC = False
            ' Only the not-found branch sets the launch button images on both forms to DCS_ICON.
            ' When MAC.exe exists, the images are left unchanged here.
            Button_HOME_LAUNCH.Image = My.Resources.DCS_ICON
            Form_Mini.Button_HOME_LAUNCH.Image = My.Resources.DCS_ICON
        End If
        ' BUILD_SELECTED is still "False" when no checked slot found its launcher file, or when no
        ' slot was checked. NoBuildSelected runs and the preset and logbook data are cleared, even
        ' if a saved-games scan in a slot block succeeded.
        If BUILD_SELECTED = "False" Then
            NoBuildSelected()
            NoPresetData()
            LOGBOOK_NODATA()
        End If
    End Sub

End Class
