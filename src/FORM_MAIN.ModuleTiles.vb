' Drives the module tiles on the main form. Each checkbox handler recolours its tile's main button
' border to show selection. Each info handler serves both the main button's MouseDown and its
' action buttons' Click. It first fills the form-wide Module* fields with that module's name, IDs,
' paths, pages and release text, then sets an icon and an install status, and only after that
' dispatches, so the shared routines it calls (info panel, menu, install, uninstall, manual, store
' pages) read the current module's values. Availability comes from comparing the module's chart
' version with the current build.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' Handlers of the UH-1H, Caucasus and Nevada tiles and of the Normandy checkbox, shaped like
    ' their sibling tiles (Mi-8MTV2, Persian Gulf, Syria). The IDs, manual folders and store
    ' pages are those of the earlier copy's buttons for the same modules.

#Region "MODULES_ROTARYWING_UH1H"
    ''' <summary>
    ''' The border shows selection: highlight colour when checked, button text colour when cleared,
    ''' so it matches the checkbox after every change.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_UH1H_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ROTARYWING_UH1H_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_UH1H_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_UH1H_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ROTARYWING_UH1H_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_UH1H_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    Private Sub MODULES_ROTARYWING_UH1H_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_UH1H_BUTTON_STEAM.Click,
        MODULES_ROTARYWING_UH1H_BUTTON_SHOP.Click, MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.Click, MODULES_ROTARYWING_UH1H_BUTTON_MAIN.MouseDown,
        MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.Click
        ' Version(String) needs two to four dot-separated numeric parts; BUILD and the chart value
        ' are parsed outside any Try, so a malformed value raises from this handler before any
        ' Module* field is set.
        Dim CUR_BUILD = New Version(BUILD)
        Dim CHART_CHECK1 = New Version(VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS)
        ' CompareTo is negative when the chart version is lower than the build, zero when equal
        ' and positive when higher, so TEST1 <= 0 means the build already contains the module. For
        ' example, chart 2.5.0 against build 2.5.6 gives a negative value; a version with fewer
        ' parts ranks lower, so 2.5 counts as below 2.5.0.
        Dim TEST1 = CHART_CHECK1.CompareTo(CUR_BUILD)
        ModuleNAME = "DCS: UH-1H Huey"
        ModuleDEV = "Belsimtek"
        ModuleID = " UH-1H"
        ModulePDFPATH = "\Mods\Aircraft\Uh-1H\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_uh1h_huey/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/240500/DCS_UH1H_Huey/"
        ModuleVID = ""
        ' Produces text like "Release Date: <chart date> | Version: <chart version>";
        ' MODULE_INFO_PANEL_CLOSE empties it again along with the other Module* fields.
        ModuleREL = "Release Date: " & VERSIONS_CHART_ROTARYWING_DCS_UH1H_DATE & " | Version: " & VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Post War Era"
        ModuleSUM = ""
        ModuleMFG = "Bell Helicopter"
        ModuleRLE = "Utility Helicopter"
        ModulePRO = ""
        ModuleSRV = ""
        ModuleOPER = ""
        ' Records which tile's checkbox belongs to the module now loaded, for the shared routines
        ' called further down.
        ModuleCHECKBOX = MODULES_ROTARYWING_UH1H_CHECKBOX
        ' False marks an aircraft; the theater handlers set True, and since the field is shared,
        ' every handler sets it rather than relying on the previous tile's value.
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = ""
        Try
            ' For this aircraft the icon is read whenever the build is new enough, from the demo
            ' mods folder, rather than only when the label shows it installed as the theater
            ' handlers do.
            If TEST1 <= 0 Then
                ' Image.FromFile keeps the file locked while the image lives, so the pixels are
                ' copied into a new Bitmap and the file image is disposed at End Using, leaving
                ' ModuleICN independent of the file.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Uh-1H\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Install status is read from the main button's label, not from disk. A label marked
        ' installed reports INSTALLED even if the build is older than the chart version; only
        ' otherwise does TEST1 choose between downloadable and update required.
        If MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf TEST1 <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            ' The menu's install and uninstall items depend only on the version check, not on
            ' whether the module is already installed.
            If TEST1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens at (10, 20) relative to the main button's top-left corner, not at the
            ' cursor.
            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_UH1H_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        ' The panel opens only while the main button holds focus, so a click on an action button,
        ' which takes the focus itself, does not also open it.
        If MODULES_ROTARYWING_UH1H_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The caller is found by focus, not by sender.
        If MODULES_ROTARYWING_UH1H_BUTTON_INSTALL.Focused Then
            ' Each routine works from the Module* fields set above, so this dispatch has to stay
            ' after them.
            Call MODULE_INSTALL()
        ElseIf MODULES_ROTARYWING_UH1H_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_ROTARYWING_UH1H_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_ROTARYWING_UH1H_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_ROTARYWING_UH1H_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "MODULES_THEATER_CAUCASUS"
    Private Sub MODULES_THEATER_CAUCASUS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_CAUCASUS_CHECKBOX.CheckedChanged
        If MODULES_THEATER_CAUCASUS_CHECKBOX.Checked = True Then
            MODULES_THEATER_CAUCASUS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_CAUCASUS_CHECKBOX.Checked = False Then
            MODULES_THEATER_CAUCASUS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    Private Sub MODULES_THEATER_CAUCASUS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_CAUCASUS_BUTTON_STEAM.Click,
        MODULES_THEATER_CAUCASUS_BUTTON_SHOP.Click, MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.Click, MODULES_THEATER_CAUCASUS_BUTTON_MAIN.MouseDown,
        MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.Click, MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.Click
        Dim CUR_BUILD = New Version(BUILD)
        Dim CHART_CHECK1 = New Version(VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_VERS)
        ' Availability uses the legacy chart version; the remaster version below only chooses the
        ' displayed name and release text. For example, a build between the legacy and remaster
        ' versions shows the original name and still counts as available.
        Dim TEST1 = CHART_CHECK1.CompareTo(CUR_BUILD)
        ' As with Normandy, the remastered name and date replace the first ones once the build
        ' reaches the remaster's chart version; the info panel shows its own box art for that name.
        If New Version(VERSIONS_CHART_TERRAIN_CAUCASUS_REMASTER_VERS).CompareTo(CUR_BUILD) <= 0 Then
            ModuleNAME = "DCS: Caucasus Theater (2.5 Remaster)"
            ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_CAUCASUS_REMASTER_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_CAUCASUS_REMASTER_VERS
        Else
            ModuleNAME = "DCS: Caucasus Theater"
            ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_VERS
        End If
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " CAUCASUS_terrain"
        ModulePDFPATH = "\Mods\terrains\Caucasus\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/products/terrains/caucasus_terrain/"
        ' The Caucasus comes with the base game, so its Steam page is the base game's.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/223750/DCS_World_Steam_Edition/"
        ModuleVID = ""
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ModuleSUM = ""
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = ""
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = Me.MODULES_THEATER_CAUCASUS_CHECKBOX
        ' Marks this module as a theater, where the UH-1H handler sets False.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ""
        Try
            ' Theater icons come from the terrain's theme folder and are loaded only when the
            ' label shows the module installed; every other case uses the default icon.
            If MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\Caucasus\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Same order as the aircraft: the label's installed mark wins, and only then does the
        ' legacy version check decide.
        If MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf TEST1 <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The trailer item is renamed from ModuleNAME on each right click, so it carries the
            ' remaster name whenever that name was chosen above.
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            If TEST1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_THEATER_CAUCASUS_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        If MODULES_THEATER_CAUCASUS_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The caller is found by focus, not by sender.
        If MODULES_THEATER_CAUCASUS_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_THEATER_CAUCASUS_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_CAUCASUS_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_THEATER_CAUCASUS_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_THEATER_CAUCASUS_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "MODULES_THEATER_NEVADA"
    Private Sub MODULES_THEATER_NEVADA_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_NEVADA_CHECKBOX.CheckedChanged
        If MODULES_THEATER_NEVADA_CHECKBOX.Checked = True Then
            MODULES_THEATER_NEVADA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_NEVADA_CHECKBOX.Checked = False Then
            MODULES_THEATER_NEVADA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    Private Sub MODULES_THEATER_NEVADA_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_NEVADA_BUTTON_STEAM.Click,
        MODULES_THEATER_NEVADA_BUTTON_SHOP.Click, MODULES_THEATER_NEVADA_BUTTON_MANUALS.Click, MODULES_THEATER_NEVADA_BUTTON_MAIN.MouseDown,
        MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.Click, MODULES_THEATER_NEVADA_BUTTON_INSTALL.Click
        Dim CUR_BUILD = New Version(BUILD)
        ' This theater has a single chart version, used both for the release text and for the
        ' availability check.
        Dim CHART_CHECK1 = New Version(VERSIONS_CHART_TERRAIN_NTTR_VERS)
        Dim TEST1 = CHART_CHECK1.CompareTo(CUR_BUILD)
        ModuleNAME = "DCS: Nevada / NTTR Theater"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " NEVADA_terrain"
        ModulePDFPATH = "\Mods\terrains\Nevada\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/nttr_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411891/DCS_NEVADA_Test_and_Training_Range_Map/"
        ModuleVID = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_NTTR_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_NTTR_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ModuleSUM = ""
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = ""
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = Me.MODULES_THEATER_NEVADA_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ""
        Try
            ' Same rule as the Caucasus: the icon is read from the terrain's theme folder only
            ' when the label shows it installed.
            If MODULES_THEATER_NEVADA_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\Nevada\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        If MODULES_THEATER_NEVADA_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf TEST1 <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            If TEST1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_THEATER_NEVADA_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        If MODULES_THEATER_NEVADA_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The caller is found by focus, not by sender.
        If MODULES_THEATER_NEVADA_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_THEATER_NEVADA_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_NEVADA_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_THEATER_NEVADA_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_THEATER_NEVADA_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "MODULES_THEATER_NORMANDY"
    ''' <summary>
    ''' Same selection rule as the other tiles: highlight border when checked, button text colour
    ''' otherwise.
    ''' </summary>
    Private Sub MODULES_THEATER_NORMANDY_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_NORMANDY_CHECKBOX.CheckedChanged
        If MODULES_THEATER_NORMANDY_CHECKBOX.Checked = True Then
            MODULES_THEATER_NORMANDY_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_NORMANDY_CHECKBOX.Checked = False Then
            MODULES_THEATER_NORMANDY_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
#End Region

End Class
