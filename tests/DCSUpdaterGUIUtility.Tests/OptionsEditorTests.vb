' Checks the game options editor and the home preset controls of FORM_MAIN by calling its event
' handlers by name against a new install set as slot 1. After each call the tests read control
' values, the log and the Options.lua files on disk. Each test begins with StartOnSlot1, which
' writes the slot settings through Start, selects the build and waits for the T1 thread. Most
' tests then call OpenEditor, so the editor tab has loaded the selected preset before any control
' is changed. The fields SI and Main are set again by each test and are used by the helpers.
Imports System.Threading
Imports DCS_Updater_GUI_Utility

''' <summary>
''' The Options.lua editor and the home graphics presets, through the window's own
''' handlers on a stand-in slot 1.
''' </summary>
<TestFixture>
Public Class OptionsEditorTests

    ''' <summary>
    ''' Assigned again by StartOnSlot1 in each test; OptionsLua and WritePreset build their paths
    ''' from its SavedGames folder.
    ''' </summary>
    Private SI As StandIn
    ''' <summary>
    ''' Window under test, set by StartOnSlot1 or directly by Start; Click and every test body act
    ''' on it.
    ''' </summary>
    Private Main As FORM_MAIN

    ''' <summary>
    ''' The live Options.lua in the profile's Config folder: the editor loads and saves it, backups
    ''' are written beside it, and the launch swap exchanges it with a preset's copy.
    ''' </summary>
    Private ReadOnly Property OptionsLua As String
        Get
            Return Path.Combine(SI.SavedGames, "Config", "Options.lua")
        End Get
    End Property

    ''' <summary>Starts the window with slot 1 on a new stand-in and selects that slot.</summary>
    Private Sub StartOnSlot1(Optional setPreset As String = "Default")
        SI = NewInstall()
        ' Slot 1's install and profile paths, its set preset and the names of presets 1 and 5 are
        ' written inside the Start callback; the two compare settings are given as the String
        ' "False".
        Main = Start(Sub()
                         Settings()("SLOT1_MN_PATH") = SI.Install
                         Settings()("SLOT1_SG_PATH") = SI.SavedGames
                         Settings()("SLOT1_SET_PRESET") = setPreset
                         Settings()("SLOT1_PRESET01_NAME") = "Preset #1"
                         Settings()("SLOT1_PRESET05_NAME") = "Preset #5"
                         Settings()("PRESET_COMPARE_PROMPT") = "False"
                         Settings()("COMPARE_SETTINGS") = "False"
                     End Sub)
        ' Selection runs through the slot's own handler, and BUILD_SELECTED is compared as the
        ' String "True", with the log as the failure message so a failed selection shows why.
        CallOn(Main, "SLOT1_BUILD_SELECT")
        Assert.AreEqual("True", CStr(GetValue(Main, "BUILD_SELECTED")), LogText(Main))
        ' The selection's module scan writes the log from T1; under Mono the log box must not be
        ' written from two threads at once.
        WaitFor(Function() Not Main.T1.IsAlive, 120)
    End Sub

    ''' <summary>Shows the editor tab, which scans and loads the selected preset.</summary>
    Private Sub OpenEditor()
        ' The load is a side effect of the tab change, not of a direct call, so the flag read next
        ' is the only evidence that it ran.
        OnUi(Sub() Main.TAB_CONTROL_MAIN.SelectedTab = Main.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI)
        Assert.IsTrue(CBool(GetValue(Main, "GAME_OPTIONS_EDITOR_PRESET_LOADED_INTO_EDITOR")), LogText(Main))
    End Sub

    ''' <summary>
    ''' Invokes a handler by its name with the given sender and empty event arguments, the shape of
    ''' a menu or button Click handler.
    ''' </summary>
    Private Sub Click(handler As String, sender As Object)
        CallOn(Main, handler, sender, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Builds Config/Presets/&lt;folder&gt;/Options.lua under the profile, creating folders as
    ''' needed and overwriting any existing file; the preset menu items, the imports and the launch
    ''' swap read this layout.
    ''' </summary>
    Private Sub WritePreset(folder As String, text As String)
        ' Path.Combine joins each part with this platform's separator, so the folder name is used
        ' exactly as given, e.g. "Preset05".
        Dim dir = Path.Combine(SI.SavedGames, "Config", "Presets", folder)
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "Options.lua"), text)
    End Sub

    <Test>
    Public Sub TheEditorLoadsTheSelectedSlotsOptionsLuaIntoTheControls()
        StartOnSlot1()
        OpenEditor()
        ' ["sync"] = true, ["textures"] = 2, ["visibRange"] = "High", ["width"] = 1920,
        ' ["outputGamma"] = 2.2, ["music"] = 50 in the stand-in file.
        Assert.IsTrue(OnUi(Function() Main.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched))
        ' textures = 2 in the file shows as HIGH in the texture combo box.
        Assert.AreEqual("HIGH", OnUi(Function() CStr(Main.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem)))
        Assert.AreEqual("HIGH", OnUi(Function() CStr(Main.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem)))
        Assert.AreEqual("1920", OnUi(Function() Main.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text))
        ' outputGamma 2.2 sits on the trackbar as 22, ten times the file value.
        Assert.AreEqual(22, OnUi(Function() Main.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value))
        Assert.AreEqual(50, OnUi(Function() Main.OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value))
        ' Box A holds the raw file text, equal to the file character for character.
        Assert.AreEqual(File.ReadAllText(OptionsLua), OnUi(Function() Main.OPTIONS_PRESET_EDITOR_BOX_A.Text))
        StringAssert.Contains("RESOLUTION: ( 1920x1080 )", OnUi(Function() Main.SYSTEM_TRAY_SELECTED_PRESET_INFO.Text))
    End Sub

    <Test>
    Public Sub SelectingAPresetLoadsItsOwnFolder()
        StartOnSlot1()
        ' The preset differs from the live file only in visibRange, so ULTRA in the combo box can
        ' come only from the Preset05 folder.
        WritePreset("Preset05", File.ReadAllText(OptionsLua).Replace("[""visibRange""] = ""High""", "[""visibRange""] = ""Ultra"""))
        OpenEditor()
        Click("PRESETS_MENU_PRESET_05_Click", Main.PRESETS_MENU_PRESET_05)
        Assert.IsTrue(OnUi(Function() Main.PRESETS_MENU_PRESET_05.Checked))
        Assert.AreEqual("ULTRA", OnUi(Function() CStr(Main.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem)))
        ' The label uses the name set in SLOT1_PRESET05_NAME, not the folder name.
        Assert.AreEqual("Selected Preset: Preset #5", OnUi(Function() Main.HOME_PRESETS.Text))
    End Sub

    <Test>
    Public Sub AChangeSavedWritesExactlyThatValueBack()
        StartOnSlot1()
        ' Read before the editor opens, so the expected text is built from the untouched file.
        Dim before = File.ReadAllText(OptionsLua)
        OpenEditor()
        OnUi(Sub()
                 ' Both changes are made on the UI side only; nothing reaches the file until the
                 ' save handler runs.
                 Main.OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched = False
                 Main.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "ULTRA"
             End Sub)
        Click("EDITOR_SAVE_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_SAVE)
        ' The tab before ["sync"] and the trailing commas tie each match to its own line; Ultra is
        ' expected in the file's casing although the combo box shows ULTRA.
        Dim expected = before.Replace(vbTab & "[""sync""] = true,", vbTab & "[""sync""] = false,").
                              Replace("[""visibRange""] = ""High"",", "[""visibRange""] = ""Ultra"",")
        ' If either Replace matched nothing, expected would equal before and the file check could
        ' pass without a real change; this guards against that.
        Assert.AreNotEqual(before, expected)
        Assert.AreEqual(expected, File.ReadAllText(OptionsLua))
        ' The old file is kept as Options_<MMddyyyy_HHmmss>.lua next to it.
        Dim backups = Directory.GetFiles(Path.Combine(SI.SavedGames, "Config"), "Options_*.lua")
        ' Exactly one backup, holding the text from before the save.
        Assert.AreEqual(1, backups.Length)
        Assert.AreEqual(before, File.ReadAllText(backups(0)))
        ' The saved file is loaded again: nothing left to save.
        Click("EDITOR_SAVE_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_SAVE)
        ' The second save leaves the content as the first one wrote it; the backup count after it
        ' is not checked.
        Assert.AreEqual(expected, File.ReadAllText(OptionsLua))
    End Sub

    <Test>
    Public Sub AnUntouchedEditorSavesTheFileUnchanged()
        StartOnSlot1()
        Dim before = File.ReadAllText(OptionsLua)
        OpenEditor()
        Click("EDITOR_SAVE_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_SAVE)
        Assert.AreEqual(before, File.ReadAllText(OptionsLua))
        ' The counter is read back as a Double and must be zero after a save in which no control
        ' differs from the loaded file.
        Assert.AreEqual(0.0, CDbl(GetValue(Main, "GAME_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED")))
    End Sub

    <Test>
    Public Sub LeavingTheEditorReportsTheChangedValues()
        StartOnSlot1()
        Dim before = File.ReadAllText(OptionsLua)
        OpenEditor()
        ' 18 on the trackbar is gamma 1.8, so the change report reads 2.2 -> 1.8.
        OnUi(Sub() Main.OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = 18)
        ' Leave is raised directly rather than by selecting another tab.
        Click("TAB_CONTROL_MAIN_PRESET_EDITOR_GUI_Leave", Main.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI)
        Dim changes = OnUi(Function() Main.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.Text)
        StringAssert.Contains("Rendering Gamma: 2.2 -> 1.8", changes)
        ' Only controls that differ from the loaded values are listed; VSYNC was never touched.
        StringAssert.DoesNotContain("VSYNC", changes)
        StringAssert.Contains("Preset has Unsaved changes, Discarding", LogText(Main))
        ' The log reports a discard and the file on disk is unchanged, so leaving never saves
        ' here.
        Assert.AreEqual(before, File.ReadAllText(OptionsLua))
    End Sub

    <Test>
    Public Sub ImportingAnotherLuaFillsTheControls()
        StartOnSlot1()
        OpenEditor()
        ' An ED custom preset brings the graphics only; the VR switch stays as loaded.
        Dim custom1 = Path.Combine(SI.SavedGames, "Config", "OptionsPresets", "Custom1.lua")
        ' Custom1.lua is rewritten in place from its own text: visibility Low, textures 0 and
        ' ["enable"] = true, which the VR import below shows as the VR switch on.
        File.WriteAllText(custom1, File.ReadAllText(custom1).
                          Replace("[""visibRange""] = ""High""", "[""visibRange""] = ""Low""").
                          Replace("[""textures""] = 2", "[""textures""] = 0").
                          Replace("[""enable""] = false", "[""enable""] = true"))
        Click("PRESET_ED_CUSTOM_01_BUTTON_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1)
        ' textures 0 shows as LOW, just as 2 showed as HIGH.
        Assert.AreEqual("LOW", OnUi(Function() CStr(Main.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem)))
        Assert.AreEqual("LOW", OnUi(Function() CStr(Main.OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem)))
        ' Still off: the custom import applied only the graphics values, not ["enable"].
        Assert.IsFalse(OnUi(Function() Main.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched))
        ' A whole preset (here the VR one) brings every section.
        WritePreset("PresetVR", File.ReadAllText(custom1))
        ' The same edited text, now as PresetVR's Options.lua, is imported whole, so the VR switch
        ' follows it.
        Click("PRESET_IMPORT_VR_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR)
        Assert.IsTrue(OnUi(Function() Main.OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched))
        ' The imported values count as changes of the loaded preset.
        Click("TAB_CONTROL_MAIN_PRESET_EDITOR_GUI_Leave", Main.TAB_CONTROL_MAIN_PRESET_EDITOR_GUI)
        ' High is the value loaded from the live file and Low came from the import, so imports
        ' count against the loaded preset.
        StringAssert.Contains("Visibility Distance: High -> Low", OnUi(Function() Main.OPTIONS_PRESET_EDITOR_PRESET_CHANGES.Text))
    End Sub

    <Test>
    Public Sub AMissingCustomPresetImportsNothing()
        StartOnSlot1()
        OpenEditor()
        Dim presets = Path.Combine(SI.SavedGames, "Config", "OptionsPresets")
        ' Custom1 gets visibility Low, so any import of Custom 1 shows in the combo box.
        File.WriteAllText(Path.Combine(presets, "Custom1.lua"), File.ReadAllText(Path.Combine(presets, "Custom1.lua")).
                          Replace("[""visibRange""] = ""High""", "[""visibRange""] = ""Low"""))
        Click("PRESET_ED_CUSTOM_01_BUTTON_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED1)
        ' Set back to HIGH, so a wrongly repeated Custom 1 import would turn it LOW again.
        OnUi(Sub() Main.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "HIGH")
        ' Without Custom2.lua the Custom 2 item must not import Custom 1 again.
        File.Delete(Path.Combine(presets, "Custom2.lua"))
        ' Custom2.lua was deleted just before, so this import has no file to read.
        Click("PRESET_ED_CUSTOM_02_BUTTON_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_ED2)
        Assert.AreEqual("HIGH", OnUi(Function() CStr(Main.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem)))
        StringAssert.Contains("Unable to read Custom 2.lua", LogText(Main))
    End Sub

    <Test>
    Public Sub ALetterInTheResolutionBoxKeepsTheAspectRatio()
        StartOnSlot1()
        OpenEditor()
        Dim aspect = OnUi(Function() Main.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Text)
        ' "1920p" is not a number; the aspect box must keep its earlier text rather than be
        ' recalculated from it.
        OnUi(Sub() Main.OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = "1920p")
        Assert.AreEqual(aspect, OnUi(Function() Main.OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Text))
    End Sub

    <Test>
    Public Sub ThePreviousValuesItemGivesBackWhatWasLoaded()
        StartOnSlot1()
        OpenEditor()
        ' Three entries differ so the restore is seen on a combo box and on two switches.
        WritePreset("PresetVR", File.ReadAllText(OptionsLua).
                    Replace("[""visibRange""] = ""High""", "[""visibRange""] = ""Low""").
                    Replace("[""immortal""] = false", "[""immortal""] = true").
                    Replace("[""permitCrash""] = true", "[""permitCrash""] = false"))
        Click("PRESET_IMPORT_VR_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_IMPORT_VR)
        ' permitCrash = false in the imported file shows as the respawn switch off.
        Assert.IsFalse(OnUi(Function() Main.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched))
        ' The previous-values item puts back what the editor first loaded from the live file, not
        ' what the import brought.
        Click("PRESET_USER_PREV_BUTTON_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_USERPREV)
        Assert.AreEqual("HIGH", OnUi(Function() CStr(Main.OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem)))
        Assert.IsTrue(OnUi(Function() Main.OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched))
        ' The stand-in's immortal = false comes back, apart from its setGlobal = true.
        Assert.IsFalse(OnUi(Function() Main.OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched))
    End Sub

    <Test>
    Public Sub EachShaderEffectAddsItsOwnLoad()
        StartOnSlot1()
        OpenEditor()
        OnUi(Sub()
                 ' The shaders tab is selected before the switches and combo boxes change.
                 Main.TAB_CONTROL_OPTIONS_EDITOR.SelectedTab = Main.TAB_CONTROL_OPTIONS_SHADERS
                 Main.OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = True
                 Main.OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = True
                 Main.OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "HIGH"
                 Main.OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "SIMPLE"
             End Sub)
        ' Each load is read by name from a form member ending in _CPU and turned to a String.
        Dim loads = {"SHADERS_SSAO_CPU", "SHADERS_SSS_CPU", "SHADERS_HBLR_CPU", "SHADERS_DOFQ_CPU"}.Select(Function(n) CStr(GetValue(Main, n)))
        ' Each effect is checked against its own figure, in the order of the names above, rather
        ' than as one total.
        Assert.AreEqual({"40", "40", "30", "25"}, loads.ToArray())
    End Sub

    <Test>
    Public Sub BackupAndGenerateWriteTheirFiles()
        StartOnSlot1()
        Dim before = File.ReadAllText(OptionsLua)
        OpenEditor()
        ' Backup copies the current file beside it as Options_<MMddyyyy_HHmmss>.lua.
        Click("EDITOR_BACKUP_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_BACKUP)
        Dim backups = Directory.GetFiles(Path.Combine(SI.SavedGames, "Config"), "Options_*.lua")
        Assert.AreEqual(1, backups.Length)
        Assert.AreEqual(before, File.ReadAllText(backups(0)))
        ' The backup name carries the time only to the second, so waiting over a second gives the
        ' backup made by Generate a name of its own.
        Thread.Sleep(1100)
        Click("EDITOR_GENERATE_Click", Main.OPTIONS_SETTINGS_PRESETS_MENU_GENERATE)
        Dim generated = OnUi(Function() Main.OPTIONS_PRESET_EDITOR_DEFAULT_SIM_OPTIONS.Text)
        ' Generate writes the text of the default options box followed by one newline.
        Assert.AreEqual(generated & Environment.NewLine, File.ReadAllText(OptionsLua))
        StringAssert.StartsWith("options = {", generated)
        ' Two backups: one from the Backup item and one Generate made of the file it replaced.
        Assert.AreEqual(2, Directory.GetFiles(Path.Combine(SI.SavedGames, "Config"), "Options_*.lua").Length)
        ' Generate also leaves Presets/Backup and Presets/Default folders in place.
        Assert.IsTrue(Directory.Exists(Path.Combine(SI.SavedGames, "Config", "Presets", "Backup")))
        Assert.IsTrue(Directory.Exists(Path.Combine(SI.SavedGames, "Config", "Presets", "Default")))
    End Sub

    <Test>
    Public Sub Slot10sFirstPresetNameIsLoadedFromItsOwnSetting()
        ' Both slot 10 and slot 11 get different names, so reading SLOT10 cannot pass by picking
        ' up slot 11's value; Finally sets both back to "Preset #1" so later tests see the usual
        ' names.
        Try
            Main = Start(Sub()
                             Settings()("SLOT10_PRESET01_NAME") = "Slot Ten"
                             Settings()("SLOT11_PRESET01_NAME") = "Slot Eleven"
                         End Sub)
            Assert.AreEqual("Slot Ten", CStr(GetValue(Main, "SLOT10_PRESET01_NAME")))
        Finally
            Settings()("SLOT10_PRESET01_NAME") = "Preset #1"
            Settings()("SLOT11_PRESET01_NAME") = "Preset #1"
        End Try
    End Sub

    <Test>
    Public Sub PresetsAreRenamedAndRestoredFromTheirMenu()
        StartOnSlot1()
        ' A right click on the preset 1 button opens its menu for that preset.
        CallOn(Main, "MASTER_PRESET_MENU_SLOT01_INFO", Main.HOME_PRESET_01, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        ' The menu is hidden at once; the rename and restore handlers below act on the preset the
        ' right click chose.
        OnUi(Sub() Main.MASTER_PRESET_MENU.Hide())
        ' The answering thread is started before the rename handler opens its modal input box,
        ' which blocks the call until the box is closed.
        AnswerInputBox("Night")
        Click("MASTER_PRESET_MENU_RENAME_Click", Main.MASTER_PRESET_MENU_RENAME)
        Assert.AreEqual("Night", OnUi(Function() Main.HOME_PRESET_01.Text))
        Assert.AreEqual("Night", OnUi(Function() Main.PRESETS_MENU_PRESET_01.Text))
        ' The setting comes back as Object, hence CStr; the new name is kept in the setting as
        ' well as on both controls.
        Assert.AreEqual("Night", CStr(OnUi(Function() Settings()("SLOT1_PRESET01_NAME"))))
        ' Restore brings back "Preset #1" on the button and in the setting.
        Click("MASTER_PRESET_MENU_RESTORE_Click", Main.MASTER_PRESET_MENU_RESTORE)
        Assert.AreEqual("Preset #1", OnUi(Function() Main.HOME_PRESET_01.Text))
        Assert.AreEqual("Preset #1", CStr(OnUi(Function() Settings()("SLOT1_PRESET01_NAME"))))
    End Sub

    <Test>
    Public Sub TheChosenPresetIsSwappedInAtLaunchAndBackWhenTheSimIsGone()
        StartOnSlot1()
        Dim original = File.ReadAllText(OptionsLua)
        ' Preset01 differs from the live file only by visibility Extreme, so each file can be told
        ' apart after the swaps.
        Dim preset1 = original.Replace("[""visibRange""] = ""High""", "[""visibRange""] = ""Extreme""")
        WritePreset("Preset01", preset1)
        ' A left click on the preset button chooses preset 1 for the launch.
        CallOn(Main, "MASTER_PRESET_MENU_SLOT01_INFO", Main.HOME_PRESET_01, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Click("HOME_LAUNCH_Click", Main.HOME_LAUNCH)
        ' At launch the preset's file is the one the sim finds, the default one waits aside.
        Assert.AreEqual(preset1, File.ReadAllText(OptionsLua))
        Assert.AreEqual(original, File.ReadAllText(Path.Combine(SI.SavedGames, "Config", "Presets", "Default", "Options.lua")))
        ' The launch record is read with "DCS.exe" before the wait for the sim timer.
        StandInLines(SI.Install, "DCS.exe")
        ' The sim timer swaps back once it finds no DCS process, when the stand-in's copy of sleep
        ' named DCS has ended (a few seconds).
        Assert.IsTrue(WaitFor(Function() Not Main.MASTER_SIM_TIMER.Enabled, 30), LogText(Main))
        Assert.AreEqual(original, File.ReadAllText(OptionsLua))
        ' After the swap back, the preset's folder again holds its own text unchanged.
        Assert.AreEqual(preset1, File.ReadAllText(Path.Combine(SI.SavedGames, "Config", "Presets", "Preset01", "Options.lua")))
    End Sub

    ''' <summary>Types the text into the next input box the window opens and presses OK.</summary>
    Private Shared Sub AnswerInputBox(text As String)
        ' The input box is modal and blocks the thread that opened it, so the answer comes from
        ' another thread that checks open forms through OnUi every 100 ms for up to 20 seconds.
        Dim answer As New Thread(Sub()
                                     Dim until = DateTime.Now.AddSeconds(20)
                                     Do While DateTime.Now < until
                                         Dim done = OnUi(Function()
                                                             ' The forms are copied with ToList because setting
                                                             ' DialogResult closes a form and can change
                                                             ' Application.OpenForms during the loop.
                                                             For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                                 Dim box = open.Controls.OfType(Of TextBox).FirstOrDefault()
                                                                 ' Only a modal form with a TextBox among its direct
                                                                 ' controls qualifies; a text box nested inside a
                                                                 ' panel is not found.
                                                                 If open.Modal AndAlso box IsNot Nothing Then
                                                                     box.Text = text
                                                                     ' Setting DialogResult on a modal form closes it
                                                                     ' with that result.
                                                                     open.DialogResult = DialogResult.OK
                                                                     Return True
                                                                 End If
                                                             Next
                                                             Return False
                                                         End Function)
                                         ' If no box appears within 20 seconds the thread ends
                                         ' without a word, and the test's own assertions report
                                         ' the failure.
                                         If done Then Return
                                         Thread.Sleep(100)
                                     Loop
                                 End Sub)
        ' A background thread does not keep the process running if no box ever appears.
        answer.IsBackground = True
        answer.Start()
    End Sub

End Class
