' Builds the detail view, the right-click menu and the action dispatch for four campaign tiles on
' the main form. Each MODULE_INFO handler compares two version-chart strings with BUILD. It then
' fills the form-wide Module* fields: text, links, icon, install status and checkbox. After that
' it either opens the shared context menu or calls one shared action routine, chosen by which
' button has focus. Those routines take no arguments, so every field must be assigned before the
' dispatch at the end of each handler. The CheckedChanged handlers only recolor a tile's main
' button border to show selection.
Imports System.Diagnostics.Eventing
Imports System.Drawing.Drawing2D
Imports System.Reflection
Imports System.Runtime
Imports System.Runtime.InteropServices
Imports System.Runtime.Remoting.Messaging
Imports System.Security.AccessControl
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports System.Threading.Thread
Imports DCS_Updater_GUI_Utility.FORM_MAIN
Imports Microsoft.Win32

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' One routine serves six controls: the five action buttons' Click plus MouseDown on the main
    ''' button. It rewrites the whole shared Module* state on every event, even a plain store-button
    ''' click, before deciding what to do, so whichever tile was touched last owns that state.
    ''' </summary>
    Private Sub CPN_MIG21_BOK_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.MouseDown

        'Module Lookup Catalog
        Dim CHK1 As New Version(BUILD)

        ' New Version throws on a null or malformed string, and this line sits outside the Try
        ' below. A bad chart entry therefore stops the handler before any field is set.
        Dim CatalogMIG21_BOK_Lookup As New Version(VERSIONS_CHART_CPN_MIG21_BOK_VERS)
        ' CompareTo is negative when the chart version is older than BUILD, zero when equal and
        ' positive when newer. Example: chart 2.7.0 against build 2.8.1 gives -1, read later as
        ' available; chart 2.9.0 gives 1, read as update required. Missing components count lower,
        ' so 2.7 sorts below 2.7.0.
        Dim CatalogMIG21_BOK_Result As Integer = CatalogMIG21_BOK_Lookup.CompareTo(CHK1)

        ' The second lookup is for the aircraft the campaign flies; its result is used only to
        ' decide whether an icon may be read from the build folder.
        Dim JETS_DCS_MIG21_Lookup As New Version(VERSIONS_CHART_JETS_DCS_MIG21_VERS)
        Dim JETS_DCS_MIG21_ResultCheck = JETS_DCS_MIG21_Lookup.CompareTo(CHK1)

        ' These are form-level fields read by the info panel, install, manual and store routines
        ' after this handler returns; nothing here resets them between tiles, so each handler must
        ' set every one.
        ModuleNAME = "Battle of Krasnodar"
        ModuleDEV = "SorelRo"
        ModuleID = " SORELRO_MIG21BIS_BATTLE_OF_KRASNODAR_campaign"
        ModulePDFPATH = "\Mods\campaigns\MiG-21bis Battle of Krasnodar\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mig-21bis_battle_of_krasnodar_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1683700/DCS_MiG21bis_Battle_of_Krasnodar_Campaign/"
        ModuleVID = "https://vimeo.com/637103115"
        ' The release line is composed from the chart date and version, so it follows the chart
        ' without edits here.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_MIG21_BOK_DATE & " | Version: " & VERSIONS_CHART_CPN_MIG21_BOK_VERS
        ModuleCAT = "DCS Series | Campaign | Post War Era"
        ModuleSUM = "Battle of Krasnodar is a story-based campaign that will test your air-to-air and air-to-ground skills in a variety of missions while you confront US forces in the emerging conflict." & _
               Environment.NewLine & Environment.NewLine & _
               "Your Mig-21bis squadron is tasked to defend the region of Krasnodar from an invasion of UN troops that support the UN resolution for the Independence of Soviet Union provinces. The UN response is moderate; however, the Soviet forces in the region are facing supply problems due to the rapid destabilization of the Soviet Union. The resources are limited, and often the VVS forces suffer lack of support. As a frontline fighter squadron, you will have to move between airbases as the conflict evolves."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: MIG-21Bis Fishbed"
        ' Keeps this tile's checkbox so the shared routines reach the right control without
        ' knowing which tile called them.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/9d8/coyht6zmhfi7lherz7z534fxfbsahz4f/DCS_World_MiG-21bis_Battle_of_Krasnodar.jpg"

        'Load Module Icon From DCS ROOT Folder
        Try
            ' Only a chart version not newer than BUILD leads to a disk read under
            ' SELECTED_BUILDPATH; otherwise the bundled default icon is used directly.
            If JETS_DCS_MIG21_ResultCheck <= 0 Then
                ' Image.FromFile keeps the file locked while the image lives; copying it into a
                ' new Bitmap and disposing the original inside Using releases the lock but keeps
                ' the pixels.
                Using ICN As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MiG-21bis\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any failure, such as a missing icon.png, an unreadable file or an error in New
            ' Bitmap, lands here, so every path leaves ModuleICN assigned and never stale from an
            ' earlier tile.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'Display Module Install Status Based on Version Chart Lookup Results
        If MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The installed marker in the button text overrides the version check, so an installed
            ' campaign reads INSTALLED even when its chart version is newer than BUILD.
            ModuleINT = "INSTALLED"
        Else
            ' When not installed, status rests only on the catalog compare: -1 or 0 gives
            ' available, 1 gives update required.
            If CatalogMIG21_BOK_Result <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The context menu is shared by all tiles, so its label and enabled items are rewritten
        ' each time before it opens.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' The prefix names the video host and must stay in step with ModuleVID, which points
            ' to a different host here than in the other three handlers.
            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"

            'Enable / Disable Install or Uninstall Menu Item
            If CatalogMIG21_BOK_Result <= 0 Then
                ' Install and uninstall are enabled or disabled together from the catalog compare
                ' alone; the installed marker checked above does not affect them.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            'Update User Log
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            'Open Modules Menu
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN, New Point(10, 20))

        End If

        'If Module Button is Clicked Execute Info Function
        If MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        'If Install Button is Clicked Execute Install Function
        If MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_INSTALL.Focused = True Then

            ' The action comes from which button holds focus, not from sender; only the first
            ' focused button in this chain runs. The info-panel test above is a separate If and is
            ' evaluated independently of this chain.
            MODULE_INSTALL()

        'If UnInstall Button is Clicked Execute UnInstall Function
        ElseIf MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        'If PDF Manuals Button is Clicked Execute Manuals Function
        ElseIf MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MANUALS.Focused = True Then

            ' No path is passed; the manual routine gets only the shared fields, including
            ' ModulePDFPATH set above.
            MODULE_MANUAL()

        'If Store Button is Clicked Execute DCS Store Function
        ElseIf MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_SHOP.Focused = True Then

            ' The store routines take no arguments; the product and store page fields set above
            ' are the only campaign-specific input this handler gives them.
            MODULE_ED_STORE()

        'If Steam Button is Clicked Execute Steam Store Function
        ElseIf MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub

    ''' <summary>
    ''' Both branches together cover every checkbox state, so the border always matches the current
    ''' value after each change.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.CheckedChanged

        'Selection Color Highlight Toggle
        If MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first handler; only the chart keys, text fields, icon folder and controls
    ''' differ.
    ''' </summary>
    Private Sub CPN_A10C_IF1_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.MouseDown

        'Module Lookup Catalog
        Dim CHK1 As New Version(BUILD)

        Dim CatalogA10C_IFI_Lookup As New Version(VERSIONS_CHART_CPN_A10C_IFI_VERS)
        ' This result drives both ModuleINT and the menu's enabled items; for example 0, chart
        ' equal to build, counts as available.
        Dim CatalogA10C_IFI_Result As Integer = CatalogA10C_IFI_Lookup.CompareTo(CHK1)

        Dim JETS_DCS_A10C_II_Lookup As New Version(VERSIONS_CHART_JETS_DCS_A10C2_VERS)
        ' This compare uses the same rule as the catalog entry, and only the icon choice below
        ' depends on it.
        Dim JETS_DCS_A10C_II_ResultCheck = JETS_DCS_A10C_II_Lookup.CompareTo(CHK1)

        ' Every shared field is overwritten for this campaign; the summary here is one paragraph
        ' with no line breaks, unlike the first handler's.
        ModuleNAME = "Iron Flag Part I"
        ModuleDEV = "Baltic Dragon"
        ModuleID = " BALTICDRAGON_A10C_IRON_FLAG_PART1_campaign"
        ModulePDFPATH = "\Mods\campaigns\A-10C Iron Flag Part I\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_ii_iron_flag_part_i_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1853640/DCS_A10C_II_Iron_Flag_Part_1_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=Bpj6hZjm-ng"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_IFI_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_IFI_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Iron Flag is a training campaign for the A-10C II Tank Killer module. The goal of Iron Flag is to expand on the training missions that come with it and teach you new things not found there. Also, go more in-depth on some of the things that are included with the module and explain some of the tactics and rationale behind employing the A-10 C, its systems, and weapons so that you and your Hog emerge more lethal!"
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: A-10C II Tank Killer"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_IF1_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/b98/vvj9tntaswe0blf6nt1wfxsqc5pe6eq9/dcs_world_a-10c_iron_flag_part_i_campaign.jpg"

        'Load Module Icon From DCS ROOT Folder
        Try
            ' A chart version newer than BUILD skips the file read; the folder name under DemoMods
            ' must match the aircraft's folder in the selected build.
            If JETS_DCS_A10C_II_ResultCheck <= 0 Then
                Using ICN As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C_2\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' This catch also covers failures inside New Bitmap, so the default icon is the result
            ' of every failed load.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'Display Module Install Status Based on Version Chart Lookup Results
        If MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The main button text is the only install signal used here; the version result is
            ' ignored once the marker is present.
            ModuleINT = "INSTALLED"
        Else
            If CatalogA10C_IFI_Result <= 0 Then
                ' A chart entry equal to or older than BUILD means the campaign can be downloaded
                ' for this build.
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' A right press opens the menu; a left press falls through to the info-panel test below.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' The label says the video is on a different host than in the first handler because
            ' ModuleVID points there.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            'Enable / Disable Install or Uninstall Menu Item
            If CatalogA10C_IFI_Result <= 0 Then
                ' These enabled states persist on the shared menu items until the next tile's
                ' handler rewrites them.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            'Update User Log
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            'Open Modules Menu
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN, New Point(10, 20))

        End If

        'If Module Button is Clicked Execute Info Function
        If MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        'If Install Button is Clicked Execute Install Function
        If MODULES_CAMPAIGNS_A10C_IF1_BUTTON_INSTALL.Focused = True Then

            ' The install routine sees only the shared fields, so the ModuleID and ModuleCHECKBOX
            ' values assigned above decide what it acts on.
            MODULE_INSTALL()

        'If UnInstall Button is Clicked Execute UnInstall Function
        ElseIf MODULES_CAMPAIGNS_A10C_IF1_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        'If PDF Manuals Button is Clicked Execute Manuals Function
        ElseIf MODULES_CAMPAIGNS_A10C_IF1_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        'If Store Button is Clicked Execute DCS Store Function
        ElseIf MODULES_CAMPAIGNS_A10C_IF1_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        'If Steam Button is Clicked Execute Steam Store Function
        ElseIf MODULES_CAMPAIGNS_A10C_IF1_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub

    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the Uh1H spelling in the method name still
    ''' matches the UH1H control in Handles.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_Uh1H_PL_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.CheckedChanged

        'Selection Color Highlight Toggle
        If MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the other handlers, with a rotary-wing chart entry gating the icon instead of a
    ''' jet entry.
    ''' </summary>
    Private Sub CPN_UH1H_PL_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.MouseDown

        'Module Lookup Catalog
        Dim CHK1 As New Version(BUILD)

        Dim CatalogUh1H_PLC_Lookup As New Version(VERSIONS_CHART_CPN_UH1H_PLC_VERS)
        ' A negative or zero result enables the menu's install and uninstall items and marks the
        ' campaign available when not installed.
        Dim CatalogUh1H_PLC_Result As Integer = CatalogUh1H_PLC_Lookup.CompareTo(CHK1)

        Dim ROTARYWING_DCS_UH1H_Lookup As New Version(VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS)
        ' Compared against BUILD like the others; only the icon path depends on it.
        Dim ROTARYWING_DCS_UH1H_ResultCheck = ROTARYWING_DCS_UH1H_Lookup.CompareTo(CHK1)

        ModuleNAME = "Paradise Lost"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_UH-1H_PARADISE_LOST_campaign"
        ModulePDFPATH = "\Mods\campaigns\UH-1H Paradise Lost\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_paradise_lost_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1855800/DCS_UH1H_Paradise_Lost_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=EgwWwro_my8"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_UH1H_PLC_DATE & " | Version: " & VERSIONS_CHART_CPN_UH1H_PLC_VERS
        ModuleCAT = "DCS Series | Campaign | Post War Era"
        ' Doubled quote characters inside the literal produce literal quote marks in the summary
        ' text.
        ModuleSUM = "1968. After a Chinese-backed communist coup, the Philippines started a hostile expansion, and its guerilla troops, the so-called ""FC"" are now controlling the southern half of Guam. WO Jack Wilson is being sent into this strange conflict to serve his one year tour as a member of the 4th Aviation Battalion at Andersen AFB. Fly resupplies, combat assaults, dustoffs, extractions, artillery spotting, psy war, sniffers, escorts and many other challenging missions. Put your skills to the test, and learn what it was like to fly slicks and gunships 3 feet over the jungle in the late 1960s."
        ModuleMFG = "Eastern Hemisphere | Pacific Ocean"
        ModuleRLE = "Pacific Island Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' The two entries are joined with Environment.NewLine, so they show on separate lines
        ' wherever the text is displayed.
        ModuleOPER = "DCS: Mariana Islands (Modern) Theater" & Environment.NewLine & "DCS: UH-1H Huey"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_UH1H_PL_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/a05/58lv7ipt9js30d673qirqmno5s5a4nqj/dcs_world_uh-1h_paradise_lost_campaign.jpg"

        'Load Module Icon From DCS ROOT Folder
        Try
            If ROTARYWING_DCS_UH1H_ResultCheck <= 0 Then
                ' The folder casing differs from the other paths, which is harmless on a
                ' case-insensitive Windows file system.
                Using ICN As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Uh-1H\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' A missing icon file falls back to the default icon rather than leaving the previous
            ' tile's icon.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'Display Module Install Status Based on Version Chart Lookup Results
        If MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The installed marker in the button text takes precedence over the catalog compare.
            ModuleINT = "INSTALLED"
        Else
            If CatalogUh1H_PLC_Result <= 0 Then
                ' For example, chart 2.8.0 against build 2.8.0 compares as 0, so the campaign
                ' counts as downloadable.
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The shared menu opens at an offset of 10,20 pixels from the main button's top-left
        ' corner.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            'Enable / Disable Install or Uninstall Menu Item
            If CatalogUh1H_PLC_Result <= 0 Then
                ' Enabled state depends only on the version compare, so an installed campaign with
                ' a newer chart version gets both items disabled.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            'Update User Log
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            'Open Modules Menu
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN, New Point(10, 20))

        End If

        'If Module Button is Clicked Execute Info Function
        If MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        'If Install Button is Clicked Execute Install Function
        If MODULES_CAMPAIGNS_UH1H_PL_BUTTON_INSTALL.Focused = True Then

            ' It runs only when the install button holds focus; a MouseDown on the main button
            ' leaves this chain unmatched unless another button has focus.
            MODULE_INSTALL()

        'If UnInstall Button is Clicked Execute UnInstall Function
        ElseIf MODULES_CAMPAIGNS_UH1H_PL_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        'If PDF Manuals Button is Clicked Execute Manuals Function
        ElseIf MODULES_CAMPAIGNS_UH1H_PL_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

        'If Store Button is Clicked Execute DCS Store Function
        ElseIf MODULES_CAMPAIGNS_UH1H_PL_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        'If Steam Button is Clicked Execute Steam Store Function
        ElseIf MODULES_CAMPAIGNS_UH1H_PL_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub

    ''' <summary>
    ''' This handler only changes the border color; the checkbox reference used by the shared
    ''' routines is set in the info handler below.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.CheckedChanged

        'Selection Color Highlight Toggle
        If MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the first handler, for the fourth campaign tile, with its own chart keys and
    ''' controls.
    ''' </summary>
    Private Sub CPN_F18C_OCN_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.MouseDown

        'Module Lookup Catalog
        Dim CHK1 As New Version(BUILD)

        Dim CatalogF18C_OCN_Lookup As New Version(VERSIONS_CHART_CPN_F18C_OCN_VERS)
        ' A positive result means the chart lists a version newer than BUILD, which disables
        ' install and uninstall in the menu.
        Dim CatalogF18C_OCN_Result As Integer = CatalogF18C_OCN_Lookup.CompareTo(CHK1)

        Dim JETS_DCS_F18C_Lookup As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        ' Only the icon choice depends on this compare.
        Dim JETS_DCS_F18C_ResultCheck = JETS_DCS_F18C_Lookup.CompareTo(CHK1)

        ModuleNAME = "Operation Cerberus North"
        ModuleDEV = "Ground Pounder Sims"
        ModuleID = " GROUND_POUNDER_SIMS_FA-18C_OPERATION_CERBERUS_NORTH_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Operation Cerberus North\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_operation_cerberus_north_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1941332/DCS_FA18C_Operation_Cerberus_North_by_Ground_Pounder_Sims/"
        ModuleVID = "https://www.youtube.com/watch?v=bFKXqu3Ba6o"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_OCN_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_OCN_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ' Single-paragraph summary; the apostrophes inside the string are ordinary characters, not
        ' comment markers.
        ModuleSUM = "Civil war is raging in Syria. A number of factions fight for survival across the country while around them their neighbours watch the unfolding chaos nervously. Emboldened by the support of the Russian Federation the Syrian armed forces strive to crush the breakaway Democratic Forces in the north, whilst in the northeast a violent insurgency is adding fuel to a raging fire. Committed to protecting the Syrian rebels, NATO forces, under the 'Joint Syrian Task Force', launch Operation Cerberus North to establish a series of no fly zones across Syria. As the chain of events in this deadly conflict develops, the regional powers are put on a collision course towards all out war."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' The theater and aircraft are listed on separate lines through Environment.NewLine.
        ModuleOPER = "DCS: Syria Theater" & Environment.NewLine & "DCS: F/A-18C Hornet"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_OCN_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ' Set alongside the other fields so the info routines have box art for this tile as well.
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/028/cjpjrlj0kmrt34s12l1txum5hkjirbnc/dcs-world-fa-18c-operation-cerberus-north-campaign.jpg"

        'Load Module Icon From DCS ROOT Folder
        Try
            ' Gate the icon read on the aircraft chart entry so the default icon is used when the
            ' build predates it.
            If JETS_DCS_F18C_ResultCheck <= 0 Then
                Using ICN As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' All load failures collapse to the bundled default icon, so the icon is never left
            ' unset.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        'Display Module Install Status Based on Version Chart Lookup Results
        If MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The installed marker wins over any version result.
            ModuleINT = "INSTALLED"
        Else
            If CatalogF18C_OCN_Result <= 0 Then
                ' Available when the chart version is equal to or older than BUILD, e.g. -1 or 0.
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' Right presses open the shared menu; left presses are handled by the info-panel test that
        ' follows.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            'Enable / Disable Install or Uninstall Menu Item
            If CatalogF18C_OCN_Result <= 0 Then
                ' The menu items are toggled as a pair from the catalog compare, matching the
                ' other handlers.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            'Update User Log
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            'Open Modules Menu
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN, New Point(10, 20))

        End If

        'If Module Button is Clicked Execute Info Function
        If MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        'If Install Button is Clicked Execute Install Function
        If MODULES_CAMPAIGNS_F18C_OCN_BUTTON_INSTALL.Focused = True Then

            ' The focus chain runs after the shared fields are filled, which is required because
            ' the routine takes no arguments.
            MODULE_INSTALL()

        'If UnInstall Button is Clicked Execute UnInstall Function
        ElseIf MODULES_CAMPAIGNS_F18C_OCN_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

        'If PDF Manuals Button is Clicked Execute Manuals Function
        ElseIf MODULES_CAMPAIGNS_F18C_OCN_BUTTON_MANUALS.Focused = True Then

            ' The manual routine relies on the ModulePDFPATH value assigned earlier in this
            ' handler.
            MODULE_MANUAL()

        'If Store Button is Clicked Execute DCS Store Function
        ElseIf MODULES_CAMPAIGNS_F18C_OCN_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

        'If Steam Button is Clicked Execute Steam Store Function
        ElseIf MODULES_CAMPAIGNS_F18C_OCN_BUTTON_STEAM.Focused = True Then

            ' Reached only when no earlier button in the chain holds focus.
            MODULE_STEAM_STORE()

        End If

    End Sub

End Class
