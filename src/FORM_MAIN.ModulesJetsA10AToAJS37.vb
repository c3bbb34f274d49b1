' Loads the details of one aircraft module into the form's shared Module fields when its tile is
' clicked, and recolours a tile's main button when its checkbox changes. Each info handler first
' compares the module's listed version with the selected build's version. It then fills the
' fields, picks an icon, and derives an install-status text from the main button's caption.
' Finally it opens the context menu, opens the info panel, or runs the install, uninstall, manual
' or store action for whichever button holds focus. Every handler writes the same shared fields,
' so those follow-on calls run after this module's values are in place, overwriting whatever the
' previously clicked tile left there.
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' One handler serves five button clicks and the main button's mouse-down. The control that
    ''' holds focus, not sender, decides which action runs at the end.
    ''' </summary>
    Private Sub MODULES_JETS_A10A_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_A10A_BUTTON_SHOP.Click, MODULES_JETS_A10A_BUTTON_MANUALS.Click, MODULES_JETS_A10A_BUTTON_UNINSTALL.Click, MODULES_JETS_A10A_BUTTON_INSTALL.Click, MODULES_JETS_A10A_BUTTON_STEAM.Click, MODULES_JETS_A10A_BUTTON_MAIN.MouseDown

        ' BUILD must parse as a Version, for example "2.7.0". The Version constructor throws on a
        ' malformed string, and this runs before the Try below, so such an error is not caught in
        ' this handler.
        Dim BUILDRESULT As New Version(BUILD)
        Dim LIVERESULT As New Version(VERSIONS_CHART_JETS_FCS_A10A_VERS)

        Dim MODULERESULTS As Integer
        ' CompareTo gives zero or less when the module's listed version is at or below the build.
        ' Listed 2.5.6 against build 2.7.0 gives -1, so the module counts as available. Listed
        ' 2.8.0 against build 2.7.0 gives 1, so it needs a newer build.
        MODULERESULTS = LIVERESULT.CompareTo(BUILDRESULT)

        ModuleNAME = "FCS: A-10A Warthog"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " A-10A"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_A10A_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_A10A_VERS
        ModulePDFPATH = "\Mods\Aircraft\A-10A\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/a-10a_dcs_world/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/245570/DCS_A10A_Warthog/"
        ModuleVID = "https://www.youtube.com/watch?v=1v8GBbNN_Mk"
        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft | Post War Era"
        ModuleSUM = "The A-10A Thunderbolt II, also known as the Warthog, is a 'flying gun'. " &
            "The aircraft was used extensively during Operation Desert Storm, in support of NATO operations in response to the Kosovo crisis, in Operation Enduring Freedom in Afghanistan and in Operation Iraqi Freedom. " &
            "The A-10A is a high-survivability and versatile aircraft, popular with pilots for the 'get home' effectiveness." &
            "The mission of the aircraft is ground attack against tanks, armored vehicles and installations, and close air support of ground forces. " &
            "The Warthog is famous for its massive 30mm cannon, but it can also be armed with Maverick guided missiles and several types of bombs and rockets."
        ModuleMFG = "Fairchild Repuplic"
        ModuleRLE = "Close Air Support Ground Attack"
        ModulePRO = "356 Units"
        ModuleSRV = "Retired"
        ModuleOPER = "United States Air Force,  1977 - 2011"
        ' Stores the checkbox control itself rather than its checked state, so later code reaches
        ' this tile's selection through the shared field.
        ModuleCHECKBOX = MODULES_JETS_A10A_CHECKBOX


        THEATER_CAMPAIGN_MODULE = False

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/ff1/A-10A-DVD-cover.jpg"

        ' Any failure while reading the icon, such as a missing or unreadable file, falls back to
        ' the default icon instead of ending the handler.
        Try

            If MODULERESULTS <= 0 Then
                ' Image.FromFile keeps the file locked while that image lives. The pixels are
                ' therefore copied into a new Bitmap, and the file image is disposed at End Using,
                ' which releases the file.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10A\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ' When the module needs a newer build, the icon file is not tried at all.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' The two FC3 captions are tested first because both also contain "• INSTALLED". Testing
        ' the plain marker earlier would match them and report only INSTALLED.
        If MODULES_JETS_A10A_BUTTON_MAIN.Text.Contains("• INSTALLED BY FC3") Then
            ModuleINT = "INSTALLED BY FC3"
        ElseIf MODULES_JETS_A10A_BUTTON_MAIN.Text.Contains("• INSTALLED / DISABLED BY FC3") Then
            ModuleINT = "INSTALLED AND DISABLED BY FC3"
        ElseIf MODULES_JETS_A10A_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_A10A_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' For a module that is not installed, the same version comparison decides whether it
            ' can be downloaded for this build or needs an update first.
            If MODULERESULTS <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' The install and uninstall entries are enabled only under the same rule as the status
            ' text, so a module listed as newer than the build cannot be installed or removed from
            ' the menu.
            If MODULERESULTS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to the main button, offset 10 by 20 pixels from its top-left
            ' corner.
            MODULE_MAIN_MENU.Show(MODULES_JETS_A10A_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The info panel needs both conditions: focus on the main button and a left press.
        If MODULES_JETS_A10A_BUTTON_MAIN.Focused = True Then

            If MOUSE_BUTTON(e) = MouseButtons.Left Then

                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        ' At most one action runs, chosen by the focused button in this order. When the main
        ' button itself has focus, none of these branches matches.
        If MODULES_JETS_A10A_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

        ElseIf MODULES_JETS_A10A_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        ElseIf MODULES_JETS_A10A_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        ElseIf MODULES_JETS_A10A_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        ElseIf MODULES_JETS_A10A_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If


    End Sub

    ''' <summary>
    ''' Mirrors the checkbox onto the main button's border: the highlight colour while checked, the
    ''' theme's button text colour otherwise.
    ''' </summary>
    Private Sub MODULES_JETS_A10CV1_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_A10CV1_CHECKBOX.CheckedChanged

        If MODULES_JETS_A10CV1_CHECKBOX.Checked = True Then

            MODULES_JETS_A10CV1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_JETS_A10CV1_CHECKBOX.Checked = False Then

            MODULES_JETS_A10CV1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If


    End Sub

    ''' <summary>
    ''' Follows the same steps as the handler above, but compares two listed versions with the
    ''' build. The second one only changes the wording of the not-installed status.
    ''' </summary>
    Private Sub MODULES_JETS_A10CV1_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_A10CV1_BUTTON_SHOP.Click, MODULES_JETS_A10CV1_BUTTON_MANUALS.Click, MODULES_JETS_A10CV1_BUTTON_UNINSTALL.Click, MODULES_JETS_A10CV1_BUTTON_INSTALL.Click, MODULES_JETS_A10CV1_BUTTON_STEAM.Click, MODULES_JETS_A10CV1_BUTTON_MAIN.MouseDown

        Dim BUILDRESULT As New Version(BUILD)
        Dim LIVERESULT As New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        Dim LIVERESULT2 As New Version(VERSIONS_CHART_JETS_DCS_A10C2_VERS)


        Dim MODULERESULTS As Integer
        MODULERESULTS = LIVERESULT.CompareTo(BUILDRESULT)
        Dim MODULERESULTS2 As Integer
        ' MODULERESULTS2 is read only in the not-installed status branch. The icon, the menu
        ' entries and availability all follow MODULERESULTS.
        MODULERESULTS2 = LIVERESULT2.CompareTo(BUILDRESULT)

        ModuleNAME = "DCS: A-10C Warthog"
        ModuleDEV = "Eagle Dynamics"
        ' Unlike the other tiles, the ID here comes from A10C_LICENSE rather than a literal.
        ModuleID = A10C_LICENSE
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_A10C_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_A10C_VERS
        ModulePDFPATH = "\Mods\Aircraft\A-10C\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_a10c_warthog/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/245810/DCS_A10C_Warthog/"
        ModuleVID = "https://www.youtube.com/watch?v=PgsnE_-XNqY"
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"
        ModuleSUM = "The A-10C is the premier attack jet for the U.S. Air Force and combines awesome firepower with advanced sensors and survivability. " &
            "The 30mm cannon, Maverick missiles, GPS and laser guided bombs, and rockets are just a few of its many weapons. " &
            "Most every switch, dial and button in the A-10C cockpit is controllable and allows you to operate the aircraft just as a real A-10C pilot would."
        ModuleMFG = "Fairchild Repuplic"
        ModuleRLE = "Close Air Support Ground Attack"
        ModulePRO = "716 Units (356 Rebuilt from A-10A's)"
        ModuleSRV = "Active"
        ModuleOPER = "United States Air Force,  2005 - Present"
        ModuleCHECKBOX = MODULES_JETS_A10CV1_CHECKBOX


        THEATER_CAMPAIGN_MODULE = False

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/f4f/8.jpg"

        Try

            ' This tile reads its icon from the A-10C folder under DemoMods of the selected build.
            If MODULERESULTS <= 0 Then
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' No FC3 captions are tested for this tile, so any caption containing "• INSTALLED" is
        ' reported as INSTALLED.
        If MODULES_JETS_A10CV1_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_A10CV1_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' If both results are -1 or 0, the text also notes long-term support and the
            ' replacement. If only the first is, it shows plain availability. If the first is 1,
            ' an update is required whatever the second says.
            If MODULERESULTS <= 0 Then
                If MODULERESULTS2 <= 0 Then
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD | IN LONG TERM SUPPORT | REPLACED BY A-10C TANK KILLER II"
                Else
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                End If

            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' Only the trailer caption differs from the other tiles. The menu entries are enabled
            ' from MODULERESULTS alone.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " 2018 Remastered Trailer"

            If MODULERESULTS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_A10CV1_BUTTON_MAIN, New Point(10, 20))

        End If

        ' Same focus-and-left-press condition as the other tiles before the info panel opens.
        If MODULES_JETS_A10CV1_BUTTON_MAIN.Focused = True Then

            If MOUSE_BUTTON(e) = MouseButtons.Left Then

                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        ' The focused-button routing matches the other tiles, so a new action button here must
        ' also be added to the Handles list above.
        If MODULES_JETS_A10CV1_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

        ElseIf MODULES_JETS_A10CV1_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        ElseIf MODULES_JETS_A10CV1_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        ElseIf MODULES_JETS_A10CV1_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        ElseIf MODULES_JETS_A10CV1_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If


    End Sub

    ''' <summary>
    ''' Same border rule as the other checkbox handlers, applied to this tile's main button.
    ''' </summary>
    Private Sub MODULES_JETS_A10CV2_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_A10CV2_CHECKBOX.CheckedChanged

        If MODULES_JETS_A10CV2_CHECKBOX.Checked = True Then

            MODULES_JETS_A10CV2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_JETS_A10CV2_CHECKBOX.Checked = False Then

            MODULES_JETS_A10CV2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If


    End Sub

    ''' <summary>
    ''' A single-version variant: one comparison drives the icon, the status text and the menu
    ''' entries.
    ''' </summary>
    Private Sub MODULES_JETS_A10CV2_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_A10CV2_BUTTON_SHOP.Click, MODULES_JETS_A10CV2_BUTTON_MANUALS.Click, MODULES_JETS_A10CV2_BUTTON_UNINSTALL.Click, MODULES_JETS_A10CV2_BUTTON_INSTALL.Click, MODULES_JETS_A10CV2_BUTTON_STEAM.Click, MODULES_JETS_A10CV2_BUTTON_MAIN.MouseDown

        Dim BUILDRESULT As New Version(BUILD)
        Dim LIVERESULT As New Version(VERSIONS_CHART_JETS_DCS_A10C2_VERS)

        Dim MODULERESULTS As Integer
        ' For example, a listed version of 2.5.6 against a build of 2.5.6 compares as 0, which
        ' still counts as available.
        MODULERESULTS = LIVERESULT.CompareTo(BUILDRESULT)

        ModuleNAME = "DCS: A-10C II Tank Killer"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " A-10C_2"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_A10C2_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_A10C2_VERS
        ModulePDFPATH = "\Mods\Aircraft\A-10C_2\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/tank_killer/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1417260/DCS_A10C_II_Tank_Killer/"
        ModuleVID = "https://www.youtube.com/watch?v=PuVNLaH2i5Q"
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"
        ModuleSUM = "DCS: A-10C II Tank Killer is a PC simulation of the U.S. premier Close Air Support attack aircraft. " &
            "Tank Killer brings the most realistic PC simulation of the A-10C regarding flight dynamics, avionics, sensors, and weapon systems. " &
            "You also have the option to play Tank Killer in Game mode For a casual game experience. Fly missions against And With a wide array Of air, land, And sea forces. " &
            "Create your own missions And campaigns With the included Mission And Campaign Editors And fly With And against friends online Using the included online game browser."
        ModuleMFG = "Fairchild Repuplic"
        ModuleRLE = "Close Air Support Ground Attack"
        ModulePRO = "716 Units (356 Rebuilt from A-10A's)"
        ModuleSRV = "Active"
        ModuleOPER = "United States Air Force,  2005 - Present"
        ModuleCHECKBOX = MODULES_JETS_A10CV2_CHECKBOX


        THEATER_CAMPAIGN_MODULE = False

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/52b/Eshop_cover_700x1000.jpg"

        Try

            If MODULERESULTS <= 0 Then
                ' The icon path must match this module's folder name under DemoMods. A wrong path
                ' only falls back to the default icon through the Catch.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C_2\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' Without FC3 captions, the plain installed marker can be tested first here.
        If MODULES_JETS_A10CV2_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_A10CV2_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If MODULERESULTS <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Enabled state follows the same comparison that chose the icon and the status text.
            If MODULERESULTS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_A10CV2_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The left press on the main button opens the panel only while that button has focus.
        If MODULES_JETS_A10CV2_BUTTON_MAIN.Focused = True Then

            If MOUSE_BUTTON(e) = MouseButtons.Left Then

                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        ' Only the focused button's action runs, in the same order as the other tiles.
        If MODULES_JETS_A10CV2_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

        ElseIf MODULES_JETS_A10CV2_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        ElseIf MODULES_JETS_A10CV2_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        ElseIf MODULES_JETS_A10CV2_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        ElseIf MODULES_JETS_A10CV2_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If


    End Sub

    ''' <summary>
    ''' Mirrors this tile's checkbox onto its main button border, as in the other checkbox handlers.
    ''' </summary>
    Private Sub MODULES_JETS_AJS37_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_AJS37_CHECKBOX.CheckedChanged

        If MODULES_JETS_AJS37_CHECKBOX.Checked = True Then

            MODULES_JETS_AJS37_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_JETS_AJS37_CHECKBOX.Checked = False Then

            MODULES_JETS_AJS37_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If


    End Sub

    ''' <summary>
    ''' Same flow as the other tiles, except that the version compared with the build depends on
    ''' DCS_WORLD_EDGE4_VERSION.
    ''' </summary>
    Private Sub MODULES_JETS_AJS37_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_AJS37_BUTTON_SHOP.Click, MODULES_JETS_AJS37_BUTTON_MANUALS.Click, MODULES_JETS_AJS37_BUTTON_UNINSTALL.Click, MODULES_JETS_AJS37_BUTTON_INSTALL.Click, MODULES_JETS_AJS37_BUTTON_STEAM.Click, MODULES_JETS_AJS37_BUTTON_MAIN.MouseDown

        Dim BUILDRESULT As New Version(BUILD)


        ' The _20_ chart entry is always parsed, so it must be valid Version text even when the
        ' flag swaps in the _15_ entry.
        Dim LIVERESULT2 As New Version(VERSIONS_CHART_JETS_DCS_AJS37_20_VERS)
        ' When the flag is False, the _15_ entry replaces it. That one value then drives the icon,
        ' the status text and the menu entries below.
        If DCS_WORLD_EDGE4_VERSION = False Then
            LIVERESULT2 = New Version(VERSIONS_CHART_JETS_DCS_AJS37_15_VERS)
        End If

        Dim MODULERESULTS As Integer
        ' For example, with the flag False, a _15_ entry of 2.5.6 and a build of 2.7.0 give -1, so
        ' the module counts as available.
        MODULERESULTS = LIVERESULT2.CompareTo(BUILDRESULT)

        ModuleNAME = "DCS: AJS-37 Viggen"
        ModuleDEV = "Heatblur Simulations"
        ModuleID = " AJS37"
        ' The release line shows both chart entries, whichever one was compared above.
        ModuleREL = "Release Date(s): Version 1.5: " & VERSIONS_CHART_JETS_DCS_AJS37_15_DATE & " / Version 2.0+: " & VERSIONS_CHART_JETS_DCS_AJS37_20_DATE & " | Version(s): " & VERSIONS_CHART_JETS_DCS_AJS37_15_VERS & " / " & VERSIONS_CHART_JETS_DCS_AJS37_20_VERS
        ModulePDFPATH = "\Mods\Aircraft\AJS37\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/viggen/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411930/DCS_AJS37_Viggen/"
        ModuleVID = "https://www.youtube.com/watch?v=tCVHNMZ98wE"
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "The AJS37 Viggen is a Swedish double-delta supersonic attack aircraft from the late Cold War. " &
            "It was the backbone of the Swedish Air Force during the Cold war, serving as the main attack and anti-ship platform. The AJS is the 90’s upgrade of this 70’s era aircraft, " &
            "adding several advanced weapons and systems functionalities. The aircraft was designed around the pilot, with an excellent man-machine interface, supporting the pilot through the " &
            "smart use of autopilot systems and HUD symbology in order to deliver the ordnance onto targets from treetop level with high speed attack runs."
        ModuleMFG = "Saab AB"
        ModuleRLE = "Multi-Role Fighter"
        ModulePRO = "48 Units (Rebuilt from AJ-37)"
        ModuleSRV = "Retired"
        ModuleOPER = "Swedish Air Force,  1971 - 2007"
        ModuleCHECKBOX = MODULES_JETS_AJS37_CHECKBOX


        THEATER_CAMPAIGN_MODULE = False

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/d6c/AJS-37-Cover-700x1000.jpg"

        Try

            ' The icon is read from the AJS37 folder under DemoMods only when the chosen version
            ' is at or below the build.
            If MODULERESULTS <= 0 Then
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AJS37\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' Same caption markers as the A-10C tiles. No FC3 wording is recognised for this tile.
        If MODULES_JETS_AJS37_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_AJS37_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If MODULERESULTS <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Menu entries follow the flag-dependent comparison, so switching
            ' DCS_WORLD_EDGE4_VERSION can change whether they are enabled.
            If MODULERESULTS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_AJS37_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The info panel opens only for a left press while the main button has focus.
        If MODULES_JETS_AJS37_BUTTON_MAIN.Focused = True Then

            If MOUSE_BUTTON(e) = MouseButtons.Left Then

                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        ' Action routing is identical to the other tiles, with the first focused button in this
        ' order winning.
        If MODULES_JETS_AJS37_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

        ElseIf MODULES_JETS_AJS37_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        ElseIf MODULES_JETS_AJS37_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        ElseIf MODULES_JETS_AJS37_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        ElseIf MODULES_JETS_AJS37_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If


    End Sub


End Class
