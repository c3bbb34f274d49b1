' Drives three campaign tiles on the main form, plus the highlight checkbox of a fourth. For each
' campaign, a checkbox handler recolors the tile border. An info handler, shared by the tile's
' MouseDown and the Click of its five action buttons, fills the form-wide Module* fields with that
' campaign's text, links, status and icon. It then acts on the input: a right press opens the
' module context menu, a left press on the focused tile opens the info panel, and a focused action
' button runs the matching install, uninstall, manual or store routine. The fields are filled
' first, so the shared state already describes this campaign when the parameterless menu, panel
' and action routines are called.
Imports Newtonsoft.Json
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Net.Sockets
Imports MetroSet_UI
Imports System.ServiceProcess
Imports Microsoft.Win32
Imports System.Management
Imports System.Text.RegularExpressions
Imports System.Data.SqlClient

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared WithEvents so that each Steam button's Click can be named in the Handles clause of
    ''' the matching campaign's info handler below.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM As Button














#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Mirrors the checkbox state on the tile. The main button's border takes the highlight color
    ''' while checked and the normal button text color otherwise.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Checked = True Then

            MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX.Checked = False Then

            MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' One routine serves the tile's MouseDown and the Click of its shop, manuals, uninstall,
    ''' install and Steam buttons. It works out what to do from the mouse button and from which
    ''' control has focus, not from sender.
    ''' </summary>
    Private Sub CPN_DUAL_MAD_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.MouseDown

        ' Both strings are parsed into Version objects so they compare part by part as numbers
        ' rather than as text. A string that does not parse makes the constructor throw before any
        ' shared field is set.
        Dim BUILD_VERSION As New Version(BUILD)

        Dim DCS_MODULE_VERS As New Version(VERSIONS_CHART_CPN_DUAL_MAD_VERS)
        Dim DCS_MODULE As Integer
        ' CompareTo gives a negative, zero or positive number as the campaign version is below,
        ' equal to or above the running build. For example, campaign 1.2 against build 1.3 gives a
        ' negative value, so the campaign counts as usable; campaign 1.4 against the same build
        ' gives a positive value, meaning an update is required.
        DCS_MODULE = DCS_MODULE_VERS.CompareTo(BUILD_VERSION)

        ModuleNAME = "Mutually Assured Destruction (SA342 / UH-1H)"
        ModuleDEV = "Stone Sky"
        ModuleID = " STONE_SKY_MAD_campaign"

        ModulePDFPATH = "\Mods\campaigns\MAD\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mad_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1941330/DCS_MAD_Campaign_by_Stone_Sky/"
        ModuleVID = "https://vimeo.com/690996705"
        ' The release line is built from the version chart entries, so it follows the chart
        ' without edits here.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_DUAL_MAD_DATE & " | Version: " & VERSIONS_CHART_CPN_DUAL_MAD_VERS

        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The principle of deterrence founded on the notion that a nuclear attack by one superpower would be met with and overwhelming nuclear retaliation such as that both the attacker and the defender would be annihilated. As a result, both sides are guaranteed to be annihilated." + Environment.NewLine + Environment.NewLine + "This would create such losses in both population and industrial capacity that society would cease to exist. MAD UH-1 or SA-342 This campaign will convey a gripping story about a PMC pilot named Anton Orlovskii."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: SA-342 Gazelle or DCS: UH01H Huey"

        ' Points the shared checkbox reference at this campaign's checkbox, replacing whichever
        ' tile set it last.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_DUAL_MAD_CHECKBOX

        ' Each of the three campaign handlers here sets this shared flag to True.
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/0a2/wd0i67chjs11x37fdpcok2nd0zd4ul4n/dcs-world-mad-campaign.jpg"
        ' This tile always takes the default icon. The other two campaigns first try an aircraft
        ' icon from the selected build.
        ModuleICN = My.Resources.ED_DEFAULT_ICON

        ' The installed marker in the tile text takes precedence over the version check, so an
        ' installed campaign reads INSTALLED even when its version is above the build. Only
        ' without the marker does the comparison choose between available and update required.
        If MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Text.Contains("• INSTALLED") Then

            ModuleINT = "INSTALLED"

        ElseIf DCS_MODULE <= 0 Then

            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

        Else

            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

        End If

        ' On a right press, the trailer entry is relabeled for this campaign's video host and the
        ' module menu opens at offset (10, 20) from the tile's top-left corner.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall are enabled together, and only when the campaign version does
            ' not exceed the build. This is the same test that yields the available status above.
            If DCS_MODULE <= 0 Then

                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

            Else

                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False

            End If

            ' Appends rather than replaces, so the log keeps a running history, each entry
            ' prefixed with date, time and category.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN, New Point(10, 20))

        End If

        ' Needs both a left press and focus on the tile. A Click that came from an action button
        ' goes through the action dispatch instead.
        If MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then

            MODULE_INFO_PANEL_OPEN()

        End If

        ' Picks the action by which of the five buttons holds focus. The ElseIf chain runs at most
        ' one routine, and runs none when no action button is focused.
        If MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_DUAL_MAD_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub

#Enable Warning BC42105 ' Function doesn't return a value on all code paths

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Same border rule as the first checkbox handler, applied to the Harrier campaign tile.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Checked = True Then

            MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX.Checked = False Then

            MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Same flow as the first campaign handler, plus a second version check that decides whether
    ''' the tile icon is read from the installed aircraft.
    ''' </summary>
    Private Sub CPN_AV8B_OHF_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.MouseDown

        Dim BUILD_VERSION As New Version(BUILD)

        Dim DCS_MODULE_VERS As New Version(VERSIONS_CHART_CPN_AV8B_OHF_VERS)
        Dim DCS_MODULE As Integer
        DCS_MODULE = DCS_MODULE_VERS.CompareTo(BUILD_VERSION)

        ' The aircraft version that the icon depends on starts as the newer chart entry. It falls
        ' back to the older entry when the build is not flagged as the newer edition.
        Dim DCS_REQ_VERS1 As New Version(VERSIONS_CHART_JETS_DCS_AV8B_20_VERS)

        If DCS_WORLD_EDGE4_VERSION = False Then

            DCS_REQ_VERS1 = New Version(VERSIONS_CHART_JETS_DCS_AV8B_15_VERS)

        End If

        Dim DCS_REQ_VERS11 As Integer
        ' A non-positive result means the required aircraft version is at or below the build,
        ' which is the condition for trying the aircraft's icon file.
        DCS_REQ_VERS11 = DCS_REQ_VERS1.CompareTo(BUILD_VERSION)

        ModuleNAME = "Operation Hormuz Freedom"
        ModuleDEV = "SorelRo"
        ModuleID = " SORELRO_AV-8B_HORMUZ_FREEDOM_campaign"

        ModulePDFPATH = "\Mods\campaigns\AV-8B Hormuz Freedom\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/av-8b_hormuz_freedom_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1941331/DCS_AV8B_Hormuz_Freedom_Campaign_by_SorelRo/"
        ModuleVID = "https://www.youtube.com/watch?v=GElFN6BIJbo"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_AV8B_OHF_DATE & " | Version: " & VERSIONS_CHART_CPN_AV8B_OHF_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Operation Hormuz Freedom is a fictional story-based campaign that will test your skill in using the AV-8B Harrier in a variety of missions while you operate with the VMA-513 ""The Flying Nightmares"", on board LHA-1 Tarawa as part of a carrier group." + Environment.NewLine + Environment.NewLine + "You are tasked to enforce the freedom of the high seas act and allow naval traffic through the Strait of Hormuz and protect the states in the Persian Gulf from any aggression from the Islamic Republic of Iran." + Environment.NewLine + Environment.NewLine + "The states in the Persian Gulf are not allowing any military operations out of the US bases in the Persian Gulf, however, AWACS and re-fueling flights are still allowed to operate. US Navy and US Marines will have to carry the load without any support from the US Airforce."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine & "DCS: AV-8B Harrier II"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_AV8B_OHF_CHECKBOX

        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/f3d/ztfzo8xm3bk4ampvwexk7zpd5vyuk7dd/dcs-world-av-8b-hormuz-freedom-campaign.jpg"

        ' Any failure while loading, such as a missing or unreadable icon file, lands in the Catch
        ' and yields the default icon. Every path through this block therefore leaves ModuleICN
        ' set.
        Try

            If DCS_REQ_VERS11 <= 0 Then

                ' The file image is copied into a new Bitmap and then disposed by Using.
                ' Image.FromFile keeps the file locked for as long as that image lives, while the
                ' copy holds no such lock.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AV8BNA\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using

            Else

                ModuleICN = My.Resources.ED_DEFAULT_ICON

            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' Same precedence as the first handler: the installed marker in the tile text overrides
        ' the version comparison.
        If MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Text.Contains("• INSTALLED") Then

            ModuleINT = "INSTALLED"

        ElseIf DCS_MODULE <= 0 Then

            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

        Else

            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' The trailer entry names YouTube here, while the first campaign's tile names Vimeo.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            If DCS_MODULE <= 0 Then

                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

            Else

                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False

            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to this tile's main button, so it appears beside the tile that
            ' was pressed.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN, New Point(10, 20))

        End If

        If MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then

            MODULE_INFO_PANEL_OPEN()

        End If

        If MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_AV8B_OHF_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Same border rule, applied to the A-10C campaign tile.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Checked = True Then

            MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX.Checked = False Then

            MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Same flow as the Harrier handler, except the aircraft version comes from a single chart
    ''' entry with no edition fallback.
    ''' </summary>
    Private Sub CPN_A10C_OAS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.MouseDown

        Dim BUILD_VERSION As New Version(BUILD)

        Dim DCS_MODULE_VERS As New Version(VERSIONS_CHART_CPN_A10C_OAS_VERS)
        Dim DCS_MODULE As Integer
        DCS_MODULE = DCS_MODULE_VERS.CompareTo(BUILD_VERSION)

        Dim DCS_REQ_VERS1 As New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        Dim DCS_REQ_VERS11 As Integer
        ' Negative or zero means the build is at least the required aircraft version, which
        ' enables the attempt to load the aircraft icon below.
        DCS_REQ_VERS11 = DCS_REQ_VERS1.CompareTo(BUILD_VERSION)

        ModuleNAME = "Operation Agile Spear"
        ModuleDEV = "Combat King Sims"
        ModuleID = " COMBAT_KING_SIMULATIONS_A-10C_OPERATION_AGILE_SPEAR_campaign"

        ModulePDFPATH = "\Mods\campaigns\A-10C Operation Agile Spear\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_operation_agile_spear_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1952280/DCS_A10C_Operation_Agile_Spear_Campaign_by_Combat_King_Simulations/"
        ModuleVID = "https://www.youtube.com/watch?v=OIFz4ERJ2co"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_OAS_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_OAS_VERS

        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "n a surprise move, Russia has, again, invaded Georgia and the United Nations is unable or unwilling to provide even the most basic military response to this attack. Initially, only the United States commits a small but highly effective force of A-10C Warthogs to help defend its Black Sea ally." + Environment.NewLine + Environment.NewLine + "You are Major ""Took"" Key, a Flight Lead and Instructor Pilot assigned to the 74th Fighter Squadron, Moody Air Force Base, Ga, who will lead the military response against the invading Russians." + Environment.NewLine + Environment.NewLine + "Operation Agile Spear is a 16-mission, single player, story-driven campaign that will test you and your aircraft to the limit. Do you have what it takes to repel the invading Russian Army? Download Operation Agile Spear and find out."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ModuleOPER = "DCS: Caucasus Theater" & Environment.NewLine & "DCS: A-10C Warthog or DCS A-10C II Tank Killer"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_OAS_CHECKBOX

        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/2e8/urmxguxmc4tntxq9idiavkr3g2x0h3o1/dcs-world-a-10c-operation-agile-spear-campaign.jpg"

        Try

            If DCS_REQ_VERS11 <= 0 Then

                ' Reads the icon from the A-10C aircraft folder under the selected build, with the
                ' same copy-then-release pattern as the Harrier tile.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using

            Else

                ModuleICN = My.Resources.ED_DEFAULT_ICON

            End If

        Catch ex As Exception

            ' A failed load falls back to the bundled default icon, matching the branch taken when
            ' the version check fails.
            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        If MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then

            ModuleINT = "INSTALLED"

        ElseIf DCS_MODULE <= 0 Then

            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

        Else

            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall enabling again follows only the campaign-versus-build
            ' comparison, not the installed marker.
            If DCS_MODULE <= 0 Then

                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

            Else

                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False

            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN, New Point(10, 20))

        End If

        If MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then

            MODULE_INFO_PANEL_OPEN()

        End If

        ' Dispatch order matches the other handlers. Only the first focused button in the chain
        ' triggers its routine.
        If MODULES_CAMPAIGNS_A10C_OAS_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_A10C_OAS_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_A10C_OAS_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_A10C_OAS_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_A10C_OAS_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Same border rule, applied to the tile whose main button is
    ''' MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F14_OSW_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Checked = True Then

            MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_CAMPAIGNS_F14_OSW_CHECKBOX.Checked = False Then

            MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

End Class
