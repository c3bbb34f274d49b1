' Drives the campaign tiles on the main form's module list. Each campaign has one handler shared
' by its main button and its five action buttons, plus a checkbox handler that recolors the main
' button's border. A campaign handler first compares the campaign's version and its aircraft's
' version with the running build. It then overwrites the form-wide Module fields with that
' campaign's text, links, filters and icon, and works out an install status. Only after those
' fields are filled does it open the right-click menu, the info panel, or one of the install,
' uninstall, manual and store actions, so each action sees the campaign that was clicked last.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.ServiceProcess
Imports Microsoft.Win32
Imports IWshRuntimeLibrary
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.LinkLabel
Imports System.Text.RegularExpressions
Imports System.Media
Imports System.Windows.Forms
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' GLOBAL MODULE VARIABLES

#Region "CAMPAIGNS"
    ''' <summary>
    ''' One handler serves six controls and never reads sender. The mouse button and keyboard focus
    ''' decide which action runs further down, so a control added to this Handles list also needs
    ''' its own Focused branch below.
    ''' </summary>
    Private Sub CPN_MI24P_TBC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.Click,
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.Click,
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.Click,
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.Click,
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.Click,
        MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.MouseDown

        ' Version parsing runs before the Try below, so BUILD and both chart strings must be valid
        ' dotted version text. A malformed one makes the constructor throw out of the handler
        ' before any Module field changes.
        Dim BUILD_VERS As Version = New Version(BUILD)
        Dim MODULE_VERS_CHECK As Version = New Version(VERSIONS_CHART_CPN_MI24P_TBC_VERS)
        ' CompareTo is zero or negative when the campaign's listed version is not newer than the
        ' build. For example, campaign 2.9.0 against build 2.9.2 gives -1, which counts as
        ' available, while 2.9.3 against 2.9.2 gives 1, meaning an update is needed. Components
        ' that are left out count as lower, so 2.9 compared with 2.9.0 gives -1.
        Dim CHECK_01 As Integer = MODULE_VERS_CHECK.CompareTo(BUILD_VERS)
        Dim AIRCRAFT_VERS_CHECK As Version = New Version(VERSIONS_CHART_ROTARYWING_DCS_MI24P_VERS)
        ' Same test for the aircraft the campaign is flown in. In this handler it only decides
        ' whether the icon is read from the build folder below.
        Dim CHECK_02 As Integer = AIRCRAFT_VERS_CHECK.CompareTo(BUILD_VERS)

        ' These assignments overwrite form-level fields that the other campaign handlers also
        ' write, so they describe only the tile handled last. They are all set before the menu,
        ' panel and action calls at the end of the handler.
        ModuleNAME = "The Border Prequel"         'Register Module Name
        ModuleDEV = "Armen"         'Register Module Developer
        ModuleID = " ARMENMURAZYAN_MI-24P_THE_BORDER_PREQUEL_campaign"     'Register Module ID
        ModulePDFPATH = "\Mods\campaigns\Mi-24P The Border - Prequel\Doc"     'Register Module Manuals Location
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mi-24p_the_border_-_prequel_campaign/"     'Register Module Product Page
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2545060/DCS_Mi24P_The_Border_Prequel_Campaign_by_Armen_Murazyan/"     'Register Module Steam Page
        ModuleVID = "https://www.youtube.com/watch?v=zKaoLP299g0"     'Register Module Video
        ' The release text uses the same chart version string as CHECK_01, so the version shown
        ' always matches the one tested for availability.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_MI24P_TBC_DATE & " | Version: " & VERSIONS_CHART_CPN_MI24P_TBC_VERS     'Register Module Release
        ModuleCAT = "DCS Series | Campaign | Digital Era"     'Register Module Category
        ' The summary is two paragraphs joined by two line breaks, which leaves a blank line
        ' between them wherever the text is displayed.
        ModuleSUM = "In the summer of 2015, the Russian Aerospace Forces achieved significant results in the fight against terrorist groups on the territory of the Syrian Arab Republic (SAR). Our sources embedded in the ranks of terrorists say that a series of terrorist attacks are being prepared in the North Caucasian republics of the Russian Federation in order to reduce the military activity of the Russian Federation in Syria by blackmail." &
                    Environment.NewLine &
                    Environment.NewLine &
                    "According to the information, the penetration of small sabotage detachments into the territory of the Russian Federation is planned from the territory of Georgia through the unrecognized Republic of South Ossetia. The authorities of South Ossetia, together with their Russian colleagues, carried out a number of measures to strengthen control over the border of the republic. Additional border posts were deployed, and patrol squads were reinforced in the most vulnerable places. Roadblocks have been set up on the main roads adjacent to the border with Georgia."       'Register Module Summary
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"     'Register Module Manufacturer Filter
        ModuleRLE = "Transcontinental Region"     'Register Module Realm Filter
        ModulePRO = "1 Unit"     'Register Module Product Number
        ModuleSRV = "Active"
        ' Holds one required product per line, with the theater first and the aircraft second.
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine &     'Register Module Operator Filters
                     "DCS: Mi-24P Hind"
        ' Stores a reference to this tile's checkbox control rather than a copy of its state, so a
        ' later read of ModuleCHECKBOX sees its current Checked value.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True                      'REGISTER MODULE AS THEATER
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/2ba/d3rsm7pxu2p2dk3e0zdwgf1zq4usijw9/dcs-mi-24p-the_border-prequel-campaign.png"    'Register Module Box Art

        ' Image.FromFile throws when the file is missing or is not a valid image, and either case
        ' falls back to the default icon. The file under the build path is copied into a new
        ' bitmap and released at once.
        Try
            ' The icon is read from the build folder only when the aircraft version is not newer
            ' than the build. Otherwise the default resource is used without touching the disk.
            If CHECK_02 <= 0 Then
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Mi-24P\Skins\1\icon_active.png")
                    ModuleICN = New Bitmap(ICN_FILE)    'Register Module Icon
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON    'Register Module Icon
            End If
        Catch Ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON        'BACKUP DEFAULT IMAGE IF ANY ISSUE
        End Try

        ' Installed state comes from the main button's own caption, so whatever sets that caption
        ' must keep the exact "• INSTALLED" marker, which is matched case-sensitively. An
        ' installed campaign reports INSTALLED even when CHECK_01 is positive.
        If MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Text.Contains("• INSTALLED") Then    'DETERMINE INSTALLED MODULE STATUS
            ModuleINT = "INSTALLED"
        Else
            ' For a campaign that is not installed, a CHECK_01 of 0 or less offers download. A
            ' positive value means the build is older than the campaign's listed version.
            If CHECK_01 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' This test runs for every wired event, not only MouseDown. The menu is anchored to the
        ' main button and opens 10 pixels right and 20 pixels down from its top-left corner.
        If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Right Then       'SHOW MODULE MENU
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' The install and uninstall entries follow the availability test together, so both are
            ' disabled when the campaign needs a newer build, even if it is already installed.
            If CHECK_01 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log text starts with a line break so each entry lands on its own line after the
            ' existing text.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN, New Drawing.Point(10, 20))

        End If

        ' Opening the info panel needs both focus on the main button and the left mouse button, so
        ' a right click shows only the menu above.
        If MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The ElseIf chain runs at most one action, chosen by whichever action button holds focus
        ' when the event fires. The first match wins and the remaining branches are skipped.
        If MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_INSTALL.Focused = True Then
            ' The action methods take no arguments, so the campaign they work on is whatever the
            ' Module fields hold at this point, which is the data set above.
            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()

        End If

    End Sub
    ''' <summary>
    ''' Keeps the main button's border in step with the checkbox: the highlight color when checked,
    ''' the normal text color when cleared. The ElseIf test is the exact opposite of the first, so
    ''' exactly one branch runs.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_KA50_MAD_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_KA50_MAD_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_KA50_MAD_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_KA50_MAD_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub
    ''' <summary>
    ''' Same flow as the Mi-24P handler, using VERSIONS_CHART_CPN_KA50_MAD_VERS for the campaign and
    ''' VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS for the aircraft.
    ''' </summary>
    Private Sub CPN_KA50_MAD_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.Click,
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.Click,
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MANUALS.Click,
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_SHOP.Click,
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_STEAM.Click,
        MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MAIN.MouseDown

        Dim BUILD_VERS As Version = New Version(BUILD)
        Dim MODULE_VERS_CHECK As Version = New Version(VERSIONS_CHART_CPN_KA50_MAD_VERS)
        ' For example, chart 2.9.1 against build 2.9.0 gives 1, so the tile reports that an update
        ' is required and its menu disables install and uninstall.
        Dim CHECK_01 As Integer = MODULE_VERS_CHECK.CompareTo(BUILD_VERS)
        Dim AIRCRAFT_VERS_CHECK As Version = New Version(VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS)
        Dim CHECK_02 As Integer = AIRCRAFT_VERS_CHECK.CompareTo(BUILD_VERS)

        ModuleNAME = "Mutually Assured Destruction (KA-50)"         'Register Module Name
        ModuleDEV = "Stone Sky"         'Register Module Developer
        ModuleID = " STONE_SKY_MAD_BLACK_SHARK_campaign"     'Register Module ID
        ModulePDFPATH = "\Mods\campaigns\MAD Black Shark\Doc"     'Register Module Manuals Location
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mad_black_shark_campaign/"     'Register Module Product Page
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2635100/DCS_MAD_Black_Shark_Campaign_by_Stone_Sky/"     'Register Module Steam Page
        ModuleVID = ""     'Register Module Video
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_KA50_MAD_DATE & " | Version: " & VERSIONS_CHART_CPN_KA50_MAD_VERS     'Register Module Release
        ModuleCAT = "DCS Series | Campaign | Digital Era"     'Register Module Category
        ' Three paragraphs. The first pair of breaks leaves a blank line, while the single break
        ' before the last paragraph starts it on the next line with no gap.
        ModuleSUM = "The principle of deterrence was founded on the notion that a nuclear attack by one superpower would be met with an overwhelming nuclear retaliation such that both the attacker and the defender would be annihilated." &
                    Environment.NewLine &
                    Environment.NewLine &
                    "This would create such losses in both population and industrial capacity that society would cease to exist. You will take part in a series of interesting campaigns; MAD - Mutual Assured Destruction. " & Environment.NewLine &
                    "On the eve of World War III, Naval Aviation Pilot Captain Korneev arrives in the Persian Gulf as part of the Military Group of Peacekeepers to protect the interests of a friendly country. The suppression of the civil war and the settlement of the operational situation in the Strait of Hormuz leads to an escalation. The blue coalition initiates the beginning of the operation - Preemptive Blow. Active fighting on both sides is further feeding conflict in the Middle East. You have to take part in the suppression of the civil war, in the assault on large cities. You will get the experience of being sea-based on an aircraft carrier and operating the equipment of the best Red Coalition helicopter. You will travel across the entire map of the Persian Gulf."       'Register Module Summary
        ModuleMFG = "Eastern Hemisphere | Asia"     'Register Module Manufacturer Filter
        ModuleRLE = "West Asia Industrial Region"     'Register Module Realm Filter
        ModulePRO = "1 Unit"     'Register Module Product Number
        ModuleSRV = "Active"
        ' The second line lists two alternative aircraft versions as one entry rather than as two
        ' separate requirements.
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine &     'Register Module Operator Filters
                     "DCS: Ka-50 Black Shark 2.0 or DCS: Ka-50 Black Shark 3.0"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_KA50_MAD_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True                      'REGISTER MODULE AS THEATER
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/d8f/9mk00qrf7qnl00pfq8obl45u6pvw04mo/dcs-mad-black-shark-campaign.jpg"    'Register Module Box Art

        Try
            ' Only the aircraft check gates the icon file; campaign availability has no effect on
            ' which icon is used.
            If CHECK_02 <= 0 Then
                ' This tile reads icon.png rather than icon_active.png, and any read failure still
                ' falls through to the default icon.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Ka-50\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)    'Register Module Icon
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON    'Register Module Icon
            End If
        Catch Ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON        'BACKUP DEFAULT IMAGE IF ANY ISSUE
        End Try

        ' Same caption-marker test as above; a tile whose caption lacks the marker is judged by
        ' CHECK_01 alone.
        If MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MAIN.Text.Contains("• INSTALLED") Then    'DETERMINE INSTALLED MODULE STATUS
            ModuleINT = "INSTALLED"
        Else
            If CHECK_01 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' Mirrors the first handler: relabel the trailer entry, gate install and uninstall on
        ' CHECK_01, log the event, then show the menu at this tile's main button.
        If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Right Then       'SHOW MODULE MENU
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If CHECK_01 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MAIN, New Drawing.Point(10, 20))

        End If

        ' A left click with focus on the main button opens the info panel, and this happens only
        ' after the fields above hold this campaign's data.
        If MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' Each branch tests a different action button of this tile, so focus on any other control
        ' runs none of the five actions.
        If MODULES_CAMPAIGNS_KA50_MAD_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_KA50_MAD_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_KA50_MAD_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_KA50_MAD_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_KA50_MAD_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()

        End If

    End Sub
    ''' <summary>
    ''' Same border toggle for this tile. Like the other checkbox handlers, it takes only sender.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub
    ''' <summary>
    ''' Third copy of the flow, with VERSIONS_CHART_CPN_F16C_FIRST_VERS and
    ''' VERSIONS_CHART_JETS_DCS_F16CM_VERS as its version inputs, both parsed outside the Try.
    ''' </summary>
    Private Sub CPN_F16_FIRST_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.Click,
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.Click,
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.Click,
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.Click,
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.Click,
        MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.MouseDown

        Dim BUILD_VERS As Version = New Version(BUILD)
        Dim MODULE_VERS_CHECK As Version = New Version(VERSIONS_CHART_CPN_F16C_FIRST_VERS)
        Dim CHECK_01 As Integer = MODULE_VERS_CHECK.CompareTo(BUILD_VERS)
        Dim AIRCRAFT_VERS_CHECK As Version = New Version(VERSIONS_CHART_JETS_DCS_F16CM_VERS)
        ' The aircraft check only chooses between the file icon and the default resource; it does
        ' not affect install status or the menu.
        Dim CHECK_02 As Integer = AIRCRAFT_VERS_CHECK.CompareTo(BUILD_VERS)

        ModuleNAME = "First in Weasels Over Syria"         'Register Module Name
        ModuleDEV = "Ground Pounder Sims"         'Register Module Developer
        ModuleID = " GROUND_POUNDER_SIMS_F-16C_FIRST_IN_WEASELS_OVER_SYRIA_campaign"     'Register Module ID
        ModulePDFPATH = "\Mods\campaigns\F-16C First in Weasels Over Syria\Doc"     'Register Module Manuals Location
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-16c_first_in_weasels_over_syria_campaign/"     'Register Module Product Page
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2635860/DCS_F16C_First_in_Weasels_Over_Syria_Campaign_by_Ground_Pounder_Sims/"     'Register Module Steam Page
        ModuleVID = "https://www.youtube.com/watch?v=kiB1nRuI03I"     'Register Module Video
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F16C_FIRST_DATE & " | Version: " & VERSIONS_CHART_CPN_F16C_FIRST_VERS     'Register Module Release
        ModuleCAT = "DCS Series | Campaign | Digital Era"         'Register Module Category
        ' Two paragraphs separated by a blank line.
        ModuleSUM = "Strap on the mighty F-16C Viper and enter the world of the Wild Weasels! First In - Weasels Over Syria will immerse you in this legendary mission as you fly head on into the enemies air defenses." &
                    Environment.NewLine &
                    Environment.NewLine &
                    "Set during the events of Operation Cerberus North, FIWOS will place you in the cockpit of Captain Dan ‘Forrest’ Wilson, a Wild Weasel pilot with the 79th Fighter Squadron. During this incredibly detailed, exciting and immersive campaign you will engage in a wide range of Weasel missions as the Joint Syrian Task Force fights for dominance over the highly contested Syrian skies. YGBSM!"       'Register Module Summary
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"     'Register Module Manufacturer Filter
        ModuleRLE = "Transcontinental Region"     'Register Module Realm Filter
        ModulePRO = "1 Unit"     'Register Module Product Number
        ModuleSRV = "Active"
        ' Theater first, then aircraft, one per line.
        ModuleOPER = "DCS: Syria Theater" & Environment.NewLine &     'Register Module Operator Filters
                     "DCS: F-16C Viper"
        ' Each handler overwrites ModuleCHECKBOX, so after this runs it points at this tile's
        ' checkbox.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F16C_FIWOS_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True                      'REGISTER MODULE AS THEATER
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/cd8/q6cogu7n655clmfpg28idi9bsoz8oxix/F-16C_Weasels_Campaign_Ground_Pounder.png"    'Register Module Box Art

        Try
            If CHECK_02 <= 0 Then
                ' SELECTED_BUILDPATH is joined by plain concatenation with a relative path that
                ' starts with a backslash, so it is expected to hold the build's root folder.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-16C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)    'Register Module Icon
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON    'Register Module Icon
            End If
        Catch Ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON        'BACKUP DEFAULT IMAGE IF ANY ISSUE
        End Try

        ' A caption without the marker falls through to the CHECK_01 test.
        If MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then    'DETERMINE INSTALLED MODULE STATUS
            ModuleINT = "INSTALLED"
        Else
            If CHECK_01 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' A right click shows the menu regardless of which action button holds focus, and the
        ' dispatch below still runs afterwards.
        If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Right Then       'SHOW MODULE MENU
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall are enabled only when the chart version is not newer than the
            ' build.
            If CHECK_01 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN, New Drawing.Point(10, 20))

        End If

        ' Needs both conditions; focus alone, from a keyboard for example, does not open the
        ' panel.
        If MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' At most one of the five actions runs, and each works on the campaign data set above in
        ' this handler.
        If MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_F16C_FIWOS_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()

        End If

    End Sub
    ''' <summary>
    ''' Border toggle for the P-51D tile, using the same two theme colors as the other tiles.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_P51D_DE_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_P51D_DE_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_P51D_DE_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_P51D_DE_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_P51D_DE_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_P51D_DE_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

#End Region 'CAMPAIGNS

End Class
