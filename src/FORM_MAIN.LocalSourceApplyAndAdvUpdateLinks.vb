' Keeps the form's local-source slot assignments and handles the buttons on the advanced update
' options panel. APPLY_LOCAL_SOURCE copies the pending LOCAL_SOURCE_NAME and LOCAL_SOURCE_PATH
' into one of twelve slot field pairs and that slot's menu label. It then works out
' SELECTED_LOCAL_SOURCE again from whichever builds-menu slot is checked. The update buttons pass
' straight to the LAUNCH_UPDATE_* routines, and the reference buttons log the attempt to
' HOME_LOG_TEXTBOX and open a web page through Process.Start. The diagnostics button runs
' DXDIAG_MULTI_THREAD on the shared T7 thread and declines a second run while one is still alive.
Imports System.IO, System.Net, System.Threading, System.Text, Microsoft.Win32, System.Security.Cryptography
Imports System.ComponentModel, System.Runtime.InteropServices, MetroSet_UI
Imports DCS_Updater_GUI_Utility.OCULUS_TOOLS, System.Text.RegularExpressions, Newtonsoft.Json, Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Call this only after LOCAL_SOURCE_NAME, LOCAL_SOURCE_PATH and SELECTED_SLOT_LOCAL_SOURCE are
    ''' set, because it only reads them. The comparisons match the whole string, so "SLOT1" never
    ''' matches "SLOT10". A value outside SLOT1 to SLOT12 changes no slot, but the selection step
    ''' below still runs.
    ''' </summary>
    Private Sub APPLY_LOCAL_SOURCE()

        ' Each branch stores the pair and rebuilds the slot's menu label as three lines: heading,
        ' name and path. For example, slot "SLOT3" with name "Test" and path "C:\A" gives the
        ' SLOT03 label "Slot #3 Local Source:", then "Test", then "C:\A".
        If SELECTED_SLOT_LOCAL_SOURCE = "SLOT1" Then
            SLOT1_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT1_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            ' The label shows the stored fields, not the pending inputs, so the label and the slot
            ' fields agree once the branch finishes.
            LOCAL_SOURCE_SETTINGS_MENU_SLOT01.Text = "Slot #1 Local Source: " & Environment.NewLine & SLOT1_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT1_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT2" Then
            SLOT2_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT2_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT02.Text = "Slot #2 Local Source: " & Environment.NewLine & SLOT2_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT2_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT3" Then
            SLOT3_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT3_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT03.Text = "Slot #3 Local Source: " & Environment.NewLine & SLOT3_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT3_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT4" Then
            SLOT4_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT4_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT04.Text = "Slot #4 Local Source: " & Environment.NewLine & SLOT4_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT4_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT5" Then
            SLOT5_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT5_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT05.Text = "Slot #5 Local Source: " & Environment.NewLine & SLOT5_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT5_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT6" Then
            SLOT6_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT6_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT06.Text = "Slot #6 Local Source: " & Environment.NewLine & SLOT6_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT6_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT7" Then
            SLOT7_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT7_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT07.Text = "Slot #7 Local Source: " & Environment.NewLine & SLOT7_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT7_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT8" Then
            SLOT8_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT8_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT08.Text = "Slot #8 Local Source: " & Environment.NewLine & SLOT8_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT8_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT9" Then
            SLOT9_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT9_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT09.Text = "Slot #9 Local Source: " & Environment.NewLine & SLOT9_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT9_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT10" Then
            SLOT10_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT10_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT10.Text = "Slot #10 Local Source: " & Environment.NewLine & SLOT10_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT10_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT11" Then
            SLOT11_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT11_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT11.Text = "Slot #11 Local Source: " & Environment.NewLine & SLOT11_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT11_LOCAL_SOURCE_PATH
        ElseIf SELECTED_SLOT_LOCAL_SOURCE = "SLOT12" Then
            SLOT12_LOCAL_SOURCE_NAME = LOCAL_SOURCE_NAME
            SLOT12_LOCAL_SOURCE_PATH = LOCAL_SOURCE_PATH
            LOCAL_SOURCE_SETTINGS_MENU_SLOT12.Text = "Slot #12 Local Source: " & Environment.NewLine & SLOT12_LOCAL_SOURCE_NAME & Environment.NewLine & SLOT12_LOCAL_SOURCE_PATH
        End If

        ' This runs after the slot update so that editing the slot that is already checked takes
        ' effect at once. For example, editing SLOT3 to "C:\A" while BUILDS_MENU_SLOT_03 is
        ' checked sets SELECTED_LOCAL_SOURCE to "C:\A". If several slots are checked, the
        ' lowest-numbered one wins. If none is checked, SELECTED_LOCAL_SOURCE keeps its previous
        ' value.
        If BUILDS_MENU_SLOT_01.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT1_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_02.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT2_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_03.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT3_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_04.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT4_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_05.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT5_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_06.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT6_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_07.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT7_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_08.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT8_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_09.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT9_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_10.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT10_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_11.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT11_LOCAL_SOURCE_PATH
        ElseIf BUILDS_MENU_SLOT_12.Checked Then
            SELECTED_LOCAL_SOURCE = SLOT12_LOCAL_SOURCE_PATH
        End If

    End Sub

    ''' <summary>
    ''' The four update buttons only forward to their LAUNCH_UPDATE_* routine, so any validation or
    ''' threading for an update lives in those routines.
    ''' </summary>
    Private Sub Buttton_UPDATE_REL_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_UPDATE_REL.Click
        LAUNCH_UPDATE_RELEASE()
    End Sub

    Private Sub Button_UPDATE_BETA_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_UPDATE_BETA.Click
        LAUNCH_UPDATE_BETA()
    End Sub

    Private Sub Button_UPDATE_ALPHA_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_UPDATE_ALPHA.Click
        LAUNCH_UPDATE_ALPHA()
    End Sub

    Private Sub Button_UPDATE_USER_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_UPDATE_USER.Click
        LAUNCH_UPDATE_USER()
    End Sub

    ''' <summary>
    ''' Each link handler logs its intent before opening the page, so the log records the attempt
    ''' even when the launch fails.
    ''' </summary>
    Private Sub Button_UPDATER_USE_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_UPDATER_USE_BUTTON.Click

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Supported Versions List in Browser")
            ' Process.Start hands the address to the system's default handler. An exception raised
            ' while starting is caught and reported with one generic line, so it does not escape
            ' the click handler.
            Process.Start("https://forum.dcs.world/topic/94816-guide-info-dcs-updater-usage-version-numbers-module-ids/")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub

    ''' <summary>
    ''' This follows the same log-then-open pattern as the handler above; only the log message and
    ''' the page differ.
    ''' </summary>
    Private Sub Button_ED_STABLE_CHANGELOGS_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_ED_STABLE_CHANGELOGS_BUTTON.Click

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Stable Branch Changelogs in Browser")
            Process.Start("https://www.digitalcombatsimulator.com/en/news/changelog/stable/")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub

    ''' <summary>
    ''' The open-beta changelog counterpart of the stable button above, with identical failure
    ''' handling.
    ''' </summary>
    Private Sub Button_ED_BETA_CHANGELOGS_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_ED_BETA_CHANGELOGS_BUTTONS.Click

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Open Beta Branch Changelogs in Browser")
            Process.Start("https://www.digitalcombatsimulator.com/en/news/changelog/openbeta/")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the same forum topic as the usage guide button, but the query string jumps to one
    ''' specific comment within it.
    ''' </summary>
    Private Sub Button_ACTIVE_BUILDS_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_ACTIVE_BUILDS_BUTTON.Click

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Supported Versions List in Browser")
            Process.Start("https://forums.eagle.ru/topic/94816-guide-info-dcs-updater-usage-version-numbers-module-ids/?do=findComment&comment=2341687")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub

    ''' <summary>
    ''' The legacy list is another comment in that topic, again selected by the comment number in
    ''' the query string.
    ''' </summary>
    Private Sub Button_LEGACY_BUILDS_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_LEGACY_BUILDS_BUTTON.Click

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Legacy Versions List in Browser")
            Process.Start("https://forums.eagle.ru/topic/94816-guide-info-dcs-updater-usage-version-numbers-module-ids/?do=findComment&comment=2432660")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same topic and the same log text as the active builds button; only the target
    ''' comment differs.
    ''' </summary>
    Private Sub Button_MODULE_IDS_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_MODULE_IDS_BUTTON.Click

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Supported Versions List in Browser")
            Process.Start("https://forum.dcs.world/topic/94816-guide-info-dcs-updater-usage-version-numbers-module-ids/?do=findComment&comment=2621546")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub
    ''' <summary>
    ''' Opens the installers and updaters download page. A failure produces the same generic log
    ''' line as the other link buttons.
    ''' </summary>
    Private Sub Button_ED_INSTALLERS_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_ED_INSTALLERS_BUTTON.Click

        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ED Sim Installers / Updaters in Browser")
            Process.Start("https://updates.digitalcombatsimulator.com/")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub

    ''' <summary>
    ''' Goes through DXDIAG so that the busy check applies no matter where generation is started
    ''' from.
    ''' </summary>
    Private Sub Button_DXDIAG_GEN_Click(Sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_DXDIAG_GEN_BUTTON.Click
        DXDIAG()
    End Sub

    Private Sub DXDIAG()
        ' T7 must already hold a Thread object, because IsAlive is read before anything is
        ' assigned. A finished Thread cannot be started again, so each run creates a new one and
        ' stores it in T7.
        If T7.IsAlive = False Then
            T7 = New Thread(AddressOf DXDIAG_MULTI_THREAD)
            ' Timer_SCAN_RESET is called between creating and starting the thread, so whatever it
            ' resets is done before DXDIAG_MULTI_THREAD begins.
            Timer_SCAN_RESET()
            T7.Start()
        Else
            ' These lines appear only while the earlier run is still alive, and they are tagged
            ' CAT_SCN rather than CAT_APP. The request is dropped rather than queued, so the user
            ' must click again after it finishes.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "DXDiag File is Being Generated")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for Process to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub
End Class
