' Event handlers on the main form fill the shared Module* fields that describe one asset pack or
' navigation module, then open the info panel, a context menu, or an install, manual or store
' action. Each info handler follows the same path: compare the module's chart version with the
' installed BUILD, assign the description fields, load the icon from the selected install folder
' when the build is new enough, and derive a status line from the button caption. The fields are
' form-level state, and every handler writes them before calling MODULE_INFO_PANEL_OPEN or the
' other action routines, which take no arguments. The checkbox handlers only recolor their
' button's border to show selection.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs for any mouse button pressed on the pack's main button, so a right or middle press
    ''' still overwrites the shared Module* fields even though only a focused left press goes on to
    ''' open the info panel.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_NORTH_CHINESE_ASSETS_MODULE_INFO(sender As Object, e As MouseEventArgs) Handles MODULES_ASSETPACK_CHINESE_BUTTON_MAIN.MouseDown
        Dim ldbInstallBuild As New Version(BUILD)
        Dim ldbVersionChk As New Version(VERSIONS_CHART_TECH_CHINA_AP_VERS)
        ' CompareTo gives a negative number, zero or a positive one; zero or less means the pack's
        ' chart version is not newer than the installed build, so a pack at 2.7.0 against a build
        ' of 2.8.1 gives -1 and counts as usable. Both strings must parse as dotted versions,
        ' because these lines sit outside the Try and New Version throws on bad input.
        Dim ldbCompare As Integer = ldbVersionChk.CompareTo(ldbInstallBuild)

        'Define Module Name and Developer
        ModuleNAME = "DCS: China Assets Pack"
        ModuleDEV = "Deka Ironwork Simulations"
        ' Empty store pages overwrite whatever links the previously viewed module left in these
        ' shared fields.
        ModulePROD_PAGE = ""
        ModuleSTEAM_PAGE = ""
        ' Release text is built from the version chart entries, so it matches the version used in
        ' the comparison above.
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_CHINA_AP_DATE & " | Version: " & VERSIONS_CHART_TECH_CHINA_AP_VERS
        ModuleCAT = "DCS Series | Asset Pack | Digital Era"
        ModuleSUM = "China Asset Pack is a free add-on for DCS World developed by Deka Ironwork Simulations. It contains many AI aircraft, ground and navy units, as well as weapons that are developed and served in China."
        ModuleMFG = "Multiple"
        ModuleRLE = "Multiple"
        ModulePRO = "10,000+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple"
        ' The utilities master checkbox is passed as this module's checkbox instead of a
        ' pack-specific one.
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ' A bundled resource image is used as box art here, while the carrier and NS430 handlers
        ' put a web address string into the same field.
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        Try
            ' The icon is only looked for on disk when the build is new enough to contain the
            ' pack; an older build goes straight to the bundled default icon.
            If ldbCompare <= 0 Then
                ' Image.FromFile keeps the file open for the life of the image, so the picture is
                ' copied into a new Bitmap and the loaded image is disposed by Using, releasing
                ' the file in the install folder.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\CoreMods\aircraft\ChinaAssetPack\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' A missing or unreadable icon file, or a bad SELECTED_BUILDPATH, lands here and falls
            ' back to the default icon instead of ending the handler.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Install state is inferred only from whether the button caption contains the
        ' bullet-and-INSTALLED text; any other caption falls through to the version check.
        If MODULES_ASSETPACK_CHINESE_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED BY DCS WORLD CORE"
        Else
            ' When not installed, the same comparison decides between available for download and
            ' needing a game update first.
            If ldbCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' Both tests must pass: the main button must hold focus and the press must be the left
        ' button; other presses end here with only the fields updated.
        If MODULES_ASSETPACK_CHINESE_BUTTON_MAIN.Focused = True Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the checkbox on the main button's border: highlight color when checked, the normal
    ''' button text color when cleared.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_CVN_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ASSETPACK_CVN_CHECKBOX.CheckedChanged
        If MODULES_ASSETPACK_CVN_CHECKBOX.Checked = True Then
            MODULES_ASSETPACK_CVN_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_HIGHLIGHTED_CONTROL, Color)
        ElseIf MODULES_ASSETPACK_CVN_CHECKBOX.Checked = False Then
            MODULES_ASSETPACK_CVN_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the main button's MouseDown and the Click of five action buttons, so e is
    ''' typed as the shared base EventArgs, and the focused control, not sender, decides which
    ''' action runs.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_CVN_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ASSETPACK_CVN_BUTTON_MAIN.MouseDown, MODULES_ASSETPACK_CVN_BUTTON_INSTALL.Click, MODULES_ASSETPACK_CVN_BUTTON_UNINSTALL.Click, MODULES_ASSETPACK_CVN_BUTTON_MANUALS.Click, MODULES_ASSETPACK_CVN_BUTTON_SHOP.Click, MODULES_ASSETPACK_CVN_BUTTON_STEAM.Click
        Dim ldbInstallBuild As New Version(BUILD)
        Dim ldbVersionChk As New Version(VERSIONS_CHART_TECH_CARRIER_VERS)
        ' Same rule as the other handlers: zero or less means the carrier chart version does not
        ' exceed the installed build.
        Dim ldbCompare As Integer = ldbVersionChk.CompareTo(ldbInstallBuild)

        'Define Module Name and Developer
        ModuleNAME = "DCS: Super Carrier"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " SUPERCARRIER"

        ' Manual folder relative to the install root; it starts with a backslash like the icon
        ' paths joined to SELECTED_BUILDPATH below.
        ModulePDFPATH = "\Mods\tech\Supercarrier\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/supercarrier/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120305/DCS_Supercarrier/"
        ModuleVID = "https://www.youtube.com/watch?v=iIvnLgLuVFs"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_CARRIER_DATE & " | Version: " & VERSIONS_CHART_TECH_CARRIER_VERS
        ModuleCAT = "DCS Series | Asset Pack | Digital Era"
        ModuleSUM = "DCS: Supercarrier is the most detailed and realistic simulation of a Nimitz-class aircraft carrier ever created. A Nimitz-class aircraft carrier is a nuclear-powered fortress at sea with a crew of over 6,000 sailors and airmen. The angled flight deck with arrestor wires and four steam-powered catapults support air wing operations of up to 90 aircraft. The ship also includes a formidable air defense system that includes the RIM-7 Sea Sparrow Missile and RIM-116 Rolling Airframe Missile (RAM) missiles, and Close-In Weapon System (CIWS) gun system. A Nimitz-class aircraft carrier is the ultimate power projection weapon."
        ModuleMFG = "United States Navy (Newport News Shipbuilding)"
        ModuleRLE = "Fleet Airwing Naval Carrier"
        ModulePRO = "10 Units"
        ModuleSRV = "Active"
        ModuleOPER = "United States Navy, 1975 - Present"
        ModuleCHECKBOX = MODULES_ASSETPACK_CVN_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ' Box art here is a web address string rather than a resource image; whatever displays
        ' ModuleBOXART receives either form.
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/725/DCS_Super-Carrier_700x1000_v5.jpg"
        Try
            If ldbCompare <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\Mods\tech\Supercarrier\Skins\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The status wording for an installed carrier differs from the asset packs, which name the
        ' product that installed them.
        If MODULES_ASSETPACK_CVN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If ldbCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' A right press opens the shared module context menu for this carrier after the menu's
        ' trailer caption and install options are set for it.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall entries are only enabled when the build is at least the
            ' carrier chart version, matching the status text above.
            If ldbCompare <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' Each log entry starts on a new line and is prefixed with the date, time and
            ' application category values before the message.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens 10 pixels right of and 20 pixels below the main button's top-left
            ' corner.
            MODULE_MAIN_MENU.Show(MODULES_ASSETPACK_CVN_BUTTON_MAIN, New Point(10, 20))
        End If

        ' A left press on the focused main button opens the info panel using the fields just
        ' assigned.
        If MODULES_ASSETPACK_CVN_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' For the Click events, the action button holding focus picks the routine, and the ElseIf
        ' chain lets at most one routine run per event.
        If MODULES_ASSETPACK_CVN_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_ASSETPACK_CVN_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_ASSETPACK_CVN_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_ASSETPACK_CVN_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_ASSETPACK_CVN_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the carrier handler but bound only to MouseDown, with no context menu or
    ''' action buttons; it reads the carrier version chart and the carrier's icon path.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_KUZNETSOV_MODULE_INFO(sender As Object, e As MouseEventArgs) Handles MODULES_ASSETPACK_KUZNETSOV_BUTTON_MAIN.MouseDown
        Dim ldbInstallBuild As New Version(BUILD)
        Dim ldbVersionChk As New Version(VERSIONS_CHART_TECH_CARRIER_VERS)
        Dim ldbCompare As Integer = ldbVersionChk.CompareTo(ldbInstallBuild)

        'Define Module Name and Developer
        ModuleNAME = "DCS: Kuznetsov Carrier"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " SUPERCARRIER"

        ModulePDFPATH = "\CoreMods\tech\Kuznecow\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/supercarrier/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120305/DCS_Supercarrier/"
        ModuleVID = "https://www.youtube.com/watch?v=iIvnLgLuVFs"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_CARRIER_DATE & " | Version: " & VERSIONS_CHART_TECH_CARRIER_VERS
        ModuleCAT = "DCS Series | Asset Pack | Digital Era"
        ModuleSUM = "The Kuznetsov-class aircraft carrying cruiser, Soviet designation Project 1143.5, is a class of STOBAR aircraft carriers operated by the Russian and Chinese navies. Originally designed for the Soviet Navy, the Kuznetsov-class ships use a ski-jump for launching high-performance jet aircraft and arrestor gears for landing." & Environment.NewLine & "The design represented a major advance in Soviet fleet aviation over the Kiev-class carriers, which do not have full-length flight deck and could only launch VSTOL aircraft. The Soviet Union's classification for the class was as a heavy aircraft-carrying cruiser."
        ModuleMFG = "Chernomorskiy Shipyard 444 (Dalian Shipbuilding Industry)"
        ModuleRLE = "Heavy Aircraft Carrying Cruiser"
        ModulePRO = "3 Units (1 Russian, 2 Chinese"
        ModuleSRV = "Active"
        ModuleOPER = "Russian Navy, 1990 - Present" & Environment.NewLine & "Chinese PLA-NSF, 2012 - Present"
        ' Passes the utilities master checkbox, unlike the carrier handler, which passes its own
        ' checkbox.
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        Try
            If ldbCompare <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\Mods\tech\Supercarrier\Skins\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        If MODULES_ASSETPACK_KUZNETSOV_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' Status names the carrier module as the source of this ship when the caption shows it
            ' installed.
            ModuleINT = "INSTALLED BY DCS: SUPERCARRIER"
        Else
            If ldbCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If


        If MODULES_ASSETPACK_KUZNETSOV_BUTTON_MAIN.Focused = True Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Handles MouseDown on the South Atlantic pack button with the same version, icon and status
    ''' steps as the Chinese pack.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_SOUTH_ATLANTIC_ASSETS_MODULE_INFO(sender As Object, e As MouseEventArgs) Handles MODULES_ASSETPACK_FALKLANDS_BUTTON_MAIN.MouseDown
        Dim ldbInstallBuild As New Version(BUILD)
        Dim ldbVersionChk As New Version(VERSIONS_CHART_TECH_FALKLANDS_AP_VERS)
        ' Version comparison uses this pack's own chart entry.
        Dim ldbCompare As Integer = ldbVersionChk.CompareTo(ldbInstallBuild)

        'Define Module Name and Developer
        ModuleNAME = "DCS: South Atlantic Assets Pack"
        ModuleDEV = "Razbam Simulations"
        ModulePROD_PAGE = ""
        ModuleSTEAM_PAGE = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_FALKLANDS_AP_DATE & " | Version: " & VERSIONS_CHART_TECH_FALKLANDS_AP_VERS
        ModuleCAT = "DCS Series | Asset Pack | Digital Era"
        ModuleSUM = "South Atlantic Asset Pack compliments the South Atlantic map."
        ModuleMFG = "Multiple"
        ModuleRLE = "Multiple"
        ModulePRO = "10,000+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        Try
            If ldbCompare <= 0 Then
                ' Icon path lies under CoreMods in a Theme folder, unlike the Skins folders used
                ' by the other handlers.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\CoreMods\tech\SouthAtlanticAssets\Theme\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_ASSETPACK_FALKLANDS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' An installed caption is reported as coming from the South Atlantic map.
            ModuleINT = "INSTALLED BY DCS: SOUTH ATLANTIC"
        Else
            If ldbCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If


        If MODULES_ASSETPACK_FALKLANDS_BUTTON_MAIN.Focused = True Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the other pack handlers, except that no icon is read from disk, so there is no
    ''' Try block.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_MASSUN_ASSETS_MODULE_INFO(sender As Object, e As MouseEventArgs) Handles MODULES_ASSETPACK_MASSUN_BUTTON_MAIN.MouseDown
        Dim ldbInstallBuild As New Version(BUILD)
        Dim ldbVersionChk As New Version(VERSIONS_CHART_TECH_MASSUN_AP_VERS)
        Dim ldbCompare As Integer = ldbVersionChk.CompareTo(ldbInstallBuild)

        'Define Module Name and Developer
        ModuleNAME = "DCS: Massun Assets Pack"
        ModuleDEV = "Massun 92"
        ModulePROD_PAGE = ""
        ModuleSTEAM_PAGE = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_MASSUN_AP_DATE & " | Version: " & VERSIONS_CHART_TECH_MASSUN_AP_VERS
        ModuleCAT = "DCS Series | Asset Pack | Digital Era"
        ModuleSUM = "Massun’s Asset Pack for DCS includes over 100 terrain objects including fortifications and ground models that can be placed across all DCS terrains. These models are very well designed and aid to create more realistic and immersive missions. "
        ModuleMFG = "Multiple"
        ModuleRLE = "Multiple"
        ModulePRO = "10,000+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        ' The default icon is assigned unconditionally, so the version comparison here only
        ' affects the status text.
        ModuleICN = My.Resources.ED_DEFAULT_ICON


        ' An installed caption is reported as installed by the core game, as for the Chinese pack.
        If MODULES_ASSETPACK_MASSUN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED BY DCS WORLD CORE"
        Else
            If ldbCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If


        If MODULES_ASSETPACK_MASSUN_BUTTON_MAIN.Focused = True Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Border highlight toggle for the NS430 core button, same colors as the carrier checkbox.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.CheckedChanged
        If MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Checked = True Then
            MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_HIGHLIGHTED_CONTROL, Color)
        ElseIf MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX.Checked = False Then
            MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
        End If
    End Sub

    ''' <summary>
    ''' Same structure as the carrier handler: MouseDown on the main button plus Click on five
    ''' action buttons, with focus choosing the action.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_CORE_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.MouseDown, MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.Click, MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.Click, MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.Click, MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.Click, MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.Click
        Dim ldbInstallBuild As New Version(BUILD)
        Dim ldbVersionChk As New Version(VERSIONS_CHART_TECH_NS430_20_VERS)
        ' Two version charts exist; when DCS_WORLD_EDGE4_VERSION is False the 1.5 chart version
        ' replaces the 2.0 one before the comparison, so availability is judged against the
        ' matching game line.
        If DCS_WORLD_EDGE4_VERSION = False Then
            ldbVersionChk = New Version(VERSIONS_CHART_TECH_NS430_15_VERS)
        End If
        Dim ldbCompare As Integer = ldbVersionChk.CompareTo(ldbInstallBuild)

        'Define Module Name and Developer
        ModuleNAME = "DCS: NS430 GPS Core"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " NS430"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1725570/DCS_NS_430_Navigation_System/"
        ModuleVID = ""
        ' Release text lists both chart dates and versions, whichever one was used for the
        ' comparison.
        ModuleREL = "Release Date(s): Version 1.5: " & VERSIONS_CHART_TECH_NS430_15_DATE & " / Version 2.0+: " & VERSIONS_CHART_TECH_NS430_20_DATE & " | Version(s): " & VERSIONS_CHART_TECH_NS430_15_VERS & " / " & VERSIONS_CHART_TECH_NS430_20_VERS
        ModuleCAT = "DCS Series | Navigation | Digital Era"
        ModuleSUM = "The NS 430 GPS navigation system, is an optional add-on module for most DCS World aircraft. It provides powerful, yet intuitive, navigation and radio communications options to supplement the navigation and radio systems already integrated into your aircraft. The NS 430 is particularly useful for older aircraft with less sophisticated navigation and communication systems. This module provides ability to display the NS 430 as a pop-up window in almost all aircraft (except for those that have their own advanced navigation systems like the A-10C, Ka-50 and F/A-18C)." & Environment.NewLine & Environment.NewLine & "* The NS430 Module is based off the Garmin GNS-430"
        ModuleMFG = "Generic Unit based off the GNS-430 By Garmin Ltd."
        ModuleRLE = "Satellite Navigation"
        ModulePRO = "1 Million+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Operators, 1998 - Present"
        ' This module passes its own checkbox, so the highlight handler above reflects its
        ' selection.
        ModuleCHECKBOX = MODULES_TECHNOLOGY_NS430_CORE_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/585/DCS-NS-430-Navigation-System-700x1000.jpg"

        Try
            If ldbCompare <= 0 Then
                ' Icon is read from the DemoMods folder rather than Mods or CoreMods.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\NS430\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If ldbCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The right-press context menu is prepared exactly as for the carrier, using the version
        ' picked above to enable install and uninstall.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If ldbCompare <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN, New Point(10, 20))
        End If

        ' A left press on the focused main button opens the info panel.
        If MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If

        End If
        ' Focused action button selects a single routine, as in the carrier handler.
        If MODULES_TECHNOLOGY_NS430_CORE_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_TECHNOLOGY_NS430_CORE_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_TECHNOLOGY_NS430_CORE_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_TECHNOLOGY_NS430_CORE_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_TECHNOLOGY_NS430_CORE_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Border highlight toggle for the NS430 L-39 button, using the same two theme colors as the
    ''' other checkbox handlers.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_L39_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_TECHNOLOGY_NS430_L39_CHECKBOX.CheckedChanged
        If MODULES_TECHNOLOGY_NS430_L39_CHECKBOX.Checked = True Then
            MODULES_TECHNOLOGY_NS430_L39_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_HIGHLIGHTED_CONTROL, Color)
        ElseIf MODULES_TECHNOLOGY_NS430_L39_CHECKBOX.Checked = False Then
            MODULES_TECHNOLOGY_NS430_L39_BUTTON_MAIN.FlatAppearance.BorderColor = CType(THEME_BUTTON_TEXT_COLOR, Color)
        End If
    End Sub

End Class
