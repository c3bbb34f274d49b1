' Handles the tray menu items for build slots 4 to 6 and the preset buttons, keeping the
' home-screen menus and the system-tray menus showing the same check marks. A slot click is
' refused while any of the six worker threads T1 to T6 is alive. Otherwise it checks exactly one
' slot in both menus, then calls BUILD_SELECT and SHOWBUILDMENU. A preset click marks that preset
' in both menus and calls PresetSelect. It then writes the preset's display name into the
' SLOTn_SETPRESET value of the first checked home slot and saves My.Settings. The preset routines
' depend on the slot check marks that the slot handlers leave behind.
Imports System.Threading

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "SELECT BUILDS"

#Region "SLOT4"

    ''' <summary>
    ''' Selects build slot 4 from the system-tray menu, unless a scan thread is still running.
    ''' </summary>
    Private Sub SLOT4BUILDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_BUILD04ToolStripMenuItem.Click
        ' Or, unlike OrElse, evaluates every operand, so all six T fields must refer to thread
        ' objects before this runs. Any one of them being alive is enough to block the switch.
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            ' Each log line starts with the same date, time and scan-category prefix used
            ' elsewhere in the log box, and the third line draws a separator.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")

            ' On refusal the build menu is shown again and the method returns before any check
            ' mark changes, so the previously selected slot stays in force.
            SHOWBUILDMENU()
            Return
        End If
        ' Exactly one home slot item ends up checked. The PRESET_SELECT_* routines walk these
        ' items from slot 1 to slot 6 and stop at the first checked one, so a stray second check
        ' would send the preset to the wrong slot.
        HOME_SLOT1BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT2BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT3BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT4BUILDToolStripMenuItem1.Checked = True
        HOME_SLOT5BUILDToolStripMenuItem1.Checked = False
        HOME_SLOT6BUILDToolStripMenuItem1.Checked = False

        ' The tray menu gets the same single check, so both menus agree whichever one the user
        ' opens next.
        SYSTRAY_BUILD01ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD02ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD03ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD04ToolStripMenuItem.Checked = True
        SYSTRAY_BUILD05ToolStripMenuItem.Checked = False
        SYSTRAY_BUILD06ToolStripMenuItem.Checked = False

        ' BUILD_SELECT runs only after both menus show slot 4 as the choice, and SHOWBUILDMENU
        ' comes last on this path as it does on the refusal path.
        BUILD_SELECT()
        SHOWBUILDMENU()
    End Sub
#End Region
#Region "SLOT5"
    ''' <summary>
    ''' Same steps as the slot 4 handler, with slot 5 as the only checked item in both menus.
    ''' </summary>
    Private Sub SLOT5BUILDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_BUILD05ToolStripMenuItem.Click
        ' The guard is the same six-thread test, so no slot can change while any scan is active.
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")

            SHOWBUILDMENU()
            Return
        End If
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

        ' Called after the checks are set, as in the slot 4 handler.
        BUILD_SELECT()
        SHOWBUILDMENU()
    End Sub
#End Region
#Region "SLOT6"
    ''' <summary>
    ''' Same steps as the slot 4 handler, with slot 6 as the only checked item in both menus.
    ''' </summary>
    Private Sub SLOT6BUILDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYSTRAY_BUILD06ToolStripMenuItem.Click
        ' If any thread field is Nothing here, reading IsAlive throws before the log lines are
        ' written.
        If T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "A Scan is Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please wait for scan to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")

            SHOWBUILDMENU()
            Return
        End If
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

        ' The call order matches the other slot handlers: check marks, then BUILD_SELECT, then
        ' SHOWBUILDMENU.
        BUILD_SELECT()
        SHOWBUILDMENU()
    End Sub
#End Region
#End Region

#Region "SELECT PRESETS"
    ''' <summary>
    ''' Each preset button only delegates to its PRESET_SELECT_* routine, so clicking a button and
    ''' calling the routine directly have the same effect.
    ''' </summary>
    Private Sub Button_PRESET_DEF_Click(sender As Object, e As EventArgs) Handles Button_PRESET_DEF.Click
        PRESET_SELECT_DEF()
    End Sub

    Private Sub Button_PRESET_VR_Click(sender As Object, e As EventArgs) Handles Button_PRESET_VR.Click
        PRESET_SELECT_VR()
    End Sub

    Private Sub Button_PRESET_01_Click(sender As Object, e As EventArgs) Handles Button_PRESET_01.Click
        PRESET_SELECT_01()
    End Sub

    Private Sub Button_PRESET_02_Click(sender As Object, e As EventArgs) Handles Button_PRESET_02.Click
        PRESET_SELECT_02()
    End Sub

    Private Sub Button_PRESET_03_Click(sender As Object, e As EventArgs) Handles Button_PRESET_03.Click
        PRESET_SELECT_03()
    End Sub

    Private Sub Button_PRESET_04_Click(sender As Object, e As EventArgs) Handles Button_PRESET_04.Click
        PRESET_SELECT_04()
    End Sub

#Region "DEF PRESET"
    ''' <summary>
    ''' Marks the default preset in both menus and records "Default" for the currently checked slot.
    ''' Unlike the other presets, it runs PresetSelect only when a build has been selected.
    ''' </summary>
    Private Sub PRESET_SELECT_DEF()
        ' The six preset items act as a single-choice group: one is set True and the other five
        ' False, in both the home and tray menus.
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

        ' APP_STARTUP only decides which message is logged when no build is selected. In both
        ' branches PresetSelect runs exactly when BUILD_SELECTED equals the string "True".
        If APP_STARTUP = True Then
            ' BUILD_SELECTED is compared as text, so any value other than the exact string "True"
            ' counts as no build.
            If BUILD_SELECTED = "True" Then
                PresetSelect()
            Else
                ' During startup the missing build is reported as an app-category reset rather
                ' than a warning.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Resetting Preset Back to Default Selection")
            End If
        Else
            If BUILD_SELECTED = "True" Then
                PresetSelect()
            Else
                ' Outside startup the same case is logged under the warning category, and the
                ' preset scan is skipped.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "No Build Selected, Skipping Preset Scan")
            End If
        End If

        ' The nested If chain picks the first checked home slot in order 1 to 6. For example, with
        ' slots 1 to 3 unchecked and slot 4 checked, only SLOT4_SETPRESET becomes "Default". If no
        ' slot is checked, nothing is assigned.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            SLOT1_SETPRESET = "Default"
        Else
            If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
                SLOT2_SETPRESET = "Default"
            Else
                If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
                    SLOT3_SETPRESET = "Default"
                Else
                    If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
                        SLOT4_SETPRESET = "Default"
                    Else
                        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
                            SLOT5_SETPRESET = "Default"
                        Else
                            If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
                                SLOT6_SETPRESET = "Default"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Save runs even when no slot matched and nothing was assigned, so it also stores whatever
        ' other settings have changed.
        My.Settings.Save()

    End Sub
#End Region
#Region "VR PRESET"
    ''' <summary>
    ''' Marks the VR preset in both menus and records "VR Headset" for the checked slot.
    ''' </summary>
    Private Sub PRESET_SELECT_VR()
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

        ' Here PresetSelect is called without the BUILD_SELECTED test that the default preset
        ' applies.
        PresetSelect()

        ' The first checked slot, searched from 1 to 6, receives the label, following the same
        ' search rule as the default preset.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            SLOT1_SETPRESET = "VR Headset"
        Else
            If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
                SLOT2_SETPRESET = "VR Headset"
            Else
                If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
                    SLOT3_SETPRESET = "VR Headset"
                Else
                    If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
                        SLOT4_SETPRESET = "VR Headset"
                    Else
                        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
                            SLOT5_SETPRESET = "VR Headset"
                        Else
                            If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
                                SLOT6_SETPRESET = "VR Headset"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' The settings are saved after the slot value is written, so the new label is included in
        ' the save.
        My.Settings.Save()
    End Sub
#End Region
#Region "PRESET #1"
    ''' <summary>
    ''' Marks preset 1 in both menus, runs PresetSelect unconditionally, and records "Preset #1" for
    ''' the checked slot.
    ''' </summary>
    Private Sub PRESET_SELECT_01()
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

        ' The slot is found by the same first-checked search. The stored text is the label "Preset
        ' #1", not a number.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            SLOT1_SETPRESET = "Preset #1"
        Else
            If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
                SLOT2_SETPRESET = "Preset #1"
            Else
                If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
                    SLOT3_SETPRESET = "Preset #1"
                Else
                    If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
                        SLOT4_SETPRESET = "Preset #1"
                    Else
                        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
                            SLOT5_SETPRESET = "Preset #1"
                        Else
                            If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
                                SLOT6_SETPRESET = "Preset #1"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Save follows the assignment, as in every preset routine.
        My.Settings.Save()
    End Sub
#End Region
#Region "PRESET #2"
    ''' <summary>
    ''' Marks preset 2 in both menus, runs PresetSelect unconditionally, and records "Preset #2" for
    ''' the checked slot.
    ''' </summary>
    Private Sub PRESET_SELECT_02()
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

        ' Only one SLOTn_SETPRESET changes per call. The other five keep whatever presets they had
        ' before.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            SLOT1_SETPRESET = "Preset #2"
        Else
            If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
                SLOT2_SETPRESET = "Preset #2"
            Else
                If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
                    SLOT3_SETPRESET = "Preset #2"
                Else
                    If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
                        SLOT4_SETPRESET = "Preset #2"
                    Else
                        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
                            SLOT5_SETPRESET = "Preset #2"
                        Else
                            If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
                                SLOT6_SETPRESET = "Preset #2"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' The settings are saved even if the search found no checked slot.
        My.Settings.Save()
    End Sub
#End Region
#Region "PRESET #3"
    ''' <summary>
    ''' Marks preset 3 in both menus, runs PresetSelect unconditionally, and records "Preset #3" for
    ''' the checked slot.
    ''' </summary>
    Private Sub PRESET_SELECT_03()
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

        ' PresetSelect runs after both menus show preset 3 and before the slot label is written.
        PresetSelect()

        ' For example, with only slot 6 checked, the search falls through slots 1 to 5 and sets
        ' SLOT6_SETPRESET to "Preset #3".
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            SLOT1_SETPRESET = "Preset #3"
        Else
            If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
                SLOT2_SETPRESET = "Preset #3"
            Else
                If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
                    SLOT3_SETPRESET = "Preset #3"
                Else
                    If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
                        SLOT4_SETPRESET = "Preset #3"
                    Else
                        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
                            SLOT5_SETPRESET = "Preset #3"
                        Else
                            If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
                                SLOT6_SETPRESET = "Preset #3"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        My.Settings.Save()
    End Sub
#End Region
#Region "PRESET #4"
    ''' <summary>
    ''' Marks preset 4 in both menus, runs PresetSelect unconditionally, and records "Preset #4" for
    ''' the checked slot.
    ''' </summary>
    Private Sub PRESET_SELECT_04()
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

        ' As with the VR preset and presets 1 to 3, no build-selected test guards this call.
        PresetSelect()

        ' The slot-to-preset link depends on the home menu's check marks, which the slot handlers
        ' set. The tray checks are not read here.
        If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
            SLOT1_SETPRESET = "Preset #4"
        Else
            If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
                SLOT2_SETPRESET = "Preset #4"
            Else
                If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
                    SLOT3_SETPRESET = "Preset #4"
                Else
                    If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
                        SLOT4_SETPRESET = "Preset #4"
                    Else
                        If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
                            SLOT5_SETPRESET = "Preset #4"
                        Else
                            If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
                                SLOT6_SETPRESET = "Preset #4"
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' This saves the settings after the preset 4 label is written, ending the same sequence
        ' every preset routine follows.
        My.Settings.Save()
    End Sub
#End Region
#End Region
End Class
