' Three event handlers fill the form's shared Module fields with one DCS campaign's details and
' then route the user's action, and checkbox handlers recolour a tile's main button to show
' selection. Each info handler compares the campaign's version and its aircraft's version with the
' current build version. Those results set the availability text, where the icon comes from, and
' whether install and uninstall are enabled in the right-click menu. One handler serves several
' buttons, so it uses focus and the mouse button to work out which button acted, then calls the
' shared install, uninstall, manual, store or info-panel routine. All fields are assigned before
' that routine is called in the same pass.
Imports MetroSet_UI.Controls

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs for clicks on the five action buttons and for any mouse press on the main tile button.
    ''' It reassigns every module field on each call, so whichever tile was touched last decides
    ''' what the shared routines afterwards find in those fields.
    ''' </summary>
    Private Sub CPN_F16C_TDF_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F16C_TDF_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F16C_TDF_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F16C_TDF_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F16C_TDF_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MAIN.MouseDown
        Dim BUILD_VERS As New System.Version(BUILD)
        Dim CAMPAIGN_VERS As New System.Version(VERSIONS_CHART_CPN_F16C_TDF_VERS)
        Dim CAMPAIGN_CVAL = CAMPAIGN_VERS.CompareTo(BUILD_VERS)
        Dim DCS_VERS As New System.Version(VERSIONS_CHART_JETS_DCS_F16CM_VERS)
        ' Same comparison for the F-16CM aircraft version. Its result only chooses the icon source
        ' and never affects availability.
        Dim DCS_CVAL = DCS_VERS.CompareTo(BUILD_VERS)
        ModuleNAME = "The Dragon's Fury"
        ModuleDEV = "SorelRo"
        ModuleID = " SORELRO_F-16C_DRAGONS-FURY_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-16C Dragon's Fury\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-16c_dragons_fury_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3258440/DCS_F16C_Dragons_Fury_Campaign_SorelRo/"
        ModuleVID = "https://www.youtube.com/watch?v=zYo-3ivA7Kk"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F16C_TDF_DATE & " | Version: " & VERSIONS_CHART_CPN_F16C_TDF_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Dragon's Fury: DCS F-16 Viper is a fictional story-based campaign that will test your skills using the DCS F-16 Viper in a variety of missions while you operate with the 23rd Fighter Squadron, The Fighting Hawks." _
            & Environment.NewLine & Environment.NewLine & "Dragon's Fury: DCS F-16 Viper is a fictional story-based campaign that will test your skills using the DCS F-16 Viper in a variety of missions while you operate with the 23rd Fighter Squadron, The Fighting Hawks." _
            & Environment.NewLine & Environment.NewLine & "As a pilot for the 23rd Fighter Squadron, during this campaign, you will have to face various challenges that will put your F-16 piloting skills to test. During the campaign you will face J-11, J-16, Su-30 fighters, and H-6 and Tu-160 bombers. True to the F-16 capabilities, in this campaign you will fulfill the role of a multi-role fighter, being involved in a multitude of mission roles, SEAD/DEAD, CAP, CAS, precision strikes in day and night operations."
        ModuleMFG = "Eastern Hemisphere | Pacific Ocean"
        ModuleRLE = "Pacific Islands Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Mariana Islands (Modern)" & Environment.NewLine & "DCS: F-16CM Viper"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_F16C_TDF_CHECKBOX

        ' Set on every call, together with the checkbox reference above, so the shared routines
        ' get this tile's data in the same pass.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/2f7/8o4dt8xubhzje1afslm1fz2dmsh1r95u/dcs-f-16c-dragons-fury-campaign.jpg"
        ' Any exception while loading the icon, such as a missing file or an unreadable image,
        ' drops to the built-in default icon instead of leaving the handler.
        Try
            If DCS_CVAL <= 0 Then
                ' Copying into a new Bitmap and disposing the loaded Image through Using releases
                ' the file lock that Image.FromFile holds for the image's lifetime. Without the
                ' copy, icon.png would stay locked while ModuleICN is in use.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-16C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Button text is checked before versions. A tile whose text already shows "• INSTALLED"
        ' reports INSTALLED even if its campaign version is newer than the build. Only otherwise
        ' does CAMPAIGN_CVAL choose between available and update required.
        If MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CAMPAIGN_CVAL <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' On a right press the context menu is prepared and shown. The trailer entry's label is
        ' built from ModuleNAME. Install and uninstall are enabled only when CAMPAIGN_CVAL is zero
        ' or negative, so a campaign newer than the build gets both disabled.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If CAMPAIGN_CVAL <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The point is relative to the main button, so the menu opens just inside its top-left
            ' corner rather than at the cursor.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MAIN, New Point(10, 20))
        End If
        ' Both conditions are needed: a left press opens the info panel only while the main button
        ' also has focus.
        If MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            Call MODULE_INFO_PANEL_OPEN()
        End If
        ' The handler does not inspect sender; it picks the action from whichever action button
        ' has focus. The branches are tested in this order and at most one runs. A mouse press on
        ' the main button matches none of them while the main button holds focus.
        If MODULES_CAMPAIGNS_F16C_TDF_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F16C_TDF_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F16C_TDF_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F16C_TDF_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F16C_TDF_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Gives selection feedback only. A checked box gives the Outpost main button the highlight
    ''' border, and an unchecked box returns it to the normal button text colour. The ElseIf covers
    ''' exactly the remaining case.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_AH64D_OPC_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_AH64D_OPC_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_AH64D_OPC_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_AH64D_OPC_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same sequence as the Dragon's Fury handler, filled with The Outpost's data. The campaign
    ''' version is compared with the build, and the AH-64D version decides the icon.
    ''' </summary>
    Private Sub CPN_AH64D_OPC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MAIN.MouseDown
        Dim BUILD_VERS As New System.Version(BUILD)
        Dim CAMPAIGN_VERS As New System.Version(VERSIONS_CHART_CPN_AH64D_OPC_VERS)
        ' A negative or zero result marks The Outpost as usable with the current build. It drives
        ' both the status text and the menu entries below.
        Dim CAMPAIGN_CVAL = CAMPAIGN_VERS.CompareTo(BUILD_VERS)
        Dim DCS_VERS As New System.Version(VERSIONS_CHART_ROTARYWING_DCS_AH64D_VERS)
        Dim DCS_CVAL = DCS_VERS.CompareTo(BUILD_VERS)
        ModuleNAME = "The Outpost"
        ModuleDEV = "Stone Sky"
        ModuleID = " STONE_SKY_AH-64D_OUTPOST_campaign"
        ModulePDFPATH = "\Mods\campaigns\AH-64D Outpost\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/ah-64d_outpost_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3253870/DCS_AH64D_Outpost_Campaign_by_Stone_Sky/"
        ModuleVID = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_AH64D_OPC_DATE & " | Version: " & VERSIONS_CHART_CPN_AH64D_OPC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Explore the chronicles of the Syrian War in the OUTPOST campaign series. In the second installment, you'll dive into the events of 2012-2017, piloting the AH-64 Apache helicopter. Take on the role of U.S. pilots navigating through some of the most challenging phases of this conflict." _
            & Environment.NewLine & Environment.NewLine & "In the complex geopolitical landscape, Syria serves as a key outpost for both Russia and the United States. Beyond being a central battleground against terrorism, Syria has become a stage for the rivalry between global powers, each pursuing their strategic interests and shaping international relations."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Syria" & Environment.NewLine & "DCS: AH-64D Apache"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_AH64D_OPC_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/1cb/vw0w246z9xmxiuvx7rjytug6jwefqn92/dcs-ah-64d-outpost-campaign.jpg"
        Try
            ' The icon is read from the AH-64D demo skin folder under SELECTED_BUILDPATH only when
            ' the Apache version is not newer than the build. Any load failure falls back to the
            ' default icon.
            If DCS_CVAL <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AH-64D\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' An installed marker in the button text overrides the version result, the same as for the
        ' other tiles.
        If MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CAMPAIGN_CVAL <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' The right-click menu is shared by every tile. Its trailer label and enabled entries are
        ' rewritten here each time, so stale state from another tile never shows.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If CAMPAIGN_CVAL <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            Call MODULE_INFO_PANEL_OPEN()
        End If
        ' The action button is chosen by focus, in the order install, uninstall, manuals, shop,
        ' Steam.
        If MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_AH64D_OPC_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Highlights the Last Out main button border while its checkbox is checked and restores the
    ''' text colour when it is cleared.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F16C_LOWOS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F16C_LOWOS_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F16C_LOWOS_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F16C_LOWOS_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow again for Last Out. It shares the F-16CM aircraft version check and the F-16C icon
    ''' path with the Dragon's Fury handler, so both tiles show the same icon.
    ''' </summary>
    Private Sub CPN_F16C_LOWOS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_MAIN.MouseDown
        Dim BUILD_VERS As New System.Version(BUILD)
        Dim CAMPAIGN_VERS As New System.Version(VERSIONS_CHART_CPN_F16C_LOWOS_VERS)
        Dim CAMPAIGN_CVAL = CAMPAIGN_VERS.CompareTo(BUILD_VERS)
        Dim DCS_VERS As New System.Version(VERSIONS_CHART_JETS_DCS_F16CM_VERS)
        ' Only the icon source depends on this result. A newer F-16CM version than the build means
        ' the default icon even if the campaign itself is available.
        Dim DCS_CVAL = DCS_VERS.CompareTo(BUILD_VERS)
        ModuleNAME = "Last Out: Weasels Over Syria II"
        ModuleDEV = "Ground Pounder Sims"
        ModuleID = " GROUND_POUNDER_SIMULATIONS_F-16C_LAST_OUT_WEASELS_OVER_SYRIA_II_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-16C Last Out Weasels over Syria II\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-16c_last_out_weasels_over_syria_ii_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3315950/DCS_F16C_Last_Out_Weasels_over_Syria_II_Campaign_by_Ground_Pounder_Simulations/"
        ModuleVID = "https://www.youtube.com/watch?v=RbxeD9Y7YnE"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F16C_LOWOS_DATE & " | Version: " & VERSIONS_CHART_CPN_F16C_LOWOS_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Strap back into the legendary F-16C Viper and re-enter the world of the Wild Weasels!" _
            & Environment.NewLine & Environment.NewLine & "Rejoin Captain Dan 'Forrest' Wilson as he returns to the air to fight for supremacy over the Syrian skies in Last Out - Weasels Over Syria II. Picking up two weeks after the events of First In - Weasels over Syria, LOWOS will see the pilots of the 79th Fighter Squadron once again thrown into unforgiving combat as they battle for survival against the Syrian air defense network. YGBSM!"
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Syria" & Environment.NewLine & "DCS: F-16C Viper"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_F16C_LOWOS_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/e4d/i0kubhil7htjn60tm3i7z90bbvv709xp/dcs-f-16c-last-out-weasels-over-syria-ii-campaign.jpg"
        Try
            ' When the F-16CM version is not newer than the build, the F-16C demo skin icon is
            ' loaded from the selected build. Otherwise, or on any load error, the default icon is
            ' used.
            If DCS_CVAL <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-16C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' An installed marker in the button text takes precedence. Without it, CAMPAIGN_CVAL at
        ' zero or below reports available for download, and above zero reports that an update is
        ' required.
        If MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CAMPAIGN_CVAL <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' Right press: the menu entries are relabelled and enabled for this campaign, the event is
        ' written to the home log, and the menu opens over the Last Out main button.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If CAMPAIGN_CVAL <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The info panel opens only for a left press while the main button has focus.
        If MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            Call MODULE_INFO_PANEL_OPEN()
        End If
        ' Exactly one shared action routine runs, chosen from the focused action button in this
        ' fixed order. None runs if focus is elsewhere.
        If MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F16C_LOWOS_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Selection feedback for the F/A-18C tile. A checked box highlights its main button border,
    ''' and an unchecked box restores the text colour.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

End Class
