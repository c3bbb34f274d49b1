' Fills a shared set of form fields describing one jet module and then acts on it, for four
' aircraft tiles; it also recolours the selection border for a fifth. Each *_MODULE_INFO handler
' compares the module's listed version with BUILD and loads the Module* fields with that
' aircraft's text, links, checkbox reference, icon and install status. Only after all the fields
' are set does it open the context menu or the info panel, or call one of the parameterless action
' methods. So the same form-level fields serve whichever tile was used last. Each
' *_CHECKBOX_CheckedChanged handler only changes its own tile's border colour.
Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports MetroSet_UI

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' One handler serves both the main tile's MouseDown and the Click of its five action buttons.
    ''' Sender is never read, so the branch taken depends only on the mouse-button test and on which
    ''' control has focus.
    ''' </summary>
    Private Sub MODULES_JETS_FCS_F5E_MODULE_INFO(sender As Object, e As EventArgs) Handles _
            MODULES_JETS_FCS_F5E_BUTTON_MAIN.MouseDown, MODULES_JETS_FCS_F5E_BUTTON_STEAM.Click,
            MODULES_JETS_FCS_F5E_BUTTON_SHOP.Click, MODULES_JETS_FCS_F5E_BUTTON_MANUALS.Click,
            MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.Click, MODULES_JETS_FCS_F5E_BUTTON_INSTALL.Click

        ' Version accepts only a dotted string of two to four numeric parts and throws otherwise.
        ' These lines sit outside the Try, so a malformed BUILD or chart version ends the handler
        ' before any field is set.
        Dim INSTALLED_VERSION As New Version(BUILD)
        Dim AVAILABLE_VERSION As New Version(VERSIONS_CHART_JETS_FCS_F5E_VERS)
        ' CompareTo is negative or zero when the module's listed version is no newer than the
        ' installed build. Example: chart 2.9.0.46801 against BUILD 2.9.3.51704 is negative, so
        ' the module counts as available. Chart 2.9.5 against the same build is positive and
        ' selects the update-required branches below.
        Dim VERSIONRESULT As Integer = AVAILABLE_VERSION.CompareTo(INSTALLED_VERSION)
        ' These are form-level fields shared by every tile handler, and nothing here clears values
        ' left by a previous tile. That is why each handler in this file assigns the same full
        ' set, including THEATER_CAMPAIGN_MODULE.
        ModuleNAME = "FCS: F-5E Tiger II"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " F-5E_FC"
        ModulePDFPATH = "\Mods\Aircraft\F-5E_FC\Doc"
        ModulePROD_PAGE =
            "https://www.digitalcombatsimulator.com/en/shop/modules/f-5e_flaming_cliffs/"
        ModuleSTEAM_PAGE =
            "https://store.steampowered.com/app/2893810/DCS_F5E_Flaming_Cliffs/"
        ModuleVID = "https://www.youtube.com/watch?v=7_dXggNCSW8"
        ' Release text reuses the same chart version string that was parsed above, so the shown
        ' version and the comparison always agree.
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_F5E_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_F5E_VERS
        ModuleCAT = "FCS Series | Jet Aircraft | Post War Era"
        ModuleSUM =
            "F-5E Tiger II is a supersonic light fighter designed in the 1970s by Northrop Corporation. Air-to-air missiles and two 20-mm guns combined with excellent aircraft manoeuvrability reveal its air superiority potential while a wide range of armament makes F-5E a capable ground-attack platform. Considering its great military characteristics and relatively low cost, the aircraft became very popular in the global military market."
        ModuleMFG = "Northrop Corporation"
        ModuleRLE = "Light Fighter"
        ModulePRO = "1,399 Units"
        ModuleSRV = "Active"
        ' Operators are joined with Environment.NewLine, which makes the stored text one operator
        ' per line.
        ModuleOPER = "United States Air Force, 1975 - 1989 (Retired)" & Environment.NewLine & "United States Navy (As F-5N Aggressor)" & Environment.NewLine & "United States RAVN (Civilian Denfense Contractor)" & Environment.NewLine & "Multiple Allied Operators, 1975 - Present" & Environment.NewLine & "Multiple Export Operators, 1975 - Present"
        ' Stores a reference to this tile's checkbox, not its checked state.
        ModuleCHECKBOX = MODULES_JETS_FCS_F5E_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART =
            "https://www.digitalcombatsimulator.com/upload/iblock/eac/mrekz82r98a2zg498wuzongfrwknyyn6/dcs-world-f-5e-flaming-cliffs.jpg"
        ' Only the icon load is guarded: a missing file or an unreadable image falls back to the
        ' default icon instead of aborting the handler.
        Try
            ' The disk is only touched when the module is usable with the installed build;
            ' otherwise the default icon is used directly.
            If VERSIONRESULT <= 0 Then
                ' Image.FromFile keeps the file open for the image's lifetime. The pixels are
                ' therefore copied into a new Bitmap, and Using disposes the original, leaving
                ' ModuleICN independent of the file.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-5E_FC\Theme\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The two markers cannot both match: "• NOT INSTALLED" does not contain "• INSTALLED"
        ' because the bullet is followed by NOT. If the caption holds neither marker, ModuleINT
        ' keeps whatever the previous tile left in it.
        If MODULES_JETS_FCS_F5E_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_FCS_F5E_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' A missing module is reported as downloadable only when the listed version is no
            ' newer than the build. Otherwise the status says an update is required.
            If VERSIONRESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' The context menu is prepared only after every Module field is filled, so its items act
        ' on this aircraft.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall entries are enabled or disabled together, using the same
            ' comparison that chose the status text above.
            If VERSIONRESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The offset is relative to the tile button, so the menu opens just inside its
            ' top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_JETS_FCS_F5E_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The info panel opens only when the main tile holds focus and the left button was
        ' pressed; a right press on the tile gives the menu alone.
        If MODULES_JETS_FCS_F5E_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' The action is chosen by focus: the first focused button in this chain wins, and at most
        ' one action runs per event.
        If MODULES_JETS_FCS_F5E_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_FCS_F5E_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_FCS_F5E_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_FCS_F5E_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_FCS_F5E_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' The border colour follows the checkbox: highlighted when checked, the normal button text
    ''' colour when cleared. Because Checked is Boolean, the ElseIf covers every remaining case.
    ''' </summary>
    Private Sub MODULES_JETS_F86F_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F86F_CHECKBOX.CheckedChanged
        If MODULES_JETS_F86F_CHECKBOX.Checked = True Then
            MODULES_JETS_F86F_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F86F_CHECKBOX.Checked = False Then
            MODULES_JETS_F86F_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the F-5E handler above, fed from the DCS F-86F chart entries; only the
    ''' literals, chart fields and control names differ.
    ''' </summary>
    Private Sub MODULES_JETS_F86F_MODULE_INFO(sender As Object, e As EventArgs) Handles _
            MODULES_JETS_F86F_BUTTON_MAIN.MouseDown, MODULES_JETS_F86F_BUTTON_STEAM.Click,
            MODULES_JETS_F86F_BUTTON_SHOP.Click, MODULES_JETS_F86F_BUTTON_MANUALS.Click,
            MODULES_JETS_F86F_BUTTON_UNINSTALL.Click, MODULES_JETS_F86F_BUTTON_INSTALL.Click

        Dim INSTALLED_VERSION As New Version(BUILD)
        Dim AVAILABLE_VERSION As New Version(VERSIONS_CHART_JETS_DCS_F86F_VERS)
        ' As above, a result of zero or less marks the module as usable with the installed build
        ' and enables its icon and menu entries.
        Dim VERSIONRESULT As Integer = AVAILABLE_VERSION.CompareTo(INSTALLED_VERSION)
        ModuleNAME = "DCS: F-86F-30 Sabre"
        ModuleDEV = "Belsimtek"
        ModuleID = " F-86F"
        ModulePDFPATH = "\Mods\Aircraft\F-86\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/sabre/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/306240/DCS_F86F_Sabre/"
        ModuleVID = "https://www.youtube.com/watch?v=oQeKRwFBafU"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_F86F_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_F86F_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ' Each doubled quote inside a VB string literal yields one quote character. The four in a
        ' row therefore show as two quote marks on each side of the nickname.
        ModuleSUM =
            "A 1950s US fighter first generation. It’s swept wing, single engine jet was the most important aircraft of the Korean War and often tangled over the infamous """"MiG Alley""""."
        ModuleMFG = "North American Aviation"
        ModuleRLE = "Fighter"
        ModulePRO = "880 Units (580 in USA, 300 in Japan)"
        ModuleSRV = "Retired"
        ModuleOPER = "United States Airforce" & Environment.NewLine & "Japanese Air Self-Defense Force" & Environment.NewLine & "Multiple Allied Operators, 1949 - 1994"
        ' Because the field is shared, it refers to the checkbox of whichever tile was handled
        ' last.
        ModuleCHECKBOX = MODULES_JETS_F86F_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART =
            "https://www.digitalcombatsimulator.com/upload/iblock/90c/F-86F-DVD-cover_700x1000px_v4.jpg"
        Try
            If VERSIONRESULT <= 0 Then
                ' The icon comes from this aircraft's DemoMods folder under SELECTED_BUILDPATH.
                ' Any failure to build that path or to read the file is caught below.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-86\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Same two-marker caption test as above; a caption with neither marker leaves the earlier
        ' status in place.
        If MODULES_JETS_F86F_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_F86F_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERSIONRESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' The menu setup repeats the F-5E logic, so the install entries again follow the version
        ' comparison.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VERSIONRESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_F86F_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_JETS_F86F_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' As above, focus picks one action, and it runs after this aircraft's fields are set.
        If MODULES_JETS_F86F_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_F86F_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_F86F_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_F86F_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_F86F_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Recolours only the FCS F-86F tile's border, using the same two theme colours as the other
    ''' checkbox handlers.
    ''' </summary>
    Private Sub MODULES_JETS_FCS_F86F_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_FCS_F86F_CHECKBOX.CheckedChanged
        If MODULES_JETS_FCS_F86F_CHECKBOX.Checked = True Then
            MODULES_JETS_FCS_F86F_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_FCS_F86F_CHECKBOX.Checked = False Then
            MODULES_JETS_FCS_F86F_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow again, reading the FCS F-86F chart version and date; the text fields match the DCS
    ''' F-86F entry, while IDs, paths, links and art differ.
    ''' </summary>
    Private Sub MODULES_JETS_FCS_F86F_MODULE_INFO(sender As Object, e As EventArgs) Handles _
            MODULES_JETS_FCS_F86F_BUTTON_MAIN.MouseDown,
            MODULES_JETS_FCS_F86F_BUTTON_STEAM.Click, MODULES_JETS_FCS_F86F_BUTTON_SHOP.Click,
            MODULES_JETS_FCS_F86F_BUTTON_MANUALS.Click, MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.Click,
            MODULES_JETS_FCS_F86F_BUTTON_INSTALL.Click

        Dim INSTALLED_VERSION As New Version(BUILD)
        Dim AVAILABLE_VERSION As New Version(VERSIONS_CHART_JETS_FCS_F86F_VERS)
        ' A positive result means this FCS module lists a newer version than the installed build.
        ' The icon, status and menu then fall to their unavailable forms.
        Dim VERSIONRESULT As Integer = AVAILABLE_VERSION.CompareTo(INSTALLED_VERSION)
        ModuleNAME = "FCS: F-86F-30 Sabre"
        ModuleDEV = "Belsimtek"
        ModuleID = " F-86F_FC"
        ModulePDFPATH = "\Mods\Aircraft\F-86_FC\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/f-86f_flaming_cliffs/"
        ModuleSTEAM_PAGE = ""
        ModuleVID = "https://www.youtube.com/watch?v=7_dXggNCSW8"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_F86F_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_F86F_VERS
        ModuleCAT = "FCS Series | Jet Aircraft | Post War Era"
        ModuleSUM =
            "A 1950s US fighter first generation. It’s swept wing, single engine jet was the most important aircraft of the Korean War and often tangled over the infamous """"MiG Alley""""."
        ModuleMFG = "North American Aviation"
        ModuleRLE = "Fighter"
        ModulePRO = "880 Units (580 in USA, 300 in Japan)"
        ModuleSRV = "Retired"
        ModuleOPER = "United States Airforce" & Environment.NewLine & "Japanese Air Self-Defense Force" & Environment.NewLine & "Multiple Allied Operators, 1949 - 1994"
        ModuleCHECKBOX = MODULES_JETS_FCS_F86F_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART =
            "https://www.digitalcombatsimulator.com/upload/iblock/1d2/uecn2rwyfe0g4jkao469d3hlk74o50wu/dcs-world-f-86f-flaming-cliffs.jpg"
        Try
            If VERSIONRESULT <= 0 Then
                ' The icon path uses the F-86_FC folder, so it differs from the DCS F-86F tile's
                ' icon path.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-86_FC\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        If MODULES_JETS_FCS_F86F_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_FCS_F86F_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERSIONRESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The trailer caption here uses the form "name | Launch Trailer" instead of the prefix
            ' the other handlers put before the name.
            MODULE_MENU_TRAILER01.Text = ModuleNAME & " | Launch Trailer"
            If VERSIONRESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_FCS_F86F_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The info panel again needs both tile focus and a left press.
        If MODULES_JETS_FCS_F86F_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        If MODULES_JETS_FCS_F86F_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_FCS_F86F_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_FCS_F86F_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_FCS_F86F_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_FCS_F86F_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Highlights the JF-17 tile border while its checkbox is checked and restores the text colour
    ''' when it is cleared.
    ''' </summary>
    Private Sub MODULES_JETS_JF17_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_JF17_CHECKBOX.CheckedChanged
        If MODULES_JETS_JF17_CHECKBOX.Checked = True Then
            MODULES_JETS_JF17_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_JF17_CHECKBOX.Checked = False Then
            MODULES_JETS_JF17_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the handlers above, fed from the DCS JF-17 chart entries.
    ''' </summary>
    Private Sub MODULES_JETS_JF17_MODULE_INFO(sender As Object, e As EventArgs) Handles _
            MODULES_JETS_JF17_BUTTON_MAIN.MouseDown, MODULES_JETS_JF17_BUTTON_STEAM.Click,
            MODULES_JETS_JF17_BUTTON_SHOP.Click, MODULES_JETS_JF17_BUTTON_MANUALS.Click,
            MODULES_JETS_JF17_BUTTON_UNINSTALL.Click, MODULES_JETS_JF17_BUTTON_INSTALL.Click

        Dim INSTALLED_VERSION As New Version(BUILD)
        Dim AVAILABLE_VERSION As New Version(VERSIONS_CHART_JETS_DCS_JF17_VERS)
        ' Same rule as above: zero or less means usable, positive means an update is required
        ' before the icon, install and uninstall become available.
        Dim VERSIONRESULT As Integer = AVAILABLE_VERSION.CompareTo(INSTALLED_VERSION)
        ModuleNAME = "DCS: JF-17 Thunder"
        ModuleDEV = "Deka Ironwork Simulations"
        ModuleID = " DEKA_JF-17"
        ModulePDFPATH = "\Mods\Aircraft\JF-17\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/thunder/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1199120/DCS_JF17_Thunder/"
        ModuleVID = "https://www.youtube.com/watch?v=90FE2ln9rz8"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_JF17_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_JF17_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"
        ModuleSUM =
            "JF-17 is a single seat, single engine, multirole light fighter that joint developed by AVIC Chengdu and Pakistan Aeronautical Complex (PAC). The design phase of JF-17 'Thunder' finished on May 31st, 2002, and the maiden flight was made on August 25th, 2003. 'Thunder' has a bubble canopy of great view, pretty strake-wing layout and advanced avionics. KLJ-7 radar provides excellent air to ground capability. WMD-7 targeting pod can help 'Thunder' searching for targets in combat. Although 'Thunder' has small size, remember that: she is one of the most advanced fighter jets in the DCS World."
        ModuleMFG = "Chengdu Aircraft Industry Group / Pakistan Aeronautical Complex"
        ModuleRLE = "Multirole combat aircraft"
        ModulePRO = "167 Units"
        ModuleSRV = "Active"
        ModuleOPER = "Pakistan Air Force, 2006 - Present" & Environment.NewLine & "Multiple Operators, 2008 - Present"
        ModuleCHECKBOX = MODULES_JETS_JF17_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART =
            "https://www.digitalcombatsimulator.com/upload/iblock/876/JF17-Cover-700x1000.jpg"
        Try
            If VERSIONRESULT <= 0 Then
                ' The icon comes from the JF-17 skin folder. An unavailable module or a failed
                ' read both end with the default icon.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\JF-17\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' If the caption holds neither marker, ModuleINT is left as the previous tile set it.
        If MODULES_JETS_JF17_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_JF17_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERSIONRESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VERSIONRESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to the JF-17 tile at the same offset as the other tiles.
            MODULE_MAIN_MENU.Show(MODULES_JETS_JF17_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_JETS_JF17_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' The first focused action button decides which shared method runs, using the fields just
        ' assigned.
        If MODULES_JETS_JF17_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_JF17_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_JF17_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_JF17_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_JF17_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Border highlight for the L-39 tile, following the same checked and cleared colour rule as
    ''' the other checkbox handlers.
    ''' </summary>
    Private Sub MODULES_JETS_L39_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_L39_CHECKBOX.CheckedChanged
        If MODULES_JETS_L39_CHECKBOX.Checked = True Then
            MODULES_JETS_L39_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_L39_CHECKBOX.Checked = False Then
            MODULES_JETS_L39_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

End Class
