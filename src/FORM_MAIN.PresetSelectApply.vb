' Highlights whichever preset menu items are checked on the home screen and points the
' game-options editor at that preset's Options.lua under the selected save path. It also shows the
' choice in the log, the tray menu and the preset button. PresetSelect reads the Checked flags of
' the seven PRESETS_MENU items and writes shared form state that later editor calls read: the
' GAME_OPTIONS_EDITOR_* paths, HOME_PRESETS.Text and the tray labels. The HOME_PRESETS button
' opens that menu. Clicking the default item sets the Checked flags and then calls
' PRESET_SELECT_DEF.
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.Threading.Thread
Imports System.Threading
Imports System.Management
Imports System.Timers
Imports Timer = System.Timers.Timer
Imports Microsoft.VisualBasic.FileIO
Imports MetroSet_UI
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Components
Imports MetroSet_UI.Child
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Resets every preset button border, then tests the seven menu items in a fixed order:
    ''' default, 01 to 05, then VR. The blocks are independent, so if several items are checked,
    ''' each one gets its highlight and log line. The shared path fields, HOME_PRESETS.Text and the
    ''' tray labels keep the values from the last checked block in that order. If none is checked,
    ''' every border is reset, every icon is cleared and the paths keep their previous values.
    ''' </summary>
    Private Sub PresetSelect()

        ' All seven borders are cleared first, so only the checked buttons end up with the
        ' highlight colour set below.
        HOME_PRESET_DEF.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        HOME_PRESET_01.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        HOME_PRESET_02.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        HOME_PRESET_03.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        HOME_PRESET_04.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        HOME_PRESET_05.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        HOME_PRESET_VR.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        If PRESETS_MENU_PRESET_DEF.Checked = True Then
            HOME_PRESET_DEF.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            ' Each entry starts on a new line. CUR_DATE, TIME and CAT_USR are joined with no
            ' separator, so any spacing must already be inside those values.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Default Preset Selected")
            SYSTEM_TRAY_SELECTED_PRESET.Text = "SELECTED PRESET: DEFAULT"
            HOME_PRESET_DEF.Image = THEME_PRESET_ICON

            HOME_PRESETS.Text = "Selected Preset: " & PRESETS_MENU_PRESET_DEF.Text

            ' With SELECTED_SAVEGPATH set to "X:\Save", the default preset resolves to
            ' "X:\Save\Config\Options.lua" and the folder to "X:\Save\Config\", which keeps its
            ' trailing backslash.
            GAME_OPTIONS_EDITOR_PRESETFILE = SELECTED_SAVEGPATH & "\Config\Options.lua"
            ' The scan file copies the preset file just assigned, so both name the same file when
            ' this block ends.
            GAME_OPTIONS_EDITOR_PRESETSCANFILE = GAME_OPTIONS_EDITOR_PRESETFILE
            GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\"

            ' With autoscan on, the scan runs as soon as a preset is picked, whichever tab is
            ' showing.
            If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                PRESET_EDITOR_SCAN()
            End If

            ' On the editor tab the scan always runs once before the load. With autoscan on it
            ' already ran above, so only the load follows here; with autoscan off the scan runs
            ' here first.
            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                    PRESET_EDITOR_LOAD_PRESET()
                Else
                    PRESET_EDITOR_SCAN()
                    PRESET_EDITOR_LOAD_PRESET()
                End If

            End If

            ' Reads the monitor, width and height fields as they stand after the optional scan and
            ' load. When neither ran (autoscan off and another tab showing), the text shows
            ' whatever values those fields already held.
            SYSTEM_TRAY_SELECTED_PRESET_INFO.Text = "PRESET TYPE: MONITOR: " & GAME_OPTIONS_EDITOR_MONITOR & ", RESOLUTION: ( " & GAME_OPTIONS_EDITOR_WIDTH & "x" & GAME_OPTIONS_EDITOR_HEIGHT & " )"

        Else
            ' An unchecked preset loses its icon; its border was already reset at the top.
            HOME_PRESET_DEF.Image = Nothing

        End If

        ' Same steps as the default block, but the log and tray text use PRESET01_NAME and the
        ' paths sit under Config\Presets\Preset01, e.g.
        ' "X:\Save\Config\Presets\Preset01\Options.lua".
        If PRESETS_MENU_PRESET_01.Checked = True Then
            HOME_PRESET_01.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET01_NAME & " Preset Selected")
            SYSTEM_TRAY_SELECTED_PRESET.Text = "SELECTED PRESET: " & PRESET01_NAME
            HOME_PRESET_01.Image = THEME_PRESET_ICON

            HOME_PRESETS.Text = "Selected Preset: " & PRESETS_MENU_PRESET_01.Text

            GAME_OPTIONS_EDITOR_PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
            ' Here the scan file is assigned right after PRESETFILE, while later blocks assign it
            ' after the folder. The result is the same, since PRESETFILE is already set in both
            ' orders.
            GAME_OPTIONS_EDITOR_PRESETSCANFILE = GAME_OPTIONS_EDITOR_PRESETFILE
            GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\"


            If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                PRESET_EDITOR_SCAN()
            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                    PRESET_EDITOR_LOAD_PRESET()
                Else
                    PRESET_EDITOR_SCAN()
                    PRESET_EDITOR_LOAD_PRESET()
                End If

            End If

            SYSTEM_TRAY_SELECTED_PRESET_INFO.Text = "PRESET TYPE: MONITOR: " & GAME_OPTIONS_EDITOR_MONITOR & ", RESOLUTION: ( " & GAME_OPTIONS_EDITOR_WIDTH & "x" & GAME_OPTIONS_EDITOR_HEIGHT & " )"

        Else
            HOME_PRESET_01.Image = Nothing

        End If

        ' Preset 02 block: names come from PRESET02_NAME and the paths sit under
        ' Config\Presets\Preset02.
        If PRESETS_MENU_PRESET_02.Checked = True Then
            HOME_PRESET_02.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET02_NAME & " Preset Selected")
            SYSTEM_TRAY_SELECTED_PRESET.Text = "SELECTED PRESET: " & PRESET02_NAME
            HOME_PRESET_02.Image = THEME_PRESET_ICON

            HOME_PRESETS.Text = "Selected Preset: " & PRESETS_MENU_PRESET_02.Text

            GAME_OPTIONS_EDITOR_PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\"
            GAME_OPTIONS_EDITOR_PRESETSCANFILE = GAME_OPTIONS_EDITOR_PRESETFILE

            If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                PRESET_EDITOR_SCAN()
            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                    PRESET_EDITOR_LOAD_PRESET()
                Else
                    PRESET_EDITOR_SCAN()
                    PRESET_EDITOR_LOAD_PRESET()
                End If

            End If

            SYSTEM_TRAY_SELECTED_PRESET_INFO.Text = "PRESET TYPE: MONITOR: " & GAME_OPTIONS_EDITOR_MONITOR & ", RESOLUTION: ( " & GAME_OPTIONS_EDITOR_WIDTH & "x" & GAME_OPTIONS_EDITOR_HEIGHT & " )"

        Else
            HOME_PRESET_02.Image = Nothing

        End If

        ' Preset 03 block: names come from PRESET03_NAME and the paths sit under
        ' Config\Presets\Preset03.
        If PRESETS_MENU_PRESET_03.Checked = True Then
            HOME_PRESET_03.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET03_NAME & " Preset Selected")
            SYSTEM_TRAY_SELECTED_PRESET.Text = "SELECTED PRESET: " & PRESET03_NAME
            HOME_PRESET_03.Image = THEME_PRESET_ICON

            HOME_PRESETS.Text = "Selected Preset: " & PRESETS_MENU_PRESET_03.Text

            GAME_OPTIONS_EDITOR_PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\"
            GAME_OPTIONS_EDITOR_PRESETSCANFILE = GAME_OPTIONS_EDITOR_PRESETFILE

            If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                PRESET_EDITOR_SCAN()
            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                    PRESET_EDITOR_LOAD_PRESET()
                Else
                    PRESET_EDITOR_SCAN()
                    PRESET_EDITOR_LOAD_PRESET()
                End If

            End If

            SYSTEM_TRAY_SELECTED_PRESET_INFO.Text = "PRESET TYPE: MONITOR: " & GAME_OPTIONS_EDITOR_MONITOR & ", RESOLUTION: ( " & GAME_OPTIONS_EDITOR_WIDTH & "x" & GAME_OPTIONS_EDITOR_HEIGHT & " )"

        Else
            HOME_PRESET_03.Image = Nothing

        End If

        ' Preset 04 block: names come from PRESET04_NAME and the paths sit under
        ' Config\Presets\Preset04.
        If PRESETS_MENU_PRESET_04.Checked = True Then
            HOME_PRESET_04.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET04_NAME & " Preset Selected")
            SYSTEM_TRAY_SELECTED_PRESET.Text = "SELECTED PRESET: " & PRESET04_NAME
            HOME_PRESET_04.Image = THEME_PRESET_ICON

            HOME_PRESETS.Text = "Selected Preset: " & PRESETS_MENU_PRESET_04.Text

            GAME_OPTIONS_EDITOR_PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\"
            GAME_OPTIONS_EDITOR_PRESETSCANFILE = GAME_OPTIONS_EDITOR_PRESETFILE

            If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                PRESET_EDITOR_SCAN()
            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                    PRESET_EDITOR_LOAD_PRESET()
                Else
                    PRESET_EDITOR_SCAN()
                    PRESET_EDITOR_LOAD_PRESET()
                End If

            End If

            SYSTEM_TRAY_SELECTED_PRESET_INFO.Text = "PRESET TYPE: MONITOR: " & GAME_OPTIONS_EDITOR_MONITOR & ", RESOLUTION: ( " & GAME_OPTIONS_EDITOR_WIDTH & "x" & GAME_OPTIONS_EDITOR_HEIGHT & " )"

        Else
            HOME_PRESET_04.Image = Nothing

        End If

        ' Preset 05 block: names come from PRESET05_NAME and the paths sit under
        ' Config\Presets\Preset05.
        If PRESETS_MENU_PRESET_05.Checked = True Then
            HOME_PRESET_05.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET05_NAME & " Preset Selected")
            SYSTEM_TRAY_SELECTED_PRESET.Text = "SELECTED PRESET: " & PRESET05_NAME
            HOME_PRESET_05.Image = THEME_PRESET_ICON

            HOME_PRESETS.Text = "Selected Preset: " & PRESETS_MENU_PRESET_05.Text

            GAME_OPTIONS_EDITOR_PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset05\"
            GAME_OPTIONS_EDITOR_PRESETSCANFILE = GAME_OPTIONS_EDITOR_PRESETFILE

            If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                PRESET_EDITOR_SCAN()
            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                    PRESET_EDITOR_LOAD_PRESET()
                Else
                    PRESET_EDITOR_SCAN()
                    PRESET_EDITOR_LOAD_PRESET()
                End If

            End If

            SYSTEM_TRAY_SELECTED_PRESET_INFO.Text = "PRESET TYPE: MONITOR: " & GAME_OPTIONS_EDITOR_MONITOR & ", RESOLUTION: ( " & GAME_OPTIONS_EDITOR_WIDTH & "x" & GAME_OPTIONS_EDITOR_HEIGHT & " )"

        Else
            HOME_PRESET_05.Image = Nothing

        End If

        ' The VR block uses the fixed texts "VR Headset" and "VR HEADSET" rather than a name
        ' field, and its paths sit under Config\Presets\PresetVR. Because it is tested last, its
        ' paths and labels are the ones left whenever it is checked along with any other item.
        If PRESETS_MENU_PRESET_VR.Checked = True Then
            HOME_PRESET_VR.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "VR Headset Preset Selected")

            SYSTEM_TRAY_SELECTED_PRESET.Text = "SELECTED PRESET: VR HEADSET"
            HOME_PRESET_VR.Image = THEME_PRESET_ICON

            HOME_PRESETS.Text = "Selected Preset: " & PRESETS_MENU_PRESET_VR.Text

            GAME_OPTIONS_EDITOR_PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
            GAME_OPTIONS_EDITOR_EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\"
            GAME_OPTIONS_EDITOR_PRESETSCANFILE = GAME_OPTIONS_EDITOR_PRESETFILE

            If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                PRESET_EDITOR_SCAN()
            End If

            If TAB_CONTROL_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                If SETTINGS_AUTOSCAN_SWITCH.Switched = True Then
                    PRESET_EDITOR_LOAD_PRESET()
                Else
                    PRESET_EDITOR_SCAN()
                    PRESET_EDITOR_LOAD_PRESET()
                End If

            End If

            ' After this assignment nothing else in the method touches the shared paths or tray
            ' labels.
            SYSTEM_TRAY_SELECTED_PRESET_INFO.Text = "PRESET TYPE: MONITOR: " & GAME_OPTIONS_EDITOR_MONITOR & ", RESOLUTION: ( " & GAME_OPTIONS_EDITOR_WIDTH & "x" & GAME_OPTIONS_EDITOR_HEIGHT & " )"

        Else
            HOME_PRESET_VR.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Opens the preset menu anchored to the HOME_PRESETS button.
    ''' </summary>
    Private Sub Button_PRESETS_Click(sender As Object, e As EventArgs) Handles HOME_PRESETS.Click
        ' The menu is shown and at once hidden, so it is already hidden when the positioned Show
        ' runs. Only that later, positioned display stays on screen.
        PRESETS_MENU.Show()
        PRESETS_MENU.Hide()

        ' The point is in HOME_PRESETS client coordinates, so the menu's top-left corner lands 10
        ' pixels right of and 10 below the button's top-left corner, over the button itself.
        PRESETS_MENU.Show(HOME_PRESETS, New Point(10, 10))

    End Sub

    ''' <summary>
    ''' Both branches end by calling PRESET_SELECT_DEF, so they differ only in the Checked flags and
    ''' the button label they leave behind.
    ''' </summary>
    Private Sub PRESETS_MENU_PRESET_DEF_Click(sender As Object, e As EventArgs) Handles PRESETS_MENU_PRESET_DEF.Click

        ' The branch follows the Checked value read inside the handler. When it is false, the
        ' default, VR and 01 to 04 items are all cleared and the label reads "None". When it is
        ' true, the default item stays checked, VR and 01 to 04 are cleared, and the label reads
        ' "Default". PRESETS_MENU_PRESET_05 is not assigned in either branch.
        If PRESETS_MENU_PRESET_DEF.Checked = False Then
            PRESETS_MENU_PRESET_DEF.Checked = False
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False
            HOME_PRESETS.Text = "Selected Preset: None"
            PRESET_SELECT_DEF()
        Else
            ' This keeps the default item as the only checked one among those assigned here.
            PRESETS_MENU_PRESET_DEF.Checked = True
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False
            HOME_PRESETS.Text = "Selected Preset: Default"
            PRESET_SELECT_DEF()
        End If

    End Sub

End Class
