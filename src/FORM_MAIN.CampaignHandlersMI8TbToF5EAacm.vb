' Drives the DCS campaign tiles on the main form. A handler per campaign fills the form-wide
' Module* fields with that campaign's name, links, text, icon and install status, then opens the
' context menu or info panel, or hands off to the shared install, uninstall, manual or store
' routine. The status comes from comparing chart versions against the selected build, where a
' result of zero or less means the item is no newer than the build. Every handler writes the same
' form-wide fields, so their values belong to whichever tile was pressed last. Small
' CheckedChanged handlers recolour a tile's border to follow its checkbox.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses further down attach handlers to these three
    ''' controls.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    ''' <summary>
    ''' Listed in the Click handlers of the F-5E campaign routine, so that routine also runs for
    ''' this store button.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP As Button


#Region "MODULE INFO PANEL - DCS Campaigns"

    ''' <summary>
    ''' Runs on a right or left MouseDown of the Mi-8 tile and on a Click of any of its panel
    ''' buttons. It fills the shared fields first and only then acts on the input, so that every
    ''' shared MODULE_* routine called at the end is called after this campaign's values are in
    ''' place.
    ''' </summary>
    Private Sub CPN_MI8_TB_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.Click

        ' New Version throws on a string that is not in dotted numeric form; these constructions
        ' sit outside the Try, so such an exception leaves the handler before any field is set.
        Dim bver As New Version(BUILD)
        Dim bcpnMI8 As New Version(VERSIONS_CHART_CPN_MI8_BORDER_VERS)
        ' Campaign version against build. For example, chart "2.5.5" against build "2.5.6" gives a
        ' negative result (available), and chart "2.7.0" gives a positive one (update required).
        Dim mi8biscmp As Integer = bcpnMI8.CompareTo(bver)

        Dim bjetsMI8 As New Version(VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS)
        ' Separate check on the aircraft module itself; it only decides whether the aircraft icon
        ' can be read from the build folder.
        Dim bmi8iscmp As Integer = bjetsMI8.CompareTo(bver)

        ModuleNAME = "The Border"
        ModuleDEV = "Armen"
        ModuleID = " ARMENMURAZYAN_MI-8MTV2_THE_BORDER_campaign"
        ModulePDFPATH = "\Mods\campaigns\Mi-8 The Border\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/the_border_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/602621/Mi8MTV2_The_Border_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=R7jOwhmK0Pg"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_MI8_BORDER_DATE & " | Version: " & VERSIONS_CHART_CPN_MI8_BORDER_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = Chr(34) & "The Border" & Chr(34) & " is the storyline campaign of a Russian Air-Force pilot flying the Mi-8MTV2 helicopter inside DCS World. The player serves as a helicopter commander in the South Ossetia border area. In the course of 15 missions you’ll have to fly day and night sorties, deliver cargo and military personnel to remote outposts, land and pick up ground forces by helicopter, participate in special-forces raids conducted at the territory of the Republic."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: Mi-8MTV2 Hip"
        ' Keeps a reference to this campaign's checkbox in the shared field, alongside the other
        ' values that describe the selected tile.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MI8_TB_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/9d8/coyht6zmhfi7lherz7z534fxfbsahz4f/DCS_World_MiG-21bis_Battle_of_Krasnodar.jpg"

        Try
            ' Reads the icon from disk only when the aircraft version is no newer than the build;
            ' otherwise the bundled default icon is used.
            If bmi8iscmp <= 0 Then
                ' The Using block disposes the image that Image.FromFile keeps its file locked
                ' through, and New Bitmap makes an in-memory copy that stays valid after that
                ' disposal.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Mi-8MTV2\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

#Region "MODULE UPDATE INSTALL STATUS"
        ' Installed state is read from the tile's own caption rather than from disk; only when the
        ' caption lacks the marker does the version check decide between the two not-installed
        ' messages.
        If (MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Text).Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If mi8biscmp <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
#End Region

#Region "MODULE MENU SELECTION"
        ' Right button: the menu's install and uninstall items are enabled only when the campaign
        ' version is no newer than the build, so an entry that needs an update cannot be started
        ' from the menu.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If mi8biscmp <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN, New Point(10, 20))

        End If
#End Region

        ' The handler cannot tell from sender alone which control fired, so it checks focus; a
        ' left press on the focused main tile opens the info panel.
        If MODULES_CAMPAIGNS_MI8_TB_BUTTON_MAIN.Focused Then
            If (MOUSE_BUTTON(e) = MouseButtons.Left) Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

#Region "MODULE INFO PANEL BUTTONS"

        ' Only one panel button can hold focus, and each branch returns once its routine is
        ' called, so at most one of these actions runs per event.
        If MODULES_CAMPAIGNS_MI8_TB_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
            Return
        End If

        If MODULES_CAMPAIGNS_MI8_TB_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
            Return
        End If

        If MODULES_CAMPAIGNS_MI8_TB_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
            Return
        End If

        If MODULES_CAMPAIGNS_MI8_TB_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
            Return
        End If

        If MODULES_CAMPAIGNS_MI8_TB_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
            Return
        End If
#End Region

    End Sub

    ''' <summary>
    ''' Shows the checkbox state on the tile: a checked box gives the main button the highlight
    ''' border, and an unchecked box restores the normal text colour. The ElseIf covers exactly the
    ''' remaining case.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_SS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_A10C_SS_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Mi-8 handler for the A-10C Stone Shield tile: shared fields first, then
    ''' status, then menu, panel or button action.
    ''' </summary>
    Private Sub CPN_A10C_SS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.Click

        Dim bver As New Version(BUILD)
        Dim bcpnA10CSS As New Version(VERSIONS_CHART_CPN_A10C_SS_VERS)
        ' Decides availability: zero or less enables the menu's install and uninstall items and
        ' gives the "available for download" status.
        Dim a10cis As Integer = bcpnA10CSS.CompareTo(bver)

        Dim bjetsA10C As New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        ' Decides only whether the A-10C icon is read from the build folder.
        Dim jetsIS As Integer = bjetsA10C.CompareTo(bver)

        ModuleNAME = "Stone Shield"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " A10C-STOPNE_SHIELD_campaign"
        ModulePDFPATH = "\Mods\campaigns\A-10C Stone Shield\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_stone_shield_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/602620/A10C_Stone_Shield_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=-rtV8aDCduU"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_SS_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_SS_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "A-10C: Stone Shield is a story-driven campaign that puts you in the cockpit of an A-10C Warthog as a USAF pilot assigned to the 445th Air Expeditionary Wing. In 2015 Abkhazia, South Ossetia and Russia have announced the start of the " & Chr(34) & "Caucasus-2015" & Chr(34) & " military exercise. Intelligence analysis later reveals that the exercises is actually cover for Russia forces repositioning to the Abkhazian territory and further escalating tensions in the Caucasus region. The 445th Air Expeditionary Wing and the 6th mechanized brigade have been deployed to Georgia as a response by NATO to counter Russia's military aggression against its peaceful neighbor."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: A-10C Warthog"
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/b8c/DCS%20A-10C_SS-Camp_700x1000.jpg"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_SS_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        Try
            If jetsIS <= 0 Then
                ' The copy into a new Bitmap lets the Using block release the file while ModuleICN
                ' keeps a usable image.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

#Region "MODULE UPDATE INSTALL STATUS"
        ' The caption marker takes precedence over the version check, so a tile shown as installed
        ' is reported installed even when its version is newer than the build.
        If (MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Text).Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If a10cis <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
#End Region

#Region "MODULE MENU SELECTION"
        ' Right button only; a left press falls through to the focus checks below.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If a10cis <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN, New Point(10, 20))
        End If
#End Region

        ' A left press on the focused main tile opens the info panel; panel buttons are matched by
        ' focus in the block that follows.
        If MODULES_CAMPAIGNS_A10C_SS_BUTTON_MAIN.Focused Then
            If (MOUSE_BUTTON(e) = MouseButtons.Left) Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

#Region "MODULE INFO PANEL BUTTONS"

        ' Each branch returns right after its routine, so no second action can run for the same
        ' event.
        If MODULES_CAMPAIGNS_A10C_SS_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
            Return
        End If

        If MODULES_CAMPAIGNS_A10C_SS_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
            Return
        End If

        If MODULES_CAMPAIGNS_A10C_SS_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
            Return
        End If

        If MODULES_CAMPAIGNS_A10C_SS_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
            Return
        End If

        If MODULES_CAMPAIGNS_A10C_SS_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
            Return
        End If
#End Region
    End Sub

    ''' <summary>
    ''' Same border-colour toggle as the Stone Shield checkbox handler, applied to the F-5E tile.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the other campaign handlers, for the F-5E Aggressors tile, with one extra step
    ''' when choosing the aircraft version.
    ''' </summary>
    Private Sub CPN_F5E_AACM_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.Click

        Dim bver As New Version(BUILD)
        Dim bcpnaa As New Version(VERSIONS_CHART_CPN_F5E_AAM_VERS)
        Dim aaIS As Integer = bcpnaa.CompareTo(bver)

        Dim bjetsF5E04 As New Version(VERSIONS_CHART_JETS_DCS_F5E_20_VERS)
        ' The aircraft version comes from one of two chart entries: the _20_ entry is kept when
        ' DCS_WORLD_EDGE4_VERSION is True, and the _15_ entry replaces it when the flag is False.
        If DCS_WORLD_EDGE4_VERSION = False Then
            bjetsF5E04 = New Version(VERSIONS_CHART_JETS_DCS_F5E_15_VERS)
        End If
        ' Used only for the icon below; the install status and menu items follow aaIS.
        Dim jetsIS As Integer = bjetsF5E04.CompareTo(bver)

        ModuleNAME = "Aggressors Air Combat Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        ModuleID = " MAPLEFLAG_F5E_ACM_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-5E ACM\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-5e_aggressors_acm_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/685080/F5E_Aggressors_Air_Combat_Maneuver_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=cjrlmqLOe18"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F5E_AAM_DATE & " | Version: " & VERSIONS_CHART_CPN_F5E_AAM_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The F-5E Aggressors ACM campaign puts you in the cockpit of an F-5E Tiger II, as a new Aggressor pilot with the 65th Aggressor Squadron at Nellis Air Force Base. Based on real world procedures you will fly as Red Air against Blue Air Forces." & Environment.NewLine & Environment.NewLine & "You will face a series of challenging Air Combat Maneuver (ACM) missions against dis-similar aircraft. Your opponents include the F-4E, F-5E, F-14A, F-15C, F-15E, F-16C, F/A-18C, M-2000C, MiG-29G, CF-188, MiG-21 and unknown."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: F-5E Tiger II"
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/c7c/DCS%20F-5E%2BACM%20Camp_700x1000.jpg"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F5E_AACM_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        Try
            If jetsIS <= 0 Then
                ' This path uses a Theme folder where the other handlers use Skins; if the file is
                ' not there, the Catch supplies the default icon.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-5E\Theme\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

#Region "MODULE UPDATE INSTALL STATUS"
        ' As in the other handlers, the caption marker is checked before the version result.
        If (MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Text).Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If aaIS <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
#End Region

#Region "MODULE MENU SELECTION"

        ' The trailer menu text is rebuilt here on every right press, so it always names the tile
        ' that was pressed last.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " X-Stounds Trailer"
            If aaIS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN, New Point(10, 20))
        End If

#End Region

        ' The same MouseDown event can also show the menu above; the focus and left-button checks
        ' stop the panel from opening on a right press.
        If MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MAIN.Focused Then
            If (MOUSE_BUTTON(e) = MouseButtons.Left) Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

#Region "MODULE INFO PANEL BUTTONS"

        ' Focus picks the panel button that raised the Click, and the Return stops any further
        ' branch from running.
        If MODULES_CAMPAIGNS_F5E_AACM_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
            Return
        End If

        If MODULES_CAMPAIGNS_F5E_AACM_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
            Return
        End If

        If MODULES_CAMPAIGNS_F5E_AACM_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
            Return
        End If

        If MODULES_CAMPAIGNS_F5E_AACM_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
            Return
        End If

        If MODULES_CAMPAIGNS_F5E_AACM_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
            Return
        End If
#End Region


    End Sub

    ''' <summary>
    ''' Border toggle for the UH-1H tile: the highlight colour while checked and the normal text
    ''' colour once unchecked.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_UH1H_ARGO_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_UH1H_ARGO_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

#End Region

End Class
