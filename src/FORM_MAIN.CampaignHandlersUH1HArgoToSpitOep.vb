' Event handlers on the main form for four campaign entries, plus the selection highlight for two
' of them. Each module-info handler first parses version strings into System.Version and compares
' them with the current build. It then fills the form's shared Module values with that campaign's
' text, links, icon and install status. Finally it opens the context menu on a right-click, opens
' the info panel on a left-click, or runs the install, uninstall, manual or store action whose
' button holds focus. Because all four handlers write the same shared values, the handler that ran
' last decides what they hold. The checkbox handlers only recolor the border of the matching main
' button.
Option Strict Off
Imports System
Imports System.IO.Compression
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Threading
Imports System.Diagnostics.Process
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Converters
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Animates
Imports MetroSet_UI.Extenders
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Native

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' A single handler serves the five action-button clicks and the mouse-down on the main tile.
    ''' It never looks at sender; instead it tells the cases apart by mouse button and keyboard
    ''' focus further down, after the shared Module values have been filled in for this campaign.
    ''' </summary>
    Private Sub CPN_UH1H_ARGO_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.MouseDown
        ' Version.CompareTo compares component by component, not as text, so 2.10 counts as later
        ' than 2.9. A result of zero or less means the required version is at or below the build.
        ' For example, a campaign version of 2.5.6 against a build of 2.7.1 gives -1, so the
        ' campaign is available; against a build of 2.5.5 it gives 1, which means an update is
        ' required. A malformed string throws here, outside the Try below, so the handler stops
        ' before any value is assigned.
        Dim BUILDINT = New Version(BUILD), CPN_UH1H_ARGO_VERS_INT = New Version(VERSIONS_CHART_CPN_UH1H_ARGO_VERS), CPN_UH1H_ARGO_RESULT As Integer = CPN_UH1H_ARGO_VERS_INT.CompareTo(BUILDINT), UH1H_VERS_INT = New Version(VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS), UH1H_RESULT As Integer = UH1H_VERS_INT.CompareTo(BUILDINT)
        '##MODULE INFO
        ModuleNAME = "Argo"
        ModuleDEV = "373VFS Greg"
        ModuleID = " UH-1H_ARGO_campaign"
        ModulePDFPATH = "\Mods\campaigns\UH-1H Argo\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_argo_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/728302/UH1H_Argo_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=hMFLPQ7qcN8"
        ' The version shown to the user comes from the same chart string that was parsed and
        ' compared on the first line, so the displayed version and the availability check cannot
        ' disagree.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_UH1H_ARGO_DATE & " | Version: " & VERSIONS_CHART_CPN_UH1H_ARGO_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = """Argo"" is a story-driven campaign comprising a series of Naval Operations with the iconic UH-1H. As a pilot of the Hellenic Navy, assigned to the recently obtained FFG-46 Argo Frigate, your day-by-day missions include a variety of demanding tasks such as flying in all-weather conditions, Search & Rescue ops, Cargo delivery, Troops transport & Antisubmarine warfare." & Environment.NewLine & Environment.NewLine & "You and Argo's crew have just sailed towards the Black sea for the needs of NATO ""Sea Breeze"" exercise. NATO is very cautious and takes extra protection measures since it is believed that small ISIL terrorist groups have infiltrated Georgia by exploiting the refugee waves coming from Turkey." & Environment.NewLine & Environment.NewLine & "Your Huey’s performance in the exercise will define its future in the Hellenic Navy as military analysists doubt its competence in a modern Naval environment. The eyes of the whole fleet are on you and your chopper. Are you up for the task?"
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: UH-1H Huey"
        ' This stores a reference to this campaign's own checkbox control in the shared slot, not
        ' a copy, so anything done through ModuleCHECKBOX acts on the checkbox itself.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/32c/UH-1H_Argo_Campaign_700x1000.jpg"
        ' The icon depends on the aircraft's version result, not the campaign's. The campaign can
        ' therefore be available while the icon still falls back to the default.
        Try 'Module Icon
            If UH1H_RESULT <= 0 Then
                ' Image.FromFile keeps the file locked while the image is alive. Copying it into a
                ' new Bitmap and disposing the original inside Using releases the file at once
                ' while keeping the pixels.
                Using ICN_FILE = Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Uh-1H\Skins\1\icon.png")
                    ModuleICN = New Drawing.Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' A missing icon file, an unreadable image or any other exception from loading falls
            ' back to the built-in default icon instead of aborting the handler.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Installed state is read from the main button's caption text. A caption containing the
        ' marker wins over both version results, so an installed campaign reads INSTALLED even
        ' when its version is later than the build.
        If MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Text.Contains("• INSTALLED") Then 'Module Status
            ModuleINT = "INSTALLED"
        Else
            ' When the campaign is not installed, the availability wording follows the campaign
            ' comparison. For example, a result of -1 or 0 reads AVAILABLE FOR DOWNLOAD, and a
            ' result of 1 reads UPDATE REQUIRED.
            If CPN_UH1H_ARGO_RESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' The right-click branch relabels and configures the menu before showing it. The menu is
        ' shared by every module, so its trailer text and enabled items must be reset on every
        ' opening.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then 'RMB INTERACTION
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall in the menu are gated only by the campaign's version result,
            ' not by whether it is installed. Both are enabled or disabled together.
            If CPN_UH1H_ARGO_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to this campaign's main button, at a small fixed offset from
            ' the button's corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        ' The info panel opens only for a left press while the main tile has focus. A right press
        ' was already handled above, so the two branches never both act on one event.
        If MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The action to run is chosen by which action button currently has focus, checked in this
        ' order. At most one branch runs, and if none of these buttons is focused, nothing happens
        ' here.
        If MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub     'MODULE INFORMATION TEXTBOX UH1H ARGO
    ''' <summary>
    ''' Same flow as the Argo handler, but for the Mi-8MTV2 oilfield campaign. Here the icon check
    ''' uses the Mi-8MTV2 aircraft version and the trailer label names a Vimeo video.
    ''' </summary>
    Private Sub CPN_MI8_TOF_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.MouseDown
        ' The campaign result drives the install status and the menu items, and the aircraft
        ' result drives the icon. For example, a chart version equal to the build compares as 0
        ' and counts as available.
        Dim BUILDINT = New Version(BUILD), CPN_MI8_TOF_VERS_INT = New Version(VERSIONS_CHART_CPN_MI8_OILFIELD_VERS), CPN_MI8_TOF_RESULT As Integer = CPN_MI8_TOF_VERS_INT.CompareTo(BUILDINT), MI8MTV2_VERS_INT = New Version(VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS), MI8MTV2_RESULT As Integer = MI8MTV2_VERS_INT.CompareTo(BUILDINT)
        '##MODULE INFO
        ModuleNAME = "The Oilfield"
        ModuleDEV = "Laivynas"
        ModuleID = " LAIVYNAS_MI-8MTV2_OILFIELD_campaign"
        ModulePDFPATH = "\Mods\campaigns\Mi-8MTV2 Oilfield\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mi-8mtv2_oilfield_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/728301/Mi8MTV2_Oilfield_Campaign/"
        ModuleVID = "https://vimeo.com/164578579"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_MI8_OILFIELD_DATE & " | Version: " & VERSIONS_CHART_CPN_MI8_OILFIELD_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Life in civil aviation is far removed from dangers of military conflict. Instead, it's based on strict time tables and lunch breaks. Meet a group of old friends: captain Jury Maksimovich Protasov and his Mi-8MTV2 crew. After the events of the ""Spring Tension"" conflict, they are again in business together. However, this time they are gainfully employed as cargo transportation contractors, serving the interests of the oil industry." & Environment.NewLine & Environment.NewLine & "Rather than combat, this campaign will test your knowledge of the Mi-8MTV2 navigation suite in order to locate oil derricks scattered over the forests. Challenge yourself as a cargo pilot and never have to worry about being shot at again!"
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: Mi-8MTV2 Hip"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MI8_TOF_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/baf/DCS_Mi-8MTV2_Oilfield_Camp_700x1000.jpg"
        Try 'Module Icon
            If MI8MTV2_RESULT <= 0 Then
                ' The icon comes from the Mi-8MTV2 folder under the selected build path. The
                ' copy-then-dispose pattern releases the file lock, as in the handler above.
                Using ICN_FILE = Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Mi-8MTV2\Skins\1\icon.png")
                    ModuleICN = New Drawing.Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The caption marker alone decides the installed status. The version check below only
        ' matters when the marker is absent.
        If MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Text.Contains("• INSTALLED") Then 'Module Status
            ModuleINT = "INSTALLED"
        Else
            If CPN_MI8_TOF_RESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = MouseButtons.Right Then 'RMB INTERACTION
            ' Only the wording of the trailer item changes per campaign. The shared ModuleVID
            ' value set earlier holds this campaign's video link.
            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"
            If CPN_MI8_TOF_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        ' The main tile must be focused for the left press to open the panel. Clicks on the action
        ' buttons reach this handler through Click, and they fall through to the focus dispatch
        ' below instead.
        If MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then 'LMB INTERACTION
            MODULE_INFO_PANEL_OPEN()
        End If
        If MODULES_CAMPAIGNS_MI8_TOF_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_MI8_TOF_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_MI8_TOF_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_MI8_TOF_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_MI8_TOF_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub     'MODULE INFORMATION TEXTBOX MI8 OILFIELD
    ''' <summary>
    ''' Highlights the A-10C TTQ tile's border while its checkbox is ticked and restores the normal
    ''' border color when it is cleared. The second test is the negation of the first, so one of the
    ''' two colors is always applied.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL 'Module Border Colors
        ElseIf MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the handlers above, for the A-10C TTQ campaign. The icon is gated on the A-10C
    ''' aircraft version.
    ''' </summary>
    Private Sub CPN_A10C_TTQ_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.MouseDown
        ' Both results use the same parsed build. For example, with a build of 2.7.0, an aircraft
        ' version of 2.7.0 gives 0 and loads the aircraft icon, while a campaign version of 2.8.0
        ' gives 1 and marks the campaign as needing an update.
        Dim BUILDINT = New Version(BUILD), CPN_A10C_TTQ_VERS_INT = New Version(VERSIONS_CHART_CPN_A10C_TTQ_VERS), CPN_A10C_TTQ_RESULT As Integer = CPN_A10C_TTQ_VERS_INT.CompareTo(BUILDINT), A10C_VERS_INT = New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS), A10C_RESULT As Integer = A10C_VERS_INT.CompareTo(BUILDINT)
        '##MODULE INFO
        ModuleNAME = "Tactical Training Qualification (A-10C)"
        ModuleDEV = "Maple Flag"
        ModuleID = " A10C-TTQ_campaign"
        ModulePDFPATH = "\Mods\campaigns\A-10C TTQ\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_ttq_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/706180/A10C_Tactical_Training_Qualification_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=Q7rLvqqguPQ"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_TTQ_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_TTQ_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The A-10C Tactical Training Qualification campaigns put you in the cockpit of an A-10C or A-10C II Warthog, and tests your ability to interact with JTACs, Airborne FACs, AC-130 Gunships and manage Close Air Support (CAS) assets." & Environment.NewLine & Environment.NewLine & "Based on real world qualification requirements you will fly 15 performance check rides to execute against pre-defined performance objectives. If successful you will rate a Qualified rating and proceed to the next performance objective."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: A-10C Warthog or DCS: A-10C Tank Killer II"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_TTQ_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/25b/DCS_A-10C_TTQ-Camp_700x1000.jpg"
        Try 'Module Icon
            ' A negative or zero A10C_RESULT means the aircraft's listed version is not newer than
            ' the build, so its skin icon is expected under the build path.
            If A10C_RESULT <= 0 Then
                Using ICN_FILE = Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New Drawing.Bitmap(ICN_FILE)
                End Using
            Else 'In the event an Ugrade is ever required for specfic module functioning
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Any caption containing the marker counts as installed, whatever text surrounds it.
        If MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Text.Contains("• INSTALLED") Then 'Module Status
            ModuleINT = "INSTALLED"
        Else
            If CPN_A10C_TTQ_RESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' The trailer label, install gating and menu position follow the same rules as the other
        ' campaigns. Only the text and the anchoring button differ.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then 'RMB INTERACTION
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " X-Stounds Trailer"
            If CPN_A10C_TTQ_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        If MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then 'LMB INTERACTION
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Focus decides the action, so pressing an action button that takes focus on click selects
        ' its own branch.
        If MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_A10C_TTQ_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub     'MODULE INFORMATION TEXTBOX
    ''' <summary>
    ''' Applies the same border highlight as the A-10C TTQ checkbox, for the Spitfire Operation
    ''' Epsom tile.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL 'Module Border Colors
        ElseIf MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the other campaign handlers. The difference is that the aircraft version used
    ''' for the icon is chosen at run time from one of two chart entries.
    ''' </summary>
    Private Sub CPN_SPIT_OEP_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.MouseDown
        ' SPIT20_VERS_INT starts from the SPIT_20 chart entry. It may be replaced before any
        ' comparison is made.
        Dim BUILDINT = New Version(BUILD), CPN_SPIT_OEP_VERS_INT = New Version(VERSIONS_CHART_CPN_SPIT_EPSOM_VERS), CPN_SPIT_OEP_RESULT As Integer = CPN_SPIT_OEP_VERS_INT.CompareTo(BUILDINT), SPIT20_VERS_INT = New Version(VERSIONS_CHART_PROPELLER_DCS_SPIT_20_VERS)
        ' When DCS_WORLD_EDGE4_VERSION is False, the SPIT_15 chart entry replaces the SPIT_20 one.
        ' For example, if the two entries held 2.7.0 and 2.5.0 against a build of 2.5.6, the flag
        ' alone would decide whether the icon is loaded (2.5.0 gives -1) or falls back to the
        ' default (2.7.0 gives 1).
        If DCS_WORLD_EDGE4_VERSION = False Then
            SPIT20_VERS_INT = New Version(VERSIONS_CHART_PROPELLER_DCS_SPIT_15_VERS)
        End If
        ' The comparison is made only after the version has been chosen, so the icon test sees
        ' whichever entry the flag selected.
        Dim SPIT20_RESULT As Integer = SPIT20_VERS_INT.CompareTo(BUILDINT)
        '##MODULE INFO
        ModuleNAME = "Operation Epsom"
        ModuleDEV = "B&W Campaigns"
        ModuleID = " SPITFIRE-MKIX-OPERATIONEPSOM_campaign"
        ModulePDFPATH = "\Mods\campaigns\Spitfire IX Epsom\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/spitfire_operation_epsom_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/695860/Spitfire_Epsom_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=iA-t4o1fk2s"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_SPIT_EPSOM_DATE & " | Version: " & VERSIONS_CHART_CPN_SPIT_EPSOM_VERS
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ModuleSUM = "Fly the legendary Spitfire LF Mk. IX over Normandy in June 1944 as the allies attempt to break out of the D-Day landing beachheads. Battle German forces in the air and on the ground as the allies push south over 12 missions south of the Juno and Gold landing beaches. The missions consist of a combination of armed reconnaissance, intercepts, and directed ground attacks." & Environment.NewLine & Environment.NewLine & "For this campaign, we teamed up with the greatly respected ""Bunyap"", who has created an amazing level of detail and content for the briefings and historical background. All missions and flights in the campaign are based on actual missions down to the squadrons, targets, locations, times, weather, flak locations, etc. We believe this will be the most historically accurate portrayal of World War II air combat in a PC flight simulation."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Normandy 1944 Theater or DCS: Normandy 2.0 Theater" & Environment.NewLine & "DCS: WWII Assets Pack" & Environment.NewLine & "DCS: Spitfire LF Mk. IX"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_SPIT_OEP_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/258/DCS_Spitfire_Mk.IX_Operation-Epsom-Camp_700x1000_v1.jpg"
        Try 'Module Icon
            If SPIT20_RESULT <= 0 Then
                ' The icon path uses the aircraft's skin folder under the selected build path. The
                ' file is released through the Bitmap copy, and any failure drops to the default
                ' icon.
                Using ICN_FILE = Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\SpitfireLFMkIX\Skins\1\icon.png")
                    ModuleICN = New Drawing.Bitmap(ICN_FILE)
                End Using
            Else 'In the event an Ugrade is ever required for specfic module functioning
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The installed status follows the caption marker first and the Epsom campaign result
        ' second, as in the other handlers.
        If MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Text.Contains("• INSTALLED") Then 'Module Status
            ModuleINT = "INSTALLED"
        Else
            If CPN_SPIT_OEP_RESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = MouseButtons.Right Then 'RMB INTERACTION
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " X-Stounds Trailer"
            ' Menu install and uninstall follow only CPN_SPIT_OEP_RESULT. The Spitfire version
            ' choice made above affects the icon alone.
            If CPN_SPIT_OEP_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        If MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then 'LMB INTERACTION
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The action dispatch is identical to the other campaigns: the first focused action button
        ' in this order is the one that runs.
        If MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_SPIT_OEP_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub     'MODULE INFORMATION TEXTBOX

End Class
