' Handles the system tray menu's clicks and copies the per-slot build names into the build menus.
' Each toggle item flips its own check mark and writes the same state into the matching control on
' the settings page. The process items force-close running programs, and the update items start
' update routines. Restart and Quit both save settings before leaving the application.
' BUILD_NAMES_UPDATE reads the SLOTn_BUILDNAME fields, so those fields must be set before it runs
' or the menus keep stale text.
Imports Microsoft.Win32
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' BUiLD NAMES
    Public SLOT1_BUILDNAME As String
    Public SLOT2_BUILDNAME As String
    Public SLOT3_BUILDNAME As String
    Public SLOT4_BUILDNAME As String
    Public SLOT5_BUILDNAME As String
    Public SLOT6_BUILDNAME As String
    Public SLOT7_BUILDNAME As String
    Public SLOT8_BUILDNAME As String

    Friend WithEvents BUILDS_MENU_SLOT_01 As ToolStripMenuItem

    Friend WithEvents BUILDS_MENU_SLOT_07 As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SLOT_08 As ToolStripMenuItem
    Friend WithEvents BUILDS_MENU_SLOT_09 As ToolStripMenuItem

    ''' <summary>
    ''' The tray item's current check state decides the new value, and the settings checkbox is
    ''' overwritten rather than read, so if the two ever disagree one click brings them back into
    ''' agreement.
    ''' </summary>
    Private Sub SYSTEM_TRAY_EXTERNAL_APPS_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_EXTERNAL_APPS.Click

        If SYSTEM_TRAY_EXTERNAL_APPS.Checked = True Then
            EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = False
            SYSTEM_TRAY_EXTERNAL_APPS.Checked = False
        ElseIf SYSTEM_TRAY_EXTERNAL_APPS.Checked = False Then
            EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True
            SYSTEM_TRAY_EXTERNAL_APPS.Checked = True
        End If

    End Sub

    Private Sub SYSTEM_TRAY_UPDATER_UPDATEALL_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_UPDATER_UPDATEALL.Click

        CHECK_AND_UPDATE_ALL_SCHEDULED()

    End Sub

    Private Sub SYSTEM_TRAY_UPDATER_UPDATE_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_UPDATER_UPDATE.Click
        LAUNCHDCSUPDATE()

    End Sub

    Private Sub SYSTEM_TRAY_UPDATER_SETTINGS_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_UPDATER_SETTINGS.Click
        LAUNCHUPDATERSETTINGS()

    End Sub

    ''' <summary>
    ''' The simulator processes are force-closed first, and PROCESSES_SIM_MENU is shown only once
    ''' that call has returned.
    ''' </summary>
    Private Sub SYSTEM_TRAY_SIM_PROCESSES_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_SIM_PROCESSES.Click
        FORCE_CLOSE_DCS()
        PROCESSES_SIM_MENU.Show()
    End Sub

    Private Sub SYSTEM_TRAY_MDV_PROCESSES_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_MDV_PROCESSES.Click
        FORCE_CLOSE_DCS_MODELVIEWER2()

    End Sub

    Private Sub SYSTEM_TRAY_UPD_PROCESSES_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_UPD_PROCESSES.Click
        FORCE_CLOSE_DCS_UPDATER()

    End Sub

    Private Sub SYSTEM_TRAY_SRV_PROCESSES_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_SRV_PROCESSES.Click
        FORCE_CLOSE_DCS_SERVER()
    End Sub

    ''' <summary>
    ''' Same toggle pattern as the external apps item, applied to the notifications switch on the
    ''' settings page.
    ''' </summary>
    Private Sub SYSTEM_TRAY_APP_NOTIFICATION_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_APP_NOTIFICATION.Click

        If SYSTEM_TRAY_APP_NOTIFICATION.Checked = True Then

            SETTINGS_NOTIFICATIONS_SWITCH.Switched = False
            SYSTEM_TRAY_APP_NOTIFICATION.Checked = False
        ElseIf SYSTEM_TRAY_APP_NOTIFICATION.Checked = False Then
            SETTINGS_NOTIFICATIONS_SWITCH.Switched = True
            SYSTEM_TRAY_APP_NOTIFICATION.Checked = True
        End If

    End Sub

    Private Sub SYSTEM_TRAY_APP_UPDATE_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_APP_UPDATE.Click
        CHECKSZSVERSIONS()

    End Sub

    ''' <summary>
    ''' The window is set back to Normal before Show so it does not reappear minimized, and moved to
    ''' (10, 10) afterwards, so it returns near the top-left corner whatever its earlier position
    ''' was.
    ''' </summary>
    Private Sub SYSTEM_TRAY_APP_RESTORE_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_APP_RESTORE.Click

        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
        Me.Show()
        Me.Focus()

        Me.Location = New Point(10, 10)

    End Sub

    ''' <summary>
    ''' Flips the minimize-to-tray setting the same way as the other toggles, then acts on it at
    ''' once if the window is already minimized.
    ''' </summary>
    Private Sub SYSTEM_TRAY_APP_TRAYONLY_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_APP_TRAYONLY.Click
        If SYSTEM_TRAY_APP_TRAYONLY.Checked = True Then

            SETTINGS_MIN_TO_TRAY_SWITCH.Switched = False
            SYSTEM_TRAY_APP_TRAYONLY.Checked = False
        ElseIf SYSTEM_TRAY_APP_TRAYONLY.Checked = False Then
            SETTINGS_MIN_TO_TRAY_SWITCH.Switched = True
            SYSTEM_TRAY_APP_TRAYONLY.Checked = True
        End If
        ' Only a minimized window is moved here: with the switch now on it leaves the taskbar and
        ' hides, and with it off it returns to the taskbar while staying minimized. A normal
        ' window is left alone.
        If Me.WindowState = FormWindowState.Minimized Then
            If SETTINGS_MIN_TO_TRAY_SWITCH.Switched = True Then
                Me.ShowInTaskbar = False
                Me.Hide()
            ElseIf SETTINGS_MIN_TO_TRAY_SWITCH.Switched = False Then
                Me.ShowInTaskbar = True
                Me.Show()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Settings are saved first because Restart closes this instance, and state that has not been
    ''' saved would not reach the new one.
    ''' </summary>
    Private Sub SYSTEM_TRAY_APP_RESTART_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_APP_RESTART.Click
        FORM_MASTER_SAVE_SETTINGS()
        System.Windows.Forms.Application.Restart()
    End Sub

    Private Sub SYSTEM_TRAY_APP_QUIT_Click(sender As Object, e As EventArgs) Handles SYSTEM_TRAY_APP_QUIT.Click

        ' Same save-before-leaving order as Restart, so a tray quit keeps the current settings.
        FORM_MASTER_SAVE_SETTINGS()
        System.Windows.Forms.Application.[Exit]()
    End Sub

    ''' <summary>
    ''' Writes each slot's name to three menus: the plain name in the build menu, and the name
    ''' prefixed with "BUILD: " in the local source and update-all menus. For example,
    ''' SLOT3_BUILDNAME = "Stable" gives BUILDS_MENU_SLOT_03 the text "Stable" and both slot-3 items
    ''' "BUILD: Stable".
    ''' </summary>
    Private Sub BUILD_NAMES_UPDATE()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Refreshing Build Names")

        BUILDS_MENU_SLOT_01.Text = SLOT1_BUILDNAME
        BUILDS_MENU_SLOT_02.Text = SLOT2_BUILDNAME
        BUILDS_MENU_SLOT_03.Text = SLOT3_BUILDNAME
        BUILDS_MENU_SLOT_04.Text = SLOT4_BUILDNAME
        BUILDS_MENU_SLOT_05.Text = SLOT5_BUILDNAME
        BUILDS_MENU_SLOT_06.Text = SLOT6_BUILDNAME
        BUILDS_MENU_SLOT_07.Text = SLOT7_BUILDNAME
        BUILDS_MENU_SLOT_08.Text = SLOT8_BUILDNAME
        BUILDS_MENU_SLOT_09.Text = SLOT9_BUILDNAME
        BUILDS_MENU_SLOT_10.Text = SLOT10_BUILDNAME
        BUILDS_MENU_SLOT_11.Text = SLOT11_BUILDNAME
        BUILDS_MENU_SLOT_12.Text = SLOT12_BUILDNAME

        LOCAL_SOURCE_MENU_SLOT_01.Text = "BUILD: " & SLOT1_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_02.Text = "BUILD: " & SLOT2_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_03.Text = "BUILD: " & SLOT3_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_04.Text = "BUILD: " & SLOT4_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_05.Text = "BUILD: " & SLOT5_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_06.Text = "BUILD: " & SLOT6_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_07.Text = "BUILD: " & SLOT7_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_08.Text = "BUILD: " & SLOT8_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_09.Text = "BUILD: " & SLOT9_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_10.Text = "BUILD: " & SLOT10_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_11.Text = "BUILD: " & SLOT11_BUILDNAME
        LOCAL_SOURCE_MENU_SLOT_12.Text = "BUILD: " & SLOT12_BUILDNAME

        UPDATE_ALL_SLOT_MENU_SLOT01.Text = "BUILD: " & SLOT1_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT02.Text = "BUILD: " & SLOT2_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT03.Text = "BUILD: " & SLOT3_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT04.Text = "BUILD: " & SLOT4_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT05.Text = "BUILD: " & SLOT5_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT06.Text = "BUILD: " & SLOT6_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT07.Text = "BUILD: " & SLOT7_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT08.Text = "BUILD: " & SLOT8_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT09.Text = "BUILD: " & SLOT9_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT10.Text = "BUILD: " & SLOT10_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT11.Text = "BUILD: " & SLOT11_BUILDNAME
        UPDATE_ALL_SLOT_MENU_SLOT12.Text = "BUILD: " & SLOT12_BUILDNAME

        ' These run after all menu texts are set, so the dependent name lists and the build
        ' selection see the refreshed slot names.
        UPDATE_ALL_NAMES_UPDATE()
        EXTERNAL_APPS_NAMES_UPDATE()
        BUILD_SELECT()
    End Sub

End Class
