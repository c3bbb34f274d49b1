' Keeps one build slot, out of six, marked as the current selection across three places: the home
' menu items, the system-tray menu items and the six Form_Mini slot buttons. Each
' SLOTn_BUILD_SELECT method makes slot n the only checked or iconed entry and then calls
' BUILD_SELECT to act on it. NoBuildSelected does the opposite: it clears every slot, resets
' paths, labels, sizes and editors, and refreshes charts and the visible tab. The click handlers
' for home slots 1 and 2 refuse to act while any of the T1–T6 scan threads is alive, then either
' select the clicked slot or clear the selection through NoBuildSelected.
Imports System.Drawing.Drawing2D
Imports System.IO.Compression
Imports System.Management
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.Runtime.CompilerServices
Imports System.Xml.Serialization
Imports DCS_Updater_GUI_Utility.Form_Main
Imports MetroSet_UI.Enums
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Makes slot 1 the sole selection: of the six home items and six tray items only the first is
    ''' checked, and only the first mini button carries THEME_PRESET_ICON. BUILD_SELECT runs last,
    ''' so it sees the checks already updated.
    ''' </summary>
    Public Sub SLOT1_BUILD_SELECT()
        HOME_SLOT1BUILDToolStripMenuItem1.Checked = True
        HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
        SYSTRAY_BUILD01ToolStripMenuItem.Checked = True
        SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
        ' The mini buttons show selection by their image alone; the other five are set to Nothing
        ' so at most one icon is visible.
        Form_Mini.Button_MINI_SLOT1.Image = THEME_PRESET_ICON
        Form_Mini.Button_MINI_SLOT2.Image = Nothing
        Form_Mini.Button_MINI_SLOT3.Image = Nothing
        Form_Mini.Button_MINI_SLOT4.Image = Nothing
        Form_Mini.Button_MINI_SLOT5.Image = Nothing
        Form_Mini.Button_MINI_SLOT6.Image = Nothing
        ' Called after every check and image is set, so any code in BUILD_SELECT that reads these
        ' menu states finds slot 1 chosen.
        BUILD_SELECT()

    End Sub
    ''' <summary>
    ''' Same pattern as SLOT1_BUILD_SELECT, with index 2 as the single checked item and iconed mini
    ''' button.
    ''' </summary>
    Public Sub SLOT2_BUILD_SELECT()
        HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT2BUILDToolStripMenuItem1.Checked = True
        HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
        SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD02ToolStripMenuItem.Checked = True
        SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
        Form_Mini.Button_MINI_SLOT1.Image = Nothing
        Form_Mini.Button_MINI_SLOT2.Image = THEME_PRESET_ICON
        Form_Mini.Button_MINI_SLOT3.Image = Nothing
        Form_Mini.Button_MINI_SLOT4.Image = Nothing
        Form_Mini.Button_MINI_SLOT5.Image = Nothing
        Form_Mini.Button_MINI_SLOT6.Image = Nothing
        BUILD_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 3 variant; only the index of the true check and of the icon differs from the other slot
    ''' methods.
    ''' </summary>
    Public Sub SLOT3_BUILD_SELECT()
        HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT3BUILDToolStripMenuItem1.Checked = True
        HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
        SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD03ToolStripMenuItem.Checked = True
        SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
        Form_Mini.Button_MINI_SLOT1.Image = Nothing
        Form_Mini.Button_MINI_SLOT2.Image = Nothing
        Form_Mini.Button_MINI_SLOT3.Image = THEME_PRESET_ICON
        Form_Mini.Button_MINI_SLOT4.Image = Nothing
        Form_Mini.Button_MINI_SLOT5.Image = Nothing
        Form_Mini.Button_MINI_SLOT6.Image = Nothing
        BUILD_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 4 variant of the same select-then-BUILD_SELECT sequence.
    ''' </summary>
    Public Sub SLOT4_BUILD_SELECT()
        HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT4BUILDToolStripMenuItem1.Checked = True
        HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
        SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD04ToolStripMenuItem.Checked = True
        SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
        Form_Mini.Button_MINI_SLOT1.Image = Nothing
        Form_Mini.Button_MINI_SLOT2.Image = Nothing
        Form_Mini.Button_MINI_SLOT3.Image = Nothing
        Form_Mini.Button_MINI_SLOT4.Image = THEME_PRESET_ICON
        Form_Mini.Button_MINI_SLOT5.Image = Nothing
        Form_Mini.Button_MINI_SLOT6.Image = Nothing
        BUILD_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 5 variant of the same select-then-BUILD_SELECT sequence.
    ''' </summary>
    Public Sub SLOT5_BUILD_SELECT()
        HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT5BUILDToolStripMenuItem1.Checked = True
        HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
        SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD05ToolStripMenuItem.Checked = True
        SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
        Form_Mini.Button_MINI_SLOT1.Image = Nothing
        Form_Mini.Button_MINI_SLOT2.Image = Nothing
        Form_Mini.Button_MINI_SLOT3.Image = Nothing
        Form_Mini.Button_MINI_SLOT4.Image = Nothing
        Form_Mini.Button_MINI_SLOT5.Image = THEME_PRESET_ICON
        Form_Mini.Button_MINI_SLOT6.Image = Nothing
        BUILD_SELECT()

    End Sub
    ''' <summary>
    ''' Slot 6 variant; like the others it leaves nothing checked except slot 6 in both menus.
    ''' </summary>
    Public Sub SLOT6_BUILD_SELECT()
        HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT6BUILDToolStripMenuItem1.Checked = True
        SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD06ToolStripMenuItem.Checked = True
        Form_Mini.Button_MINI_SLOT1.Image = Nothing
        Form_Mini.Button_MINI_SLOT2.Image = Nothing
        Form_Mini.Button_MINI_SLOT3.Image = Nothing
        Form_Mini.Button_MINI_SLOT4.Image = Nothing
        Form_Mini.Button_MINI_SLOT5.Image = Nothing
        Form_Mini.Button_MINI_SLOT6.Image = THEME_PRESET_ICON
        BUILD_SELECT()

    End Sub
    ''' <summary>
    ''' Returns the form to its empty-selection state. It resets shared fields and UI, disables the
    ''' preset and editor features, zeroes the size totals, then re-runs the scans and charts so
    ''' they reflect no build.
    ''' </summary>
    Public Sub NoBuildSelected()
        ' BUILD_SELECTED holds the string "False", not a Boolean, so any code testing it must
        ' compare text.
        BUILD_SELECTED = "False"
        SYSTRAY_SIMVERSIONToolStripMenuItem.Text = "Selected Version: No Build Selected"
        SYSTRAY_SELECTEDBUILDToolStripMenuItem.Text = "Selected Build: No Build Selected"
        Button_BUILDS.Text = ("No Build Selected (Click Here to Select A Build)")
        ' Both the build path and the Saved Games path fall back to UserP rather than an empty
        ' value.
        SELECTED_BUILDPATH = UserP
        SELECTED_SAVEGPATH = UserP
        BUILDS_SLOT_HIGHLIGHT.Visible = False
        HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
        SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
        Form_Mini.Button_MINI_SLOT1.Image = Nothing
        Form_Mini.Button_MINI_SLOT2.Image = Nothing
        Form_Mini.Button_MINI_SLOT3.Image = Nothing
        Form_Mini.Button_MINI_SLOT4.Image = Nothing
        Form_Mini.Button_MINI_SLOT5.Image = Nothing
        Form_Mini.Button_MINI_SLOT6.Image = Nothing
        ' Multi-thread mode is switched off and tagged "MT_DISABLED" here; the same pair is set
        ' again further down before the preset update.
        CheckBox_MT_MODE_ENABLE.Checked = False
        CheckBox_MT_MODE_ENABLE.Tag = "MT_DISABLED"
        ' Each log entry begins on a new line and concatenates CUR_DATE, TIME, a category prefix
        ' and the message, with no separators added here.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "No Build Selected")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Saved Games Not Detected")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Set PRESET to DEFAULT")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESETS")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling PRESET EDITOR")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Disabling SERVER EDITOR")
        ' The tray's selected-build entry stays enabled, while preset selection from the tray is
        ' disabled until a build is chosen.
        SYSTRAY_SELECTEDBUILDToolStripMenuItem.Enabled = True
        SYSTRAY_SelectPresetToolStripMenuItem.Enabled = False
        MetroSetLabel_LOCALIZATION_VAL.Text = "N/A"
        MetroSetLabel_LOCALIZATION_NAME.Text = "No Build Selected"
        CheckBox_MT_MODE_ENABLE.Checked = False
        CheckBox_MT_MODE_ENABLE.Tag = "MT_DISABLED"
        ' Control.Invoke runs the UPDATE_PRESETS_Enable delegate on the form's UI thread and waits
        ' for it, passing False so presets are disabled before the module scan and editor shutdown
        ' that follow.
        Invoke(New UPDATE_PRESETS(AddressOf UPDATE_PRESETS_Enable), False)
        MODULE_SCAN_AND_VERIFY()
        PRESET_EDITOR_DISABLE()
        SERVER_EDITOR_DISABLE()
        ADV_LAUNCH_SCAN()
        ' Build totals are reset to 0.0 before the chart scans below run, so those calls start
        ' from zero sizes.
        BUILD_TOTAL_CORE_SIZE = 0.0
        BUILD_TOTAL_AIRCRAFT = 0.0
        BUILD_TOTAL_TERRAIN = 0.0
        BUILD_TOTAL_TECH = 0.0
        BUILD_TOTAL_CAMPAIGN = 0.0
        ' Saved Games category sizes are zeroed the same way, ahead of SCAN_USER_DETAILS_CHART.
        SG_CONFIG_SIZE = 0
        SG_SHADER_SIZE = 0
        SG_LOGS_SIZE = 0
        SG_MISS_SIZE = 0
        SG_SCRSHT_SIZE = 0
        SG_TRACK_SIZE = 0
        SG_LIVERY_SIZE = 0
        SG_USERMODS_SIZE = 0
        ' The three chart scans run in this order after every total has been cleared.
        SCAN_BUILD_DETAILS_CHART()
        SCAN_USER_DETAILS_CHART()
        SCAN_PRESET_RESOURCE_DETAILS_CHART()
        ' Advanced launch options and server settings are refreshed only if their tab is the one
        ' currently shown.
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_ADV_LAUNCH_OPTIONS Then
            ADV_LAUNCH_CONTROL()
        End If
        If MetroSetTabControl_MAIN.SelectedTab Is TAB_CONTROL_MAIN_SERVER_SETTINGS Then
            SERVER_SETTINGS_CONTROL()
        End If
    End Sub
    ''' <summary>
    ''' Toggles home slot 1: an unchecked item becomes the only checked slot and BUILD_SELECT runs;
    ''' an already checked item clears the selection through NoBuildSelected.
    ''' </summary>
    Private Sub SLOT1BUILDToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HOME_SLOT1BUILDToolStripMenuItem1.Click
        ' VB's Or does not short-circuit, so IsAlive is read on all six threads; if any one is
        ' running, the click is only logged and nothing changes.
        If T1.IsAlive Or T2.IsAlive Or T3.IsAlive Or T4.IsAlive Or T5.IsAlive Or T6.IsAlive Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
            Return
        End If
        ' The branch depends on the item's state at click time: unchecked means select, checked
        ' means deselect.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = False Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #1 SELECTED")
            HOME_SLOT1BUILDToolStripMenuItem1.Checked = True
            HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
            SYSTRAY_BUILD01ToolStripMenuItem.Checked = True
            SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
            ' This path sets the menu checks itself and calls BUILD_SELECT directly; it does not
            ' change the Form_Mini slot images as SLOT1_BUILD_SELECT does.
            BUILD_SELECT()
        Else
            ' Clicking the slot that is already checked empties the selection, so no slot stays
            ' checked in either menu.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #1 DE-SELECTED")
            HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
            SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
            ' NoBuildSelected, called next, sets Button_BUILDS.Text again to its own longer
            ' caption.
            Button_BUILDS.Text = ("No Build Selected")
            NoBuildSelected()
        End If
    End Sub

    ''' <summary>
    ''' Home slot 2 version of the toggle: same scan guard, then select or clear depending on the
    ''' current check.
    ''' </summary>
    Private Sub SLOT2BUILDToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HOME_SLOT2BUILDToolStripMenuItem1.Click
        ' Same guard as slot 1: a running scan thread blocks any change of selection.
        If T1.IsAlive Or T2.IsAlive Or T3.IsAlive Or T4.IsAlive Or T5.IsAlive Or T6.IsAlive Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
            Return
        End If
        ' Unchecked means slot 2 becomes the only checked entry in both the home and tray menus.
        If HOME_SLOT2BUILDToolStripMenuItem1.Checked = False Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #2 SELECTED")
            HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT2BUILDToolStripMenuItem1.Checked = True
            HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
            SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD02ToolStripMenuItem.Checked = True
            SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
            ' BUILD_SELECT runs after the checks are in place; the mini button images are not
            ' touched here.
            BUILD_SELECT()
        Else
            ' Deselecting slot 2 clears all twelve menu checks before handing over to
            ' NoBuildSelected.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #2 DE-SELECTED")
            HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT4BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
            HOME_SLOT6BUILDToolStripMenuItem1.Checked = False
            SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD04ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
            SYSTRAY_BUILD06ToolStripMenuItem.Checked = False
            ' The temporary caption is replaced by NoBuildSelected, which also resets paths, sizes
            ' and editors.
            Button_BUILDS.Text = ("No Build Selected")
            NoBuildSelected()
        End If
    End Sub
End Class
