' Handlers for one campaign card each, for three campaign cards: each handler reloads the shared
' Module* fields with that campaign's details, then acts on the click. A handler first compares
' the campaign's version, and the version of the aircraft it needs, against the selected build. It
' then fills the name, links, text, icon and install status, and finally opens the context menu,
' opens the info panel, or calls one of the shared install, uninstall, manual or store routines.
' The fields are all set before any of those calls, so what those calls read from them belongs to
' the campaign just clicked. Separate CheckedChanged handlers keep each card's border colour in
' step with its checkbox.
Imports System.Net.NetworkInformation
Imports Newtonsoft.Json.Linq
Imports System.Management
Imports Microsoft.VisualBasic.ApplicationServices
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' One handler serves the five action buttons and the main card button. Which action runs is
    ''' decided by which control has focus, not by sender, so the same code path covers clicks and
    ''' the card's MouseDown.
    ''' </summary>
    Private Sub CPN_F18C_IRC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.Click, _
            MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.Click, _
            MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.Click, _
            MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.MouseDown
        ' New Version rejects an unset BUILD with an exception, so it is not treated as version
        ' zero.
        Dim CURRENT_BUILD As New Version(BUILD)
        ' The campaign version string comes from the versions chart and is parsed the same way as
        ' the build. A malformed chart entry throws here, before any shared field is touched.
        Dim CAMPAIGN_VERSION As New Version(VERSIONS_CHART_CPN_F18C_IRC_VERS)
        ' CompareTo gives a negative value, zero or a positive value. For example, campaign 2.8.3
        ' against build 2.8.4 gives -1, so it is available, while campaign 2.8.3 against build
        ' 2.8.1 gives 1, so an update is required. Version counts missing parts as lower, so
        ' campaign 2.8.0 against build 2.8 gives 1.
        Dim CAMPAIGN_RESULT As Integer = CAMPAIGN_VERSION.CompareTo(CURRENT_BUILD)
        Dim AIRCRAFT_VERSION As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        ' The aircraft comparison is used only to choose the icon below. It does not affect
        ' install status or the menu.
        Dim AIRCRAFT_RESULT As Integer = AIRCRAFT_VERSION.CompareTo(CURRENT_BUILD)
        ModuleNAME = "Inherent Resolve"
        ModuleDEV = "Looking Glass"
        ModuleID = " LOOKING_GLASS_FA18C_INHERENT_RESOLVE_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Inherent Resolve\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_inherent_resolve_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2316470/DCS_FA18C_Inherent_Resolve_Campaign_by_Looking_Glass/"
        ModuleVID = "https://www.youtube.com/watch?v=CmujfuImTVs"
        ' The release text reuses the same chart version string parsed above, so the version shown
        ' always matches the version compared.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_IRC_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_IRC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Welcome to Inherent Resolve - an exciting and immersive player friendly campaign for the F/A-18C Hornet in Syria." & Environment.NewLine & Environment.NewLine & "Join the multinational coalition and fight against ISIS in 13 epic missions, suitable for flyers at all skill levels. With emphasis on experience and gameplay Inherent Resolve puts you front seat inside the world's most powerful military force. Whether flying as part of a strike package or leading your own wing, each unique mission brings a diverse range of challenges and scenarios."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Syria Theater" & Environment.NewLine & "DCS: F/A-18C Hornet"
        ' Stores a reference to this card's checkbox, not its checked state, so later reads see
        ' its current value.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_IR_CHECKBOX
        ' Set to True by every campaign handler in this file.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/35c/fqqhzhqramrptchbvaiq6qgjs8mhzwz3/dcs-fa-18c-inherent-resolve-campaign.jpg"
        Try
            ' The icon is read from the game folder only when the aircraft version is not newer
            ' than the build. The file is copied into a new bitmap so icon.png is not kept locked.
            If AIRCRAFT_RESULT <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(CStr(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png"))
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The card's own caption is the source of installed state. It is checked first, so an
        ' installed campaign reports INSTALLED even when its version is newer than the build.
        If MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CAMPAIGN_RESULT <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        ' The right-click branch and the left-click branch are separate Ifs and do not exclude
        ' each other. Both run after the shared fields above are filled.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = CStr("Youtube Video: " & ModuleNAME & " Launch Trailer")
            ' Install and uninstall in the menu follow the same rule as the status text: enabled
            ' only when the campaign version is not newer than the build.
            If CAMPAIGN_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log line is built from the shared date, time and category values followed by the
            ' campaign name.
            HOME_LOG_TEXTBOX.AppendText(CStr(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME))
            ' The menu opens 10 pixels right and 20 pixels down from the card's top-left corner,
            ' not at the cursor.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN, New Point(10, 20))
        End If
        ' AndAlso skips the mouse-button check when the card button does not have focus.
        If MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' ElseIf makes at most one routine run per event. A MouseDown on the card matches none of
        ' these buttons, so nothing is dispatched here.
        If MODULES_CAMPAIGNS_F18C_IR_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_IR_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_IR_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F18C_IR_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F18C_IR_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' The border colour mirrors the checkbox. The ElseIf tests the exact opposite, so one of the
    ''' two colours is always applied.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_FS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_F18C_FS_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Inherent Resolve handler, but with this campaign's chart entries and an
    ''' extra carrier requirement in the operator text.
    ''' </summary>
    Private Sub CPN_F18C_FS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.Click, _
            MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.Click, _
            MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.Click, _
            MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.MouseDown
        ' As above, parsing BUILD throws when it is unset, so the handler stops before any field
        ' changes.
        Dim CURRENT_BUILD As New Version(BUILD)
        Dim CAMPAIGN_VERSION As New Version(VERSIONS_CHART_CPN_F18C_FS_VERS)
        Dim CAMPAIGN_RESULT As Integer = CAMPAIGN_VERSION.CompareTo(CURRENT_BUILD)
        Dim AIRCRAFT_VERSION As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim AIRCRAFT_RESULT As Integer = AIRCRAFT_VERSION.CompareTo(CURRENT_BUILD)
        ModuleNAME = "Flaming Sunrise"
        ModuleDEV = "Sandman Sims"
        ModuleID = " SANDMAN_SIMULATIONS_FA-18C_FLAMING_SUNRISE_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Flaming Sunrise\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_flaming_sunrise_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2413980/DCS_FA18C_Flaming_Sunrise_Campaign_by_Sandman_Simulations/"
        ModuleVID = "https://www.youtube.com/watch?v=CVaRbNd9ook"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_FS_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_FS_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "It is June 2005. Situation at Persian Gulf has been stable for some years. For the last month there has been rising tension from new direction while Iran has launched multiple naval and air force exercises at southern coast of the country." & Environment.NewLine & Environment.NewLine & "Iran has made political and diplomatic provocations against other Gulf States, mostly United Arab Emirates, accusing them about production of nuclear and chemical weapons and repeated attacks against Iran commercial shipping. Maybe most worrying was statement of Iran defense minister speaking in Iran television last week telling United Arab Emirates being governed by national socialist leaders threatening security of Iran citizens living in Emirates."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine & "DCS: F/A-18C Hornet"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_FS_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/a00/0fozwu70ojb3hn8kq093zfkhyj3p82m4/dcs-fa-18c-flaming-sunrise-campaign.jpg"
        Try
            ' The icon file path is the same one the Inherent Resolve handler uses, because both
            ' campaigns use the same aircraft and its version chart entry.
            If AIRCRAFT_RESULT <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(CStr(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png"))
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Installed state is read from the card caption and checked before the version, as above.
        If MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CAMPAIGN_RESULT <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        ' The context menu's install items are enabled or disabled from the campaign comparison
        ' only, never from the aircraft comparison.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = CStr("Youtube Video: " & ModuleNAME & " Launch Trailer")
            If CAMPAIGN_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(CStr(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME))
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The info panel opens only for a left button on the focused card button.
        If MODULES_CAMPAIGNS_F18C_FS_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The action is chosen from whichever of the five buttons holds focus, first match wins.
        If MODULES_CAMPAIGNS_F18C_FS_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_FS_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_FS_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F18C_FS_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F18C_FS_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Keeps this card's border colour in step with its checkbox, in the same way as the other
    ''' cards.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the jet campaigns above, but the required aircraft version comes from the
    ''' rotary-wing chart.
    ''' </summary>
    Private Sub CPN_UH1H_TLS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.Click, _
            MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.Click, _
            MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.Click, _
            MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.MouseDown
        Dim CURRENT_BUILD As New Version(BUILD)
        Dim CAMPAIGN_VERSION As New Version(VERSIONS_CHART_CPN_UH1H_TLS_VERS)
        Dim CAMPAIGN_RESULT As Integer = CAMPAIGN_VERSION.CompareTo(CURRENT_BUILD)
        ' This comparison picks the icon from the helicopter's skin folder below. It is
        ' independent of the campaign comparison.
        Dim AIRCRAFT_VERSION As New Version(VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS)
        Dim AIRCRAFT_RESULT As Integer = AIRCRAFT_VERSION.CompareTo(CURRENT_BUILD)
        ModuleNAME = "The Last Show"
        ModuleDEV = "SorelRo"
        ModuleID = " SORELRO_UH-1H_THE_HUEY_LAST_SHOW_campaign"
        ModulePDFPATH = "\Mods\campaigns\UH-1H The Huey Last Show\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_the_huey_last_show_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2431910/DCS_UH1H_The_Huey_Last_Show_Campaign_by_SorelRo/"
        ' This campaign's trailer link field is left empty, while the menu caption below is still
        ' set from the name.
        ModuleVID = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_UH1H_TLS_DATE & " | Version: " & VERSIONS_CHART_CPN_UH1H_TLS_VERS
        ModuleCAT = "DCS Series | Campaign | Post War Era"
        ModuleSUM = "The Huey Last Show is a fictional story-based campaign that will test your skills as a helicopter pilot, in 15 missions you will be facing various challenges and various missions while confronting the forces of the Soviet Union." & Environment.NewLine & Environment.NewLine & "It is the 14th of January 1979. The Black Jacks 4th Aviation Regiment is being deployed to Krasnodar to support the UN resolution for the Independence of the former Soviet Union provinces. In a relatively moderate response, US President Jimmy Carter and the other NATO countries are deploying a force consisting of elements from the 9th Infantry Division, 6th Cavalry Air Brigade, an MAU from the 1st Marine Division, and SOC from Green Berets, SAS, and SASR. USAF is preparing 3 squadrons of F5-E and 2 squadrons of F4-E to provide air support."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: UH-1H Huey"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_UH1H_TLS_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/135/pxaxknqjte79zzin8n6feeaa7hiagxzn/dcs-uh-1h-the-huey-last-show-campaign.jpg"
        Try
            If AIRCRAFT_RESULT <= 0 Then
                ' The icon path points to this aircraft's skin folder, and any failure to load it
                ' is caught below.
                Using ICON_FILE As Image = Image.FromFile(CStr(SELECTED_BUILDPATH & "\DemoMods\aircraft\Uh-1H\Skins\1\icon.png"))
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Status is chosen in the same order as the other cards: the caption first, then the
        ' version comparison.
        If MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CAMPAIGN_RESULT <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        ' The right-click menu logic is the same as the other cards, now pointed at this card's
        ' button for positioning.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = CStr("Youtube Video: " & ModuleNAME & " Launch Trailer")
            If CAMPAIGN_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(CStr(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME))
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Dispatch is by focus, the same as the other handlers, so only the focused button's
        ' routine runs.
        If MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_UH1H_TLS_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Only the border reacts here. This card's info handler is not part of this class file.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.CheckedChanged
        ' Checked applies the highlight colour, and unchecked restores the button text colour.
        If MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_MI24P_TBP_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_MI24P_TBP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
End Class
