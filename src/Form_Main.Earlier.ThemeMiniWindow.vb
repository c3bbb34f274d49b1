' Applies the main form's current theme to the mini window and refreshes the mini window's six
' build-slot buttons from the main form's slot data. SET_THEME_MINI points SetContainer at
' Form_Mini before it calls SET_THEME_GLOBAL_PROPERTIES, so that shared routine styles the mini
' window. It then sets button icons and hover colours, and builds slot captions from shortened
' names kept in the MINI_SLOTn_NAME fields. Last, it copies the MT mode checkbox state and text
' and the launch button image from the main form.
Imports System
Imports System.IO.Compression
Imports System.Web
Imports System.Linq
Imports System.Management
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic
Imports DWORD = System.UInt32
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports System.Resources
Imports System.Runtime.InteropServices

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Shortened slot names shown on the mini buttons. They have no declared type, so they are
    ''' Object. They keep their value between calls, so a slot whose name is neither shortened nor
    ''' accepted keeps the name from the previous run.
    ''' </summary>
    Dim MINI_SLOT1_NAME
    Dim MINI_SLOT2_NAME
    Dim MINI_SLOT3_NAME
    Dim MINI_SLOT4_NAME
    Dim MINI_SLOT5_NAME
    Dim MINI_SLOT6_NAME

    ''' <summary>
    ''' Records the preset icon of the theme that was last applied to the mini window.
    ''' </summary>
    Dim ICON_PRESET_SEL

    ''' <summary>
    ''' Icons for the home buttons, supplied by the active theme. The dedicated-server icon is used
    ''' by both dedicated-server buttons.
    ''' </summary>
    Dim THEME_UPDATE_ICON
    Dim THEME_REPAIR_ICON
    Dim THEME_CLEAN_ICON
    Dim THEME_DEDSRV_ICON
    Dim THEME_MDLVWR_ICON

    ''' <summary>
    ''' The loop body never reads chkbx, so all of it runs once for each control on Form_Mini, and
    ''' each pass sets the same values. If Form_Mini has no controls, only the three assignments
    ''' after the loop take effect.
    ''' </summary>
    Sub SET_THEME_MINI()
        For Each chkbx As Control In Form_Mini.Controls
            ' Must be set before SET_THEME_GLOBAL_PROPERTIES so that the shared theming routine
            ' acts on the mini window and not on the main form.
            SetContainer = Form_Mini
            Form_Mini.HeaderColor = THEME_TEXT_COLOR
            Form_Mini.BackgroundColor = THEME_BACKGROUND_MAIN_COLOR
            Form_Mini.ForeColor = THEME_TEXT_COLOR
            Form_Mini.BackColor = THEME_BACKGROUND_MAIN_COLOR
            Form_Mini.TextColor = THEME_TEXT_COLOR
            SET_THEME_GLOBAL_PROPERTIES()


            ' The mini window reuses the main theme's icons, so switching themes swaps these
            ' images too.
            Form_Mini.Button_HOME_UPDATE.Image = THEME_UPDATE_ICON
            Form_Mini.Button_HOME_REPAIR.Image = THEME_REPAIR_ICON
            Form_Mini.Button_HOME_CLEAN.Image = THEME_CLEAN_ICON
            Form_Mini.Button_HOME_DEDSERV.Image = THEME_DEDSRV_ICON
            Form_Mini.Button_HOME_DEDSERV_GUI.Image = THEME_DEDSRV_ICON
            Form_Mini.Button_HOME_MODELVIEWER.Image = THEME_MDLVWR_ICON
            ICON_PRESET_SEL = THEME_PRESET_ICON

            Form_Mini.Button_HOME_CLOSE.ForeColor = THEME_TEXT_COLOR
            Form_Mini.Button_HOME_CLOSE.BackColor = Color.Transparent
            ' The close button's hover colour is a fixed red and does not come from the theme. The
            ' minimize and mini buttons below use the theme's hover colour.
            Form_Mini.Button_HOME_CLOSE.FlatAppearance.MouseOverBackColor = Color.FromArgb(183, 40, 40)

            Form_Mini.Button_HOME_MINIMIZE.ForeColor = THEME_TEXT_COLOR
            Form_Mini.Button_HOME_MINIMIZE.BackColor = Color.Transparent
            Form_Mini.Button_HOME_MINIMIZE.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR

            Form_Mini.Button_HOME_MINI.ForeColor = THEME_TEXT_COLOR
            Form_Mini.Button_HOME_MINI.BackColor = Color.Transparent
            Form_Mini.Button_HOME_MINI.FlatAppearance.MouseOverBackColor = THEME_BUTTON_HOVER_COLOR

            ' A slot button shows the preset icon only when the matching slot menu item on the
            ' main form is checked. Otherwise its image is cleared, so stale icons do not stay
            ' after a slot is unchecked.
            If HOME_SLOT1BUILDToolStripMenuItem1.Checked = True Then
                Form_Mini.Button_MINI_SLOT1.Image = THEME_PRESET_ICON
            Else
                Form_Mini.Button_MINI_SLOT1.Image = Nothing
            End If
            If HOME_SLOT2BUILDToolStripMenuItem1.Checked = True Then
                Form_Mini.Button_MINI_SLOT2.Image = THEME_PRESET_ICON
            Else
                Form_Mini.Button_MINI_SLOT2.Image = Nothing
            End If
            If HOME_SLOT3BUILDToolStripMenuItem1.Checked = True Then
                Form_Mini.Button_MINI_SLOT3.Image = THEME_PRESET_ICON
            Else
                Form_Mini.Button_MINI_SLOT3.Image = Nothing
            End If
            If HOME_SLOT4BUILDToolStripMenuItem1.Checked = True Then
                Form_Mini.Button_MINI_SLOT4.Image = THEME_PRESET_ICON
            Else
                Form_Mini.Button_MINI_SLOT4.Image = Nothing
            End If
            If HOME_SLOT5BUILDToolStripMenuItem1.Checked = True Then
                Form_Mini.Button_MINI_SLOT5.Image = THEME_PRESET_ICON
            Else
                Form_Mini.Button_MINI_SLOT5.Image = Nothing
            End If
            If HOME_SLOT6BUILDToolStripMenuItem1.Checked = True Then
                Form_Mini.Button_MINI_SLOT6.Image = THEME_PRESET_ICON
            Else
                Form_Mini.Button_MINI_SLOT6.Image = Nothing
            End If

            ' If the full build name carries the slot prefix, the prefix is removed, so "SIM BUILD
            ' SLOT #1 - Test" becomes "Test". A name without the prefix is used only when it is
            ' shorter than 20 characters. A longer one leaves the field unchanged.
            If SLOT1_BUILDNAME.Contains("SIM BUILD SLOT #1 - ") Then
                MINI_SLOT1_NAME = SLOT1_BUILDNAME.Replace("SIM BUILD SLOT #1 - ", "")
            Else
                If SLOT1_BUILDNAME.Length < 20 Then
                    MINI_SLOT1_NAME = SLOT1_BUILDNAME
                End If
            End If
            ' A default label is used when no usable name came from the step above.
            If MINI_SLOT1_NAME = "" Then
                MINI_SLOT1_NAME = "SLOT #1 BUILD"
            End If

            ' Slots 2 to 6 follow the same rule as slot 1, each with its own numbered prefix.
            If SLOT2_BUILDNAME.Contains("SIM BUILD SLOT #2 - ") Then
                MINI_SLOT2_NAME = SLOT2_BUILDNAME.Replace("SIM BUILD SLOT #2 - ", "")
            Else
                If SLOT2_BUILDNAME.Length < 20 Then
                    MINI_SLOT2_NAME = SLOT2_BUILDNAME
                End If
            End If
            If MINI_SLOT2_NAME = "" Then
                MINI_SLOT2_NAME = "SLOT #2 BUILD"
            End If

            If SLOT3_BUILDNAME.Contains("SIM BUILD SLOT #3 - ") Then
                MINI_SLOT3_NAME = SLOT3_BUILDNAME.Replace("SIM BUILD SLOT #3 - ", "")
            Else
                If SLOT3_BUILDNAME.Length < 20 Then
                    MINI_SLOT3_NAME = SLOT3_BUILDNAME
                End If
            End If
            If MINI_SLOT3_NAME = "" Then
                MINI_SLOT3_NAME = "SLOT #3 BUILD"
            End If

            If SLOT4_BUILDNAME.Contains("SIM BUILD SLOT #4 - ") Then
                MINI_SLOT4_NAME = SLOT4_BUILDNAME.Replace("SIM BUILD SLOT #4 - ", "")
            Else
                If SLOT4_BUILDNAME.Length < 20 Then
                    MINI_SLOT4_NAME = SLOT4_BUILDNAME
                End If
            End If
            If MINI_SLOT4_NAME = "" Then
                MINI_SLOT4_NAME = "SLOT #4 BUILD"
            End If

            If SLOT5_BUILDNAME.Contains("SIM BUILD SLOT #5 - ") Then
                MINI_SLOT5_NAME = SLOT5_BUILDNAME.Replace("SIM BUILD SLOT #5 - ", "")
            Else
                If SLOT5_BUILDNAME.Length < 20 Then
                    MINI_SLOT5_NAME = SLOT5_BUILDNAME
                End If
            End If
            If MINI_SLOT5_NAME = "" Then
                MINI_SLOT5_NAME = "SLOT #5 BUILD"
            End If

            If SLOT6_BUILDNAME.Contains("SIM BUILD SLOT #6 - ") Then
                MINI_SLOT6_NAME = SLOT6_BUILDNAME.Replace("SIM BUILD SLOT #6 - ", "")
            Else
                If SLOT6_BUILDNAME.Length < 20 Then
                    MINI_SLOT6_NAME = SLOT6_BUILDNAME
                End If
            End If
            If MINI_SLOT6_NAME = "" Then
                MINI_SLOT6_NAME = "SLOT #6 BUILD"
            End If


            ' Each caption has four lines: the name, then the platform, branch and version. For
            ' example, "Test", "Platform: X", "Branch: Y" and "Version: 1.0".
            Form_Mini.Button_MINI_SLOT1.Text = MINI_SLOT1_NAME & Environment.NewLine & "Platform: " & SLOT1_PLATFORM & Environment.NewLine & "Branch: " & SLOT1_BRANCH & Environment.NewLine & "Version: " & SLOT1_BUILDVERSION
            Form_Mini.Button_MINI_SLOT2.Text = MINI_SLOT2_NAME & Environment.NewLine & "Platform: " & SLOT2_PLATFORM & Environment.NewLine & "Branch: " & SLOT2_BRANCH & Environment.NewLine & "Version: " & SLOT2_BUILDVERSION
            Form_Mini.Button_MINI_SLOT3.Text = MINI_SLOT3_NAME & Environment.NewLine & "Platform: " & SLOT3_PLATFORM & Environment.NewLine & "Branch: " & SLOT3_BRANCH & Environment.NewLine & "Version: " & SLOT3_BUILDVERSION
            Form_Mini.Button_MINI_SLOT4.Text = MINI_SLOT4_NAME & Environment.NewLine & "Platform: " & SLOT4_PLATFORM & Environment.NewLine & "Branch: " & SLOT4_BRANCH & Environment.NewLine & "Version: " & SLOT4_BUILDVERSION
            Form_Mini.Button_MINI_SLOT5.Text = MINI_SLOT5_NAME & Environment.NewLine & "Platform: " & SLOT5_PLATFORM & Environment.NewLine & "Branch: " & SLOT5_BRANCH & Environment.NewLine & "Version: " & SLOT5_BUILDVERSION
            Form_Mini.Button_MINI_SLOT6.Text = MINI_SLOT6_NAME & Environment.NewLine & "Platform: " & SLOT6_PLATFORM & Environment.NewLine & "Branch: " & SLOT6_BRANCH & Environment.NewLine & "Version: " & SLOT6_BUILDVERSION

        Next
        ' These lines run once, after the loop, so the mini window's checkbox state and text and
        ' its launch image always match the main form, even when the loop body never ran.
        Form_Mini.CheckBox_MT_MODE_ENABLE.CheckState = CheckBox_MT_MODE_ENABLE.CheckState
        Form_Mini.Button_HOME_LAUNCH.Image = Button_HOME_LAUNCH.Image
        Form_Mini.CheckBox_MT_MODE_ENABLE.Text = CheckBox_MT_MODE_ENABLE.Text

    End Sub

End Class
