' Handles the tiles for three campaigns and the border highlight of their checkboxes. Each
' campaign handler parses the selected build and chart versions. It then writes that campaign's
' text, links, icon and install state into the form's shared Module* fields. Only after that does
' it show the shared right-click menu, open the info panel or call one of the install, uninstall,
' manual and store routines. Because the fields are shared, whichever handler ran last decides
' what they hold. The installed state is read from the main button's caption, while the versions
' decide availability and whether an icon is read from the build folder.
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared WithEvents so that the Spitfire handler's Handles clause can bind to this button's
    ''' Click event.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM As Button
    ''' <summary>
    ''' Declared WithEvents so that the F-14 handler's Handles clause can bind to this button's
    ''' Click event.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM As Button

    '' // MODULE VARIABLES - LOADS DCS ASSETS NAME & INSTALL STATUS

    '' // COMPARE VERSION VARIABLES

    Private Sub CPN_F14B_OSW_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.Click

        ' BUILD and the chart version are parsed on every click, so each must hold a version
        ' string with at least a major and a minor part. A missing or malformed value throws here,
        ' before any module field is set.
        Dim VERSIONScompare = New Version(BUILD)
        ' Only the campaign version decides availability and the menu items. The aircraft version
        ' parsed below is used only for the icon.
        Dim VERSIONScompare2 = New Version(VERSIONS_CHART_CPN_F14B_OSW_VERS)
        ' The result is at most zero when the campaign's required version is at or below the
        ' installed build. For example, campaign "2.7.10" against build "2.7.12" gives -1. Parts
        ' that are left out count as lower, so "2.7" against "2.7.0" also gives -1.
        Dim VERSIONSresult = VERSIONScompare2.CompareTo(VERSIONScompare)

        ' An unparsable aircraft chart value also throws here and stops the whole handler, even
        ' though this value only affects the icon.
        Dim VERSIONScompare01 = New Version(VERSIONS_CHART_JETS_DCS_F14B_VERS)
        ' The same test against the F-14 module version decides whether its skin icon should exist
        ' under the build folder.
        Dim VERSIONSresult01 = VERSIONScompare01.CompareTo(VERSIONScompare)

        '' // MODULE INFORMATION
        ModuleNAME = "Operation Sandworm"
        ModuleDEV = "Sandman Sims"
        ' The identifier begins with a space, as do the identifiers in the other two campaign
        ' handlers here.
        ModuleID = " SANDMAN_SIMULATIONS_F-14B_OPERATION_SANDWORM_campaign"
        ' A relative path with a leading backslash, in the same form as the icon paths that are
        ' appended to SELECTED_BUILDPATH below.
        ModulePDFPATH = "\Mods\campaigns\F-14B Operation Sandworm\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-14b_operation_sandworm_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1961240/DCS_F14B_Operation_Sandworm_Campaign_by_Sandman_Simulations/"
        ' A YouTube address, which matches the "Youtube Video" caption set on a right press.
        ModuleVID = "https://www.youtube.com/watch?v=X-0exigb0oM"
        ' Built from the chart values. An unset date or version leaves its label with nothing
        ' after it.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F14B_OSW_DATE & " | Version: " & VERSIONS_CHART_CPN_F14B_OSW_VERS
        ' Three pipe-separated parts: series, content type and era.
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ' Two NewLine values in a row leave one blank line between the two paragraphs.
        ModuleSUM = "It is the year 1998. Tension is building up in the Persian Gulf region. Violations of human rights, demonstrations terminated by the military and executions of political prisoners in Iran have led to financial sanctions set by United States and European Union. Iran has responded with airspace violations and disruptions of commercial shipping. Diplomats are doing their best but the Gulf states and the World are afraid of war." & Environment.NewLine & Environment.NewLine &
        "Carrier USS Theodore Roosevelt with Air Wing Nine onboard has been sent to the region to prevent the situation slipping into open war. Welcome to Operation Sandworm!"
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Each required product goes on its own line, three for this campaign.
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine &
        "DCS: Super Carrier" & Environment.NewLine &
        "DCS: F-14 Tomcat"
        ' Holds the checkbox control itself, not its checked state.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F14_OSW_CHECKBOX
        ' Each of the three campaign handlers in this file sets this True.
        THEATER_CAMPAIGN_MODULE = True

        ' Stored only as an address. Nothing in this handler fetches the image.
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/379/hrpuiybx2vokvkr7zswvfohja5v178bg/dcs-world-f-14b-operation-sandworm-campaign.jpg"

        Try
            ' A missing or unreadable icon file makes Image.FromFile throw. The catch falls back
            ' to the bundled default, so the panel always gets an icon.
            If VERSIONSresult01 <= 0 Then
                ' Image.FromFile keeps the file open until the image is disposed. Copying into a
                ' new Bitmap lets the Using block release the file while ModuleICN keeps the copy.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F14\Skins\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ' Chosen when the F-14 version is newer than the build. For example, F-14 "2.9"
                ' against build "2.8.3" gives 1.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any exception from reading or copying the icon lands here, not only a missing file.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        '' // MODULE INSTALLED CONDITIONS
        If MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The caption test runs first, so an installed campaign reads INSTALLED even when its
            ' chart version is newer than the build.
            ModuleINT = "INSTALLED"
        ElseIf VERSIONSresult <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ' Reached only when the caption has no marker and the campaign is newer than the
            ' build. For example, campaign "2.9.1" against build "2.8" gives 1.
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        '' // MODULE RIGHT CLICK OPTION MENU
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The menu is shared by every campaign, so its trailer caption is rewritten for this
            ' campaign on each right press.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall are both gated on the build check alone, regardless of the
            ' installed state.
            If VERSIONSresult <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log line is prefixed with date, time and app category, and no separators are
            ' added between them here.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The point is relative to the main button, so the menu opens just inside its top-left
            ' corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN, New Point(10, 20))
        End If

        '' // MODULE MAIN INFO BUTTON DISLAY MODULE INFO
        If MODULES_CAMPAIGNS_F14_OSW_BUTTON_MAIN.Focused = True Then
            ' A right press fails this test, so the menu opens without the panel.
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                ' A left MouseDown while the main button lacks focus opens nothing here.
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        '' // MODULE INSTALL UNINSTALL MANUAL SHOP STEAM
        If MODULES_CAMPAIGNS_F14_OSW_BUTTON_INSTALL.Focused = True Then
            ' All six controls feed this handler, so the focused button picks the action, and only
            ' the first focused one in this chain runs. When the main button holds focus, none of
            ' these branches runs.
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F14_OSW_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F14_OSW_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F14_OSW_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F14_OSW_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' The checkbox state only changes the main button border: highlighted when checked, theme text
    ''' colour when not.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as the F-14 handler above, with the Spitfire campaign, its aircraft
    ''' version and its own buttons.
    ''' </summary>
    Private Sub CPN_SPIT_BWBW_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.Click

        ' BUILD is parsed fresh on each press. An empty or malformed value throws here, and the
        ' handler stops before any field changes.
        Dim VERSIONScompare = New Version(BUILD)
        Dim VERSIONScompare2 = New Version(VERSIONS_CHART_CPN_SPIT_BWBW_VERS)
        Dim VERSIONSresult = VERSIONScompare2.CompareTo(VERSIONScompare)

        ' The Spitfire icon check uses the 2.0 chart version, or the 1.5 chart version when
        ' DCS_WORLD_EDGE4_VERSION is False.
        Dim VERSIONScompare51 = New Version(VERSIONS_CHART_PROPELLER_DCS_SPIT_20_VERS)
        If DCS_WORLD_EDGE4_VERSION = False Then
            ' For example, with the flag False and a 1.5 chart value of "2.5.6", the icon is read
            ' only when the build is 2.5.6 or later.
            VERSIONScompare51 = New Version(VERSIONS_CHART_PROPELLER_DCS_SPIT_15_VERS)
        End If
        Dim VERSIONSresult51 = VERSIONScompare51.CompareTo(VERSIONScompare)

        '' // MODULE INFORMATION
        ModuleNAME = "Beware! Beware!"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_SPITFIRE_BEWARE_BEWARE_campaign"
        ModulePDFPATH = "\Mods\campaigns\Spitfire Beware! Beware!\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/spitfire_beware_beware_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2004130/DCS_Spitfire_Beware_Beware_Campaign_by_Reflected_Sims/"
        ModuleVID = "https://www.youtube.com/watch?v=UWkobUc61r0"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_SPIT_BWBW_DATE & " | Version: " & VERSIONS_CHART_CPN_SPIT_BWBW_VERS
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ' This text is a single paragraph, so no NewLine breaks are added.
        ModuleSUM = "During the winter of 1942-43, the air battle raging in the skies over Europe was at its fiercest. The Focke Wulfs and Messerschmitts flown by the Luftwaffe’s ’experten’ proved to be more than a worthy foe for the RAF’s new Spitfire Mk.IX-s. The air supremacy of the Allies was still just a distant dream. In the thickest of this battle stood the Biggin Hill Wing with 611 (West Lancashire) and 340 (Ile de France) Squadrons. As a result of thorough research in the national archives, squadron records and combat reports, Reflected Simulations managed to recreate 14 of these sorties down to the smallest details. Come, join 611 Squadron at the height of the air war over Europe, and experience what it was like to be a fighter pilot in the RAF in the most realistic way that it’s ever been possible in a simulator."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Three required products, one per line.
        ModuleOPER = "DCS: The Channel Theater" & Environment.NewLine &
        "DCS: WWII Assets Pack" & Environment.NewLine &
        "DCS: Spitfire LF Mk. IX"
        ' Replaces the checkbox stored by whichever campaign handler ran before.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_SPIT_BWBW_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/eb1/jcpy14ul1c2f0ggbe9g02l9jtskatvoc/dcs-world-spitfire-beware-beware-campaign.jpg"

        Try
            If VERSIONSresult51 <= 0 Then
                ' The Spitfire icon sits under skin folder 1. The same path is tried whichever
                ' chart version passed the gate.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\SpitfireLFMkIX\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        '' // MODULE INSTALLED CONDITIONS
        If MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' As in the F-14 handler, the caption marker outranks the version check.
            ModuleINT = "INSTALLED"
        ElseIf VERSIONSresult <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        '' // MODULE RIGHT CLICK OPTION MENU
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VERSIONSresult <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Opens at 10,20 pixels from the Spitfire main button's top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN, New Point(10, 20))
        End If

        '' // MODULE MAIN INFO BUTTON DISLAY MODULE INFO
        If MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        '' // MODULE INSTALL UNINSTALL MANUAL SHOP STEAM
        If MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_INSTALL.Focused = True Then
            ' Only one action runs per event, chosen by which button holds focus.
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_SPIT_BWBW_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Applies the same highlight rule as the Spitfire checkbox to the JF-17 main button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as the F-14 handler, except that no chart aircraft version gates the
    ''' icon.
    ''' </summary>
    Private Sub CPN_JF17_MAD_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.Click

        ' The campaign comparison drives the install state and the menu items, exactly as in the
        ' other handlers.
        Dim VERSIONScompare = New Version(BUILD)
        Dim VERSIONScompare2 = New Version(VERSIONS_CHART_CPN_JF17_MAD_VERS)
        Dim VERSIONSresult = VERSIONScompare2.CompareTo(VERSIONScompare)

        ' An empty Version is 0.0, which is at or below any build. The icon load is therefore
        ' always tried, and only the catch can select the default.
        Dim VERSIONScompare51 = New Version()
        Dim VERSIONSresult51 = VERSIONScompare51.CompareTo(VERSIONScompare)

        '' // MODULE INFORMATION
        ModuleNAME = "Mutually Assured Destruction (JF-17)"
        ModuleDEV = "Stone Sky"
        ModuleID = " STONE_SKY_MAD_JF17_THUNDER_campaign"
        ModulePDFPATH = "\Mods\campaigns\MAD JF-17 Thunder\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mad_jf-17_thunder_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2019580/DCS_MAD_JF17_Thunder_Campaign_by_Stone_Sky/"
        ' A Vimeo address, which is why the right-press caption below names Vimeo rather than
        ' YouTube.
        ModuleVID = "https://vimeo.com/713185365"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_JF17_MAD_DATE & " | Version: " & VERSIONS_CHART_CPN_JF17_MAD_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ' Three paragraphs, separated by blank lines made from paired NewLine values.
        ModuleSUM = "This campaign guides the player through a gripping storyline about a PMC pilot named Vitalii Gerasimov. You will take part in a series of campaigns called MAD Mutually assured Destruction." & Environment.NewLine & Environment.NewLine &
        "The USA has strengthened its military forces in the region, Iran is embroiled in a civil war but it continues to protect its interests in the Persian Gulf. Maritime traffic in the Strait of Hormuz is at a standstill and every day hostile sides enforce security protecting their oil tankers from enemy sabotage. Intelligence that Iran still possesses nuclear weapons has added fuel to the fire." & Environment.NewLine & Environment.NewLine &
        "The private military company RSCS arrives in Abu Dhabi for an international military forum to receive several lucrative contracts."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Two required products for this campaign, one per line.
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine &
        "DCS: JF-17 Thunder"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_JF17_MAD_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/bec/yajxq6xehwt6lpej4uqg5yv0nnnuwxr0/dcs-world-mad-jf-17-thunder-campaign.jpg"

        Try
            If VERSIONSresult51 <= 0 Then
                ' Because the gate above always passes, this file read runs on every press, and a
                ' missing file is handled by the catch.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\JF-17\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        '' // MODULE INSTALLED CONDITIONS
        If MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf VERSIONSresult <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        '' // MODULE RIGHT CLICK OPTION MENU
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' This campaign's trailer link is on Vimeo, so the menu label differs from the other
            ' campaigns.
            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"
            If VERSIONSresult <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Opens at the same 10,20 offset, measured from the JF-17 main button.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN, New Point(10, 20))
        End If

        '' // MODULE MAIN INFO BUTTON DISLAY MODULE INFO
        If MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        '' // MODULE INSTALL UNINSTALL MANUAL SHOP STEAM
        If MODULES_CAMPAIGNS_JF17_MAD_BUTTON_INSTALL.Focused = True Then
            ' This is the same focus chain as in the other handlers: the first focused button's
            ' action runs and the rest are skipped.
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_JF17_MAD_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_JF17_MAD_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_JF17_MAD_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_JF17_MAD_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Applies the same highlight rule to the F18C_RODF main button: the highlight colour when
    ''' checked, the button text colour when not.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
End Class
