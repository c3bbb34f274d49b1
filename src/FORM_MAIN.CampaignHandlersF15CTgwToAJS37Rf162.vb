' Handles the campaign tiles on the main form. Each tile has a checkbox handler that recolours its
' main button border. Each of the three info handlers runs on a tile's main-button mouse-down and
' on its install, uninstall, manuals, shop and store button clicks. It compares version strings
' against the current build, writes the campaign's details into the form's shared Module fields,
' picks an icon and an install label, and then opens a right-click menu, the info panel or one
' action helper, depending on mouse button and focus. The fields are shared by all tiles, so each
' handler overwrites them in full before it dispatches.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Public p() As Process

    ' MODULES MAIN SET


    Private Sub MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.CheckedChanged

        ' The checked state picks the border colour: the highlighted theme colour marks a selected
        ' tile, and the button-text colour restores the normal look.
        If MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_HIGHLIGHTED_CONTROL, Color)
        ElseIf MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves the main button's MouseDown and five buttons' Click events, and e arrives
    ''' as the base EventArgs. The code below tells the cases apart through MOUSE_BUTTON(e) and
    ''' through which button holds focus.
    ''' </summary>
    Private Sub CPN_F15C_TGW_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.Click

        ' Compare the versions.
        Dim BUILD_VERS As New Version(BUILD)
        ' BUILD and the chart strings must parse as Version values with two to four numeric parts,
        ' or the constructor throws here, before any shared field is set.
        Dim CPN_BUILD_VERS As New Version(VERSIONS_CHART_CPN_F15C_TGW_VERS)
        ' CompareTo is negative when the campaign version is older than the build, zero when they
        ' are equal and positive when it is newer. For example, campaign 2.5.0 against build 2.5.6
        ' gives a negative result, which the code below treats as available. Missing parts count
        ' as lower, so 2.5 sorts below 2.5.0.
        Dim CPN_BUILD_VERS_RESULT As Integer = CPN_BUILD_VERS.CompareTo(BUILD_VERS)

        ' Compare the versions.
        Dim AIRCRAFT_VERS As New Version(VERSIONS_CHART_JETS_FCS_F15C_VERS)
        ' The same comparison for the required aircraft; only the icon choice below uses this
        ' result.
        Dim AIRCRAFT_VERS_RESULT As Integer = AIRCRAFT_VERS.CompareTo(BUILD_VERS)


        ' These shared fields are replaced on every entry, so values left by another tile's
        ' handler never leak into the actions below.
        ModuleNAME = "The Georgian War"
        ModuleDEV = "Baltic Dragon"
        ModuleID = " F15C-THE-GEORGIAN-WAR_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-15C The Georgian War\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-15c_the_georgian_war_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/728300/F15C_The_Georgian_War_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=mOjaP6d6K10"
        ' The release label is built from this campaign's chart date and chart version.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F15C_TGW_DATE & " | " & "Version: " & VERSIONS_CHART_CPN_F15C_TGW_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = """The Georgian War"" is a fictional campaign created by Chris ""Viper"" Long and Baltic Dragon, and is inspired by real events that took place during the Russo-Georgian War of 2008." & Environment.NewLine & Environment.NewLine & "This campaign puts you in the role of a pilot who arrives in Tbilisi as part of a small detachment intended to present the capabilities of the F-15C to the Georgian government, which has expressed interest in purchasing several airframes. You and your colleagues are caught by surprise when armed conflict breaks out. As the fighting escalates, your small group is drawn into the war."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "Flamiong Cliffs III or FCS: F-15C Eagle"
        ' Stores the checkbox control itself rather than its Checked value.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F15C_TGW_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/5eb/F-15_TheGeorgianWarCampaign_Cover_700x1000.jpg"

        Try
            ' The aircraft icon is read from the build folder only when the aircraft's chart
            ' version is at or below the build. Otherwise, or if the file is missing or not a
            ' readable image, the bundled default icon is used.
            If AIRCRAFT_VERS_RESULT <= 0 Then
                ' The loaded image is copied into a new Bitmap and the original is disposed by
                ' Using. This releases the file lock that Image.FromFile holds for as long as the
                ' image lives.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-15C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ' No load is attempted when the aircraft version is newer than the build.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Installed state comes first from the marker in the main button's caption; the version
        ' result decides the label only when the marker is absent. Example: with no marker and a
        ' campaign version equal to the build, CompareTo gives 0, so the label says available.
        If MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CPN_BUILD_VERS_RESULT <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If


        ' A right press opens the context menu. The install and uninstall items are enabled only
        ' when the campaign version does not exceed the build, which matches the availability
        ' label above.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If CPN_BUILD_VERS_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' Date, time and category prefixes are joined with no separators added here.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored at offset (10, 20) from the tile's main button.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN, New Point(10, 20))

        End If

        ' A left press on the main button opens the info panel. The focus test keeps clicks on the
        ' action buttons out of this branch.
        If MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' A clicked button takes focus, so focus tells which action button raised the Click. The
        ' ElseIf chain runs at most one action.
        If MODULES_CAMPAIGNS_F15C_TGW_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_F15C_TGW_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_F15C_TGW_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_F15C_TGW_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_F15C_TGW_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Same border-colour swap for this tile's main button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_HIGHLIGHTED_CONTROL, Color)
        ElseIf MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
        End If

    End Sub

    ''' <summary>
    ''' Only the name, developer and store page are set before the store opens, so the other shared
    ''' fields keep whatever the last handled tile wrote.
    ''' </summary>
    Private Sub Button_STEAM_P51D_CHARN_Click(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.Click
        ModuleNAME = "Operation Charnwood"
        ModuleDEV = "B&W Campaigns"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/780140/DCS_P51D_Mustang__Operation_Charnwood_Campaign/"
        MODULE_STEAM_STORE()
    End Sub


    ''' <summary>
    ''' Same flow as the first campaign handler, using this tile's controls, chart entries and
    ''' aircraft icon path.
    ''' </summary>
    Private Sub CPN_P51D_CHRN_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.Click
        ' Compare the versions.
        Dim BUILD_VERS As New Version(BUILD)
        Dim CPN_BUILD_VERS As New Version(VERSIONS_CHART_CPN_P51D_CHARN_VERS)
        Dim CPN_BUILD_VERS_RESULT As Integer = CPN_BUILD_VERS.CompareTo(BUILD_VERS)

        ' Compare the versions.
        Dim AIRCRAFT_VERS As New Version(VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS)
        Dim AIRCRAFT_VERS_RESULT As Integer = AIRCRAFT_VERS.CompareTo(BUILD_VERS)


        ModuleNAME = "Operation Charnwood"
        ModuleDEV = "B&W Campaigns"
        ModuleID = " BW_P51D-CHARNWOOD_campaign"
        ModulePDFPATH = "\Mods\campaigns\P-51D Mustang Charnwood Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-51d_charnwood_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/780140/DCS_P51D_Mustang__Operation_Charnwood_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=CnHLnAaWWy0"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_P51D_CHARN_DATE & " | " & "Version: " & VERSIONS_CHART_CPN_P51D_CHARN_VERS
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ModuleSUM = "Created by the same team behind the Spitfire LF Mk.IX: Epsom Campaign, the Charnwood Campaign is a historically-based campaign for the P-51D Mustang over Normandy in July 1944. The Charnwood campaign reproduces P-51D missions flown in support of the allied breakout of Normandy and the eventual capture of Caen. Given the Mustang’s combination of air-to-air and air-to-ground capabilities (bombs and rockets), this campaign offers a wealth of mission types and challenges. Each mission is based on a real missions, down to the weather, mission times, squadrons, mission tasks, and allied and axis locations."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Normandy 1944 Theater or DCS: Normandy 2 Theater" & Environment.NewLine & "DCS: WWII Assets Pack" & Environment.NewLine & "DCS: P-51D Mustang"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_P51D_CHRN_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/3c7/DCS_P51D_Charnwood_Campaign-2017_700x1000_v1.jpg"

        Try
            ' Icon choice uses the aircraft's chart version against the build, as in the first
            ' handler.
            If AIRCRAFT_VERS_RESULT <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\P-51D\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf CPN_BUILD_VERS_RESULT <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If


        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If CPN_BUILD_VERS_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN, New Point(10, 20))

        End If

        If MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        If MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_P51D_CHRN_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Same border-colour swap for this tile.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_HIGHLIGHTED_CONTROL, Color)
        ElseIf MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
        End If
    End Sub
    ''' <summary>
    ''' Same flow with three separate comparisons: the chart campaign version sets availability, a
    ''' fixed literal sets the installed label, and an aircraft version chosen by build flavour sets
    ''' the icon.
    ''' </summary>
    Private Sub CPN_AJS37_RF162_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.Click
        ' Compare the versions.
        Dim BUILD_VERS As New Version(BUILD)
        Dim CPN_BUILD_VERS As New Version(VERSIONS_CHART_CPN_AJS37_RF162_VERS)
        Dim CPN_BUILD_VERS_RESULT As Integer = CPN_BUILD_VERS.CompareTo(BUILD_VERS)

        ' Compare the versions.
        Dim AJS_BUILD_VERS As New Version("2.5.6.49798") '*** MANUAL OVERRIDE ***

        ' The result is zero or below when the build is at or above the fixed literal. It only
        ' changes which installed label is shown.
        Dim DCS_21_VERS_RESULT As Integer = AJS_BUILD_VERS.CompareTo(BUILD_VERS)

        Dim AJS_2_0_VERS As New Version(VERSIONS_CHART_JETS_DCS_AJS37_20_VERS)
        ' When DCS_WORLD_EDGE4_VERSION is False, the other chart entry replaces the first, so the
        ' icon check compares against the version listed for that flavour.
        If DCS_WORLD_EDGE4_VERSION = False Then
            AJS_2_0_VERS = New Version(VERSIONS_CHART_JETS_DCS_AJS37_15_VERS)
        End If

        Dim AJS_2_0_VERS_RESULT As Integer = AJS_2_0_VERS.CompareTo(BUILD_VERS)

        ModuleNAME = "Red Flag 16-2 (AJS-37)"
        ModuleDEV = "B&W Campaigns"
        ModuleID = " AJS37-REDFLAG_campaign"
        ModulePDFPATH = "\Mods\Aircraft\AJS37\Missions\Campaigns\Viggen RF Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/viggen/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411930/DCS_AJS37_Viggen/"
        ModuleVID = "https://www.youtube.com/watch?v=1GHDYP1Nz0E"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_AJS37_RF162_DATE & " | " & "Version: " & VERSIONS_CHART_CPN_AJS37_RF162_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The AJS-37 Viggen: 16-2 Red Flag Campaign is a depiction of flying the AJS-37 Viggen during a typical Red Flag exercise in the skies over Nevada. Take the role of a US Air Force exchange pilot to the Swedish Air Force as you return to take part in a Red Flag in the cockpit of a Viggen. This campaign includes extensive briefing, map, and lineup card PDF files for each mission and was designed by the creators of the Spitfire: Epsom and Mustang: Charnwood campaigns."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: AJS-37 Viggen"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_AJS37_RF162_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/resize_cache/iblock/ddc/nvcscaw2jv266cjbgnrdbof3sm5bp712/350_500_1/DCS-AJS-37_700x1000.jpg"

        Try
            ' The icon depends on the flavour-specific aircraft version chosen above, not on the
            ' campaign version.
            If AJS_2_0_VERS_RESULT <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AJS37\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Text.Contains("• INSTALLED") Then

            ' Example: a build equal to the literal gives CompareTo 0, so the label credits the
            ' aircraft module. An older build gives a positive result and the plain installed
            ' label.
            If DCS_21_VERS_RESULT <= 0 Then
                ModuleINT = "INSTALLED BY AJS-37 MODULE"
            Else
                ModuleINT = "INSTALLED"
            End If
        ElseIf CPN_BUILD_VERS_RESULT <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Menu enabling still uses the chart campaign version, not the fixed literal, so the
            ' items can be disabled while the label reads installed.
            If CPN_BUILD_VERS_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN, New Point(10, 20))

        End If


        ' Same left-press rule as the other tiles: the info panel opens only when this tile's main
        ' button has focus.
        If MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Exactly one action helper runs, chosen by the focused button in the order install,
        ' uninstall, manuals, shop, store.
        If MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_CAMPAIGNS_AJS37_RF162_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub
    ''' <summary>
    ''' Same border-colour swap for this tile's main button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_HIGHLIGHTED_CONTROL, Color)
        ElseIf MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
        End If

    End Sub

End Class
