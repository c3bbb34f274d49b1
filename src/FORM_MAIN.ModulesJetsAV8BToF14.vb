' Event handlers for the AV8B, C101 and F14 module tiles on the main form, plus the border toggle
' of the F15C tile. Each tile handler writes that module's text, links, icon and install state
' into the form-wide Module* fields. It then uses the mouse button and the control that has focus
' to either show the shared context menu, open the info panel, or call a shared install,
' uninstall, manual or store routine. Every availability decision uses one rule: the module's
' version from the versions chart must not be newer than the running BUILD. The checkbox handlers
' only recolour the border of a tile's main button.
Imports System.Math
Imports System.Text.Encoding
Imports Newtonsoft.Json
Imports System.Environment
Imports MetroSet_UI.Controls
Imports Microsoft.Win32
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Animates
Imports System.Management
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.IO.Directory

Imports MetroSet_UI

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' These are declared WithEvents so that their Click events can appear in the Handles clauses
    ''' of the module handlers below.
    ''' </summary>
    Friend WithEvents MODULES_JETS_F14_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_F14_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_F14_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_C101_BUTTON_STEAM As Button
    Friend WithEvents MODULES_JETS_AV8B_BUTTON_STEAM As Button

    'Main Module


    Private Sub MODULES_JETS_AV8B_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_AV8B_CHECKBOX.CheckedChanged
        ' A checked tile gets the highlight colour on its main button border, and an unchecked one
        ' falls back to the button text colour, so the border follows the checkbox state. The
        ' ElseIf covers the only other Boolean value, so exactly one branch runs.
        If MODULES_JETS_AV8B_CHECKBOX.Checked = True Then
            MODULES_JETS_AV8B_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_AV8B_CHECKBOX.Checked = False Then
            MODULES_JETS_AV8B_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' This handler is shared by the main button's MouseDown and the Click of five action buttons.
    ''' Sender is ignored, and the Focused tests at the end choose the action. Every call first
    ''' rewrites the shared Module* fields with this module's data, so whichever tile fired last
    ''' owns them when the menu, panel or action runs.
    ''' </summary>
    Private Sub MODULES_JETS_AV8B_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_AV8B_BUTTON_MAIN.MouseDown, MODULES_JETS_AV8B_BUTTON_SHOP.Click, MODULES_JETS_AV8B_BUTTON_STEAM.Click, MODULES_JETS_AV8B_BUTTON_MANUALS.Click, MODULES_JETS_AV8B_BUTTON_INSTALL.Click, MODULES_JETS_AV8B_BUTTON_UNINSTALL.Click

        'GET DOWNLOADED VERSION
        Dim v1 As Version = New Version(BUILD)
        'GET SERVER VERSION
        Dim v2 As Version = New Version(VERSIONS_CHART_JETS_DCS_AV8B_20_VERS)
        ' When DCS_WORLD_EDGE4_VERSION is False, the 1.5 chart version replaces the 2.0 one as the
        ' requirement. Both New Version calls need a numeric version string of two to four parts
        ' and throw otherwise; they sit outside the Try below.
        If DCS_WORLD_EDGE4_VERSION = False Then
            v2 = New Version(VERSIONS_CHART_JETS_DCS_AV8B_15_VERS)
        End If

        ' ModuleNAME is read further down for the menu trailer caption and the log line, so it has
        ' to be set before those steps.
        ModuleNAME = "DCS: AV-8B Harrier II+"
        ModuleDEV = "RazBAM Simulations"
        ModuleID = " RAZBAM_AV8BNA"
        ' The release text always shows both chart dates and versions, whichever one the EDGE4
        ' flag picked for v2.
        ModuleREL = "Release Date(s): Version 1.5: " & VERSIONS_CHART_JETS_DCS_AV8B_15_DATE & " / Version 2.0+: " & VERSIONS_CHART_JETS_DCS_AV8B_20_DATE & " | Version(s): " & VERSIONS_CHART_JETS_DCS_AV8B_15_VERS & " / " & VERSIONS_CHART_JETS_DCS_AV8B_20_VERS
        ModulePDFPATH = "\Mods\Aircraft\" + "AV8BNA" + "\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/av8bna/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/759130/DCS_AV8B_Night_Attack_VSTOL/"
        ModuleVID = "https://www.youtube.com/watch?v=UMc3c4JqoyM"
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"
        ModuleSUM = "The AV-8B Harrier II Night Attack is a single-engine ground-attack aircraft that constitutes the second generation of the Harrier Jump Jet family. Capable of vertical or short takeoff and landing (V/STOL), the aircraft was designed in the late 1970s as an Anglo-American development of the British Hawker Siddeley Harrier, the first operational V/STOL aircraft. Named after a bird of prey, it is primarily employed on light attack or multi-role missions, ranging from close air support of ground troops to armed reconnaissance."
        ModuleMFG = "McDonnell Douglas (Now Boeing)"
        ModuleRLE = "V/STOL Ground Attack"
        ModulePRO = "337 Units"
        ModuleSRV = "Active"
        ModuleOPER = "United States Air Force,  1983 - 2021" + Environment.NewLine + "Italian Navy,  1991 - Present" + Environment.NewLine + "Spanish Navy, 1987 - Present"
        ' This points the shared checkbox field at this tile's checkbox, alongside the other
        ' Module* values.
        ModuleCHECKBOX = MODULES_JETS_AV8B_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/652/DCS-AV-8B_700x1000_v2.jpg"

        Try
            If v2.CompareTo(v1) <= 0 Then
                ' icon.png is copied into a new Bitmap and the file is released at once. A missing
                ' folder, a missing file or an unreadable image lands in the Catch and falls back
                ' to the default icon.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\" & "AV8BNA" & "\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The button caption is the only source of the installed state. "• INSTALLED" is not a
        ' substring of "• NOT INSTALLED", because there the bullet is followed by NOT, so the
        ' order of the two tests does not matter. A caption with neither marker leaves ModuleINT
        ' at the value the previous tile set.
        If MODULES_JETS_AV8B_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_AV8B_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' An uninstalled module is offered for download only under the same version rule as
            ' the icon; otherwise the text asks for an update.
            If v2.CompareTo(v1) <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' On the right-click path, the shared menu gets this module's trailer caption and its
        ' install and uninstall entries follow the version rule. The action is then logged, and
        ' the menu opens 10 px right of and 20 px below the main button's top-left corner.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If v2.CompareTo(v1) <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' Each log entry is appended on a new line, prefixed with the date, time and category
            ' strings.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_AV8B_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The info panel opens only when both checks pass: the main button holds focus and
        ' MOUSE_BUTTON reports the left button.
        If MODULES_JETS_AV8B_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' Only the first focused button in this chain triggers its action. The main button is not
        ' part of the chain, so its focus alone starts none of these routines.
        If MODULES_JETS_AV8B_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_AV8B_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_AV8B_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_AV8B_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_AV8B_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' This is the same border toggle as the AV8B tile, applied to the C101 main button.
    ''' </summary>
    Private Sub MODULES_JETS_C101_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_C101_CHECKBOX.CheckedChanged
        If MODULES_JETS_C101_CHECKBOX.Checked = True Then
            MODULES_JETS_C101_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_C101_CHECKBOX.Checked = False Then
            MODULES_JETS_C101_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' The flow matches the AV8B handler, but there is a single chart version and no EDGE4 switch,
    ''' so v2 always comes from VERSIONS_CHART_JETS_DCS_C101_VERS.
    ''' </summary>
    Private Sub MODULES_JETS_C101_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_C101_BUTTON_MAIN.MouseDown, MODULES_JETS_C101_BUTTON_SHOP.Click, MODULES_JETS_C101_BUTTON_STEAM.Click, MODULES_JETS_C101_BUTTON_MANUALS.Click, MODULES_JETS_C101_BUTTON_INSTALL.Click, MODULES_JETS_C101_BUTTON_UNINSTALL.Click

        'GET DOWNLOADED VERSION
        Dim v1 As Version = New Version(BUILD)
        'GET SERVER VERSION
        Dim v2 As Version = New Version(VERSIONS_CHART_JETS_DCS_C101_VERS)

        ModuleNAME = "DCS: C-101CC/EB Aviojet"
        ModuleDEV = "AvioDev"
        ModuleID = " AVIODEV_C-101"
        ' The release text shows the one date and version; that same version feeds v2 above.
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_C101_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_C101_VERS
        ModulePDFPATH = "\Mods\Aircraft\" + "C-101" + "\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/aviojet/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316966/DCS_C101_Aviojet/"
        ModuleVID = "https://www.youtube.com/watch?v=L_gTlr5Ijs4"
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"
        ModuleSUM = "The CASA C-101 Aviojet is a low-wing single engine jet-powered advanced trainer and light attack aircraft. It remains in service in the Spanish Air Force and some other countries; it is also flown by the Patrulla Aguila aerobatics team. The module features two variants (C-101EB and C-101CC), with their respective cockpits and systems modelled to exacting detail. Feel like a real pilot operating these aircraft just like their real-world counterparts."
        ModuleMFG = "CASA"
        ModuleRLE = "Advanced Trainer | Light Attack"
        ModulePRO = "166 Units"
        ModuleSRV = "Active"
        ModuleOPER = "Spanish Air Force,  1980 - Present" + Environment.NewLine + "Chilean Air Force (as A-36 Falcon),  1985 - Present" + Environment.NewLine + "Royal Jordanian Air Force,  1985 - 2018"
        ModuleCHECKBOX = MODULES_JETS_C101_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/25a/product-DCS-C-101.jpg"

        Try
            If v2.CompareTo(v1) <= 0 Then
                ' The icon is read from a Themes folder under this module's DemoMods directory,
                ' whereas the other two tiles use Skins paths. A missing or unreadable file still
                ' falls to the Catch and gets the default icon.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\" & "C-101" & "\Themes\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_JETS_C101_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_C101_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' This is the same download-or-update split as the AV8B tile, decided by this module's
            ' single chart version.
            If v2.CompareTo(v1) <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            'DISPLAY SHORTCUT MENUS
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If v2.CompareTo(v1) <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_C101_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_JETS_C101_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        If MODULES_JETS_C101_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_C101_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_C101_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_C101_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_C101_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' This is the same border toggle, applied to the F14 main button.
    ''' </summary>
    Private Sub MODULES_JETS_F14_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F14_CHECKBOX.CheckedChanged
        If MODULES_JETS_F14_CHECKBOX.Checked = True Then
            MODULES_JETS_F14_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F14_CHECKBOX.Checked = False Then
            MODULES_JETS_F14_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' The flow matches the C101 handler, with v2 taken from the F14B chart entry.
    ''' </summary>
    Private Sub MODULES_JETS_F14_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_F14_BUTTON_MAIN.MouseDown, MODULES_JETS_F14_BUTTON_SHOP.Click, MODULES_JETS_F14_BUTTON_STEAM.Click, MODULES_JETS_F14_BUTTON_MANUALS.Click, MODULES_JETS_F14_BUTTON_INSTALL.Click, MODULES_JETS_F14_BUTTON_UNINSTALL.Click

        'GET DOWNLOADED VERSION
        Dim v1 As Version = New Version(BUILD)
        'GET SERVER VERSION
        Dim v2 As Version = New Version(VERSIONS_CHART_JETS_DCS_F14B_VERS)

        ModuleNAME = "DCS: F-14A / F-14B Tomcat"
        ModuleDEV = "Heatblur Simulations"
        ModuleID = " HEATBLUR_F-14"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_F14B_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_F14B_VERS
        ' This documentation path ends in Docs, while the other two tiles use Doc; the string is
        ' used as written.
        ModulePDFPATH = "\Mods\Aircraft\" + "F14" + "\Docs"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/tomcat/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411893/DCS_F14AB_Tomcat/"
        ModuleVID = "https://www.youtube.com/watch?v=83cZ9h5NAo8"
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"
        ModuleSUM = "The Legendary F-14 Tomcat is a variable-wing multi-role fleet defender with unmatched air to air capability. Incorporating a pilot and RIO 2-man crew, the Tomcat leverages its powerful AWG-9 radar to reach out and destroy enemy aircraft at unmatched distances, using weaponry such as the AIM-54A/C Phoenix, AIM-7 Sparrow and AIM-9 missiles. Through the LANTIRN upgrade programme, the F-14 became an effective strike aircraft, affectionally dubbed the 'Bombcat', the F-14 can employ a large assortment of unguided and guided weaponry while maintaining excellent range and air to air capability."
        ModuleMFG = "Grumman"
        ModuleRLE = "Carrier Borne Interceptor / Multirole Fighter"
        ModulePRO = "712 Units"
        ModuleSRV = "Limited"
        ModuleOPER = "United States Navy (Primary / Retired),  1974 - 2006" + Environment.NewLine + "Imperial Iranian Air Force, 1976 - 1979" + Environment.NewLine + "Islamic Republic of Iran Air Force, 1979 - Present"
        ModuleCHECKBOX = MODULES_JETS_F14_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/5cc/F14.jpg"

        Try
            If v2.CompareTo(v1) <= 0 Then
                ' The icon path goes straight to the Skins folder, without the numbered subfolder
                ' used by the AV8B path.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\" & "F14" & "\Skins\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_JETS_F14_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_F14_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' An uninstalled F14 is marked available only when the F14B chart version is no newer
            ' than BUILD.
            If v2.CompareTo(v1) <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            'DISPLAY SHORTCUT MENUS
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If v2.CompareTo(v1) <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_F14_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_JETS_F14_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        If MODULES_JETS_F14_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_F14_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_F14_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_F14_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_F14_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' This border toggle for the F15C tile follows the same checked and unchecked colour rule as
    ''' the tiles above.
    ''' </summary>
    Private Sub MODULES_JETS_F15C_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F15C_CHECKBOX.CheckedChanged
        If MODULES_JETS_F15C_CHECKBOX.Checked = True Then
            MODULES_JETS_F15C_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F15C_CHECKBOX.Checked = False Then
            MODULES_JETS_F15C_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

End Class
