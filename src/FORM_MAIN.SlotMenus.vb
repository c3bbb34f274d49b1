' Handles the slot menu items for slots 5 to 12, the two rescan controls, the per-slot build menu
' and the multi-threading toggle. A slot click is turned away while any of T1 to T6 reports
' IsAlive. Otherwise an unchecked slot goes to its SLOTn_BUILD_SELECT and a checked one goes to
' NoBuildSelected. Build-menu items act on the slot in MASTER_BUILD_SELECTION: launch items set
' LAUNCHER_STATUS and SELECTED_VR_MODE_NOW, then MASTER_BUILD_MENU_LAUNCH_NOW copies path and
' platform before calling LAUNCHDCS_NOW. Rename, restore and reset all end in
' MASTER_BUILD_MENU_SLOT_NAME_SET, which stores the name, saves settings and refreshes. The toggle
' keeps its state per checked slot in the SLOTn_MT_MODE fields.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "BUILD SLOTS 05-12"
    ''' <summary>
    ''' Same as slots 1 to 4: refused while T1 to T6 run; an unchecked slot is selected, the
    ''' checked one is cleared.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_05_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_05.Click
        ' When the guard trips, three lines are logged under CAT_SCN and no check mark or
        ' selection changes, so the chosen slot stays fixed for the whole scan. Because Or does
        ' not short-circuit, all six IsAlive values are read even when T1 is already alive.
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            ' Checked is read as the slot's state before this click, since nothing in this handler
            ' changes it first. For example, with slot 2 checked, a click on slot 5 finds False
            ' here, logs SELECTED and calls SLOT5_BUILD_SELECT, which unchecks slot 2.
            If BUILDS_MENU_SLOT_05.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #5 SELECTED")
                SLOT5_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #5 DE-SELECTED")
                ' This branch is reached only by clicking the slot that is already checked. This
                ' handler leaves the check marks alone and hands the undoing of the selection to
                ' NoBuildSelected.
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Trace for slot 6: with slot 3 checked, Checked here is False, so SLOT6_BUILD_SELECT sets
    ''' slot 6 as the only checked item and moves the compact-window icon to button 6. A second
    ''' click on slot 6 then finds it checked and takes the DE-SELECTED branch.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_06_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_06.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            If BUILDS_MENU_SLOT_06.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #6 SELECTED")
                SLOT6_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #6 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 7 is the first of the slots whose default name in MASTER_BUILD_MENU_SLOT_NAME_SET is
    ''' SERVER BUILD SLOT. The click handling itself is the same as for the SIM slots.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_07_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_07.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            If BUILDS_MENU_SLOT_07.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #7 SELECTED")
                SLOT7_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #7 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same guard and the same select or de-select split apply to slot 8. Only the menu item
    ''' read and the SLOT8_BUILD_SELECT target differ from slot 5.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_08_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_08.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            If BUILDS_MENU_SLOT_08.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #8 SELECTED")
                SLOT8_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #8 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 9 follows the same flow. If a scan starts after a slot has been selected, the check
    ''' mark stays until a click arrives with all of T1 to T6 no longer alive.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_09_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_09.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            If BUILDS_MENU_SLOT_09.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #9 SELECTED")
                SLOT9_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #9 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The log text uses "#10", while the menu item is BUILDS_MENU_SLOT_10 and the selector is
    ''' SLOT10_BUILD_SELECT with no zero padding. Keep these three spellings in step if a slot is
    ''' renumbered.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_10.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            If BUILDS_MENU_SLOT_10.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #10 SELECTED")
                SLOT10_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #10 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 11 uses the same guard as the other slots. The existing comment on SLOT1_BUILD_SELECT
    ''' describes SLOT11_BUILD_SELECT as the pattern the other selectors copy.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_11.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            If BUILDS_MENU_SLOT_11.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #11 SELECTED")
                SLOT11_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #11 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slot 12 is the last entry in the ElseIf chains of MASTER_BUILD_MENU_RESET_Click,
    ''' MASTER_BUILD_MENU_SLOT_NAME_SET and the MT toggle. A new slot would need a branch in each of
    ''' those chains as well as a handler here.
    ''' </summary>
    Private Sub BUILDS_MENU_SLOT_12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BUILDS_MENU_SLOT_12.Click
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        Else

            If BUILDS_MENU_SLOT_12.Checked = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #12 SELECTED")
                SLOT12_BUILD_SELECT()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #12 DE-SELECTED")
                NoBuildSelected()
            End If
        End If
    End Sub

#End Region

#Region "RESCAN"

    ''' <summary>
    ''' One handler serves both the menu item and the home button. Unlike the slot handlers, it has
    ''' no T1 to T6 check: it logs, then calls FOLDER_SCAN_AND_VERIFY directly.
    ''' </summary>
    Private Sub BUILDS_MENU_RESCAN_Click(sender As Object, e As EventArgs) Handles BUILDS_MENU_RESCAN.Click, HOME_BUILDS_RESCAN.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "RESCAN BUILDS SELECTED")
        FOLDER_SCAN_AND_VERIFY()
    End Sub

#End Region

#Region "MASTER BUILD MENU - LAUNCH"

    ''' <summary>
    ''' The three launch items of a slot's build menu run LAUNCHDCS_NOW against that slot, which
    ''' the slot button's MouseDown has put in MASTER_BUILD_SELECTION_* and SELECTED_*_NOW. Each
    ''' sets the launcher switch and the VR switch that LAUNCHDCS_NOW puts before the parameters.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_LAUNCH_LAUNCHER_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Click
        ' The empty VR mode means no VR switch is placed before the parameters, which leaves the
        ' choice to the launcher.
        LAUNCHER_STATUS = "--launcher"
        SELECTED_VR_MODE_NOW = ""
        MASTER_BUILD_MENU_LAUNCH_NOW()
    End Sub

    Private Sub MASTER_BUILD_MENU_LAUNCH_VRON_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_LAUNCH_VRON.Click
        LAUNCHER_STATUS = "--no-launcher"
        ' Same render API choices as LAUNCHDCSVRON, against this slot's version.
        Try
            ' The slot's version string is parsed inside the Try. If Version cannot parse this
            ' string, or either threshold string, it throws, and the Catch logs the failure and
            ' exits before any launch.
            Dim SLOT_VERSION As New Version(MASTER_BUILD_SELECTION_VERSION)
            If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Open XR Runtimes" Then
                ' CompareTo returns zero or less when the threshold is not newer than the slot, so
                ' a build at or above the threshold gets OpenXR. For example, with a threshold of
                ' 2.7 and a slot at 2.8, CompareTo is negative and OpenXR is chosen. A slot at 2.6
                ' falls back to the Steam VR switch.
                If New Version(VERSIONS_CHART_OPTIONS_OPENXR).CompareTo(SLOT_VERSION) <= 0 Then
                    SELECTED_VR_MODE_NOW = "--force_enable_VR --force_OpenXR"
                Else
                    SELECTED_VR_MODE_NOW = "--force_enable_VR --force_steam_VR"
                End If
            ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Oculus VR Runtimes" Then
                ' The Oculus switch is added only for builds at or above
                ' VERSIONS_CHART_OPTIONS_OCULUSVR. Older builds get just --force_enable_VR.
                If New Version(VERSIONS_CHART_OPTIONS_OCULUSVR).CompareTo(SLOT_VERSION) <= 0 Then
                    SELECTED_VR_MODE_NOW = "--force_enable_VR --force_oculus_VR"
                Else
                    SELECTED_VR_MODE_NOW = "--force_enable_VR"
                End If
            ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Steam VR Runtimes" Then
                SELECTED_VR_MODE_NOW = "--force_enable_VR --force_steam_VR"
            ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Varjo VR Runtimes" Then
                SELECTED_VR_MODE_NOW = "--force_enable_VR --force_varjo_VR"
            ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Fake VR Mode" Then
                SELECTED_VR_MODE_NOW = "--force_enable_VR --force_fake_VR"
            ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Fake VR-4 Mode" Then
                SELECTED_VR_MODE_NOW = "--force_enable_VR --force_fake_VR_4"
            ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "VRG 2 Mode" Then
                SELECTED_VR_MODE_NOW = "--force_enable_VR --force_VRG_2"
            ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "VRG 4 Mode" Then
                SELECTED_VR_MODE_NOW = "--force_enable_VR --force_VRG_4"
            ElseIf ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Primary Stereo Mode" Then
                SELECTED_VR_MODE_NOW = "--force_enable_VR --primary_stereo"
            Else
                ' Any render API item not matched above, or no selection at all, enables VR
                ' without naming a runtime.
                SELECTED_VR_MODE_NOW = "--force_enable_VR"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build at specified path")
            ' Exiting here skips MASTER_BUILD_MENU_LAUNCH_NOW. LAUNCHER_STATUS is already
            ' "--no-launcher", and SELECTED_VR_MODE_NOW keeps whatever value it had before this
            ' click.
            Exit Sub
        End Try
        MASTER_BUILD_MENU_LAUNCH_NOW()
    End Sub

    Private Sub MASTER_BUILD_MENU_LAUNCH_VROFF_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_LAUNCH_VROFF.Click
        LAUNCHER_STATUS = "--no-launcher"
        ' Both switches are set explicitly, so nothing left over from an earlier VR-on or launcher
        ' launch carries into this one.
        SELECTED_VR_MODE_NOW = "--force_disable_VR"
        MASTER_BUILD_MENU_LAUNCH_NOW()
    End Sub

    ''' <summary>
    ''' Copies the slot's build path and platform as the model viewer item does, then launches.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_LAUNCH_NOW()
        ' The copied values are what the directory check tests. A slot reset to "Not Configured"
        ' normally fails DirectoryExists and takes the warning branch without calling
        ' LAUNCHDCS_NOW.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        If My.Computer.FileSystem.DirectoryExists(SELECTED_BUILDPATH_NOW) Then
            Try
                LAUNCHDCS_NOW()
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build at specified path")
            End Try
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
        End If
    End Sub

#End Region

#Region "MASTER BUILD MENU - RENAME, RESTORE, RESET"

    ''' <summary>
    ''' Asks for a new name for the slot of the build menu (45 characters at most). A cancelled or
    ''' empty entry keeps the current name.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_RENAME_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_RENAME.Click
        ' The prompt is prefilled with MASTER_BUILD_SELECTION_NAME, the current name. InputBox
        ' returns an empty string when the user cancels, and that is the case the later check
        ' filters out.
        Dim NEW_NAME As String = InputBox("Enter a Build Name For " & MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & ", 45 Char Limit.", MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " Build Name", MASTER_BUILD_SELECTION_NAME)
        ' A name of exactly 45 characters passes. At 46 characters, the message box appears and
        ' the prompt reopens prefilled with the rejected text so it can be trimmed. Cancelling the
        ' reopened prompt returns an empty string, which ends the loop.
        While NEW_NAME.Length > 45
            MessageBox.Show("Build Name cannot exceed 45 characters")
            NEW_NAME = InputBox("Enter a Build Name For " & MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & ", 45 Char Limit.", MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " Build Name", NEW_NAME)
        End While
        If NEW_NAME <> "" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " RENAMED: " & NEW_NAME)
            ' A non-empty string is passed on, so MASTER_BUILD_MENU_SLOT_NAME_SET stores it
            ' exactly as entered instead of falling back to the default.
            MASTER_BUILD_MENU_SLOT_NAME_SET(NEW_NAME)
        End If
    End Sub

    Private Sub MASTER_BUILD_MENU_RESTORE_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_RESTORE.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " DEFAULT NAME RESTORED")
        ' Passing Nothing, not an empty string, is what makes MASTER_BUILD_MENU_SLOT_NAME_SET
        ' substitute the slot's default name.
        MASTER_BUILD_MENU_SLOT_NAME_SET(Nothing)
    End Sub

    ''' <summary>
    ''' Clears the slot's sim and profile paths and restores its default name, then rescans.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_RESET_Click(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_RESET.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " CLEARED AND RESET")
        ' If MASTER_BUILD_SELECTION matches none of the twelve values, no path is cleared, but the
        ' name reset and rescan below still run.
        If MASTER_BUILD_SELECTION = "SLOT-01" Then
            ' "Not Configured" is the text written into both the field and its My.Settings entry.
            ' Nothing is saved in this branch.
            SLOT1_BUILDPATH = "Not Configured"
            SLOT1_SGPATH = "Not Configured"
            My.Settings.SLOT1_MN_PATH = SLOT1_BUILDPATH
            My.Settings.SLOT1_SG_PATH = SLOT1_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
            SLOT2_BUILDPATH = "Not Configured"
            SLOT2_SGPATH = "Not Configured"
            My.Settings.SLOT2_MN_PATH = SLOT2_BUILDPATH
            My.Settings.SLOT2_SG_PATH = SLOT2_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
            SLOT3_BUILDPATH = "Not Configured"
            SLOT3_SGPATH = "Not Configured"
            My.Settings.SLOT3_MN_PATH = SLOT3_BUILDPATH
            My.Settings.SLOT3_SG_PATH = SLOT3_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
            SLOT4_BUILDPATH = "Not Configured"
            SLOT4_SGPATH = "Not Configured"
            My.Settings.SLOT4_MN_PATH = SLOT4_BUILDPATH
            My.Settings.SLOT4_SG_PATH = SLOT4_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
            SLOT5_BUILDPATH = "Not Configured"
            SLOT5_SGPATH = "Not Configured"
            My.Settings.SLOT5_MN_PATH = SLOT5_BUILDPATH
            My.Settings.SLOT5_SG_PATH = SLOT5_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
            SLOT6_BUILDPATH = "Not Configured"
            SLOT6_SGPATH = "Not Configured"
            My.Settings.SLOT6_MN_PATH = SLOT6_BUILDPATH
            My.Settings.SLOT6_SG_PATH = SLOT6_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
            SLOT7_BUILDPATH = "Not Configured"
            SLOT7_SGPATH = "Not Configured"
            My.Settings.SLOT7_MN_PATH = SLOT7_BUILDPATH
            My.Settings.SLOT7_SG_PATH = SLOT7_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
            SLOT8_BUILDPATH = "Not Configured"
            SLOT8_SGPATH = "Not Configured"
            My.Settings.SLOT8_MN_PATH = SLOT8_BUILDPATH
            My.Settings.SLOT8_SG_PATH = SLOT8_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
            SLOT9_BUILDPATH = "Not Configured"
            SLOT9_SGPATH = "Not Configured"
            My.Settings.SLOT9_MN_PATH = SLOT9_BUILDPATH
            My.Settings.SLOT9_SG_PATH = SLOT9_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
            SLOT10_BUILDPATH = "Not Configured"
            SLOT10_SGPATH = "Not Configured"
            My.Settings.SLOT10_MN_PATH = SLOT10_BUILDPATH
            My.Settings.SLOT10_SG_PATH = SLOT10_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
            SLOT11_BUILDPATH = "Not Configured"
            SLOT11_SGPATH = "Not Configured"
            My.Settings.SLOT11_MN_PATH = SLOT11_BUILDPATH
            My.Settings.SLOT11_SG_PATH = SLOT11_SGPATH
        ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
            SLOT12_BUILDPATH = "Not Configured"
            SLOT12_SGPATH = "Not Configured"
            My.Settings.SLOT12_MN_PATH = SLOT12_BUILDPATH
            My.Settings.SLOT12_SG_PATH = SLOT12_SGPATH
        End If
        ' This call must follow the path assignments, because its My.Settings.Save is what writes
        ' the cleared paths to disk along with the default name.
        MASTER_BUILD_MENU_SLOT_NAME_SET(Nothing)
        ' The full scan runs after the save, so it sees the slot with both paths cleared.
        FOLDER_SCAN_AND_VERIFY()
    End Sub

    ''' <summary>
    ''' Stores a slot name (Nothing gives the slot's default name: SIM BUILD SLOT #01 to #06,
    ''' SERVER BUILD SLOT #07 to #12) for the slot of the build menu, then relabels the menus and
    ''' slot buttons.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT_NAME_SET(NEW_NAME As String)
        ' With no matching slot, no SLOTn field or setting changes. MASTER_BUILD_SELECTION_NAME
        ' below still takes NEW_NAME, and that can be Nothing.
        If MASTER_BUILD_SELECTION = "SLOT-01" Then
            ' Only Nothing triggers the default. An empty string would be stored as it is, but
            ' MASTER_BUILD_MENU_RENAME_Click never passes one.
            If NEW_NAME Is Nothing Then NEW_NAME = "SIM BUILD SLOT #01"
            SLOT1_BUILDNAME = NEW_NAME
            My.Settings.SLOT1_NAME = SLOT1_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SIM BUILD SLOT #02"
            SLOT2_BUILDNAME = NEW_NAME
            My.Settings.SLOT2_NAME = SLOT2_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SIM BUILD SLOT #03"
            SLOT3_BUILDNAME = NEW_NAME
            My.Settings.SLOT3_NAME = SLOT3_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SIM BUILD SLOT #04"
            SLOT4_BUILDNAME = NEW_NAME
            My.Settings.SLOT4_NAME = SLOT4_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SIM BUILD SLOT #05"
            SLOT5_BUILDNAME = NEW_NAME
            My.Settings.SLOT5_NAME = SLOT5_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SIM BUILD SLOT #06"
            SLOT6_BUILDNAME = NEW_NAME
            My.Settings.SLOT6_NAME = SLOT6_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SERVER BUILD SLOT #07"
            SLOT7_BUILDNAME = NEW_NAME
            My.Settings.SLOT7_NAME = SLOT7_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SERVER BUILD SLOT #08"
            SLOT8_BUILDNAME = NEW_NAME
            My.Settings.SLOT8_NAME = SLOT8_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SERVER BUILD SLOT #09"
            SLOT9_BUILDNAME = NEW_NAME
            My.Settings.SLOT9_NAME = SLOT9_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SERVER BUILD SLOT #10"
            SLOT10_BUILDNAME = NEW_NAME
            My.Settings.SLOT10_NAME = SLOT10_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SERVER BUILD SLOT #11"
            SLOT11_BUILDNAME = NEW_NAME
            My.Settings.SLOT11_NAME = SLOT11_BUILDNAME
        ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
            If NEW_NAME Is Nothing Then NEW_NAME = "SERVER BUILD SLOT #12"
            SLOT12_BUILDNAME = NEW_NAME
            My.Settings.SLOT12_NAME = SLOT12_BUILDNAME
        End If
        ' MASTER_BUILD_SELECTION_NAME is updated so the next Rename prompt opens prefilled with
        ' this name.
        MASTER_BUILD_SELECTION_NAME = NEW_NAME
        ' Saving before the refresh calls persists the name, plus any path changes made by
        ' MASTER_BUILD_MENU_RESET_Click, even if a later call throws.
        My.Settings.Save()
        ' The three refreshes run in this fixed order after every name change:
        ' FOLDER_SCAN_AND_VERIFY_UPDATE_BUILDS, then SG_SCAN, then BUILD_NAMES_UPDATE.
        FOLDER_SCAN_AND_VERIFY_UPDATE_BUILDS()
        SG_SCAN()
        BUILD_NAMES_UPDATE()
    End Sub

#End Region

#Region "MULTI-THREADING TOGGLE"

    ''' <summary>
    ''' The home toggle, which the tray item and the compact window flip. With MT binaries (Tag
    ''' "MT_ENABLED") the choice is kept for the checked slot as "Enabled" or "Disabled"; without
    ''' them the toggle stays off. The compact window's box mirrors it.
    ''' </summary>
    Private Sub HOME_MT_MODE_TOGGLE_CheckedChanged(sender As Object, e As EventArgs) Handles HOME_MT_MODE_TOGGLE.CheckedChanged
        ' The Tag decides whether the toggle is live. Any Tag other than "MT_ENABLED", Nothing
        ' included, takes the N/A branch.
        If HOME_MT_MODE_TOGGLE.Tag = "MT_ENABLED" Then
            Dim MT_MODE As String
            If HOME_MT_MODE_TOGGLE.Checked = True Then
                MT_MODE = "Enabled"
                ' The trailing space pads "ON" to the width of "OFF", so the label length does not
                ' change between the two states.
                HOME_MT_MODE_TOGGLE.Text = "Multi-Threading : ON "
            Else
                MT_MODE = "Disabled"
                HOME_MT_MODE_TOGGLE.Text = "Multi-Threading : OFF"
            End If
            ' Only the first checked slot in this chain receives the mode, and with none checked
            ' nothing is stored. The value goes to the SLOTn_MT_MODE field only; this handler does
            ' not write My.Settings.
            If BUILDS_MENU_SLOT_01.Checked = True Then
                SLOT1_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_02.Checked = True Then
                SLOT2_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_03.Checked = True Then
                SLOT3_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_04.Checked = True Then
                SLOT4_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_05.Checked = True Then
                SLOT5_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_06.Checked = True Then
                SLOT6_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_07.Checked = True Then
                SLOT7_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_08.Checked = True Then
                SLOT8_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_09.Checked = True Then
                SLOT9_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_10.Checked = True Then
                SLOT10_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_11.Checked = True Then
                SLOT11_MT_MODE = MT_MODE
            ElseIf BUILDS_MENU_SLOT_12.Checked = True Then
                SLOT12_MT_MODE = MT_MODE
            End If
        Else
            If HOME_MT_MODE_TOGGLE.Checked = True Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "MT Binaries Not Detected")
                ' Setting Checked to False raises CheckedChanged again. On that second pass
                ' Checked is already False, so only the N/A text is set and the warning is not
                ' logged twice.
                HOME_MT_MODE_TOGGLE.Checked = False
            End If
            HOME_MT_MODE_TOGGLE.Text = "Multi-Threading : N/A "
        End If
        ' The mirror runs on every path, so the compact window's checkbox matches the home
        ' toggle's text and state, including N/A.
        FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.Text = HOME_MT_MODE_TOGGLE.Text
        FORM_MINI.MINI_MT_MODE_ENABLE_CHECKBOX.CheckState = HOME_MT_MODE_TOGGLE.CheckState
    End Sub

#End Region

End Class
