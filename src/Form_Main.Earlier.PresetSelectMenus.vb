' Keeps a button-opened context menu and a tray menu of six presets in step, and turns the checked
' button-menu item into the form's selected-preset state. Handlers with a Handles clause set the
' Checked flags of both menus so that one preset is checked in each, then call PresetSelect, which
' reads only the button-menu flags. PresetSelect logs the choice, moves the highlight tile, sets
' button icons and labels, and assigns the four preset path fields before calling
' PRESET_EDITOR_SCAN. The tray handlers also call a PRESET_SELECT_ method and SHOWPRESETMENU, and
' they never fall back to Default on a repeat click.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports MetroSet_UI.StandardColors.MetroColors
Imports System.Security
Imports System.Management
Imports System
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports Newtonsoft.Json.Linq
Imports MetroSet_UI
Imports System.Net.NetworkInformation

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Preset Selector"
    ''' <summary>
    ''' Each preset is tested with its own If rather than ElseIf, so the Else branch runs for every
    ''' unchecked preset and clears its tray check and button icon. Callers must leave exactly one
    ''' button-menu item checked first. If two are checked, both branches run and the later one wins
    ''' the shared highlight, button text and paths. If none is checked, no branch sets a highlight
    ''' position or a preset path.
    ''' </summary>
    Private Sub PresetSelect()

        ' The Default and VR branches use fixed strings for the log entry and tray label, while
        ' the four slot branches take their names from PRESET01_NAME through PRESET04_NAME.
        If PRESET_DF_MenuItem.Checked Then

            ' The line break goes before each entry, so the log never ends with an empty line.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "Default Preset Selected")
            SYSTRAY_SELECTEDPRESETToolStripMenuItem.Text = "Selected Preset: Default"
            ' PresetSelect sets the tray check itself, so the tray menu ends up matching the
            ' button menu even when the caller set only the button-menu checks, as
            ' DEFAULTVRHEADSETToolStripMenuItem_Click does.
            SYSTRAY_PRESET_DF_MenuItem.Checked = True
            ' Nothing in this method hides the tile again, so once it is shown it stays visible
            ' even if a later call finds no preset checked.
            MetroSetTile_PRESET_HIGHLIGHT.Visible = True
            ' The highlight tile sits on a two-row, three-column grid. Rows are at Top 22 and 66
            ' (44 apart), and columns at Left 522, 642 and 762 (120 apart). Default and VR share
            ' column 522, slots 01 and 02 share column 642, and slots 03 and 04 share column 762.
            MetroSetTile_PRESET_HIGHLIGHT.Top = 22
            MetroSetTile_PRESET_HIGHLIGHT.Left = 522

            ' A preset button carries THEME_PRESET_ICON only while its item is checked, and its
            ' Else branch sets the image back to Nothing. With exactly one item checked, exactly
            ' one button shows the icon.
            Button_PRESET_DEF.Image = THEME_PRESET_ICON
            Button_PRESETS.Text = "Selected Preset: " & PRESET_DF_MenuItem.Text

            ' Default reads Options.lua straight from Config. VR and the four slots read from
            ' Config\Presets\<folder>\Options.lua instead.
            PRESETFILE = SELECTED_SAVEGPATH & "\Config\Options.lua"
            ' PRESETSCANFILE always mirrors PRESETFILE. All four path fields are assigned before
            ' PRESET_EDITOR_SCAN and PRESET_EDITOR_LOAD_PRESET are called below.
            PRESETSCANFILE = PRESETFILE
            ' EDITORPRESETFILE is built from the same parts as PRESETFILE rather than copied from
            ' it, so the two stay equal only while both expressions are kept identical.
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Options.lua"
            ' The folder value ends with a backslash, so a file name is appended to it without
            ' adding another separator.
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\"

            PRESET_EDITOR_SCAN()

            ' The scan runs on every selection, but the preset is loaded into the editor only
            ' while the editor tab is the one showing.
            If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                PRESET_EDITOR_LOAD_PRESET()

            End If
        Else
            ' An unchecked preset has its tray check cleared here, so the tray menu ends with the
            ' same single check as the button menu.
            SYSTRAY_PRESET_DF_MenuItem.Checked = False
            Button_PRESET_DEF.Image = Nothing
        End If
        ' Slot 01 maps to the top row, middle column of the highlight grid (Top 22, Left 642), and
        ' to the Preset01 folder under Config\Presets.
        If PRESET_01_MenuItem.Checked Then


            ' The log entry and tray label use PRESET01_NAME, while the button text below uses the
            ' menu item's Text. Nothing here keeps the two equal.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET01_NAME & " Preset Selected")
            SYSTRAY_SELECTEDPRESETToolStripMenuItem.Text = "Selected Preset: " & PRESET01_NAME
            SYSTRAY_PRESET_01_MenuItem.Checked = True
            MetroSetTile_PRESET_HIGHLIGHT.Visible = True
            MetroSetTile_PRESET_HIGHLIGHT.Top = 22
            MetroSetTile_PRESET_HIGHLIGHT.Left = 642

            Button_PRESET_01.Image = THEME_PRESET_ICON
            Button_PRESETS.Text = "Selected Preset: " & PRESET_01_MenuItem.Text

            ' With SELECTED_SAVEGPATH set to C:\Games\Save, this gives
            ' C:\Games\Save\Config\Presets\Preset01\Options.lua. The base path is expected to have
            ' no trailing backslash, or the result holds two backslashes in a row.
            PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
            PRESETSCANFILE = PRESETFILE
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua"
            ' The folder and file values name the same Preset01 directory, so EDITORPRESETFOLDER
            ' followed by Options.lua equals EDITORPRESETFILE.
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset01\"

            ' Any new preset branch needs this same pair, the scan followed by the tab-conditional
            ' load, placed after its four path assignments.
            PRESET_EDITOR_SCAN()

            If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                PRESET_EDITOR_LOAD_PRESET()

            End If
        Else
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            Button_PRESET_01.Image = Nothing
        End If
        ' Slot 02 sits in the bottom row under slot 01 (Top 66, Left 642).
        If PRESET_02_MenuItem.Checked Then

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET02_NAME & " Preset Selected")
            SYSTRAY_SELECTEDPRESETToolStripMenuItem.Text = "Selected Preset: " & PRESET02_NAME
            SYSTRAY_PRESET_02_MenuItem.Checked = True
            MetroSetTile_PRESET_HIGHLIGHT.Visible = True
            MetroSetTile_PRESET_HIGHLIGHT.Top = 66
            MetroSetTile_PRESET_HIGHLIGHT.Left = 642

            Button_PRESET_02.Image = THEME_PRESET_ICON
            Button_PRESETS.Text = "Selected Preset: " & PRESET_02_MenuItem.Text

            ' In this branch and the three after it, PRESETSCANFILE is assigned after the editor
            ' fields instead of right after PRESETFILE. Either order works because the scan call
            ' comes after all four.
            PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset02\"
            PRESETSCANFILE = PRESETFILE


            PRESET_EDITOR_SCAN()

            If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                PRESET_EDITOR_LOAD_PRESET()

            End If
        Else
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            Button_PRESET_02.Image = Nothing
        End If
        ' Slot 03 is the top row, right column of the grid (Top 22, Left 762).
        If PRESET_03_MenuItem.Checked Then

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET03_NAME & " Preset Selected")
            SYSTRAY_SELECTEDPRESETToolStripMenuItem.Text = "Selected Preset: " & PRESET03_NAME
            SYSTRAY_PRESET_03_MenuItem.Checked = True
            MetroSetTile_PRESET_HIGHLIGHT.Visible = True
            MetroSetTile_PRESET_HIGHLIGHT.Top = 22
            MetroSetTile_PRESET_HIGHLIGHT.Left = 762

            Button_PRESET_03.Image = THEME_PRESET_ICON
            Button_PRESETS.Text = "Selected Preset: " & PRESET_03_MenuItem.Text

            PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset03\"
            PRESETSCANFILE = PRESETFILE


            PRESET_EDITOR_SCAN()

            If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                PRESET_EDITOR_LOAD_PRESET()

            End If
        Else
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            Button_PRESET_03.Image = Nothing
        End If
        ' Slot 04 is the bottom row, right column (Top 66, Left 762), which fills the last cell of
        ' the two-by-three grid.
        If PRESET_04_MenuItem.Checked Then

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & PRESET04_NAME & " Preset Selected")
            SYSTRAY_SELECTEDPRESETToolStripMenuItem.Text = "Selected Preset: " & PRESET04_NAME
            SYSTRAY_PRESET_04_MenuItem.Checked = True
            MetroSetTile_PRESET_HIGHLIGHT.Visible = True
            MetroSetTile_PRESET_HIGHLIGHT.Top = 66
            MetroSetTile_PRESET_HIGHLIGHT.Left = 762

            Button_PRESET_04.Image = THEME_PRESET_ICON
            Button_PRESETS.Text = "Selected Preset: " & PRESET_04_MenuItem.Text

            PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\Preset04\"
            PRESETSCANFILE = PRESETFILE


            PRESET_EDITOR_SCAN()

            If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                PRESET_EDITOR_LOAD_PRESET()

            End If
        Else
            SYSTRAY_PRESET_04_MenuItem.Checked = False
            Button_PRESET_04.Image = Nothing
        End If
        ' VR maps to the bottom-left cell (Top 66, Left 522) and to the PresetVR folder under
        ' Config\Presets.
        If PRESET_VR_MenuItem.Checked Then

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "VR Headset Preset Selected")
            SYSTRAY_SELECTEDPRESETToolStripMenuItem.Text = "Selected Preset: VR HEADSET"
            SYSTRAY_PRESET_VR_MenuItem.Checked = True
            ' This branch does not set the tile's Visible flag, so selecting VR moves the tile but
            ' shows it only if an earlier selection already made it visible.
            MetroSetTile_PRESET_HIGHLIGHT.Top = 66
            MetroSetTile_PRESET_HIGHLIGHT.Left = 522

            Button_PRESET_VR.Image = THEME_PRESET_ICON
            Button_PRESETS.Text = "Selected Preset: " & PRESET_VR_MenuItem.Text

            ' VR's folder is named PresetVR rather than with a number, but it sits under the same
            ' Config\Presets parent as the four slots.
            PRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
            EDITORPRESETFILE = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua"
            EDITORPRESETFOLDER = SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\"
            PRESETSCANFILE = PRESETFILE


            PRESET_EDITOR_SCAN()

            If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_PRESET_EDITOR_GUI Then

                PRESET_EDITOR_LOAD_PRESET()

            End If

        Else
            ' As the final Else, this also clears VR's tray check when Default or a slot is
            ' chosen. By the end of the method, every tray check matches its button-menu item.
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            Button_PRESET_VR.Image = Nothing
        End If


    End Sub
    Private Sub Button_PRESETS_Click(sender As Object, e As EventArgs) Handles Button_PRESETS.Click


        ' Point(0, 0) is relative to Button_PRESETS, so the menu opens at the button's own
        ' top-left corner.
        ContextMenuStrip_PRESETS.Show(Button_PRESETS, New Point(0, 0))

    End Sub
    ''' <summary>
    ''' The button-menu handlers branch on the item's Checked state at the time Click is raised. An
    ''' unchecked item becomes the only checked one, and a checked item falls back to Default. Both
    ''' menus are set here because PresetSelect reads only the button-menu items' Checked state.
    ''' </summary>
    Private Sub DefaultToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PRESET_DF_MenuItem.Click

        ' For Default, both branches end in the same selection, so clicking it again keeps Default
        ' checked.
        If PRESET_DF_MenuItem.Checked = False Then


            ' The button-menu flags are written before the tray flags. PresetSelect then writes
            ' all six tray flags again with the same values, so the tray assignments here matter
            ' only until it runs.
            PRESET_DF_MenuItem.Checked = True
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = True
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            ' PresetSelect must run after both menus are updated, since it reads the button-menu
            ' checks and then writes the tray ones.
            PresetSelect()

        Else

            ' Clicking the already-checked Default item repeats the same assignments, so the
            ' selection stays on Default and PresetSelect adds another Default entry to the log.
            PRESET_DF_MenuItem.Checked = True
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = True
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            ' PresetSelect then replaces this text with "Selected Preset: " plus the Default menu
            ' item's Text.
            Button_PRESETS.Text = "Selected Preset: Default"
            PresetSelect()
        End If
    End Sub
    Private Sub VRHeadsetToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PRESET_VR_MenuItem.Click

        ' Clicking VR while it is already checked switches to Default rather than leaving no
        ' preset checked.
        If PRESET_VR_MenuItem.Checked = False Then

            ' An unchecked VR item becomes the single checked item in both menus before
            ' PresetSelect reads them.
            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = True
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = False
            SYSTRAY_PRESET_VR_MenuItem.Checked = True
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            PresetSelect()

        Else
            ' A second click on a checked VR item turns it off and turns Default on in both menus,
            ' so this handler never passes PresetSelect a state with all six unchecked.
            PRESET_DF_MenuItem.Checked = True
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = True
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            Button_PRESETS.Text = "Selected Preset: Default"
            PresetSelect()
        End If
    End Sub
    Private Sub Preset1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PRESET_01_MenuItem.Click

        ' As with VR, a second click on a checked slot falls back to Default.
        If PRESET_01_MenuItem.Checked = False Then

            ' Slot 01 becomes the only checked item, so PresetSelect runs the Preset01 branch and
            ' clears the icons and tray checks of the other five.
            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = True
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = False
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = True
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            PresetSelect()

        Else

            ' This fallback block is the same in all five non-Default handlers: Default is checked
            ' and everything else is cleared, in both menus.
            PRESET_DF_MenuItem.Checked = True
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = True
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            Button_PRESETS.Text = "Selected Preset: Default"
            PresetSelect()
        End If
    End Sub
    ''' <summary>
    ''' Slot 02 follows the same toggle as slot 01: an unchecked item becomes the only checked one,
    ''' and a checked one falls back to Default.
    ''' </summary>
    Private Sub Preset2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PRESET_02_MenuItem.Click

        If PRESET_02_MenuItem.Checked = False Then

            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = True
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = False
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = True
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            PresetSelect()

        Else

            PRESET_DF_MenuItem.Checked = True
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = True
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            Button_PRESETS.Text = "Selected Preset: Default"
            PresetSelect()
        End If
    End Sub
    ''' <summary>
    ''' Slot 03: the first click selects Preset03 in both menus, and a repeat click reverts to
    ''' Default.
    ''' </summary>
    Private Sub Preset3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PRESET_03_MenuItem.Click

        If PRESET_03_MenuItem.Checked = False Then

            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = True
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = False
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = True
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            PresetSelect()

        Else

            PRESET_DF_MenuItem.Checked = True
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = True
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            Button_PRESETS.Text = "Selected Preset: Default"
            PresetSelect()
        End If
    End Sub
    ''' <summary>
    ''' Slot 04: the first click selects Preset04 in both menus, and a repeat click reverts to
    ''' Default.
    ''' </summary>
    Private Sub Preset4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PRESET_04_MenuItem.Click

        If PRESET_04_MenuItem.Checked = False Then

            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = True

            SYSTRAY_PRESET_DF_MenuItem.Checked = False
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = True


            PresetSelect()

        Else

            PRESET_DF_MenuItem.Checked = True
            PRESET_VR_MenuItem.Checked = False
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False

            SYSTRAY_PRESET_DF_MenuItem.Checked = True
            SYSTRAY_PRESET_VR_MenuItem.Checked = False
            SYSTRAY_PRESET_01_MenuItem.Checked = False
            SYSTRAY_PRESET_02_MenuItem.Checked = False
            SYSTRAY_PRESET_03_MenuItem.Checked = False
            SYSTRAY_PRESET_04_MenuItem.Checked = False

            Button_PRESETS.Text = "Selected Preset: Default"
            PresetSelect()
        End If
    End Sub

    ''' <summary>
    ''' The tray handlers do not test the current state, so clicking an already-checked tray item
    ''' selects it again instead of reverting to Default. This handler calls PresetSelect before
    ''' SHOWPRESETMENU; the other tray handlers call it after.
    ''' </summary>
    Private Sub DEFAULTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_PRESET_DF_MenuItem.Click


        ' The button-menu flags come first because PresetSelect decides from them. The tray flags
        ' below are rewritten to the same values when PresetSelect runs.
        PRESET_DF_MenuItem.Checked = True
        PRESET_VR_MenuItem.Checked = False
        PRESET_01_MenuItem.Checked = False
        PRESET_02_MenuItem.Checked = False
        PRESET_03_MenuItem.Checked = False
        PRESET_04_MenuItem.Checked = False

        SYSTRAY_PRESET_VR_MenuItem.Checked = False
        SYSTRAY_PRESET_DF_MenuItem.Checked = True
        SYSTRAY_PRESET_01_MenuItem.Checked = False
        SYSTRAY_PRESET_02_MenuItem.Checked = False
        SYSTRAY_PRESET_03_MenuItem.Checked = False
        SYSTRAY_PRESET_04_MenuItem.Checked = False

        ' Because PresetSelect runs before SHOWPRESETMENU here, the path fields already point at
        ' Config\Options.lua when SHOWPRESETMENU is called. In the other tray handlers they still
        ' hold the previous preset's paths at that call.
        PRESET_SELECT_DEF()
        PresetSelect()
        SHOWPRESETMENU()


    End Sub
    ''' <summary>
    ''' Sets VR as the single checked item in both menus without testing its current state, so a
    ''' repeat click re-selects VR.
    ''' </summary>
    Private Sub VRHEADSETToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_PRESET_VR_MenuItem.Click
        PRESET_DF_MenuItem.Checked = False
        PRESET_VR_MenuItem.Checked = True
        PRESET_01_MenuItem.Checked = False
        PRESET_02_MenuItem.Checked = False
        PRESET_03_MenuItem.Checked = False
        PRESET_04_MenuItem.Checked = False

        SYSTRAY_PRESET_DF_MenuItem.Checked = False
        SYSTRAY_PRESET_VR_MenuItem.Checked = True
        SYSTRAY_PRESET_01_MenuItem.Checked = False
        SYSTRAY_PRESET_02_MenuItem.Checked = False
        SYSTRAY_PRESET_03_MenuItem.Checked = False
        SYSTRAY_PRESET_04_MenuItem.Checked = False

        ' Both menus are set before the tray-specific helpers run, and PresetSelect runs last so
        ' it sees the final checks.
        PRESET_SELECT_VR()
        SHOWPRESETMENU()
        PresetSelect()
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it runs only where it is attached with AddHandler or
    ''' called directly. It clears all six button-menu checks and leaves the tray checks alone.
    ''' Unless PRESET_SELECT_VR or SHOWPRESETMENU checks an item, PresetSelect then takes every Else
    ''' branch: it clears all tray checks and button icons and leaves the highlight and path fields
    ''' as they were.
    ''' </summary>
    Private Sub DEFAULTVRHEADSETToolStripMenuItem_Click(sender As Object, e As EventArgs)

        PRESET_DF_MenuItem.Checked = False
        PRESET_VR_MenuItem.Checked = False
        PRESET_01_MenuItem.Checked = False
        PRESET_02_MenuItem.Checked = False
        PRESET_03_MenuItem.Checked = False
        PRESET_04_MenuItem.Checked = False

        PRESET_SELECT_VR()
        SHOWPRESETMENU()
        PresetSelect()

    End Sub
    ''' <summary>
    ''' Selecting slot 01 from the tray gives both menus slot 01 as the only check, then runs
    ''' PRESET_SELECT_01 and SHOWPRESETMENU before PresetSelect.
    ''' </summary>
    Private Sub SLOT1PRESETToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_PRESET_01_MenuItem.Click

        PRESET_DF_MenuItem.Checked = False
        PRESET_VR_MenuItem.Checked = False
        PRESET_01_MenuItem.Checked = True
        PRESET_02_MenuItem.Checked = False
        PRESET_03_MenuItem.Checked = False
        PRESET_04_MenuItem.Checked = False

        SYSTRAY_PRESET_DF_MenuItem.Checked = False
        SYSTRAY_PRESET_VR_MenuItem.Checked = False
        SYSTRAY_PRESET_01_MenuItem.Checked = True
        SYSTRAY_PRESET_02_MenuItem.Checked = False
        SYSTRAY_PRESET_03_MenuItem.Checked = False
        SYSTRAY_PRESET_04_MenuItem.Checked = False

        PRESET_SELECT_01()
        SHOWPRESETMENU()
        PresetSelect()
    End Sub
    ''' <summary>
    ''' Selecting slot 02 from the tray follows the same sequence as slot 01, using
    ''' PRESET_SELECT_02.
    ''' </summary>
    Private Sub SLOT2PRESETToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_PRESET_02_MenuItem.Click
        PRESET_DF_MenuItem.Checked = False
        PRESET_VR_MenuItem.Checked = False
        PRESET_01_MenuItem.Checked = False
        PRESET_02_MenuItem.Checked = True
        PRESET_03_MenuItem.Checked = False
        PRESET_04_MenuItem.Checked = False

        SYSTRAY_PRESET_DF_MenuItem.Checked = False
        SYSTRAY_PRESET_VR_MenuItem.Checked = False
        SYSTRAY_PRESET_01_MenuItem.Checked = False
        SYSTRAY_PRESET_02_MenuItem.Checked = True
        SYSTRAY_PRESET_03_MenuItem.Checked = False
        SYSTRAY_PRESET_04_MenuItem.Checked = False

        PRESET_SELECT_02()
        SHOWPRESETMENU()
        PresetSelect()
    End Sub
    ''' <summary>
    ''' Selecting slot 03 from the tray follows the same sequence, using PRESET_SELECT_03.
    ''' </summary>
    Private Sub SLOT3PRESETToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_PRESET_03_MenuItem.Click

        PRESET_DF_MenuItem.Checked = False
        PRESET_VR_MenuItem.Checked = False
        PRESET_01_MenuItem.Checked = False
        PRESET_02_MenuItem.Checked = False
        PRESET_03_MenuItem.Checked = True
        PRESET_04_MenuItem.Checked = False

        SYSTRAY_PRESET_DF_MenuItem.Checked = False
        SYSTRAY_PRESET_VR_MenuItem.Checked = False
        SYSTRAY_PRESET_01_MenuItem.Checked = False
        SYSTRAY_PRESET_02_MenuItem.Checked = False
        SYSTRAY_PRESET_03_MenuItem.Checked = True
        SYSTRAY_PRESET_04_MenuItem.Checked = False

        PRESET_SELECT_03()
        SHOWPRESETMENU()
        PresetSelect()
    End Sub
    ''' <summary>
    ''' Selecting slot 04 from the tray follows the same sequence, using PRESET_SELECT_04. As in the
    ''' other slot handlers, PRESETFILE and the other path fields still hold the previous preset's
    ''' values when SHOWPRESETMENU is called.
    ''' </summary>
    Private Sub SLOT4PRESETToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_PRESET_04_MenuItem.Click

        PRESET_DF_MenuItem.Checked = False
        PRESET_VR_MenuItem.Checked = False
        PRESET_01_MenuItem.Checked = False
        PRESET_02_MenuItem.Checked = False
        PRESET_03_MenuItem.Checked = False
        PRESET_04_MenuItem.Checked = True

        SYSTRAY_PRESET_DF_MenuItem.Checked = False
        SYSTRAY_PRESET_VR_MenuItem.Checked = False
        SYSTRAY_PRESET_01_MenuItem.Checked = False
        SYSTRAY_PRESET_02_MenuItem.Checked = False
        SYSTRAY_PRESET_03_MenuItem.Checked = False
        SYSTRAY_PRESET_04_MenuItem.Checked = True

        PRESET_SELECT_04()

        SHOWPRESETMENU()
        PresetSelect()
    End Sub

#End Region


End Class
