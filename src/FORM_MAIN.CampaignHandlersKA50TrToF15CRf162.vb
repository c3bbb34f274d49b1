' Shows details for several campaign entries on the modules tab and runs their actions. Each
' campaign has one info handler, wired to MouseDown on its title label and main button and to
' Click on its action buttons. The handler fills the form-wide Module fields with that campaign's
' details and picks an icon and a status string by comparing chart versions with the local build.
' Then it opens the context menu, the info panel, or the action whose button has focus. The Module
' fields are overwritten on every call, and each handler assigns them before any of those shared
' routines run. The checkbox handlers recolour the matching main button's border to show
' selection.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'THIS SECTION LISTS ALL GLOBAL VARIABLES
    'DEFAULT CLASS\MODULES VARIABLES
    'THEME VARIABLES
    'CLASS VARIABLES
    'MODULE VERSION MOVER VARIABLES
    'VERSIONS LIST VARIABLES
    'THIS SECTION IS ON MAIN MODULES CONTROL FUNCTIONS
    'MODULE CONTROL BUTTON FUNCTIONS ALL ARE LISTED UNDER BELOW IN ABC ORDER
    'KA-50 THE REPUBLIC CAMPAIGN "BS2.X - KA50 - TR"
    Private Sub CPN_KA50_TR_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_KA50_TR_LABEL_TITLE.MouseDown, MODULES_CAMPAIGNS_KA50_TR_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_KA50_TR_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_KA50_TR_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_KA50_TR_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_KA50_TR_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_KA50_TR_BUTTON_STEAM.Click
        ' New Version parses the string into two to four numeric parts and throws on anything
        ' else, including null. These lines sit outside the Try, so a malformed BUILD or chart
        ' string ends the handler before any Module field is assigned.
        Dim LOCAL_SEMVER As New Version(BUILD)
        Dim SELF_SEMVER As New Version(VERSIONS_CHART_CPN_KA50_REP_VERS)
        ' CompareTo is negative when the campaign's chart version is older than the local build,
        ' zero when equal and positive when newer, so SELF_COMPARE <= 0 means the build is recent
        ' enough. Example: chart 2.5.6 against build 2.7.0 gives -1. Chart 2.7.0 against build 2.7
        ' gives 1, because the missing third part counts as -1 and sorts below 0.
        Dim SELF_COMPARE As Integer = SELF_SEMVER.CompareTo(LOCAL_SEMVER)
        Dim PARENT_SEMVER As New Version(VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS)
        ' PARENT_COMPARE applies the same test to the helicopter module's chart version and is
        ' used below only to decide whether the aircraft icon is read from disk.
        Dim PARENT_COMPARE As Integer = PARENT_SEMVER.CompareTo(LOCAL_SEMVER)
        '####################################################
        'Module front end details panel info setup settings.
        '####################################################
        ModuleNAME = "The Republic Campaign"
        ' These fields are form-wide and are all set before the icon, menu and panel code below.
        ' ModuleNAME, set just above, is reused in the trailer caption and the log line.
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " KA50-REPUBLIC_campaign"
        ModulePDFPATH = "\Mods\campaigns\DCS BS2 Republic Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/bs2_republic_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316961/Black_Shark_2_Republic_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=OIzTi0bxyJo"
        ' Joins the chart date and version into one display line: "Release Date: ", the date, " |
        ' Version: ", then the version string as stored.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_KA50_REP_DATE & " | Version: " & VERSIONS_CHART_CPN_KA50_REP_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = """Republic"" Is a hand-crafted campaign that tells the story Of you As a Black Shark attack helicopter pilot. The campaign Is non-linear And has story arcs that branch based On your mission results.The campaign consists Of 15 phases, which include 18 missions Of various types: air support, anti-armor, working with a forward air controller, special operations, including behind enemy lines."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Environment.NewLine puts the two requirements on separate lines of one string.
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: KA-50 Black Shark 2.0 or DCS: KA-50 Black Shark 3.0"
        ' Checkboxes are reference types, so ModuleCHECKBOX points at this campaign's control
        ' itself and later reads see its current Checked state.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_KA50_TR_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/661/DCS-site-cover-700x1000.png"
        Try
            ' The icon file is read only when the parent module's chart version is at or below the
            ' local build. Otherwise the bundled default icon is used and the disk is not touched.
            If PARENT_COMPARE <= 0 Then
                ' Image.FromFile keeps the file locked while the Image lives. Copying into a new
                ' Bitmap and disposing the original at End Using releases that lock while
                ' ModuleICN keeps the pixels. A missing or unreadable file throws into the Catch.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Ka-50\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any failure in loading falls back to the same default icon, so ModuleICN always
            ' holds an image once this block ends.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Install state comes from the main button's caption, not from disk. A caption containing
        ' "• INSTALLED" is reported as installed whatever the version comparison says.
        If MODULES_CAMPAIGNS_KA50_TR_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then
            ModuleINT = "INSTALLED"
        ElseIf SELF_COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        '####################################################
        'Module front end details panel info setup settings.
        '####################################################
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Enabling depends only on the version, not the install state. So on a build older
            ' than the chart version, an installed campaign shows both entries disabled.
            If SELF_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log line is written before the menu appears and names the campaign through
            ' ModuleNAME set above.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' New Point(10, 20) is an offset within the main button's client area, so the menu
            ' opens just inside its top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_KA50_TR_BUTTON_MAIN, New Point(10, 20))
        End If
        ' Focus on the main button, not the sender, gates the panel. The left button must also be
        ' the one reported for this event.
        If MODULES_CAMPAIGNS_KA50_TR_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The action is chosen by which button holds focus, not by sender. A button takes focus
        ' when clicked, so its own Click lands in the matching branch. The action routines then
        ' move focus to the modules tab (the shop and Steam ones only when a page is set), so a
        ' later MouseDown on the title label or main button runs no action again.
        If MODULES_CAMPAIGNS_KA50_TR_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_KA50_TR_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_KA50_TR_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_KA50_TR_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_KA50_TR_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        Else
        End If
    End Sub
    'A-10C "THE ENEMY WITHIN" CAMPAIGN "BD2.X - A10C - TEW"
    Private Sub MODULES_CAMPAIGNS_A10C_TEW_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_TEW_CHECKBOX.CheckedChanged
        ' The border mirrors the checkbox: the highlight colour when checked, the normal button
        ' text colour when cleared. The two branches cover both values of Checked.
        If MODULES_CAMPAIGNS_A10C_TEW_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_A10C_TEW_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    Private Sub CPN_A10C_TEW_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_TEW_LABEL_TITLE.MouseDown, MODULES_CAMPAIGNS_A10C_TEW_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_A10C_TEW_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_TEW_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_TEW_BUTTON_STEAM.Click
        ' Same version setup as the KA-50 handler, plus one more comparison: OTHER is the chart
        ' version of the v3 replacement campaign.
        Dim LOCAL_SEMVER As New Version(BUILD)
        Dim SELF_SEMVER As New Version(VERSIONS_CHART_CPN_A10C_TEW_VERS)
        Dim SELF_COMPARE As Integer = SELF_SEMVER.CompareTo(LOCAL_SEMVER)
        Dim OTHER_SEMVER As New Version(VERSIONS_CHART_CPN_A10C_EWCv3_VERS)
        ' OTHER_COMPARE <= 0 means the local build already reaches the v3 release. That test takes
        ' priority in both the status text and the menu below.
        Dim OTHER_COMPARE As Integer = OTHER_SEMVER.CompareTo(LOCAL_SEMVER)
        Dim PARENT_SEMVER As New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        Dim PARENT_COMPARE As Integer = PARENT_SEMVER.CompareTo(LOCAL_SEMVER)
        '####################################################
        'Module front end details panel info setup settings.
        '####################################################
        ModuleNAME = "The Enemy Within Campaign"
        ModuleDEV = "Baltic Dragon"
        ModuleID = " BALTICDRAGON_A10C_ENEMY_WITHIN_campaign"
        ModulePDFPATH = "\Mods\campaigns\A-10C The Enemy Within Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_enemy_within_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1061310/DCS_A10C_Warthog__The_Enemy_Within_30_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=RgzjBz6SWtA"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_TEW_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_TEW_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The Enemy Within is a story - driven campaign that puts you in cockpit of an A-10C Warthog, sent as a part of small US detachment to Georgia in order to help contain a growing threat from a terrorist organisation calling itself the ""Caucasus Liberation Army"" (CLA). As the story unfolds, you will be faced with a variety of challenges, including close air support, precision strikes, combat search and rescue, anti-ship strikes and even air to air combat. Striving to be as realistic as possible, the units featured in the campaign are based on their real-life counterparts. It also uses a sophisticated radio control system, meaning that you have to tune your on-board radios to the correct frequency to be able to hear more than 670 voiceovers included in the campaign. There are also over 80 pages on FRAGOs (fragmentary orders, based on the ones used by US Air Force), 50 pages of briefings and 40 maps and recon photos designed to help you successfully finish all the 21 missions."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: A-10C Warthog"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_TEW_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/925/The_Enemy_Within_Final_1000x700.jpg"
        Try
            If PARENT_COMPARE <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The choice has two levels: the caption first, then the v3 test. Example: v3 chart 2.8.0
        ' with build 2.9.0 gives "INSTALLED / DEPRECIATED" when the caption says installed.
        ' Without the caption it gives the discontinued text, even if this campaign's own version
        ' would allow a download.
        If MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then
            If OTHER_COMPARE <= 0 Then
                ModuleINT = "INSTALLED / DEPRECIATED"
            Else
                ModuleINT = "INSTALLED"
            End If
        Else
            ' The v3 test runs before SELF_COMPARE, so once the replacement is reachable this
            ' campaign is never shown as available for download.
            If OTHER_COMPARE <= 0 Then
                ModuleINT = "NOT INSTALLED | DISCONTINUED / REPLACED BY THE ENEMY WITHIN v3.0"
            ElseIf SELF_COMPARE <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        '####################################################
        'Module front end details panel info setup settings.
        '####################################################
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' When v3 is reachable, both menu entries are disabled regardless of this campaign's
            ' version. Otherwise both follow SELF_COMPARE: enabled at zero or below, disabled
            ' above.
            If OTHER_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            Else
                If SELF_COMPARE <= 0 Then
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Else
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
                End If
                If SELF_COMPARE <= 0 Then
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                ElseIf SELF_COMPARE > 0 Then
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
                End If
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The panel opening and the focus-based dispatch below work as in the KA-50 handler,
        ' following the note there.
        If MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        If MODULES_CAMPAIGNS_A10C_TEW_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_TEW_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_TEW_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_A10C_TEW_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_A10C_TEW_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        Else
        End If
    End Sub
    'RED FLAG 16-2 RED FLAG (F-15C) CAMPAIGN "CF2.X - F15C - RF162"
    Private Sub MODULES_CAMPAIGNS_F15C_RF162_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F15C_RF162_CHECKBOX.CheckedChanged
        ' Same two-state border rule as the A-10C checkbox handler.
        If MODULES_CAMPAIGNS_F15C_RF162_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F15C_RF162_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    Private Sub CPN_F15C_RF162_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F15C_RF162_LABEL_TITLE.MouseDown, MODULES_CAMPAIGNS_F15C_RF162_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F15C_RF162_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F15C_RF162_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F15C_RF162_BUTTON_STEAM.Click
        ' The Red Flag handler follows the KA-50 pattern. Its own chart version drives the status
        ' and menu, and the parent F-15C version only controls the icon.
        Dim LOCAL_SEMVER As New Version(BUILD)
        Dim SELF_SEMVER As New Version(VERSIONS_CHART_CPN_F15C_RF162_VERS)
        Dim SELF_COMPARE As Integer = SELF_SEMVER.CompareTo(LOCAL_SEMVER)
        Dim PARENT_SEMVER As New Version(VERSIONS_CHART_JETS_FCS_F15C_VERS)
        Dim PARENT_COMPARE As Integer = PARENT_SEMVER.CompareTo(LOCAL_SEMVER)
        '####################################################
        'Module front end details panel info setup settings.
        '####################################################
        ModuleNAME = "Red Flag 16-2 (F-15C)"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " F15C-REDFLAG_campaign"
        ModulePDFPATH = "\Mods\campaigns\DCS NTTR F-15C Red Flag Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-15c_16-2_red_flag_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411900/F15C_Red_Flag_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=lNMj94dKGuc"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F15C_RF162_DATE & " | Version: " & VERSIONS_CHART_CPN_F15C_RF162_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ' Two NewLines between the paragraphs leave one blank line in the displayed summary.
        ModuleSUM = "The F-15C 16-2 Red Flag Campaign is a depiction of flying the F-15C Eagle during a typical Red Flag exercise in the skies over Nevada. This campaign includes extensive briefing, map, and lineup card PDF files for each mission and was designed in consultation with the renowned author Steve Davies, the authority on the F-15C." & Environment.NewLine & Environment.NewLine & "All of the missions are based on input from real F-15C pilots that have flown in Red Flag exercises and will provide you a challenge that will test even the most skilled virtual pilots."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada TYheater" & Environment.NewLine & "FCS: F-15C Eagle"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F15C_RF162_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/f00/F-15C-Red-Flag-Campaign-2015_v3-1.jpg"
        Try
            ' The icon comes from the F-15C skin folder under SELECTED_BUILDPATH, with the same
            ' disk and fallback rules as the KA-50 handler.
            If PARENT_COMPARE <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-15C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Status comes from the caption and the campaign's own version only. There is no
        ' replacement check here.
        If MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then
            ModuleINT = "INSTALLED"
        ElseIf SELF_COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        '####################################################
        'Module front end details panel info setup settings.
        '####################################################
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' Example caption: "Youtube Video: Red Flag 16-2 (F-15C) Launch Trailer".
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If SELF_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' As in the other handlers, the log line precedes showing the menu anchored to the
            ' main button.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' When none of the five action buttons has focus, the empty Else ends the call after only
        ' the menu or panel work above.
        If MODULES_CAMPAIGNS_F15C_RF162_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F15C_RF162_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F15C_RF162_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F15C_RF162_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F15C_RF162_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Same two-state rule for the A-10C Red Flag entry: its main button's border takes the
    ''' highlight colour while checked and the button text colour when cleared.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
End Class
