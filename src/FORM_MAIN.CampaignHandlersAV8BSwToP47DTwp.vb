' Fills the form's shared module fields with one campaign's details whenever any of that
' campaign's buttons is clicked or its main button is pressed. It then sends the event on to the
' context menu, the info panel, or an install, uninstall, manual or store routine. Each of the
' four campaigns has one such handler, and three of them also have a checkbox handler that
' recolours the main button's border. Each handler uses System.Version to compare the campaign's
' required version and its aircraft's required version against the running build; the results pick
' the icon, the install-status text and whether the menu's install entries are enabled. Every
' handler overwrites the same fields, so the shared routines see whichever campaign was handled
' last.
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters
Imports System.Security.Cryptography
Imports System.Text.RegularExpressions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Button
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports MetroSet_UI.Extensions
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' ###############################################################################
    ' ## CAMPAIGNS
    ' ###############################################################################

    ' CAMPAIGNS > AV-8B SKY WARRIOR
    Private Sub MODULES_CAMPAIGNS_AV8B_SW_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_AV8B_SW_CHECKBOX.CheckedChanged
        ' The border colour follows the selection: the highlight colour when checked, the normal
        ' button-text colour otherwise, so checked campaigns stand out in the list.
        If MODULES_CAMPAIGNS_AV8B_SW_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_AV8B_SW_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' One handler serves five Click events and the main button's MouseDown, so e is a
    ''' MouseEventArgs only for the MouseDown. The handler never reads sender; further down it works
    ''' out which button was used from which one has focus.
    ''' </summary>
    Private Sub CPN_AV8B_SW_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_AV8B_SW_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_AV8B_SW_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_AV8B_SW_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_AV8B_SW_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.MouseDown
        ' Both comparisons below are made against the running build. A malformed version string
        ' throws here, outside the Try, so the handler ends before any shared field is written.
        Dim BUILD_VERSION As New System.Version(BUILD)
        Dim CPN_AV8B_SWC_VERSION As New System.Version(VERSIONS_CHART_CPN_AV8B_SWC_VERS)
        ' CompareTo returns a negative number, zero or a positive number when the campaign's
        ' required version is lower than, equal to or higher than the build. For example, 2.7.0
        ' against build 2.8.1 gives a negative value, meaning the build is new enough.
        Dim CPN_AV8B_SWC_VERSION_CHECK As Integer = CPN_AV8B_SWC_VERSION.CompareTo(BUILD_VERSION)
        Dim JETS_DCS_AV8B_VERSION As New System.Version(VERSIONS_CHART_JETS_DCS_AV8B_20_VERS)
        ' The aircraft's required version comes from one of two chart entries, chosen by
        ' DCS_WORLD_EDGE4_VERSION: the 2.0 entry when the flag is set and the 1.5 entry when it is
        ' not.
        If DCS_WORLD_EDGE4_VERSION = False Then
            JETS_DCS_AV8B_VERSION = New System.Version(VERSIONS_CHART_JETS_DCS_AV8B_15_VERS)
        End If

        Dim JETS_DCS_AV8B_VERSION_CHECK As Integer = JETS_DCS_AV8B_VERSION.CompareTo(BUILD_VERSION)

        ' These shared fields are overwritten on every call. They are all set before the menu,
        ' panel and action calls below, so those calls see this campaign's values and not the
        ' previously handled campaign's.
        ModuleNAME = "Sky Warrior"
        ModuleDEV = "Falcon42"
        ModuleID = " FALCON42_AV8B_SKY_WARRIOR_campaign"
        ModulePDFPATH = "\Mods\campaigns\AV-8B Sky Warrior\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/av-8b_sky_warrior_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536951/DCS_AV8B_Sky_Warrior_Campaign/"
        ModuleVID = "https://vimeo.com/505556168"
        ' The release text uses the same chart version string as the availability check, so the
        ' version shown always matches the one that gates installation.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_AV8B_SWC_DATE & " | Version: " & VERSIONS_CHART_CPN_AV8B_SWC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Not admitting defeat in the elections for the post of President of Georgia, a retired general nicknamed ""Scorpion"", gathered his army of mercenaries and the military who defected to his side, seized part of the country's territory. After a series of major defeats, the morale of the government troops is broken. Illegal gangs are rampaging in the occupied territories. After receiving a request for help in restoring constitutional order in the country from the elected President of Georgia, the NATO alliance sent the us NAVY frigate ""Oliver Perry"" and the universal landing ship ""Tarawa"" to help.."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: AV-8B Harrier II"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_AV8B_SW_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/582/AV-8B_Sky_Warrior_Campaign.jpg"

        Try
            ' The aircraft's own icon is loaded from the build folder only when the aircraft's
            ' required version is at or below the build. Otherwise, or if loading throws for any
            ' reason such as a missing or unreadable file, the bundled default icon is used.
            If JETS_DCS_AV8B_VERSION_CHECK <= 0 Then
                ' Image.FromFile keeps icon.png locked until the image is disposed, so the picture
                ' is copied into a new Bitmap and the loaded Image is released by the Using block.
                Using IconImage As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AV8BNA\Skins\1\icon.png")
                    ModuleICN = New Bitmap(IconImage)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed state is read from the main button's caption, not from disk, and it takes
        ' precedence over the version check. The campaign version only decides between
        ' downloadable and update-required when the caption lacks the marker.
        If MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CPN_AV8B_SWC_VERSION_CHECK <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' A right press opens the module context menu. The install and uninstall entries are
        ' enabled only when the campaign's version is at or below the build, which matches the
        ' status text chosen above.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"
            If (CPN_AV8B_SWC_VERSION_CHECK <= 0) Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu appears 10 pixels right of and 20 pixels below the main button's top-left
            ' corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN, New Point(10, 20))
        End If

        ' This handler also runs for the action buttons' Click events, so the focus test is what
        ' ties the info panel to the main button.
        If MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The action is chosen by focus, tested in this order, and only the first focused button's
        ' routine runs. A press on the focused main button reaches here too but calls none of
        ' these routines.
        If MODULES_CAMPAIGNS_AV8B_SW_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_AV8B_SW_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_AV8B_SW_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_AV8B_SW_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_AV8B_SW_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ' CAMPAIGNS > A-10C Operation Persian Freedom
    Private Sub MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Follows the same steps as the AV-8B handler, except that the aircraft's required version
    ''' comes from a single chart entry with no build-flag choice.
    ''' </summary>
    Private Sub CPN_A10C_OPFREEDOM_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.MouseDown
        Dim BUILD_VERSION As New System.Version(BUILD)
        Dim CPN_A10C_OPFR_VERSION As New System.Version(VERSIONS_CHART_CPN_A10C_OPFR_VERS)
        Dim CPN_A10C_OPFR_VERSION_CHECK As Integer = CPN_A10C_OPFR_VERSION.CompareTo(BUILD_VERSION)
        Dim JETS_DCS_A10C_VERSION As New System.Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        ' A result at or below zero lets the A-10C icon load from the build's DemoMods folder. For
        ' example, required 2.7.0 against build 2.7.0 gives zero.
        Dim JETS_DCS_A10C_VERSION_CHECK As Integer = JETS_DCS_A10C_VERSION.CompareTo(BUILD_VERSION)

        ModuleNAME = "Operation Persian Freedom"
        ModuleDEV = "Ground Pounder Sims"
        ModuleID = " GROUND_POUNDER_SIMS_A10C_OPERATION_PERSIAN_FREEDOM_campaign"
        ModulePDFPATH = "\Mods\campaigns\A-10C Operation Persian Freedom\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_operation_persian_freedom_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1610882/DCS_A10C_II_Operation_Persian_Freedom_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=ZxgsE6YfH28"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_OPFR_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_OPFR_VERS
        ModuleCAT = "DCS Series | Campaign | Post War Era"
        ModuleSUM = "Join Operation Persian Freedom for the A-10C Warthog and the A-10C II Tank Killer and take on the role of RAF exchange pilot Flight Lieutenant David ‘Steep’ Hill as he joins the US 74th Fighter Squadron on the eve of the invasion of Iran." & Environment.NewLine & Environment.NewLine & "This story driven campaign is set in the Persian Gulf during the Arab Spring of 2011 and explores a scenario where civil unrest in Iran has resulted in the violent repression of it’s citizens. This chain of events has led to the formation of a US led coalition with a mandate to invade Iran and remove the Iranian government from power."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: A-10C Warthog or DCS: A-10C Tank Killer II"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_OPFREEDOM_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/a58/f5mmsg8hu833lj2pezz2oy3b3gsgndfu/DCS_Operation_Persian_Freedom_Campaign.png"

        Try
            ' Any exception while loading, including a missing icon file in the selected build,
            ' falls back to the default icon. Without this, ModuleICN would keep the previously
            ' handled campaign's icon.
            If JETS_DCS_A10C_VERSION_CHECK <= 0 Then
                Using IconImage As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(IconImage)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The caption marker is checked before the version, so an installed campaign reports
        ' INSTALLED even when its required version is above the build.
        If MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CPN_A10C_OPFR_VERSION_CHECK <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' Apart from the trailer caption's host prefix, the menu setup matches the AV-8B handler.
        ' Install gating uses the campaign version, not the aircraft version.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If (CPN_A10C_OPFR_VERSION_CHECK <= 0) Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN, New Point(10, 20))
        End If

        ' A right press does not open the panel, because only the left button passes this test.
        If MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Only one control can hold focus, so at most one of these routines runs per event.
        If MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_A10C_OPFREEDOM_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub


    ' CAMPAIGNS > Ka-50 The Pandemic
    Private Sub CPN_KA50_TP_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.MouseDown
        ' Handles the Ka-50 campaign's buttons with the same flow. The icon check uses the
        ' rotary-wing chart entry as the aircraft's required version.
        Dim BUILD_VERSION As New System.Version(BUILD)
        Dim CPN_KA50_PAN_VERSION As New System.Version(VERSIONS_CHART_CPN_KA50_PAN_VERS)
        Dim CPN_KA50_PAN_VERSION_CHECK As Integer = CPN_KA50_PAN_VERSION.CompareTo(BUILD_VERSION)
        Dim ROTARY_WING_KA50_VERSION As New System.Version(VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS)
        Dim ROTARY_WING_KA50_VERSION_CHECK As Integer = ROTARY_WING_KA50_VERSION.CompareTo(BUILD_VERSION)

        ModuleNAME = "The Pandemic"
        ModuleDEV = "Daniel Ostrov"
        ModuleID = " DANIELOSTROV_BS2_PANDEMIC_campaign"
        ModulePDFPATH = "\Mods\campaigns\Black Shark 2 Pandemic campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/ka-50_2_pandemic_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1610881/DCS_Black_Shark_2_Pandemic_Campaign/"
        ModuleVID = "https://vimeo.com/536879892"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_KA50_PAN_DATE & " | Version: " & VERSIONS_CHART_CPN_KA50_PAN_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ' Display text only; nothing in this handler parses or tests the summary or the fields
        ' around it.
        ModuleSUM = "In August 2020, terrorist gangs, taking advantage of the turbulent internal political situation in the Islamic Republic of Iran, invaded its territory and occupied part of the country. The Iranian government has requested military assistance from the Russian Federation. You will take part in an anti-terrorist operation as part of a limited contingent of the armed forces of the Russian Federation, as a pilot of a Ka-50 attack helicopter."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: Ka-50 Blackshark 2.0 or DCS: Ka-50 Blackshark 3.0"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_KA50_TP_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/d9e/DCS-Ka-50-2-Pandemic.jpg"

        Try
            ' For example, required 2.8.0 against build 2.7.9 gives a positive value, so the
            ' default icon is used without touching the disk.
            If ROTARY_WING_KA50_VERSION_CHECK <= 0 Then
                Using IconImage As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Ka-50\Skins\1\icon.png")
                    ModuleICN = New Bitmap(IconImage)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' A caption carrying the marker reports INSTALLED. Otherwise a campaign version above the
        ' build reports that an update is required.
        If MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CPN_KA50_PAN_VERSION_CHECK <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' The same menu gating as the other handlers: both install entries are enabled or disabled
        ' together, based on the campaign version alone.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"
            If (CPN_KA50_PAN_VERSION_CHECK <= 0) Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The main button must hold focus for a left press to open the panel.
        If MODULES_CAMPAIGNS_KA50_TP_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The Ka-50 buttons use the same focus-based choice of action and the same order as the
        ' other campaigns.
        If MODULES_CAMPAIGNS_KA50_TP_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_KA50_TP_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_KA50_TP_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_KA50_TP_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_KA50_TP_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ' CAMPAIGNS > P-47D Wolfpack
    Private Sub MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.CheckedChanged
        ' Same border behaviour as the other campaign checkboxes: the highlight colour when
        ' checked, otherwise the text colour.
        If MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' The P-47D campaign follows the same flow, with its aircraft version taken from the propeller
    ''' chart entry.
    ''' </summary>
    Private Sub CPN_P47D_TWP_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.MouseDown
        Dim BUILD_VERSION As New System.Version(BUILD)
        Dim CPN_P47D_TWP_VERSION As New System.Version(VERSIONS_CHART_CPN_P47D_TWP_VERS)
        Dim CPN_P47D_TWP_VERSION_CHECK As Integer = CPN_P47D_TWP_VERSION.CompareTo(BUILD_VERSION)
        Dim PROP_DCS_P47D_VERSION As New System.Version(VERSIONS_CHART_PROPELLER_DCS_P47D_VERS)
        ' This result affects only the icon. The status text and menu gating below use the
        ' campaign result from the line above.
        Dim PROP_DCS_P47D_VERSION_CHECK As Integer = PROP_DCS_P47D_VERSION.CompareTo(BUILD_VERSION)

        ModuleNAME = "The Wolfpack"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_P47D_WOLFPACK_campaign"
        ModulePDFPATH = "\Mods\campaigns\P-47D Wolfpack\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-47d_wolfpack_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1610880/DCS_P47D_Wolfpack_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=aYcMJA_Hu20"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_P47D_TWP_DATE & " | Version: " & VERSIONS_CHART_CPN_P47D_TWP_VERS
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ModuleSUM = "Zemkes Wolfpack, the 56th Fighter Group was one of the most famous fighting units of the USAAF in World War II. Flying the P-47 Thunderbolt throughout their time stationed in England, the Group had more ace pilots and destroyed more enemy aircraft in air combat than any other. A large archive of detailed combat reports written by the pilots is available online, and Reflected Simulations endeavoured to recreate these events in DCS World exactly the way they happened. Strap in to your Jug and relive some of the most epic air battles of the ETO in the Spring of 1944."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historiacal WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: The Channel Theater" & Environment.NewLine & "DCS: P-47D Thunderbolt"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_P47D_TWP_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/58b/DCS-P-47D-Wolfpack.jpg"

        Try
            ' The icon path points at the P-47D-30 skin folder of the selected build. Any failure
            ' there falls back to the default icon.
            If PROP_DCS_P47D_VERSION_CHECK <= 0 Then
                Using IconImage As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\P-47D-30\Skins\1\icon.png")
                    ModuleICN = New Bitmap(IconImage)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The caption check wins, so the status reads INSTALLED regardless of either version
        ' comparison.
        If MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CPN_P47D_TWP_VERSION_CHECK <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' A right press logs the menu opening to the home log box before showing the menu at the
        ' same offset as the other campaigns.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If (CPN_P47D_TWP_VERSION_CHECK <= 0) Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN, New Point(10, 20))
        End If

        ' This requires a left press with the main button focused, as in the other handlers.
        If MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The first focused action button decides the routine. The shared fields set above already
        ' describe this campaign when the routine runs.
        If MODULES_CAMPAIGNS_P47D_TWP_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_P47D_TWP_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_P47D_TWP_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_P47D_TWP_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_P47D_TWP_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

End Class
