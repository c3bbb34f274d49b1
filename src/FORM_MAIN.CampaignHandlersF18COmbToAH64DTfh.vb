' Backs one campaign tile per handler on the main form. Each MODULE_INFO handler writes one
' campaign's details into the form's shared Module* fields, then picks an icon and an install
' status by comparing version strings with BUILD. After that it opens the context menu, the info
' panel, or one of the shared install, uninstall, manual and store routines. In every handler all
' shared fields are assigned before any of those calls, so whatever runs afterwards sees the
' campaign that was just clicked. The CheckedChanged handlers only recolour a tile's border to
' match its checkbox.
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Security.AccessControl
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Design
Imports Newtonsoft.Json
Imports Application = System.Windows.Forms.Application
Imports Control = System.Windows.Forms.Control
Imports System.Text.RegularExpressions
Imports System.Net.Http
Imports DCS_Updater_GUI_Utility.CLASS_CONFIG
Imports System.Drawing.Imaging
Imports System.Threading
Imports Label = System.Windows.Forms.Label
Imports CheckBox = System.Windows.Forms.CheckBox

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Handles five button Click events and the main button's MouseDown. Click events carry plain
    ''' EventArgs and MouseDown carries mouse data, so the mouse-dependent branches go through
    ''' MOUSE_BUTTON(e) while the action buttons are told apart by focus. The sender argument is
    ''' never read.
    ''' </summary>
    Private Sub CPN_F18C_OMB_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.MouseDown
        ' These Version parses sit outside the Try below, so a malformed version string throws out
        ' of the handler before any shared field is changed.
        Dim BuildVersions As New Version(BUILD)
        Dim MODULE_VERS As New Version(VERSIONS_CHART_CPN_F18C_OMB_VERS)
        ' CompareTo returns a negative number, zero or a positive number, and any value up to zero
        ' means the campaign needs no newer build than BUILD. Example: campaign 2.9.3 against
        ' build 2.9.5 gives -1, so it is available; 2.9.6 gives 1, so an update is required.
        ' Versions compare part by part, so 2.9.10 counts as newer than 2.9.9.
        Dim MODULE_VERS_COMPARE As Integer = MODULE_VERS.CompareTo(BuildVersions)
        ' Compares the aircraft the campaign is flown in, not the campaign itself, with BUILD.
        ' This result only decides where the icon comes from.
        Dim MODULE_BUILD_COMPARE As Integer = New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS).CompareTo(BuildVersions)

        ModuleNAME = "Operation Mountain Breeze"
        ModuleDEV = "Sandman Sims"
        ModuleID = " SANDMAN_SIMULATIONS_FA-18C_OPERATION_MOUNTAIN_BREEZE_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Operation Mountain Breeze\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_peration_mountain_breeze_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2982450/DCS_FA18C_Operation_Mountain_Breeze_by_Sandman_Simulations/"
        ModuleVID = "https://www.youtube.com/watch?v=B6ySRVvENnI"
        ' Joins the release date and version from the versions chart into one display line, so
        ' both values come from the same chart entries.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_OMB_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_OMB_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "In the fall of 2015, the battles of the Syrian Civil War between the rebels and the Syrian government forces continue intensely. The involvement of several foreign powers, ISIS, and Hezbollah in the conflicts further escalates tensions. The tension among major superpowers is also on the rise. However, civilians suffer the most. Millions have been forced to leave their destroyed homes. Civilian targets are constantly under bombardment. The USS Theodore Roosevelt, with its Strike Group, is on its way to the region with the aim of establishing a no-fly zone over the western parts of Syria to prevent attacks on civilians."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5" + Environment.NewLine + "DCS: Syria Theater" + Environment.NewLine + "DCS: Super Carrier" + Environment.NewLine + "DCS: F/A-18C Hornet"
        ' Holds a reference to this campaign's checkbox rather than a copy of its state, so later
        ' code reading ModuleCHECKBOX sees the live control.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX

        ' Set on every campaign handler in this file, marking the current entry as a theater or
        ' campaign item rather than an aircraft.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/17c/u0rurxs1vi2cotksvo33yvoafpfi6uqq/dcs-fa-18c-operation-mountain-breeze-campaign.jpg"

        ' Any failure, such as a missing file or an unreadable image, falls through to the default
        ' icon, so ModuleICN is always assigned.
        Try
            If MODULE_BUILD_COMPARE <= 0 Then
                ' The icon file is read from the selected build folder only when the aircraft
                ' version is not newer than BUILD. Otherwise the file is not expected to exist.
                Using IconFile As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ' Image.FromFile keeps the file locked until it is disposed. Copying it into a
                    ' new Bitmap inside Using gives an image that outlives the file handle.
                    ModuleICN = New Bitmap(IconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The "• INSTALLED" marker in the button text is tested first, so an installed campaign
        ' shows INSTALLED even when its version is newer than BUILD. Version availability only
        ' matters when the marker is absent.
        If MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULE_VERS_COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' A right-click rebuilds the shared context menu for this campaign, because the same menu
        ' serves every tile and still holds the previous campaign's text and enabled states.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall in the menu follow the campaign version test alone, not the
            ' installed marker. An installed campaign whose version is newer than BUILD therefore
            ' has both entries disabled.
            If MODULE_VERS_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' Writes a timestamped entry to the home log before the menu opens.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Anchors the menu to this campaign's main button, offset 10 pixels right and 20 down
            ' from its top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The info panel opens only for a left press while the main button holds focus. A right
        ' press only shows the menu.
        If MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Picks the action by which button has focus, checked in a fixed order: install,
        ' uninstall, manuals, shop, steam. Only the first focused button in that order runs.
        If MODULES_CAMPAIGNS_F18C_OMB_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_OMB_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F18C_OMB_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F18C_OMB_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Border colour follows the checkbox: unchecked uses THEME_BUTTON_TEXT_COLOR, checked uses
    ''' THEME_HIGHLIGHTED_CONTROL. The handler reads the control directly instead of the sender.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.CheckedChanged
        If Not MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        ElseIf MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        End If
    End Sub
    ''' <summary>
    ''' Follows the same steps as the handler above with this campaign's values. The aircraft check
    ''' uses the F16CM chart entry, and the icon comes from the F-16C skin folder.
    ''' </summary>
    Private Sub CPN_F16C_GAM_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.MouseDown
        Dim BuildVersions As New Version(BUILD)
        Dim MODULE_VERS As New Version(VERSIONS_CHART_CPN_F16C_GAM_VERS)
        Dim MODULE_VERS_COMPARE As Integer = MODULE_VERS.CompareTo(BuildVersions)
        ' The campaign chart entry and the aircraft chart entry are separate, so the campaign can
        ' be downloadable while the icon still falls back to the default, or the other way round.
        Dim MODULE_BUILD_COMPARE As Integer = New Version(VERSIONS_CHART_JETS_DCS_F16CM_VERS).CompareTo(BuildVersions)

        ModuleNAME = "The Gamblers"
        ModuleDEV = "Baltic Dragon"
        ModuleID = " BALTICDRAGON_F-16C_THE_GAMBLERS_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-16C The Gamblers Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-16c_the_gamblers_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3015300/DCS_F16C_The_Gamblers_Campaign_by_Baltic_Dragon/"
        ModuleVID = "https://www.youtube.com/watch?v=ZmlQ60UV6Ko"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F16C_GAM_DATE & " | Version: " & VERSIONS_CHART_CPN_F16C_GAM_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Introducing The Four Horsemen Campaign that chronicles the daring adventures of UGLY Flight, a part of 664 Squadron AAC during Operation SHADER. This campaign set on the Syria map features 12 thrilling and immersive missions, each offering a variety of tasks and timelines. Missions are based on real events, reflecting the actual operations conducted by the task force and include both hot and cold starts depending on the task." + Environment.NewLine + Environment.NewLine + "The Four Horsemen Campaign offers a meticulously detailed scenario with extensive briefing documents and kneeboards that are available both in-game and as PDFs. The campaign is fully voice-acted by a diverse cast that features over 2,500 lines of dialogue and more than 1,500 triggers to ensure realistic operations and events. Dive into this intense and immersive experience that has been crafted to reflect the true challenges faced by an attack helicopter crew in combat."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Syria Theater" + Environment.NewLine + "DCS: F-16C Viper"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F16C_GAM_CHECKBOX

        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/9b2/p0shst9lw7uiuhlg39h1ykykhlomomoj/dcs-f-16c-the-gamblers-campaign.jpg"

        ' The icon falls back to the default when the aircraft version is newer than BUILD or when
        ' loading the file fails for any reason.
        Try
            If MODULE_BUILD_COMPARE <= 0 Then
                Using IconFile As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-16C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(IconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed marker again outranks the version comparison for the status text.
        If MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULE_VERS_COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' The menu is rebuilt here for the same reason as above, because the shared menu entries
        ' otherwise keep the last campaign's text and enabled states.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If MODULE_VERS_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN, New Point(10, 20))
        End If

        ' A left press on the focused main button opens the info panel with the fields set above.
        If MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Focus order decides the action exactly as in the other campaign handlers.
        If MODULES_CAMPAIGNS_F16C_GAM_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F16C_GAM_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F16C_GAM_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F16C_GAM_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F16C_GAM_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Same border rule as the other checkbox handlers, applied to this campaign's main button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.CheckedChanged
        If Not MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        ElseIf MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        End If
    End Sub
    ''' <summary>
    ''' Handles the same six events as the other campaign handlers, listed in a different order,
    ''' which does not change behaviour. The aircraft check reads the rotary-wing AH64D chart entry.
    ''' </summary>
    Private Sub CPN_AH64D_TFH_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.MouseDown
        Dim BuildVersions As New Version(BUILD)
        Dim MODULE_VERS As New Version(VERSIONS_CHART_CPN_AH64D_TFH_VERS)
        Dim MODULE_VERS_COMPARE As Integer = MODULE_VERS.CompareTo(BuildVersions)
        ' A rotary-wing version newer than BUILD only affects the icon choice. Availability still
        ' rests on the campaign comparison above it.
        Dim MODULE_BUILD_COMPARE As Integer = New Version(VERSIONS_CHART_ROTARYWING_DCS_AH64D_VERS).CompareTo(BuildVersions)

        ModuleNAME = "The Four Horsemen"
        ModuleDEV = "Fight's On Simulations"
        ModuleID = " FIGHTS_ON_SIMULATIONS_AH-64D_THE_FOUR_HORSEMEN_campaign"
        ModulePDFPATH = "\Mods\campaigns\AH-64D The Four Horsemen\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/ah-64d_the_four_horsemen_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2982430/DCS_AH64D_The_Four_Horsemen_Campaign_by_Fights_On_Sims/"
        ModuleVID = "https://www.youtube.com/watch?v=EcnIjjDqG7c"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_AH64D_TFH_DATE & " | Version: " & VERSIONS_CHART_CPN_AH64D_TFH_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "In 2014, the militant group Islamic State made vast territorial gains in Iraq and Syria following several offensives. It is claimed its territory was captured by a caliphate, within which it enforced a strict interpretation of Sharia. The Group, which was designated a terrorist organisation by the United Nations, received universal condemnation for its human rights abuses and crimes against humanity." + Environment.NewLine + Environment.NewLine + "The Four Horsemen Campaign follows the adventures of UGLY Flight and their exploits as part of the 664 Sqn AAC on Operation SHADER. Capt. Whitt and WO Leghorn crew UGLY 5-1, braving the harsh Syrian heat and landscape."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Syria Theater" + Environment.NewLine + "DCS: AH-64D Apache"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_AH64D_TFH_CHECKBOX

        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/113/fizz3b0jvtgl4oridrzjv9wbdu78jljf/dcs-ah-64d-the-four-horsemen-campaign.jpg"

        ' On any icon load error, ModuleICN still ends up as the default resource, so the panel
        ' never gets an unset icon from this handler.
        Try
            If MODULE_BUILD_COMPARE <= 0 Then
                Using IconFile As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AH-64D\Skins\1\icon.png")
                    ModuleICN = New Bitmap(IconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Status priority is the installed marker, then available for download, then update
        ' required.
        If MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULE_VERS_COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' A right press rebuilds the shared menu with this campaign's trailer title and install
        ' state before showing it at the usual offset.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If MODULE_VERS_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The same focus and left-button test as before decides whether the info panel opens.
        If MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' When the MouseDown came from the main button, the action branch still runs and fires for
        ' whichever listed button holds focus.
        If MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_AH64D_TFH_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Recolours this campaign's main button border whenever its checkbox changes, using the two
    ''' theme colours as in the other tiles.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.CheckedChanged
        If Not MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        ElseIf MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        End If
    End Sub

End Class
