' Drives the main form's terrain theater tiles: four per-theater handlers and the selection
' checkboxes that recolour each tile's border. Each handler fills the form's shared Module* fields
' with one theater's name, links, summary, icon and install status. It then uses the mouse button
' and which button has keyboard focus to choose one of these: the context menu, the info panel,
' install, uninstall, the manual or a store page. Every handler overwrites the same shared fields,
' so anything that reads them afterwards sees the values from the most recent tile event. Install
' state comes from the "• INSTALLED" marker in the tile's main button text. Availability comes
' from comparing the theater's listed version with the current build.
Imports System.Security
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' One handler serves the click of every side button on the tile and the mouse-down of the main
    ''' button. Because all of these events land here, the code uses keyboard focus rather than
    ''' sender to tell which button was used.
    ''' </summary>
    Private Sub MODULES_THEATER_MARIANAS_MODERN_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.Click, MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.Click, MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.Click, MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.Click, MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.MouseDown, MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.Click
        ' BUILD is the running build and the chart entry is the version the theater needs. A
        ' malformed string in either one throws here, before any shared field is touched and
        ' outside the Try below.
        Dim CUR_DCS_VERSION As New Version(BUILD)
        Dim AV_DCS_VERSION As New Version(VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_VERS)
        Dim VersionCompare As Integer = AV_DCS_VERSION.CompareTo(CUR_DCS_VERSION)
        ModuleNAME = "DCS: Mariana Islands Theater" ' Name by which application identifies the module by in the application, not necessarily displayed in the actual panel for the module.
        ModuleDEV = "Eagle Dynamics" ' Publishing Devloper
        ModuleID = " MARIANAISLANDS_terrain"
        ' This is a relative path that starts with a backslash, the same form the icon lookup
        ' below appends to SELECTED_BUILDPATH.
        ModulePDFPATH = "\Mods\terrains\MarianaIslands\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/products/terrains/marianas_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/223750/DCS_World_Steam_Edition/"
        ModuleVID = "https://www.youtube.com/watch?v=gbaukPIFFyY"
        ' Shown text is built from the chart's date and version strings. An empty chart entry
        ' still yields the labels with nothing after them.
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ModuleSUM = "The Mariana Islands map is focussed over the major U.S. Air Force and Navy bases of the Northern Pacific and encompasses a flyable area of 1,000 kilometres squared. The area contains all the main inhabited islands of the Marianas archipelago including; Guam, Saipan, Tinian and Rota island with many military instalments and assets. The map is suited for both realistic naval missions over the Philippine Sea as well as fictional multiplayer battles amongst the islands. The map is created using our latest EDGE 2.7 and may demand higher hardware requirements."
        ModuleMFG = "Eastern Hemisphere | Pacific Ocean"
        ModuleRLE = "Pacific Island Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ' Keeps a reference to this theater's own checkbox, so that later shared routines act on
        ' the right tile's selection.
        ModuleCHECKBOX = MODULES_THEATER_MARIANAS_MODERN_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ' Box art is set before the icon Try, so it is assigned even if icon loading fails.
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        Try
            If MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                ' The icon is only looked for on disk when the tile says it is installed.
                ' Otherwise the default icon is used without touching the file system.
                Using IconFile As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\MarianaIslands\Theme\icon.png")
                    ' Copying into a new Bitmap lets the Using block dispose the loaded image and
                    ' release its lock on the file, while ModuleICN keeps a usable copy.
                    ModuleICN = New System.Drawing.Bitmap(IconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any failure, such as a missing icon.png or an unreadable image, falls back to the
            ' default icon, so ModuleICN is never left unassigned.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The tile's main button text acts as the installed flag. An installed theater reports
        ' INSTALLED whatever the version comparison says.
        If MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' A result of zero or less means the build is at least the needed version. Equal
            ' versions therefore count as available.
            If VersionCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The context menu opens only when MOUSE_BUTTON reports the right button for this event.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Menu install and uninstall follow only the version check, not the installed state.
            ' With a build older than required, both items are disabled, even for an installed
            ' theater.
            If VersionCompare <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log line is appended before the menu is shown, so the entry is written even if
            ' the menu is closed at once.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is placed 10 pixels right of and 20 pixels below the main button's top-left
            ' corner.
            MODULE_MAIN_MENU.Show(Me.MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The info panel needs both focus on the main button and a left press. A right press on
        ' the same button opens only the menu above.
        If MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' This ElseIf chain runs at most one action, picked by whichever side button holds focus
        ' after its click. If focus lies elsewhere, none runs.
        If MODULES_THEATER_MARIANAS_MODERN_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_THEATER_MARIANAS_MODERN_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_MARIANAS_MODERN_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_THEATER_MARIANAS_MODERN_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_THEATER_MARIANAS_MODERN_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Shows selection on the tile by switching the main button's border between the highlight
    ''' colour and the normal text colour.
    ''' </summary>
    Private Sub MODULES_THEATER_FALKLANDS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_FALKLANDS_CHECKBOX.CheckedChanged
        If MODULES_THEATER_FALKLANDS_CHECKBOX.Checked = True Then
            MODULES_THEATER_FALKLANDS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_FALKLANDS_CHECKBOX.Checked = False Then
            MODULES_THEATER_FALKLANDS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the Mariana Islands handler: version check, shared fields, icon, status, then a
    ''' menu, panel or action chosen by button and focus.
    ''' </summary>
    Private Sub MODULES_THEATER_FALKLANDS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_FALKLANDS_BUTTON_SHOP.Click, MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.Click, MODULES_THEATER_FALKLANDS_BUTTON_STEAM.Click, MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.Click, MODULES_THEATER_FALKLANDS_BUTTON_MAIN.MouseDown, MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.Click
        Dim CUR_DCS_VERSION As New Version(BUILD)
        Dim AV_DCS_VERSION As New Version(VERSIONS_CHART_TERRAIN_FALKLANDS_VERS)
        Dim VersionCompare As Integer = AV_DCS_VERSION.CompareTo(CUR_DCS_VERSION)
        ModuleNAME = "DCS: South Atlantic / Falklands Theater"
        ModuleDEV = "RazBAM Sims"
        ModuleID = " FALKLANDS_terrain"
        ModulePDFPATH = "\Mods\terrains\Falklands\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/south_atlantic_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2017210/DCS_South_Atlantic/"
        ModuleVID = "https://www.youtube.com/watch?v=rd6Wu95sG38"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_FALKLANDS_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_FALKLANDS_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ModuleSUM = "Covering an area of 3.1 Million Square Kilometers Razbam presents The South Atlantic. A beautiful combination of Argentina, Chile and the Falkland Islands.  Landclass textures have been drawn from aerial and satellite photography detailing this truly majestic area of the world, from the rugged mountains of Chile, colourful plains of Patagonia and the windswept Falkland Islands. Home to one of the smallest cities in the world Stanley."
        ModuleMFG = "Western Hemisphere | Atlantic Ocean"
        ModuleRLE = "South Atlantic Island Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = MODULES_THEATER_FALKLANDS_CHECKBOX
        ' Every theater in this file sets THEATER_CAMPAIGN_MODULE to True, so it keeps that value
        ' whichever tile was used last.
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/3ad/eilcph9yx4ssqr60wo55pghqnailwv98/dcs-world-south-atlantic-terrain.jpg"
        Try
            If MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                ' Same lookup pattern as the other theaters, with the install folder plus this
                ' terrain's Theme\icon.png. Any exception here also ends in the default icon.
                Using IconFile As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\Falklands\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(IconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' With no marker in the text, the status splits on the version comparison worked out
        ' above.
        If MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If VersionCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' As for the other theaters, a needed version newer than the build disables both menu
            ' items.
            If VersionCompare <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(Me.MODULES_THEATER_FALKLANDS_BUTTON_MAIN, New Point(10, 20))
        End If

        ' Focus on the main button with a left press opens the info panel after every shared field
        ' above has been filled.
        If MODULES_THEATER_FALKLANDS_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' Only the focused side button triggers its action. Order matters only if more than one
        ' could report focus, and then the first match wins.
        If MODULES_THEATER_FALKLANDS_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_THEATER_FALKLANDS_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_FALKLANDS_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_THEATER_FALKLANDS_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_THEATER_FALKLANDS_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Same border toggle as the other theater checkboxes, applied to this theater's main button.
    ''' </summary>
    Private Sub MODULES_THEATER_SINAI_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_SINAI_CHECKBOX.CheckedChanged
        If MODULES_THEATER_SINAI_CHECKBOX.Checked = True Then
            MODULES_THEATER_SINAI_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_SINAI_CHECKBOX.Checked = False Then
            MODULES_THEATER_SINAI_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Handles every button event of the Sinai tile, in the same flow as the other theater
    ''' handlers.
    ''' </summary>
    Private Sub MODULES_THEATER_SINAI_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_SINAI_BUTTON_UNINSTALL.Click, MODULES_THEATER_SINAI_BUTTON_STEAM.Click, MODULES_THEATER_SINAI_BUTTON_SHOP.Click, MODULES_THEATER_SINAI_BUTTON_MANUALS.Click, MODULES_THEATER_SINAI_BUTTON_MAIN.MouseDown, MODULES_THEATER_SINAI_BUTTON_INSTALL.Click
        Dim CUR_DCS_VERSION As New Version(BUILD)
        Dim AV_DCS_VERSION As New Version(VERSIONS_CHART_TERRAIN_SINAI_VERS)
        Dim VersionCompare As Integer = AV_DCS_VERSION.CompareTo(CUR_DCS_VERSION)
        ModuleNAME = "DCS: Sinai Theater"
        ModuleDEV = "OnReTech"
        ModuleID = " SINAIMAP_terrain"
        ModulePDFPATH = "\Mods\terrains\Sinai\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/sinai_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2320360/DCS_Sinai_Map_by_OnReTech/"
        ModuleVID = "https://www.youtube.com/watch?v=952-UT2aHak"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_SINAI_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_SINAI_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ModuleSUM = "The territory includes the entire Sinai Peninsula, eastern Egypt, the Nile Delta, the southern part of Israel, the west of Jordan and Saudi Arabia, Palestine - the Gaza Strip. This area includes many airbases, urban areas, wide variety of landscapes such as mountains, desert, sea and bays."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ' The checkbox reference is set after the text fields and before any action is chosen
        ' below.
        ModuleCHECKBOX = MODULES_THEATER_SINAI_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/913/uwl0yq9clcetg81vys3yywuly3b1gu0a/dcs-world-sinai-terrain.jpg"
        Try
            ' Icon loading is guarded by the same Try, so a missing folder under
            ' SELECTED_BUILDPATH never stops the handler.
            If MODULES_THEATER_SINAI_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                Using IconFile As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\Sinai\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(IconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_THEATER_SINAI_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' Status text for a theater that is not installed: zero or less is available, above
            ' zero means the build must be updated first.
            If VersionCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The right-press branch runs before the focus checks, so a right press on a focused main
        ' button shows the menu and does not open the panel.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VersionCompare <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(Me.MODULES_THEATER_SINAI_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The info panel opens only for a left press with the main button focused, using the
        ' values assigned above.
        If MODULES_THEATER_SINAI_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' Side-button actions come last, so they run with this theater's fields already in place.
        If MODULES_THEATER_SINAI_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_THEATER_SINAI_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_SINAI_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_THEATER_SINAI_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_THEATER_SINAI_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Sets the Kola tile border from its checkbox, using the same two theme colours as the other
    ''' tiles.
    ''' </summary>
    Private Sub MODULES_THEATER_KOLA_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_KOLA_CHECKBOX.CheckedChanged
        If MODULES_THEATER_KOLA_CHECKBOX.Checked = True Then
            MODULES_THEATER_KOLA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_KOLA_CHECKBOX.Checked = False Then
            MODULES_THEATER_KOLA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Handles every button event of the Kola tile, following the same steps as the other theater
    ''' handlers.
    ''' </summary>
    Private Sub MODULES_THEATER_KOLA_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_KOLA_BUTTON_UNINSTALL.Click, MODULES_THEATER_KOLA_BUTTON_STEAM.Click, MODULES_THEATER_KOLA_BUTTON_SHOP.Click, MODULES_THEATER_KOLA_BUTTON_MANUALS.Click, MODULES_THEATER_KOLA_BUTTON_MAIN.MouseDown, MODULES_THEATER_KOLA_BUTTON_INSTALL.Click
        Dim CUR_DCS_VERSION As New Version(BUILD)
        Dim AV_DCS_VERSION As New Version(VERSIONS_CHART_TERRAIN_KOLA_VERS)
        ' As above, a positive result means the needed version is newer than BUILD. That blocks
        ' the menu install items and the available status.
        Dim VersionCompare As Integer = AV_DCS_VERSION.CompareTo(CUR_DCS_VERSION)
        ModuleNAME = "DCS: Kola Peninsula Theater"
        ModuleDEV = "OrbX"
        ModuleID = " KOLA_terrain"
        ModulePDFPATH = "\Mods\terrains\Kola\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/kola_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2778890/DCS_Kola_Map_by_Orbx/"
        ModuleVID = "https://www.youtube.com/watch?v=dAwPOjgonqg"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_KOLA_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_KOLA_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ModuleSUM = "The Kola map covers northern Norway, Sweden, and Finland, as well as Murmansk and parts of the Karelia regions of northwestern Russia. The map also includes large portions of the Barents Sea and Norwegian Sea to the north and west"
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "North Atlantic Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = MODULES_THEATER_KOLA_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/58f/nr5r72beq09b899xgq84u52g9t2zab4u/dcs-world-kola-terrain.jpg"
        Try
            If MODULES_THEATER_KOLA_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                ' The icon comes from this terrain's Theme folder under the build path, copied
                ' into a new Bitmap so the file is not held open.
                Using IconFile As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\Kola\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(IconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed marker takes priority over the version result, exactly as in the other
        ' handlers.
        If MODULES_THEATER_KOLA_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If VersionCompare <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' This menu caption differs from the other theaters only in its trailer wording.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Early Access Trailer"
            If VersionCompare <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(Me.MODULES_THEATER_KOLA_BUTTON_MAIN, New Point(10, 20))
        End If

        ' A left press with the main button focused opens the panel with the Kola values just
        ' assigned.
        If MODULES_THEATER_KOLA_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' Install, uninstall, manual and both store actions are tried in this fixed order, and
        ' only the first focused button's action runs.
        If MODULES_THEATER_KOLA_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_THEATER_KOLA_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_KOLA_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_THEATER_KOLA_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_THEATER_KOLA_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Switches the Afghanistan tile's border between highlight and normal colour as its checkbox
    ''' changes. It works the same way as the other theater checkboxes.
    ''' </summary>
    Private Sub MODULES_THEATER_AFGHANISTAN_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_AFGHANISTAN_CHECKBOX.CheckedChanged
        If MODULES_THEATER_AFGHANISTAN_CHECKBOX.Checked = True Then
            MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_AFGHANISTAN_CHECKBOX.Checked = False Then
            MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

End Class
