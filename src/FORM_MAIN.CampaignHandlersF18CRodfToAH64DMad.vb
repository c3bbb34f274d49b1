' Drives the campaign tiles on the main form's modules page. Each info handler compares two chart
' versions with the current BUILD. It then fills the form-wide Module* fields with that campaign's
' text, links, checkbox and icon, and derives an install status. Last, it opens the context menu
' or the info panel, or runs the install, uninstall, manual or store routine for whichever tile
' button raised the event. Because the Module* fields are shared, each handler overwrites what the
' previous one set. The checkbox handlers only recolour the tile's main button border.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "MODULES"

#Region "CAMPAIGNS"


#Region "F/A-18C HORNET - RODF / RAVEN ONE: DOMINANT FURY"


    ''' <summary>
    ''' One handler serves the tile's main button (on MouseDown) and its five action buttons (on
    ''' Click). It always refills the shared fields first, so whichever branch runs afterwards sees
    ''' this campaign's data.
    ''' </summary>
    Private Sub CPN_F18C_RDF_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.Click

        'VERSIONS
        Dim CUR_VER As New Version(BUILD)
        ' The Version constructor throws on a malformed chart string, and these lines sit outside
        ' any Try. A bad value therefore leaves the handler before any shared field is assigned.
        Dim MOD_VER As New Version(VERSIONS_CHART_CPN_F18C_RODF_VERS)
        ' CompareTo gives a negative number when the campaign's chart version is lower than BUILD,
        ' zero when equal and positive when higher. For example, a chart version of 2.8.1 against
        ' a build of 2.8.3 gives a negative result, which later counts as available.
        Dim MOD_VerResult As Integer = MOD_VER.CompareTo(CUR_VER)
        ' The aircraft's core version is compared with BUILD separately. That result only decides
        ' whether the icon is read from the build folder.
        Dim CORE_VER As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim CORE_VerResult As Integer = CORE_VER.CompareTo(CUR_VER)

        'VARS
        ModuleNAME = "Raven One Dominant Fury"
        ModuleDEV = "Baltic Dragon"
        ModuleID = " BALTICDRAGON_FA-18C_RAVEN_ONE_DOMINANT_FURY_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Raven One Dominant Fury\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_raven_one_dominant_fury_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2057930/DCS_FA18C_Raven_One_Dominant_Fury_campaign_by_Baltic_Dragon/"
        ModuleVID = "https://www.youtube.com/watch?v=QRPcWZRnHkE"
        ' Builds a single display line. A date value D and a version value 2.8.1 yield "Release
        ' Date: D | Version: 2.8.1".
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_RODF_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_RODF_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Raven One: Dominant Fury campaign for the F/A-18C Hornet is a prequel for the highly acclaimed Raven One campaign, based on the bestselling novel of the same title. Developed by Baltic Dragon, all the missions were constructed with the active participation of author of the book, Kevin Miller, and Vincent ""Jell-O"" Aiello, host of the Fighter Pilot Podcast - both retired U.S. Navy Hornet pilots, each with over 3,000 career flight hours and numerous overseas deployments." & Environment.NewLine & Environment.NewLine & "The campaign takes place 3 years before the events described in the novel during a deployment to the Eastern Mediterranean and offers a variety of different missions, from training (faithfully recreating real life sorties flown from the deck of the aircraft carriers), through armed patrols and alert launches, to power-projection striked."
        ModuleMFG = "Eastern Hemisphere |  Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' The required modules are joined with line breaks, so each one shows on its own line.
        ModuleOPER = "DCS: Syria Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine &
            "DCS: F/A-18C Hornet"
        ' Stores a reference to this tile's checkbox, so shared code can reach the selection state
        ' of whichever campaign was handled last.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_RODF_CHECKBOX
        ' Flags the current module as a campaign. This flag is set on every pass because the field
        ' is shared with other module handlers.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/331/ckayoqyprsmz9atstx4cml4vxrchr28w/dcs-world-fa-18c-raven-one-dominant-fury-campaign.jpg"

        'MODULE ICON

        Try
            ' The icon is only looked for in the build folder when the core aircraft version is
            ' not newer than BUILD. Otherwise the default resource is used without touching the
            ' disk.
            If CORE_VerResult <= 0 Then
                ' Copying into a new Bitmap, then letting Using dispose the loaded image, releases
                ' the lock that Image.FromFile keeps on the file while the copy stays usable.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any failure, such as a missing file or unreadable image, falls back to the default
            ' icon, so ModuleICN is never left holding the previous campaign's picture.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        'INSTALL CHECK
        If MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' Installed state is read from the main button's caption, which is set elsewhere. The
            ' version comparison is only consulted when that marker text is absent.
            ModuleINT = "INSTALLED"
        Else
            ' A zero or negative result means the campaign does not need a newer build than the
            ' one running.
            If MOD_VerResult <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

            Else
                ' A positive result means the campaign's version is above BUILD, so it is reported
                ' as needing an update.
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

            End If
        End If

        'RIGHT CLICK MENU
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The trailer menu entry is shared across all modules, so its caption is rewritten
            ' with this campaign's name each time the menu opens.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' The same version test gates both menu entries together. They are disabled exactly
            ' when the status above would read update required.
            If MOD_VerResult <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' Logs the menu opening with the shared date, time and category prefixes.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Anchors the shared context menu just inside this tile's main button, 10 pixels right
            ' and 20 down from its corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN, New Point(10, 20))
        End If

        'INFO
        If MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MAIN.Focused = True Then
            ' The info panel opens only on a left press while the main button has focus. A right
            ' press takes the menu branch above instead.
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        'INSTALL
        If MODULES_CAMPAIGNS_F18C_RODF_BUTTON_INSTALL.Focused = True Then
            ' The action is chosen by which tile button currently has focus, not by sender. A
            ' clicked button normally takes focus, and only the first focused match runs.
            Call MODULE_INSTALL()

        'UNINSTALL
        ElseIf MODULES_CAMPAIGNS_F18C_RODF_BUTTON_UNINSTALL.Focused = True Then
            Call MODULE_UNINSTALL()

        'MANUALS
        ElseIf MODULES_CAMPAIGNS_F18C_RODF_BUTTON_MANUALS.Focused = True Then
            Call MODULE_MANUAL()

        'SHOP
        ElseIf MODULES_CAMPAIGNS_F18C_RODF_BUTTON_SHOP.Focused = True Then
            Call MODULE_ED_STORE()

        'STEAM
        ElseIf MODULES_CAMPAIGNS_F18C_RODF_BUTTON_STEAM.Focused = True Then
            ' The store routines and the manual routine receive no arguments, so they rely on the
            ' shared fields set at the top of this handler.
            Call MODULE_STEAM_STORE()
        End If


    End Sub


#End Region


#Region "F/A-18C HORNET - ROPL PART II"

    ''' <summary>
    ''' Border colour mirrors the checkbox: the highlight colour when checked, the normal button
    ''' text colour when cleared.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Checked = True Then
            Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX.Checked = False Then
            Me.MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' This handler follows the same sequence as the handler above: versions, shared fields, icon,
    ''' status, menu, panel, then the focus-based action. Only the campaign's identifiers and texts
    ''' differ.
    ''' </summary>
    Private Sub CPN_F18C_RPL2_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.Click

        'VERSIONS
        Dim CUR_VER As New Version(BUILD)
        ' The campaign's own chart entry drives availability. The core entry below is the same
        ' aircraft entry used by the handler above.
        Dim MOD_VER As New Version(VERSIONS_CHART_CPN_F18C_ROTPLII_VERS)
        Dim MOD_VerResult As Integer = MOD_VER.CompareTo(CUR_VER)
        Dim CORE_VER As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim CORE_VerResult As Integer = CORE_VER.CompareTo(CUR_VER)

        'VARS
        ModuleNAME = "Rise Of the Persian Lion Part II"
        ModuleDEV = "Badger 633"
        ModuleID = " BADGER633_FA18C_RISE_OF_THE_PERSIAN_LION_II_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Rise of the Persian Lion\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_rise_of_the_persian_lion_ii_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2236870/DCS_FA18C_Rise_of_the_Persian_Lion_II_Campaign_by_Badger633/"
        ModuleVID = "https://vimeo.com/776125442"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_ROTPLII_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_ROTPLII_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "As staccato shafts of burning light flashed by the canopy, Lieutenant Scott Rivers, call sign 'Ford', squeezed the release button. He felt the expected ""kick In the pants"" as the Hornet surged when a ton of self-guiding ordinance dropped away intent on finding its mark. Below, seconds later, there was a massive shock wave as the area where the I.R.G.C. meeting was being held, exploded into ‘Hell on earth’ lighting up the entire City." & Environment.NewLine & Environment.NewLine & "As the two Hornets disappeared into the dark Bandar Abbas night, chased by the flailing neon arms of the triple A they both new they had just changed the face of the conflict. For once things were going their way. With the Iranian IRGC command including 'Asad' now gone and the USS Truman relief fleet just a day away, 'Matrix' could taste that well deserved R&R. What could possibly go wrong?"
        ModuleMFG = "Eastern Hemisphere |  Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine &
            "DCS: F/A-18C Hornet"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_ROTPL2_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/b22/vv4msmx0bpsy2zi2lbgki7vrb8uvi7g9/dcs-fa-18c-rise-of-the-persian-lion-ii-campaign.jpg"


        'MODULE ICON

        Try
            ' Uses the same core-version gate and build-folder icon path as the handler above,
            ' because both campaigns fly the same aircraft.
            If CORE_VerResult <= 0 Then
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'INSTALL CHECK
        If MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' As above, an installed caption wins over any version result.
            ModuleINT = "INSTALLED"
        Else
            If MOD_VerResult <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

            End If
        End If

        'RIGHT CLICK MENU
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' Only the caption prefix differs here. The menu entry still points wherever the
            ' shared ModuleVID field leads.
            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"
            If MOD_VerResult <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log line is written only on the right-click path, just before the menu is shown.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN, New Point(10, 20))
        End If

        'INFO
        If MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MAIN.Focused = True Then
            ' A left press on the focused main button opens the panel populated from the fields
            ' set above.
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        'INSTALL
        If MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_INSTALL.Focused = True Then
            ' Each of these action calls works on whichever campaign last filled the shared
            ' fields, which here is this one.
            Call MODULE_INSTALL()

        'UNINSTALL
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_UNINSTALL.Focused = True Then
            Call MODULE_UNINSTALL()

        'MANUALS
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_MANUALS.Focused = True Then
            Call MODULE_MANUAL()

        'SHOP
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_SHOP.Focused = True Then
            Call MODULE_ED_STORE()

        'STEAM
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL2_BUTTON_STEAM.Focused = True Then
            Call MODULE_STEAM_STORE()
        End If

    End Sub

#End Region


#Region "AH-64D APACHE - MUTUALLY ASSURED DESTRUCTION"


    ''' <summary>
    ''' Keeps this tile's border in step with its checkbox, using the same two theme colours as the
    ''' other tiles.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Checked = True Then
            Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX.Checked = False Then
            Me.MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Handles the same six events as the other info handlers, with the action buttons listed in a
    ''' different order. The order does not matter, because the action is picked by focus.
    ''' </summary>
    Private Sub CPN_AH64D_MAD_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.Click
        'VERSIONS
        Dim CUR_VER As New Version(BUILD)
        ' Availability is judged from this campaign's chart version against BUILD, exactly as in
        ' the other handlers.
        Dim MOD_VER As New Version(VERSIONS_CHART_CPN_AH64D_MAD_VERS)
        Dim MOD_VerResult As Integer = MOD_VER.CompareTo(CUR_VER)
        ' The core version comes from the rotary-wing chart entry rather than the jet one,
        ' matching the aircraft folder used for the icon below.
        Dim CORE_VER As New Version(VERSIONS_CHART_ROTARYWING_DCS_AH64D_VERS)
        Dim CORE_VerResult As Integer = CORE_VER.CompareTo(CUR_VER)

        'VARS
        ModuleNAME = "Mutually Assured Destruction (AH-64D)"
        ModuleDEV = "Stone Sky"
        ModuleID = " STONE_SKY_MAD_AH-64D_campaign"
        ModulePDFPATH = "\Mods\campaigns\MAD AH-64D\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mad_ah-64d_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2286850/DCS_MAD_AH64D_Campaign_by_Stone_Sky/"
        ' ModuleVID is set to an empty string. The menu entry caption is still rewritten with the
        ' campaign name when the right-click menu opens.
        ModuleVID = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_AH64D_MAD_DATE & " | Version: " & VERSIONS_CHART_CPN_AH64D_MAD_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "And the battle rages on! This time you are an officer of the UAE Air Force, with Bedouin ancestry; a pilot of the Special Operations Squadron - Captain Khalid Al-Mansouri. You will take part in a series of interesting campaigns; MAD - Mutual Assured Destruction. Detailed and high-quality work from Stone Sky will once again surprise you." & Environment.NewLine & Environment.NewLine & "The USA has strengthened its military forces in the region, Iran is embroiled in a civil war but it continues to protect its interests in the Persian Gulf. Maritime traffic in the Strait of Hormuz is at a standstill. Every day, opposing interests enforce security protecting their oil tankers from enemy sabotage. Intelligence proved that Iran still has nuclear weapons capabilities and added fuel to the fire."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: AH-64D Apache"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_AH64D_MAD_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/2dc/iedlrrt0gmg8itg2iezu0ymzdx6nxvi0/dcs-mad-ah-64d-campaign.jpg"

        'MODULE ICON

        Try
            If CORE_VerResult <= 0 Then
                ' The icon path points at this aircraft's first skin folder under the selected
                ' build path. If it is absent, the Catch below supplies the default icon.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AH-64D\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Resets the icon on failure, so the panel never shows another campaign's image.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        'INSTALL CHECK
        If MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' Gives the same three-way status as the other handlers: installed, available, or
            ' update required.
            If MOD_VerResult <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

            End If
        End If

        'RIGHT CLICK MENU
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall menu entries are enabled together or disabled together,
            ' following the version result alone and not the installed caption.
            If MOD_VerResult <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to this tile's main button, so it appears next to the tile that
            ' was right-clicked.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN, New Point(10, 20))
        End If

        'INFO
        If MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        'INSTALL
        If MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_INSTALL.Focused = True Then
            ' The focus-based chain runs after the menu and panel checks. A click on an action
            ' button reaches it even when no mouse branch above matched.
            Call MODULE_INSTALL()

        'UNINSTALL
        ElseIf MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_UNINSTALL.Focused = True Then
            Call MODULE_UNINSTALL()

        'MANUALS
        ElseIf MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_MANUALS.Focused = True Then
            Call MODULE_MANUAL()

        'SHOP
        ElseIf MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_SHOP.Focused = True Then
            Call MODULE_ED_STORE()

        'STEAM
        ElseIf MODULES_CAMPAIGNS_AH64D_MAD_BUTTON_STEAM.Focused = True Then
            Call MODULE_STEAM_STORE()
        End If


    End Sub

#End Region


#Region "F-14B TOMCAT - SHIPS OF THE ARSENAL"


    ''' <summary>
    ''' Only border restyling exists for this tile. Checking the box switches the main button border
    ''' to the highlight colour, and clearing it restores the text colour.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F14_SAA_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Checked = True Then
            Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F14_SAA_CHECKBOX.Checked = False Then
            Me.MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub


#End Region

#End Region

#End Region

End Class
