' Handles the tiles for four theater campaigns on the main form. Each tile has a checkbox handler
' that recolors its main button's border, and an info handler shared by the main button's
' MouseDown and the Click of its install, uninstall, manuals, shop and Steam buttons. The info
' handler compares version strings from the versions chart against the local BUILD, fills the
' shared Module* form fields with that campaign's text, links, checkbox and icon, and reads an
' install status from the main button's caption. It then acts on the event: a right click opens
' the module context menu, a left click on the focused main button opens the info panel, and a
' focused sub-button runs its install, uninstall, manual or store routine. Those routines take no
' arguments, so they rely on the Module* fields having been filled earlier in the same call.
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

#Region "Modules | Theater Campaigns"

    ''' <summary>
    ''' One handler serves six controls, so the sender is never inspected. The branches below tell
    ''' the events apart by mouse button and by which control holds focus.
    ''' </summary>
    Private Sub CPN_F5E_BSR_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.MouseDown

        'Set Module Variables
        Dim LOCAL_VER As New Version(BUILD)
        ' Version(String) needs two to four dot-separated numbers and throws on anything else.
        ' These lines sit before the Try, so a malformed BUILD or chart string ends the handler
        ' before any field is set.
        Dim ONLINE_VER As New Version(VERSIONS_CHART_CPN_F5E_BSR_VERS)
        ' CompareTo is negative when the chart version is older than BUILD, zero when equal and
        ' positive when newer. For example, a chart "2.5.6" against BUILD "2.7.0" gives -1, which
        ' the code below treats as usable.
        Dim availability = ONLINE_VER.CompareTo(LOCAL_VER)

        'Download Version 'F-5E
        Dim downloadVersion As New Version(VERSIONS_CHART_JETS_DCS_F5E_20_VERS)
        ' The F-5E aircraft has two chart entries. The _20_ one is kept unless
        ' DCS_WORLD_EDGE4_VERSION is False, in which case the _15_ entry replaces it.
        If DCS_WORLD_EDGE4_VERSION = False Then downloadVersion = New Version(VERSIONS_CHART_JETS_DCS_F5E_15_VERS)
        ' Only the F-5E handler computes this aircraft comparison under its own name. The other
        ' three call it DEP, but it is used the same way, to decide whether the aircraft icon is
        ' looked for on disk.
        Dim F5E_DOWNLOAD As Integer = downloadVersion.CompareTo(LOCAL_VER)

        ' Every Module* field is overwritten on each event, so whichever tile fired last decides
        ' what the panel, menu and action routines show.
        ModuleNAME = "Black Sea Resolve '79"
        ModuleDEV = "SorelRo"
        ModuleID = " SORELRO_F5E_BLACK_SEA_RESOLVE_79_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-5E Black Sea Resolve '79\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-5e_black_sea_resolve_79_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536950/DCS_F5E_Black_Sea_Resolve_79_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=0pfFCYDJUZ4"
        ' The release line is composed from the chart's date and version strings as they stand, so
        ' it changes whenever the chart does, without a code change.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F5E_BSR_DATE & " | Version: " & VERSIONS_CHART_CPN_F5E_BSR_VERS
        ModuleCAT = "DCS Series | Campaign | Post War Era"
        ModuleSUM = "Black Sea Resolve is a fictional story-based campaign that will test your air-to-air and air-to-ground skills in a variety of missions while you confront the Soviet Union forces in the emerging conflict." & Environment.NewLine & Environment.NewLine & "It is the 1st of March 1979. Your F-5E squadron is being deployed to Krasnodar to support the UN resolution for the Independence of the former Soviet Union provinces. In a rather moderate response, US president Jimmy Carter and the other NATO countries are deploying a force consisting of elements from 9th Infantry Division, 6th Cavalry Air Brigade and a MAU from 1st Marine Division. USAF is preparing 3 squadrons of F5-E and 2 squadrons of F4-E to provide air support."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: F-5E Tiger II"
        ' This stores the checkbox control itself, not its Checked value, so later readers see the
        ' box's live state.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX
        ' Set to True on every path through all four handlers in this region.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/e43/700x1000px_BSR79_Cover_Eshop.jpg"

        Try
            ' A result of zero or below means the aircraft's chart version is not newer than
            ' BUILD. For example, chart "2.5.6" against BUILD "2.7.0" gives -1, so the icon is
            ' read from the selected build's DemoMods folder.
            If F5E_DOWNLOAD <= 0 Then
                ' Image.FromFile keeps the file open for as long as the image lives, so a copy is kept.
                Using fileIcon As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-5E\Theme\1\icon.png")
                    ModuleICN = New Bitmap(fileIcon)
                End Using
            Else
                ' When the aircraft needs a newer build, the bundled default icon is used and the
                ' disk is never touched.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' A missing or unreadable icon file throws inside FromFile. It lands here and gets the
            ' same default icon as the version branch above.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'Get Module Install Status
        If MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The caption is the only install state consulted. Any text containing the marker
            ' counts as installed, whatever the version comparison says.
            ModuleINT = "INSTALLED"
        Else
            ' A campaign whose chart version is at or below BUILD is offered for download. One
            ' needing a newer build is reported as needing an update.
            If availability <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        'Module Functions
        'Check If Right Click| If So Show Module Main Menu
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The menu's trailer item is shared by all tiles, so its caption is rewritten each
            ' time before the menu opens.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall are switched together from the same comparison, so neither can
            ' be enabled while the other is not.
            If availability <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' The log line is appended after the menu state is set and before the menu opens, with
            ' the date, time and category prefixes from shared fields.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to the main button at a fixed offset of 10, 20 in that button's
            ' own coordinates.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN, New Point(10, 20))
        End If

        'Check If Left Mouse Button Is Pressed, Then Open Info Screen
        If MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            ' Both conditions must hold, so a left-button event while another control has focus
            ' does not open the panel.
            MODULE_INFO_PANEL_OPEN()
        End If

        'Region "BUTTON FUNCTIONS"
        'INSTALL
        If MODULES_CAMPAIGNS_F5E_BSR_BUTTON_INSTALL.Focused Then
            ' Exit Sub after each action means at most one sub-button routine runs per event,
            ' checked in the order install, uninstall, manuals, shop, Steam.
            MODULE_INSTALL() : Exit Sub
        End If

        'UNINSTALL
        If MODULES_CAMPAIGNS_F5E_BSR_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL() : Exit Sub
        End If

        ' MANUALS
        If MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL() : Exit Sub
        End If

        ' STORE
        If MODULES_CAMPAIGNS_F5E_BSR_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE() : Exit Sub
        End If

        ' STEAM
        If MODULES_CAMPAIGNS_F5E_BSR_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE() : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The handler takes only a sender, matching the checkbox's own CheckedChanged signature rather
    ''' than the standard EventHandler.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Checked = True Then
            ' A checked box gives the main button the theme's highlight color as its border, so a
            ' selected tile stands out in the grid.
            MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX.Checked = False Then
            ' Checked is a Boolean, so this branch covers every unchecked case and the border
            ' returns to the theme's button text color.
            MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the F-5E handler step for step, with its own chart keys, texts and controls. Only
    ''' the main button's MouseDown can carry a mouse button, since the others wire Click.
    ''' </summary>
    Private Sub CPN_F16C_RF211_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.Click

        'Set Module Variables
        Dim LOCAL_VER As New Version(BUILD)
        Dim ONLINE_VER As New Version(VERSIONS_CHART_CPN_F16C_RF211_VERS)
        Dim availability = ONLINE_VER.CompareTo(LOCAL_VER)

        ' The dependency is the aircraft's single chart entry. There is no build switch here,
        ' unlike the F-5E handler's choice between two entries.
        Dim DEP_VER As New Version(VERSIONS_CHART_JETS_DCS_F16CM_VERS)
        Dim DEP As Integer = DEP_VER.CompareTo(LOCAL_VER)

        ModuleNAME = "Red Flag 21-1 (F-16CM)"
        ModuleDEV = "Bunyap Campaigns"
        ModuleID = " BUNYAP_CAMPAIGNS_F16C_RED_FLAG_21_1_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-16C Red Flag 21-1\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-16c_red_flag_21-1_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536953/DCS_F16C_Red_Flag_211_Campaign/"
        ModuleVID = "https://vimeo.com/505558458"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F16C_RF211_DATE & " | Version: " & VERSIONS_CHART_CPN_F16C_RF211_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The Red Flag 21-1 Campaign is the result of painstaking research on the conduct of modern Large Force Exercises (LFE). Scenarios, procedures, target sites and threats are based on those used in the real Red Flag. Take flight from Nellis AFB, Nevada in an F-16C Viper to test your mettle against modern Chinese hardware in a realistic combat training setting. Face off against the Chinese J-11A Flanker in a special one versus one Basic Fighter Maneuvers (BFM) scenario. These 10 missions will put you up against to some of the best military hardware in the world, operated in the most realistic environment possible in a flight simulation."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: F-16C Viper"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F16C_RF211_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/053/Red_Flag_21-1_Box_Art.jpg"

        Try
            ' For example, an aircraft chart "2.5.0" against BUILD "2.5.0" gives 0, so the icon
            ' file is read. A chart "2.8.0" against the same BUILD gives 1, so the default icon is
            ' used.
            If DEP <= 0 Then
                Using fileIcon As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-16C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(fileIcon)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'Get Module Install Status
        If MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' Same status rule as above. The caption marker wins, and only then does the
            ' campaign's chart version decide between available and update required.
            If availability <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        'Module Functions
        'Check If Right Click| If So Show Module Main Menu
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' This tile's trailer is hosted on Vimeo, so the menu caption names that host rather
            ' than YouTube.
            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"

            If availability <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN, New Point(10, 20))
        End If

        'Check If Left Mouse Button Is Pressed, Then Open Info Screen
        If MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        'Region "BUTTON FUNCTIONS"
        'INSTALL
        If MODULES_CAMPAIGNS_F16C_RF211_BUTTON_INSTALL.Focused Then
            ' The campaign's install, uninstall and store routines read the Module* fields filled
            ' above. Moving these checks before the assignments would act on the previously
            ' clicked tile.
            MODULE_INSTALL() : Exit Sub
        End If

        'UNINSTALL
        If MODULES_CAMPAIGNS_F16C_RF211_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL() : Exit Sub
        End If

        ' MANUALS
        If MODULES_CAMPAIGNS_F16C_RF211_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL() : Exit Sub
        End If

        ' STORE
        If MODULES_CAMPAIGNS_F16C_RF211_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE() : Exit Sub
        End If

        ' STEAM
        If MODULES_CAMPAIGNS_F16C_RF211_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE() : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same border toggle as the other checkboxes, bound to the Zone 5 tile's checkbox and main
    ''' button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F14_ZN5_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F14_ZN5_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F14_ZN5_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F14_ZN5_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the other info handlers, bound to the Zone 5 tile's controls and chart keys.
    ''' </summary>
    Private Sub CPN_F14_ZN5_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F14_ZN5_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F14_ZN5_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F14_ZN5_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F14_ZN5_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MANUALS.Click

        'Set Module Variables
        Dim LOCAL_VER As New Version(BUILD)
        Dim ONLINE_VER As New Version(VERSIONS_CHART_CPN_F14A_ZONE5_VERS)
        Dim availability = ONLINE_VER.CompareTo(LOCAL_VER)

        ' The campaign's own chart key is the F14A entry, while the icon decision uses the F14B
        ' aircraft entry. The two comparisons are independent and can disagree.
        Dim DEP_VER As New Version(VERSIONS_CHART_JETS_DCS_F14B_VERS)
        Dim DEP As Integer = DEP_VER.CompareTo(LOCAL_VER)

        ModuleNAME = "Zone 5"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_F14A_ZONE_5_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-14 Zone 5\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-14a_zone_5_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536954/DCS_F14A_Zone_5_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=__SBHj4cbLQ"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F14A_ZONE5_DATE & " | Version: " & VERSIONS_CHART_CPN_F14A_ZONE5_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Dave 'Bio' Baranek entered the US Navy in 1979 and enjoyed a successful and satisfying 20-year career with 2,500 F-14 Tomcat flight hours and 688 carrier landings. He completed the legendary fighter tactics and weapons training program, and later he returned as an instructor. His logbook also records 450 flight hours in the F-5F Tiger II from his instructor tour. He teamed up with Reflected Simulations to give DCS players a taste of air combat maneuvering training in the 1980s. They created a digital syllabus that enables you to experience what it was like to be up there and train with the best. Light the cans, shove it into Zone 5, and let Bio himself walk you through the action. Recorders on, fight's on!"
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: F-14 Tomcat"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F14_ZN5_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/d48/Zone%205_cover_Final.jpg"

        Try
            If DEP <= 0 Then
                ' Unlike the other tiles, this icon path has no numbered subfolder under Skins.
                ' The Catch below covers the case where the file is absent.
                Using fileIcon As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F14\Skins\icon.png")
                    ModuleICN = New Bitmap(fileIcon)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'Get Module Install Status
        If MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' With BUILD "2.7.0", a campaign chart of "2.7.0" gives 0 and reads as available for
            ' download.
            If availability <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        'Module Functions
        'Check If Right Click| If So Show Module Main Menu
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            If availability <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens at the same offset used by every tile, relative to this tile's main
            ' button.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MAIN, New Point(10, 20))
        End If

        'Check If Left Mouse Button Is Pressed, Then Open Info Screen
        If MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            ' The panel routine takes no arguments and runs after every Module* field has been set
            ' in this call.
            MODULE_INFO_PANEL_OPEN()
        End If

        'Region "BUTTON FUNCTIONS"
        'INSTALL
        If MODULES_CAMPAIGNS_F14_ZN5_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL() : Exit Sub
        End If

        'UNINSTALL
        If MODULES_CAMPAIGNS_F14_ZN5_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL() : Exit Sub
        End If

        ' MANUALS
        If MODULES_CAMPAIGNS_F14_ZN5_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL() : Exit Sub
        End If

        ' STORE
        If MODULES_CAMPAIGNS_F14_ZN5_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE() : Exit Sub
        End If

        ' STEAM
        If MODULES_CAMPAIGNS_F14_ZN5_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE() : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same border toggle, bound to the Rising Squall tile's checkbox and main button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the other info handlers. The campaign chart keys here are spelled RSC, while
    ''' the controls use RSQ.
    ''' </summary>
    Private Sub CPN_F18C_RS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.Click

        'Set Module Variables
        Dim LOCAL_VER As New Version(BUILD)
        Dim ONLINE_VER As New Version(VERSIONS_CHART_CPN_F18C_RSC_VERS)
        Dim availability = ONLINE_VER.CompareTo(LOCAL_VER)

        ' The icon decision uses the FA18C aircraft entry, compared against BUILD in the same way
        ' as the other tiles.
        Dim DEP_VER As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim DEP As Integer = DEP_VER.CompareTo(LOCAL_VER)

        ModuleNAME = "Rising Squall"
        ModuleDEV = "Inverted"
        ModuleID = " INVERTED_RISING_SQUALL_campaign"
        ModulePDFPATH = "\Mods\campaigns\Rising Squall\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_rising_squall_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536952/DCS_FA18C_Rising_Squall_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=WjY-9lkgzVs"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_RSC_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_RSC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Rising Squall is a campaign driven by an intricate storyline and intense conflict. While striving for a smooth learning curve for beginners, with missions that progressively become more difficult, the campaign pays heavy attention to the gameplay atmosphere and experience, with professional voice-actors and background music respectively, complementing them." & Environment.NewLine & Environment.NewLine & "The story takes place in N.E 053 in the INVERTED world. The discovery of Chunium-500 seemed to be a solution to the energy crisis. However, it has also become an uncertainty that once again has intensified the competition between nations."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: F/-18C Hornet"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_RSQ_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/272/FA-18C_Rising_Squall_Inverted_cover_700x1000.jpg"

        Try
            If DEP <= 0 Then
                ' The Bitmap copy outlives the Using block, so the file-backed image can be
                ' disposed at once while ModuleICN keeps a usable picture.
                Using fileIcon As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(fileIcon)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'Get Module Install Status
        If MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' The status string is chosen only when the caption lacks the installed marker. A
            ' positive comparison means this campaign needs a newer build than BUILD.
            If availability <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        'Module Functions
        'Check If Right Click| If So Show Module Main Menu
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' A right click with a chart version above BUILD still opens the menu, but with
            ' install and uninstall greyed out.
            If availability <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN, New Point(10, 20))
        End If

        'Check If Left Mouse Button Is Pressed, Then Open Info Screen
        If MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            ' A right click never reaches this call in the same event, since the mouse-button test
            ' requires Left.
            MODULE_INFO_PANEL_OPEN()
        End If

        'Region "BUTTON FUNCTIONS"
        'INSTALL
        If MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_INSTALL.Focused Then
            ' Each sub-button's Click reaches here with its own button focused, which is how one
            ' handler tells install from the other actions.
            MODULE_INSTALL() : Exit Sub
        End If

        'UNINSTALL
        If MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL() : Exit Sub
        End If

        ' MANUALS
        If MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL() : Exit Sub
        End If

        ' STORE
        If MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE() : Exit Sub
        End If

        ' STEAM
        If MODULES_CAMPAIGNS_F18C_RSQ_BUTTON_STEAM.Focused Then
            ' Steam is checked last. If none of the five sub-buttons holds focus, the handler ends
            ' after the menu or panel steps without running an action.
            MODULE_STEAM_STORE() : Exit Sub
        End If

    End Sub

#End Region

End Class
