' Three DCS campaign entries (two A-10C campaigns and one F-5E campaign), plus a fourth entry's
' checkbox, are handled here on the main form. Each campaign handler compares version strings
' against BUILD with System.Version and fills the form-wide Module* fields (name, links, text,
' icon, install state). It then either opens the context menu or info panel, or calls the shared
' action routine matching whichever of its buttons has focus. The Module* fields and
' ModuleCHECKBOX are always set before any action routine is called, so they describe the entry
' just clicked. Each checkbox handler only recolors its entry's main button border to reflect the
' checked state.
Option Explicit On
Option Infer Off

Imports System.Drawing.Text
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports MetroSet_UI.Forms
Imports System.Diagnostics
Imports System.Net.NetworkInformation
Imports Microsoft.VisualBasic.FileIO

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' WithEvents is needed so the Handles clauses below can attach the install, uninstall and
    ''' manuals buttons to the Operation Piercing Fury handler.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL As Button

    ''' <summary>
    ''' One handler serves every button of this campaign entry; the main button is wired through
    ''' MouseDown rather than Click so that a right press can also reach it. Each run first rewrites
    ''' the shared Module* fields, then decides the action from which button currently has focus,
    ''' because sender is not inspected.
    ''' </summary>
    Private Sub CPN_A10C_OPFURY_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.Click, MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.MouseDown
        ' New Version throws on an empty or malformed string, and these parses sit outside the Try
        ' below, so bad chart or BUILD values end the handler before any field is set.
        Dim BUILD_TEMP As Version = New Version(BUILD)
        Dim VERSIONS_CHART_CPN_A10C_OPFR_VERS_TEMP As Version = New Version(VERSIONS_CHART_CPN_A10C_OPFR_VERS)
        ' CompareTo gives a negative or zero result when the campaign's chart version is not newer
        ' than the running build. For example, chart 2.5.6 against build 2.7.0 gives -1
        ' (available), while chart 2.8.0 against 2.7.0 gives 1 (update required). A two-part
        ' version such as 2.5 sorts below 2.5.0, because its missing parts count as -1.
        Dim A10C_OPFR_VER_CONFIRM_TEMP As Integer = VERSIONS_CHART_CPN_A10C_OPFR_VERS_TEMP.CompareTo(BUILD_TEMP)
        Dim VERSIONS_CHART_JETS_DCS_A10C_VERS_TEMP As Version = New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        ' This second comparison uses the A-10C aircraft's chart version and only decides whether
        ' the aircraft's own icon file is tried.
        Dim DCS_A10C_VERS_CONFIRM_TEMP As Integer = VERSIONS_CHART_JETS_DCS_A10C_VERS_TEMP.CompareTo(BUILD_TEMP)
        ModuleNAME = "Operation Piercing Fury"
        ModuleDEV = "Ranger 79"
        ModuleID = " A-10C-PIERCING_FURY_campaign"
        ModulePDFPATH = "\Mods\campaigns\A-10C Piercing Fury\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/operation_piercing_fury_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/549200/A10C_Operation_Piercing_Fury_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=0blmQahZeec"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_OPFR_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_OPFR_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Operation Piercing Fury (OPF) is a story driven campaign consisting of you leading a forwarded deployed A-10C Warthog ""Hawg"" Flight in the Georgian Area of Operations (AO). You will be assigned to and commanded by the Joint Special Operations Command providing direct support to conventional and non-conventional coalition forces in the region against Al-Doran and Special Purpose Islamic Army extremist groups."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: A-10C Warthog"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/7ad/operation_piercing_fury_1000x700.jpg"
        ' The icon is read from the selected build's folder only when the aircraft version passes.
        ' Any failure, such as a missing file or bad path, falls back to the bundled default icon
        ' instead of stopping the handler.
        Try
            If DCS_A10C_VERS_CONFIRM_TEMP <= 0 Then
                ' The image is copied into a new Bitmap and the original disposed at once, because
                ' an Image from FromFile keeps the file open for as long as it lives.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Install state is taken from the marker text on the main button's caption, not from disk.
        ' A campaign not marked installed is reported as downloadable or needing an update using
        ' the campaign version comparison above.
        If MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If A10C_OPFR_VER_CONFIRM_TEMP <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' A right press opens the entry's context menu. Install and uninstall items are enabled
        ' only under the same condition as "AVAILABLE FOR DOWNLOAD", so with chart 2.8.0 and build
        ' 2.7.0 both are greyed out.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If A10C_OPFR_VER_CONFIRM_TEMP <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to the main button at offset (10, 20) from its top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN, New Point(10, 20))
        End If
        ' A left press opens the info panel only if the main button already holds focus. There is
        ' no Exit Sub here, so the button checks below still run, but none of them is focused at
        ' that point.
        If MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()
        ' The checks run in a fixed order and the first focused button wins, relying on a clicked
        ' Button taking focus before its Click event fires.
        If MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Exit Sub
        If MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Exit Sub
        If MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Exit Sub
        If MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Exit Sub
        If MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE() : Exit Sub

        ' Only this campaign has a download button. Its link opens in the default handler, and a
        ' failure is logged as a warning instead of raised. Either way the view returns to the
        ' modules tab, which then takes focus.
        If MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_DOWNLOAD.Focused = True Then

            Try
                Process.Start("https://www.digitalcombatsimulator.com/en/files/3311218/")
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Error Check Network/Browser")
            End Try
            TAB_CONTROL_MAIN.SelectedTab = TAB_CONTROL_MAIN_MODULES
            Me.ActiveControl = TAB_CONTROL_MAIN_MODULES
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The border shows whether this entry is checked: highlighted when checked, plain button text
    ''' color otherwise. Both branches exit, so exactly one color is applied per change.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Checked = True Then MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL : Exit Sub
        If MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX.Checked = False Then MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR : Exit Sub
    End Sub

    ''' <summary>
    ''' This follows the same steps as the Operation Piercing Fury handler, but for the A-10C
    ''' qualification campaign and with no download button. The aircraft icon check again uses the
    ''' A-10C chart version.
    ''' </summary>
    Private Sub CPN_A10C_AFT_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.Click
        Dim BUILD_TEMP As Version = New Version(BUILD)
        Dim VERSIONS_CHART_CPN_A10C_AAT_VERS_TEMP As Version = New Version(VERSIONS_CHART_CPN_A10C_AAT_VERS)
        ' A result of zero or less means the campaign's chart version is not newer than BUILD.
        ' That marks it downloadable and enables the install and uninstall menu items.
        Dim A10C_AAT_VER_CONFIRM_TEMP As Integer = VERSIONS_CHART_CPN_A10C_AAT_VERS_TEMP.CompareTo(BUILD_TEMP)
        Dim VERSIONS_CHART_JETS_DCS_A10C_VERS_TEMP As Version = New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        Dim DCS_A10C_VERS_CONFIRM_TEMP As Integer = VERSIONS_CHART_JETS_DCS_A10C_VERS_TEMP.CompareTo(BUILD_TEMP)
        ModuleNAME = "Advanced Aircraft Training Qualification (A-10C)"
        ModuleDEV = "Maple Flag"
        ModuleID = " A10C-AAT_campaign"
        ModulePDFPATH = "\Mods\campaigns\A-10C AAT\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/advanced_aircraft_training_qualification_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/555530/A10C_Advanced_Aircraft_Training_Qualification_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=ImWMURAcr2w"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_AAT_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_AAT_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The A-10C Advanced Aircraft Training Qualification campaigns put you in the cockpit of an A-10C or A-10C II Warthog, and tests your ability to use the aircraft's weapon systems successfully." & Environment.NewLine & Environment.NewLine & "Based on real world qualification requirements you will fly 10 performance check rides to execute against pre-defined performance objectives. If successful you will rate a Qualified rating and proceed to the next performance objective."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: A-10C Warthog or DCS: A-10C Tank Killer II"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_AFT_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/574/DCS_A-10C_AAT-Camp_700x1000.jpg"
        Try
            ' The icon path is the same A-10C skin icon used by the other A-10C campaign, so both
            ' entries show the same aircraft image when the check passes.
            If DCS_A10C_VERS_CONFIRM_TEMP <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The caption marker overrides the version result. An entry marked installed reports
        ' "INSTALLED" even if its chart version is newer than BUILD, although the menu items below
        ' are still disabled in that case.
        If MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If A10C_AAT_VER_CONFIRM_TEMP <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If A10C_AAT_VER_CONFIRM_TEMP <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN, New Point(10, 20))
        End If
        ' As in the other handlers, only the info panel opens on a focused left press. The action
        ' calls below are reached only by their own buttons' clicks.
        If MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()
        If MODULES_CAMPAIGNS_A10C_AFT_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Exit Sub
        If MODULES_CAMPAIGNS_A10C_AFT_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Exit Sub
        If MODULES_CAMPAIGNS_A10C_AFT_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Exit Sub
        If MODULES_CAMPAIGNS_A10C_AFT_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Exit Sub
        If MODULES_CAMPAIGNS_A10C_AFT_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE() : Exit Sub
    End Sub

    ''' <summary>
    ''' This applies the same checked-state border coloring as the A-10C entry, for the F-5E
    ''' campaign's main button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Checked = True Then MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL : Exit Sub
        If MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX.Checked = False Then MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR : Exit Sub
    End Sub

    ''' <summary>
    ''' This matches the A-10C handlers, except that the aircraft version used for the icon check
    ''' depends on which build family is selected.
    ''' </summary>
    Private Sub CPN_F5E_ABFT_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.Click
        Dim BUILD_TEMP As Version = New Version(BUILD)
        Dim VERSIONS_CHART_CPN_F5E_ABM_VERS_TEMP As Version = New Version(VERSIONS_CHART_CPN_F5E_ABM_VERS)
        Dim F5E_ABF_VER_CONFIRM_TEMP As Integer = VERSIONS_CHART_CPN_F5E_ABM_VERS_TEMP.CompareTo(BUILD_TEMP)
        Dim VERSIONS_CHART_JETS_DCS_F5E_20_VERS_TEMP As Version = New Version(VERSIONS_CHART_JETS_DCS_F5E_20_VERS)
        If DCS_WORLD_EDGE4_VERSION = False Then
            VERSIONS_CHART_JETS_DCS_F5E_20_VERS_TEMP = New Version(VERSIONS_CHART_JETS_DCS_F5E_15_VERS)
        End If
        ' A zero or negative result lets the F-5E icon load from the build folder. A positive
        ' result, or any load failure, uses the default icon.
        Dim DCS_F5E_VERS_CONFIRM_TEMP As Integer = VERSIONS_CHART_JETS_DCS_F5E_20_VERS_TEMP.CompareTo(BUILD_TEMP)
        ModuleNAME = "Aggressors Basic Fighter Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        ModuleID = " MAPLEFLAG_F5E_BFM_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-5E BFM\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-5e_abfm_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/602622/F5E_Aggressors_Basic_Fighter_Maneuvers_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=PQevyUkKEpQ"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F5E_ABM_DATE & " | Version: " & VERSIONS_CHART_CPN_F5E_ABM_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The F-5E Aggressors BFM campaign puts you in the cockpit of an F-5E Tiger II, as a new Aggressor pilot with the 65th Aggressor Squadron at Nellis Air Force Base. Based on real world procedures you will fly as Red Air against Blue Air Forces." & Environment.NewLine & Environment.NewLine & "Upon arrival you will fly a familiarization flight around the Nevada Test and Training Range (NTTR). Then you will face a series of challenging Basic Fighter Maneuver (BFM) missions against similar and dis-similar aircraft. Your opponents include the F-4E, F-5E, F-14A, F-15C, F-16C, F/A-18C, M-2000C, MiG-29G, CF-188 and MiG-21."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: F-5E Tiger II"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F5E_ABFT_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/ae5/F-5E_ABFM_camp_700x1000_v2.jpg"
        Try
            If DCS_F5E_VERS_CONFIRM_TEMP <= 0 Then
                ' The F-5E icon lives under a Theme folder rather than the Skins folder used for
                ' the A-10C.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-5E\Theme\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        If MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If F5E_ABF_VER_CONFIRM_TEMP <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' The trailer menu caption for this entry uses a different suffix from the other two
            ' campaigns.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " X-Stounds Trailer"
            If F5E_ABF_VER_CONFIRM_TEMP <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The focus tests repeat the A-10C order. With no download button wired, a store or
        ' manuals click ends at its matching call.
        If MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()
        If MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Exit Sub
        If MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Exit Sub
        If MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Exit Sub
        If MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Exit Sub
        If MODULES_CAMPAIGNS_F5E_ABFT_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE() : Exit Sub
    End Sub

    ''' <summary>
    ''' This applies the same checked-state border coloring again, for the MI8_TB entry's main
    ''' button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_MI8_TB_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Checked = True Then MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL : Exit Sub
        If MODULES_CAMPAIGNS_MI8_TB_CHECKBOX.Checked = False Then MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR : Exit Sub
    End Sub

End Class
