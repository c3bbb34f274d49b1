' Provides the per-entry handlers for four campaign entries on the main form. Each info handler
' parses the installed build and two chart version strings into Version objects, writes one
' campaign's details into the form's shared Module fields, picks an icon and derives an
' install-status text. It then shows the context menu, opens the info panel, or runs one shared
' install, uninstall, manual or store routine. Those routines read the shared fields, so the
' fields must be filled before any of them runs, and whichever entry was handled last holds them.
' The three CheckedChanged handlers only recolor an entry's main button border to match its
' checkbox.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' One handler serves a mouse-down on the main button and clicks on five action buttons. The
    ''' sender is never read; each button's Focused property decides which action runs. The steps
    ''' run in a fixed order: version checks, field writes, icon, status, the right-click menu, the
    ''' left-click info panel, and then at most one action routine. The first four action checks end
    ''' in Exit Sub, so a later check is never reached. Because of this order, a right mouse-down
    ''' shows the menu with the fields already set for this campaign.
    ''' </summary>
    Private Sub CPN_UH1H_WAP_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.Click

        '/ SET DCS VERSION TO COMPARE FROM
        Dim DCS_VER_INSTALLED As New Version(BUILD)
        ' Version's string constructor throws on text it cannot parse. These lines sit outside the
        ' Try, so such a value leaves the handler before any field is written.
        Dim DCS_VER_MODULE_UH1H_Campaign_WA As New Version(VERSIONS_CHART_CPN_UH1H_WAC_VERS)
        Dim MODULE_UH1H_Campaign_WA As Integer = DCS_VER_MODULE_UH1H_Campaign_WA.CompareTo(DCS_VER_INSTALLED)
        Dim DCS_VER_MODULE_ROTARYWING_BASE_DCS_UH1H As New Version(VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS)
        ' This second comparison, for the base helicopter module, is used only to decide whether
        ' its icon may be read from the installation.
        Dim MODULE_ROTARYWING_BASE_DCS_UH1H As Integer = DCS_VER_MODULE_ROTARYWING_BASE_DCS_UH1H.CompareTo(DCS_VER_INSTALLED)

        '/ ALL MODULE CAMPAIGN INFOMRATION
        ModuleNAME = ("Worlds Apart")
        ModuleDEV = ("Low Level Heaven Mission Development")
        ModuleID = (" LLHMD_UH1H_WORLDS_APART_campaign")
        ModulePDFPATH = ("\Mods\campaigns\UH-1H Worlds Apart Spring 2025\Doc")
        ModulePROD_PAGE = ("https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_worlds_apart-spring_2025/")
        ModuleSTEAM_PAGE = ("https://store.steampowered.com/app/1141980/DCS_UH1H_Huey__Worlds_Apart_Spring_2025_Campaign/")
        ModuleVID = ("https://www.youtube.com/watch?v=sgh2eDtod7k")
        ' The release text is built from the chart's date and version values, so a chart version
        ' of 1.2.0 ends the line with " | Version: 1.2.0".
        ModuleREL = ("Release Date: " & VERSIONS_CHART_CPN_UH1H_WAC_DATE & " | Version: " & VERSIONS_CHART_CPN_UH1H_WAC_VERS)
        ModuleCAT = ("DCS Series | Campaign | Digital Era")
        ' Doubled quotes inside the literal produce literal quote marks, and the two newlines
        ' leave a blank line between the paragraphs.
        ModuleSUM = ("A story-driven campaign consisting of you in the role of a German Bell UH-1H helicopter pilot serving in the ""WOLF PACK"" squadron, a unit of the German Light Aircraft Group (Heeresflieger)." & Environment.NewLine & Environment.NewLine & "You are part of a four-person crew consisting of your commanding officer Peter Berger, the two gunners Hans and Tom, and you as the right seat pilot. Fly combined missions with your squadron leader WOLF ONE and other helicopter and aircraft units. Missions are with other air and ground forces, as well as naval units from different countries. You will conduct transport missions, as well as armed patrol and day and night combat missions in all weather conditions.")
        ModuleMFG = ("Eastern Hemisphere | Europe / Asia")
        ModuleRLE = ("Transcontinental Region")
        ModulePRO = ("1 Unit")
        ModuleSRV = ("Active")
        ' Each required product sits on its own line, joined by Environment.NewLine.
        ModuleOPER = ("DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: UH-1H Huey")
        ' The shared field receives this entry's checkbox control itself, not its checked state.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX
        ' All four info handlers here set this to True before any shared routine runs.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ("https://www.digitalcombatsimulator.com/upload/iblock/2fd/DCS_UH-1H_Worlds_Apart_-_Spring_2025.jpg")

        '/ GET MODULE ICON FROM INSTALLATION, IF ICON DOES NOT EXIST, GET DEFAULT
        Try
            ' The disk is read only when the base module's chart version is at or below the
            ' installed build. A positive comparison, meaning the build is older than the chart
            ' value, goes straight to the default icon.
            If MODULE_ROTARYWING_BASE_DCS_UH1H <= 0 Then
                ' Image.FromFile throws on a missing or unreadable file, and the Catch then falls
                ' back to the default icon. The file image is copied and disposed at once, so the
                ' file is not held open.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Uh-1H\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Every failure while reading or copying the file lands here, so ModuleICN is always
            ' assigned once the Try ends.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        '/ GET MODULE INSTALL STATUS
        If MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The main button's caption is the only install check. When the caption carries the
            ' marker, the version comparison is not consulted at all.
            ModuleINT = ("INSTALLED")
        Else
            ' When the campaign is not installed, the comparison only chooses between two
            ' messages. Zero, an exact build match, counts as available.
            If MODULE_UH1H_Campaign_WA <= 0 Then
                ModuleINT = ("NOT INSTALLED | AVAILABLE FOR DOWNLOAD")
            Else
                ModuleINT = ("NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED")
            End If
        End If

        '/ CHECK MODULE MENU TOGGLE -- ONLY ENABLE IF MODULE IS IN SUPPORTED BUILD NUMBER ASSOCIATED INSIDE SUB!
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The item text is rebuilt from ModuleNAME on every right-click, because all four
            ' entries share one menu.
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            ' Install and uninstall are enabled or disabled together, using the same comparison as
            ' the status text. A campaign whose chart version is newer than BUILD offers neither
            ' item.
            If MODULE_UH1H_Campaign_WA <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log line is appended before the menu opens, prefixed with the shared date, time
            ' and category strings.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens 10 pixels right and 20 pixels down from the main button's top-left
            ' corner, in that button's coordinates.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        '/ OPEN MODULE INFO PANEL LAUNCH CONDITION
        If MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        '/ MODULE INSTALL BUTTON
        If MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Exit Sub

        '/ MODULE UNINSTALL BUTTON
        If MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Exit Sub

        '/ MODULE MANUALS BUTTON
        If MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Exit Sub

        '/ MODULE DCS STORE BUTTON
        If MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Exit Sub

        '/ MODULE STEAM STORE BUTTON
        If MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE()

    End Sub

    ''' <summary>
    ''' Mirrors the checkbox onto the main button: checked gives the highlight border color,
    ''' unchecked gives the normal button text color. The ElseIf covers every case the first branch
    ''' leaves, so one of the two colors is always applied.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as the helicopter campaign handler. Its base-module check uses the
    ''' F-86F chart value, and its icon comes from the F-86 skin folder.
    ''' </summary>
    Private Sub CPN_F86F_HOY_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.Click

        '/ SET DCS VERSION TO COMPARE FROM
        Dim DCS_VER_INSTALLED As New Version(BUILD)
        ' Only this comparison governs the status text and the menu items. The base-module
        ' comparison below affects the icon alone.
        Dim DCS_VER_MODULE_Campaign_HoY As New Version(VERSIONS_CHART_CPN_F86F_HOY_VERS)
        Dim MODULE_Campaign_HoY As Integer = DCS_VER_MODULE_Campaign_HoY.CompareTo(DCS_VER_INSTALLED)
        Dim DCS_VER_MODULE_JETS_BASE_DCS_F86F As New Version(VERSIONS_CHART_JETS_DCS_F86F_VERS)
        Dim MODULE_JETS_BASE_DCS_F86F As Integer = DCS_VER_MODULE_JETS_BASE_DCS_F86F.CompareTo(DCS_VER_INSTALLED)

        '/ ALL MODULE CAMPAIGN INFOMRATION
        ModuleNAME = ("Hunters over the Yalu")
        ModuleDEV = ("Reflected Sims")
        ModuleID = (" REFLECTED_SIMULATIONS_F86_HUNTERS_OVER_THE_YALU_campaign")
        ModulePDFPATH = ("\Mods\campaigns\F-86F Hunters over the Yalu\Doc")
        ModulePROD_PAGE = ("https://www.digitalcombatsimulator.com/en/shop/campaigns/f-86f_hoty/")
        ModuleSTEAM_PAGE = ("https://store.steampowered.com/app/1357330/DCS_F86F_Sabre_Hunters_Over_the_Yalu_Campaign/")
        ModuleVID = ("https://www.youtube.com/watch?v=ZpMo0pmBtOk")
        ' The date value is only concatenated as text and never parsed, so its format is not
        ' checked anywhere here.
        ModuleREL = ("Release Date: " & VERSIONS_CHART_CPN_F86F_HOY_DATE & " | Version: " & VERSIONS_CHART_CPN_F86F_HOY_VERS)
        ModuleCAT = ("DCS Series | Campaign | Post War Era")
        ModuleSUM = ("It's early 1953. After completing several tours in WWII, you're yet again putting your neck on the line by flying dangerous combat missions over North Korea. Command the 67th Fighter Bomber Squadron, attack enemy bridges, factories, strafe supply columns, and support the US troops as they fight their fierce battles on the ground. Survive the heavy flak and fighter attacks, then transfer to the legendary 39th Fighter Interceptor Squadron to carry out large fighter sweeps in MIG Alley over the Yalu river, and tangle with massive bandit trains in the stratosphere. Watch out for the honchos, they say Casey Jones is back in business!")
        ModuleMFG = ("Eastern Hemisphere | Europe / Asia")
        ModuleRLE = ("Transcontinental Region")
        ModulePRO = ("1 Unit")
        ModuleSRV = ("Active")
        ModuleOPER = ("DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: WWII Assets Pack" & Environment.NewLine & "DCS: F-86F Sabre")
        ' This is the same checkbox whose CheckedChanged handler above recolors this entry's main
        ' button.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F86F_HOY_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ("https://www.digitalcombatsimulator.com/upload/iblock/bda/HOTY_cover.jpg")

        '/ GET MODULE ICON FROM INSTALLATION, IF ICON DOES NOT EXIST, GET DEFAULT
        Try
            If MODULE_JETS_BASE_DCS_F86F <= 0 Then
                ' The relative folder begins with a backslash and is appended directly to
                ' SELECTED_BUILDPATH.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-86\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' The Catch takes every exception type, so a missing folder or an unreadable image
            ' both fall back to the built-in resource.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        '/ GET MODULE INSTALL STATUS
        If MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = ("INSTALLED")
        Else
            If MODULE_Campaign_HoY <= 0 Then
                ModuleINT = ("NOT INSTALLED | AVAILABLE FOR DOWNLOAD")
            Else
                ModuleINT = ("NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED")
            End If
        End If

        '/ CHECK MODULE MENU TOGGLE -- ONLY ENABLE IF MODULE IS IN SUPPORTED BUILD NUMBER ASSOCIATED INSIDE SUB!
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            ' Menu availability follows the version comparison, not the caption. The items can
            ' therefore be enabled for a campaign that is already installed.
            If MODULE_Campaign_HoY <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Anchoring the menu to this entry's main button places it beside the entry that was
            ' right-clicked.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        '/ OPEN MODULE INFO PANEL LAUNCH CONDITION
        If MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        '/ MODULE INSTALL BUTTON
        If MODULES_CAMPAIGNS_F86F_HOY_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Exit Sub

        '/ MODULE UNINSTALL BUTTON
        If MODULES_CAMPAIGNS_F86F_HOY_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Exit Sub

        '/ MODULE MANUALS BUTTON
        If MODULES_CAMPAIGNS_F86F_HOY_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Exit Sub

        '/ MODULE DCS STORE BUTTON
        If MODULES_CAMPAIGNS_F86F_HOY_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Exit Sub

        '/ MODULE STEAM STORE BUTTON
        If MODULES_CAMPAIGNS_F86F_HOY_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE()

    End Sub

    ''' <summary>
    ''' Applies the same coloring rule to the third entry. The checkbox and button are referenced by
    ''' name rather than through sender.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Handles the first of two Hornet campaigns. Its base-module check and icon path match the
    ''' last handler's, so both entries show the same installed icon.
    ''' </summary>
    Private Sub CPN_F18C_SHII_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.Click

        '/ SET DCS VERSION TO COMPARE FROM
        Dim DCS_VER_INSTALLED As New Version(BUILD)
        Dim DCS_VER_MODULE_Campaign_F18C_SHII As New Version(VERSIONS_CHART_CPN_F18C_SHII_VERS)
        Dim MODULE_Campaign_F18C_SHII As Integer = DCS_VER_MODULE_Campaign_F18C_SHII.CompareTo(DCS_VER_INSTALLED)
        ' Reads the same FA18C chart value as the last handler, so both Hornet entries switch
        ' between icons at the same build.
        Dim DCS_VER_MODULE_JETS_BASE_DCS_F18C As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim MODULE_JETS_BASE_DCS_F18C As Integer = DCS_VER_MODULE_JETS_BASE_DCS_F18C.CompareTo(DCS_VER_INSTALLED)

        '/ ALL MODULE CAMPAIGN INFOMRATION
        ModuleNAME = ("Serpents Head II")
        ModuleDEV = ("Badger 633")
        ModuleID = (" BADGER633_FA18C_SERPENTS_HEAD_2_campaign")
        ModulePDFPATH = ("\Mods\campaigns\FA-18C Serpents Head 2\Doc")
        ModulePROD_PAGE = ("https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_serpents_head_2_campaign/")
        ModuleSTEAM_PAGE = ("https://store.steampowered.com/app/1347090/DCS_FA18C_Hornet_The_Serpents_Head_2_Campaign/")
        ModuleVID = ("https://www.youtube.com/watch?v=HqDbNduy1Z8")
        ' Only the version part of this pair is ever parsed; the date is shown as text.
        ModuleREL = ("Release Date: " & VERSIONS_CHART_CPN_F18C_SHII_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_SHII_VERS)
        ModuleCAT = ("DCS Series | Campaign | Digital Era")
        ' The two newlines split the summary into two paragraphs; doubled quotes become literal
        ' quote marks.
        ModuleSUM = ("The ""Serpents Head 2"" is a 10 Mission Campaign for the F/A-18C. It comprises the next chapter of the previous 6 Mission ""Serpents Head"" Campaign already released and still available in the DCS user files." & Environment.NewLine & Environment.NewLine & "As before it is a story-based Campaign following the exploits of ""Ford"". He is currently still stationed on the USS John C Stennis, the heart of the Task Force. In the last campaign they had been sent to the Black sea to address a regional conflict. In this new Campaign his flying skills and effective operation of the Hornets weapons will be tested even further.")
        ModuleMFG = ("Eastern Hemisphere | Europe / Asia")
        ModuleRLE = ("Transcontinental Region")
        ModulePRO = ("1 Unit")
        ModuleSRV = ("Active")
        ModuleOPER = ("DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: F/A-18C Hornet")
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_SHII_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ("https://www.digitalcombatsimulator.com/upload/iblock/344/SERPENTS_HEAD_2.jpg")

        '/ GET MODULE ICON FROM INSTALLATION, IF ICON DOES NOT EXIST, GET DEFAULT
        Try
            ' For example, if the installed build is older than the Hornet chart value, CompareTo
            ' is 1 and the default icon is used even when the skin file exists.
            If MODULE_JETS_BASE_DCS_F18C <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' A file present but unreadable ends here as well, leaving this entry with the
            ' built-in icon.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        '/ GET MODULE INSTALL STATUS
        If MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = ("INSTALLED")
        Else
            ' The marker text is matched with Contains, which is case-sensitive.
            If MODULE_Campaign_F18C_SHII <= 0 Then
                ModuleINT = ("NOT INSTALLED | AVAILABLE FOR DOWNLOAD")
            Else
                ModuleINT = ("NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED")
            End If
        End If

        '/ CHECK MODULE MENU TOGGLE -- ONLY ENABLE IF MODULE IS IN SUPPORTED BUILD NUMBER ASSOCIATED INSIDE SUB!
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            ' Enabled or disabled on the same result as the status text, so the menu and the info
            ' panel agree for this entry.
            If MODULE_Campaign_F18C_SHII <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The shared menu is reopened at the same offset for each entry, relative to whichever
            ' main button is passed.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        '/ OPEN MODULE INFO PANEL LAUNCH CONDITION
        If MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        '/ MODULE INSTALL BUTTON
        If MODULES_CAMPAIGNS_F18C_SHII_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Exit Sub

        '/ MODULE UNINSTALL BUTTON
        If MODULES_CAMPAIGNS_F18C_SHII_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Exit Sub

        '/ MODULE MANUALS BUTTON
        If MODULES_CAMPAIGNS_F18C_SHII_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Exit Sub

        '/ MODULE DCS STORE BUTTON
        If MODULES_CAMPAIGNS_F18C_SHII_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Exit Sub

        '/ MODULE STEAM STORE BUTTON
        If MODULES_CAMPAIGNS_F18C_SHII_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE()

    End Sub

    ''' <summary>
    ''' Applies the same two-color rule to the last entry, again naming its checkbox and button
    ''' directly.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Differs from the other Hornet handler only in its campaign chart values, its region fields
    ''' and its requirement list; the flow and icon source are identical.
    ''' </summary>
    Private Sub CPN_F18C_RVO_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_RVO_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.Click

        '/ SET DCS VERSION TO COMPARE FROM
        Dim DCS_VER_INSTALLED As New Version(BUILD)
        ' Both the version and the date for this entry come from the ROC chart values, while the
        ' local names use RVO.
        Dim DCS_VER_MODULE_Campaign_F18C_RVO As New Version(VERSIONS_CHART_CPN_F18C_ROC_VERS)
        Dim MODULE_Campaign_F18C_RVO As Integer = DCS_VER_MODULE_Campaign_F18C_RVO.CompareTo(DCS_VER_INSTALLED)
        Dim DCS_VER_MODULE_JETS_BASE_DCS_F18C As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        ' This is the same base-module check as the other Hornet handler, so their icon choice
        ' always matches for a given BUILD.
        Dim MODULE_JETS_BASE_DCS_F18C As Integer = DCS_VER_MODULE_JETS_BASE_DCS_F18C.CompareTo(DCS_VER_INSTALLED)

        '/ ALL MODULE CAMPAIGN INFOMRATION
        ModuleNAME = ("Raven One")
        ModuleDEV = ("Baltic Dragon")
        ModuleID = (" BALTICDRAGON_FA18C_RAVEN_ONE_campaign")
        ModulePDFPATH = ("\Mods\campaigns\FA-18C Raven One\Doc")
        ModulePROD_PAGE = ("https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_raven_one/")
        ModuleSTEAM_PAGE = ("https://store.steampowered.com/app/1405241/DCS_FA18C_Hornet_Raven_One_ampaign/")
        ModuleVID = ("https://www.youtube.com/watch?v=Ovhk8umdGTA")
        ModuleREL = ("Release Date: " & VERSIONS_CHART_CPN_F18C_ROC_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_ROC_VERS)
        ModuleCAT = ("DCS Series | Campaign | Digital Era")
        ModuleSUM = ("The Raven One campaign for the F/A-18C Hornet is based on the bestselling novel of the same title. This campaign was developed with the active participation of author Kevin Miller and Vincent ""Jell-O"" Aiello, host of the Fighter Pilot Podcast. Both are retired U.S. Navy Hornet pilots, each with over 3,000 career flight hours and numerous overseas deployments." & Environment.NewLine & Environment.NewLine & "The campaign faithfully recreates sorties from the book, while adding additional ones related to the action, for a total of 15 immersive, fully voiced-over missions. Each script was carefully checked by Kevin and Vincent to ensure the most realistic experience available in DCS.")
        ModuleMFG = ("Eastern Hemisphere | Asia")
        ModuleRLE = ("West Asia Industrial Region")
        ModulePRO = ("1 Unit")
        ModuleSRV = ("Active")
        ' This entry lists three requirements, each on its own line, and its theater differs from
        ' the other three entries.
        ModuleOPER = ("DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine & "DCS: F/A-18C Hornet")
        ' Storing this checkbox ties the shared field to the control whose handler above recolors
        ' this entry.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_RVO_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ("https://www.digitalcombatsimulator.com/upload/iblock/7d9/Raven_One_cover_700x1000.jpg")

        '/ GET MODULE ICON FROM INSTALLATION, IF ICON DOES NOT EXIST, GET DEFAULT
        Try
            ' When the comparison is positive, no file access happens and the default icon is
            ' assigned directly.
            If MODULE_JETS_BASE_DCS_F18C <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Reached when Image.FromFile or the Bitmap copy throws; ModuleICN then gets the
            ' built-in resource.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        '/ GET MODULE INSTALL STATUS
        If MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' A caption containing the marker overrides the version result, even when the chart
            ' version is newer than BUILD.
            ModuleINT = ("INSTALLED")
        Else
            ' The same comparison also sets the menu items below, so any change to this test
            ' affects both the status text and the menu.
            If MODULE_Campaign_F18C_RVO <= 0 Then
                ModuleINT = ("NOT INSTALLED | AVAILABLE FOR DOWNLOAD")
            Else
                ModuleINT = ("NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED")
            End If
        End If

        '/ CHECK MODULE MENU TOGGLE -- ONLY ENABLE IF MODULE IS IN SUPPORTED BUILD NUMBER ASSOCIATED INSIDE SUB!
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            ' Zero and negative results both enable the items, so an exact build match is treated
            ' as supported.
            If MODULE_Campaign_F18C_RVO <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log entry names whichever campaign last wrote ModuleNAME, which is always this
            ' one at this point.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' This shows the same menu object used by the other three entries, anchored to this
            ' entry's main button.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        '/ OPEN MODULE INFO PANEL LAUNCH CONDITION
        If MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        '/ MODULE INSTALL BUTTON
        If MODULES_CAMPAIGNS_F18C_RVO_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Exit Sub

        '/ MODULE UNINSTALL BUTTON
        If MODULES_CAMPAIGNS_F18C_RVO_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Exit Sub

        '/ MODULE MANUALS BUTTON
        If MODULES_CAMPAIGNS_F18C_RVO_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Exit Sub

        '/ MODULE DCS STORE BUTTON
        If MODULES_CAMPAIGNS_F18C_RVO_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Exit Sub

        '/ MODULE STEAM STORE BUTTON
        If MODULES_CAMPAIGNS_F18C_RVO_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE()

    End Sub


End Class
