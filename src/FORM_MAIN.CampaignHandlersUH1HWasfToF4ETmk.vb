' Handles the campaign cards for two UH-1H campaigns and one F-4E campaign, plus the border
' highlight for an F-16C campaign checkbox. Each card handler first parses the build version and
' two chart versions. It then fills the form's shared Module* fields with that campaign's texts,
' links, icon and install status, and finally acts on the event. A right mouse press opens the
' module menu, a left press on the focused main button opens the info panel, and a click on an
' action button runs the matching install, uninstall, manual or store routine. Every card shares
' the Module* fields, so each event rewrites them before any of those routines run. The checkbox
' handlers only recolor the matching main button's border.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm


#Region "DCS: Rotary Wing Aircraft : Helicopters"

    ''' <summary>
    ''' Wired to the Click events of the five action buttons and to the MouseDown event of the main
    ''' card button. For a click e arrives as plain EventArgs, and for the press it carries mouse
    ''' data, so the branches below test both the mouse button and which control holds focus.
    ''' </summary>
    Private Sub CPN_UH1H_WASF_MODULE_INFO(sender As Object, e As EventArgs) Handles _
        MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.MouseDown
        ' BUILD and the chart version strings must parse as System.Version, with two to four
        ' numeric parts, or the constructor throws. These parses run before the Try below, so its
        ' icon fallback does not apply to them.
        Dim BUILD_COMPARE As New Version(BUILD)
        Dim VERSIONS_CHART_CPN_UH1H_WASF_COMPARE As New Version(VERSIONS_CHART_CPN_UH1H_WASF_VERS)
        ' CompareTo is negative, zero or positive as the chart version is older than, equal to or
        ' newer than the build. For example, chart 2.9.5 against build 2.9.6 gives a negative
        ' value, so the checks below treat <= 0 as supported by the build and anything above as
        ' needing a newer build.
        Dim VERSIONS_CHART_CPN_UH1H_WASF_CHECK As Integer = VERSIONS_CHART_CPN_UH1H_WASF_COMPARE.CompareTo(BUILD_COMPARE)
        Dim VERSIONS_CHART_ROTARYWING_DCS_UH1H_COMPARE As New Version(VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS)
        ' This second comparison uses the UH-1H aircraft entry, not the campaign entry, and it
        ' only decides whether the aircraft's icon is read from the install.
        Dim VERSIONS_CHART_ROTARYWING_DCS_UH1H_CHECK As Integer = VERSIONS_CHART_ROTARYWING_DCS_UH1H_COMPARE.CompareTo(BUILD_COMPARE)
        '======================== MODULE PANEL ========================================================================>
        ModuleNAME = "Worlds Apart : Storm Front"
        ModuleDEV = "Low Level Heaven Mission Development"
        ModuleID = " LOW-LEVEL-HEAVEN_UH-1H_WORLDS_APART_STORMFRONT_campaign"
        ModulePDFPATH = "\Mods\campaigns\UH-1H Worlds Apart Stormfront\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_worlds_apart_stormfront_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2982420/DCS_UH1H_Worlds_Apart_Stormfront_Campaign_by_Low_Level_Heaven/"
        ModuleVID = "https://www.youtube.com/watch?v=8mTV77uK41k"
        ' The release line is built from the chart's date and version fields, so the version shown
        ' is the same string that drove the campaign comparison above.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_UH1H_WASF_DATE & " | Version: " & VERSIONS_CHART_CPN_UH1H_WASF_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Storm Front is a story-driven campaign that follows the story of Spring 2025. As in the first part of the Worlds Apart series, you find yourself in the role of a german Bell UH-1 helicropter pilot server in the squadron ""Wolf Pack"", a german army unit (Herres Flieger)." & Environment.NewLine & Environment.NewLine & "Toward the middle of the year, the security situation in the world continued to deteriorate. The three superpowers continue to negotiate with each other but remain on an aggressive cource. Although you and your colleagues achieved great success at the beginning of the year, and the situation has calmed down, especially in the south of Goergia around Batumi, the overall condition remains tense."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: UH-1H Huey"
        ' Keeps a reference to this card's checkbox control itself, not its checked state, in the
        ' shared field alongside the texts above.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_UH1H_WASF_CHECKBOX
        '==============================================================================================================>
        THEATER_CAMPAIGN_MODULE = True
        '==============================================================================================================>
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/f20/36g9rxkp3aluh9a9n0xkc9rdm4p34jkd/dcs-uh-1h-worlds-apart-stormfront-campaign.jpg"
        '==============================================================================================================>
        Try
            ' The installed icon is read only when the build is at least the aircraft's chart
            ' version. A newer chart version skips the file and uses the bundled default.
            If VERSIONS_CHART_ROTARYWING_DCS_UH1H_CHECK <= 0 Then
                ' Image.FromFile keeps the file open until the image is disposed. The image is
                ' therefore copied into a new Bitmap and the original is released by Using, so
                ' ModuleICN holds an independent copy and the icon file stays free.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Uh-1H\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any failure while reading the icon, such as a missing file or an unreadable image,
            ' falls back to the same bundled default, so ModuleICN is assigned on every path
            ' through this block.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        '==============================================================================================================>
        If MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' Install status is read from the main button's caption, and text containing "•
            ' INSTALLED" wins regardless of versions.
            ModuleINT = "INSTALLED"
        Else
            ' When the caption shows no install, the campaign comparison picks the text. For
            ' example, a chart version of 2.9.7 against build 2.9.6 is positive and gives the
            ' update-required text.
            If VERSIONS_CHART_CPN_UH1H_WASF_CHECK <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        '==============================================================================================================>
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' On a right press, the trailer item is retitled with this campaign's name. Install
            ' and Uninstall are enabled only when the campaign's chart version is not newer than
            ' the build. The menu is shared by every card, so both items are set either way and no
            ' state carries over from the previous card.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VERSIONS_CHART_CPN_UH1H_WASF_CHECK <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' Writes the menu opening to the home log with the date, time and category prefixes
            ' before the menu appears.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu pops up 10 pixels right and 20 pixels down from the main button's top-left
            ' corner, in that button's own coordinates.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        '==============================================================================================================>
        If MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            ' The info panel opens only for a left press while the main button has focus. A right
            ' press never reaches it, and clicks on action buttons fail the focus test on the main
            ' button.
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The action is picked by which button holds focus, not by sender. The chain is exclusive,
        ' so at most one routine runs per event, tested in the order install, uninstall, manual,
        ' ED store, Steam.
        If MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_UH1H_WASF_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Recolors the card's main button border to the highlight color when the checkbox is checked
    ''' and back to the button text color when it is cleared. The two tests cover both Boolean
    ''' states, so each change lands in exactly one branch.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the Worlds Apart handler, using this campaign's chart entries, texts and
    ''' controls. It checks the same UH-1H aircraft entry and loads the same UH-1H skin icon path,
    ''' so both UH-1H campaigns show the same icon.
    ''' </summary>
    Private Sub CPN_UH1H_PKL_MODULE_INFO(sender As Object, e As EventArgs) Handles _
        MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.MouseDown
        Dim BUILD_COMPARE As New Version(BUILD)
        Dim VERSIONS_CHART_CPN_UH1H_PKL_COMPARE As New Version(VERSIONS_CHART_CPN_UH1H_PKL_VERS)
        Dim VERSIONS_CHART_CPN_UH1H_PKL_CHECK As Integer = VERSIONS_CHART_CPN_UH1H_PKL_COMPARE.CompareTo(BUILD_COMPARE)
        Dim VERSIONS_CHART_ROTARYWING_DCS_UH1H_COMPARE As New Version(VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS)
        Dim VERSIONS_CHART_ROTARYWING_DCS_UH1H_CHECK As Integer = VERSIONS_CHART_ROTARYWING_DCS_UH1H_COMPARE.CompareTo(BUILD_COMPARE)
        '======================== MODULE PANEL ========================================================================>
        ModuleNAME = "Peacekeeper Lebanon"
        ModuleDEV = "Flying Cyking"
        ModuleID = " FLYING_CYKING_UH-1H_PEACEKEEPER_LEBANON_campaign"
        ModulePDFPATH = "\Mods\campaigns\UH-1H Peacekeeper Lebanon\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_peacekeeper_lebanon_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2982440/DCS_UH1H_Peacekeeper_Lebanon_Campaign_by_Flying_Cyking/"
        ModuleVID = "https://www.youtube.com/watch?v=Qmaa9HZY8YY"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_UH1H_PKL_DATE & " | Version: " & VERSIONS_CHART_CPN_UH1H_PKL_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Lebanon, September 2006. It has been four weeks since the end of the second Lebanon war (July War). UN Forces have been deployed to ensure the ceasefire agreement and stabilize the southern regions of Lebanon." & Environment.NewLine & Environment.NewLine & "Take on the role of Johannes 'Jo' Rein, a pilot assigned to the Bundeswehr UN deployment at Naqoura UNIFIL headquarters. Fly your UH-1 Huey in a series of diverse missions, including resupplies, rescue missions, escorts, maritime support, combat sorties, and special forces exfiltration. Explore the stunning landscapes of southern Lebanon and test your skills in a challenging fictional aftermath environment inspired by the 2006 Lebanon conflict." & Environment.NewLine & Environment.NewLine & "Embark on this thrilling campaign and become a vital part of UNIFIL's mission in Lebanon. Your actions will shape the post-war scenario and make a difference in this volatile region."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Lists the required theater and aircraft one per line. Here the theater is Syria rather
        ' than Caucasus, while the aircraft line matches the other UH-1H card.
        ModuleOPER = "DCS: Syria Theater" & Environment.NewLine & "DCS: UH-1H Huey"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_UH1H_PKL_CHECKBOX
        '==============================================================================================================>
        THEATER_CAMPAIGN_MODULE = True
        '==============================================================================================================>
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/5c8/gonorjblodi3rqt0m85wogkgd3t6g1bo/dcs-uh-1h-peacekeeper-lebanon-campaign.jpg"
        '==============================================================================================================>
        Try
            ' Governed by the UH-1H aircraft comparison, not the campaign one, so the icon can
            ' load even when the campaign itself needs a newer build.
            If VERSIONS_CHART_ROTARYWING_DCS_UH1H_CHECK <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Uh-1H\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        '==============================================================================================================>
        If MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' Reached only when the caption lacks the installed marker. A chart version equal to
            ' the build, such as 2.9.6 against 2.9.6, compares to zero and reads as available.
            If VERSIONS_CHART_CPN_UH1H_PKL_CHECK <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        '==============================================================================================================>
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The menu items are rewritten for this card on each right press, so the title and the
            ' enabled state always reflect the last card pressed.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VERSIONS_CHART_CPN_UH1H_PKL_CHECK <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        '==============================================================================================================>
        If MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Runs only after every Module* field above holds this campaign's values, so the routine
        ' chosen by focus sees the Peacekeeper data and not the previous card's.
        If MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_UH1H_PKL_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

#End Region

#Region "DCS: Jets Aircraft : Fixed Wing"

    ''' <summary>
    ''' Keeps the F-4E card's border in step with its checkbox: the highlight color when checked and
    ''' the button text color when cleared.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNSF4E_TMK_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Follows the same steps as the UH-1H handlers, but the icon check uses the F-4E aircraft
    ''' chart entry and the icon comes from the F-4E skin folder. The Steam button is listed second
    ''' in Handles, which does not change the order of the focus checks below.
    ''' </summary>
    Private Sub CPN_F4E_TMK_MODULE_INFO(sender As Object, e As EventArgs) Handles _
        MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.MouseDown
        Dim BUILD_COMPARE As New Version(BUILD)
        Dim VERSIONS_CHART_CPN_F4E_TMK_COMPARE As New Version(VERSIONS_CHART_CPN_F4E_TMK_VERS)
        Dim VERSIONS_CHART_CPN_F4E_TMK_CHECK As Integer = VERSIONS_CHART_CPN_F4E_TMK_COMPARE.CompareTo(BUILD_COMPARE)
        ' Despite the general jets naming, this comparison reads only the F-4E aircraft version,
        ' and it governs only the icon load.
        Dim VERSIONS_CHART_JETS_COMPARE As New Version(VERSIONS_CHART_JETS_DCS_F4E_VERS)
        Dim VERSIONS_CHART_JETS_CHECK As Integer = VERSIONS_CHART_JETS_COMPARE.CompareTo(BUILD_COMPARE)
        '======================== MODULE PANEL ========================================================================>
        ModuleNAME = "Mig Killers"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_F-4_MIG_KILLERS_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-4 MIG Killers\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-4_mig_killers_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3138190/DCS_F4_MiG_Killers_Campaign_by_Reflected_Simulations/"
        ModuleVID = "https://www.youtube.com/watch?v=DjqhwTgR2YE"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F4E_TMK_DATE & " | Version: " & VERSIONS_CHART_CPN_F4E_TMK_VERS
        ModuleCAT = "DCS Series | Campaign | Post War Era"
        ModuleSUM = "By 1969 the US Navy found themselves losing the battle for the skies over North Vietnam. Their kill ratio fell to a dismal 2 to 1. Based on the results of the famous Ault report a handful of expert aviators put together a graduate level training program to turn things around. They were being challenged to revive their heritage as naval aviators - to learn how to dogfight again." & Environment.NewLine & Environment.NewLine & "Join the very first class of the Topgun course on March 3 1969 and learn how to push your F-4 Phantom to the edge of the envelope and beyond. Practice advanced, real life tactics as you go through this well researched, realistic syllabus." & Environment.NewLine & Environment.NewLine & "Welcome aboard, and welcome to the best five weeks of your flying career. Welcome to Topgun."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Names the training theater and the F-4E aircraft on separate lines, in the same two-line
        ' layout as the helicopter cards.
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: F-4E Phantom II"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F4E_TMK_CHECKBOX
        '==============================================================================================================>
        THEATER_CAMPAIGN_MODULE = True
        '==============================================================================================================>
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/289/lvjej58wotgalkuh9nac3rbrw2sk23y8/dcs-f-4-mig-killers-campaign.jpg.jpg"
        '==============================================================================================================>
        Try
            ' When the F-4E aircraft version is not newer than the build, the icon is copied from
            ' the install's F-4E skin folder. Otherwise, or on any read failure, the bundled
            ' default is used.
            If VERSIONS_CHART_JETS_CHECK <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-4E\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        '==============================================================================================================>
        If MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' The campaign's own comparison, not the aircraft one, decides between the available
            ' and update-required texts when the caption shows no install.
            If VERSIONS_CHART_CPN_F4E_TMK_CHECK <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        '==============================================================================================================>
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and Uninstall are both enabled or both disabled together, following the
            ' campaign comparison only.
            If VERSIONS_CHART_CPN_F4E_TMK_CHECK <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        '==============================================================================================================>
        If MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Only one of these runs, chosen by focus, after the Module* fields above have been
        ' refreshed for the F-4E campaign.
        If MODULES_CAMPAIGNS_F4E_TMK_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F4E_TMK_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F4E_TMK_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F4E_TMK_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F4E_TMK_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

#End Region

#Region "DCS: Jets Aircraft : Fixed Wing (Theater)"

    ''' <summary>
    ''' Only the F-16C card's checkbox highlight is handled here: checked sets the highlight border,
    ''' and unchecked restores the text-color border.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F16C_TDF_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F16C_TDF_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F16C_TDF_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F16C_TDF_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

#End Region

End Class
