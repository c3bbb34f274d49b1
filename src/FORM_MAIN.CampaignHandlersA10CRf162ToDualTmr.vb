' Handles the mouse and click events for several campaign entries in the form's module list, one
' region per campaign. Each info handler parses version strings into Version objects and compares
' them with BUILD. It then loads that campaign's text, links, checkbox and icon into shared
' Module* fields, which each handler overwrites in turn. Next it derives an install status from
' the main button's caption and opens the shared context menu on a right button. Last, it runs the
' install, uninstall, manual or store routine for whichever of the entry's buttons holds focus.
' The checkbox handlers only recolor a main button's border to show selection.
Imports System.IO
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Microsoft.Win32
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports System.Management
Imports System.Security.Permissions
Imports System.Media
Imports System.Net.Mail
Imports System.ServiceProcess
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class FORM_MAIN
    Inherits MetroSetForm

#Region "***CPN - A-10C RF 16-2 Red Flag - Movement and Data***"

    '***IF THE MODULE HAS NOT BEEN INSTALLED THEN ASSIGN PATH ACCORDINGLY 
    Private Sub CPN_A10C_RF162_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_RF162_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_RF162_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_A10C_RF162_LABEL_TITLE.MouseDown

        '**If the build version is less than the required for this module (i.e. Module is not available) then disable installation
        Dim CurrentVersion As New Version(BUILD)
        ' The Version constructor needs a dotted numeric string. A string it can't parse throws
        ' here, outside the Try, so the handler stops before any shared field is written.
        Dim ModuleVersionAvailable As New Version(VERSIONS_CHART_CPN_A10C_RF162_VERS)
        ' CompareTo returns negative, zero or positive as the module version is lower than, equal
        ' to or higher than BUILD. With module 2.5.0 and BUILD 2.7.0 the result is negative, so
        ' the later <= 0 tests treat the campaign as available. With module 2.8.0 it is positive,
        ' giving the update-required status and disabled menu items.
        Dim RequirementCheck As Integer = ModuleVersionAvailable.CompareTo(CurrentVersion)

        '**If the required DCS version is greater than the build version then DISABLE INSTALLATION
        Dim RequiredDcsBuild As New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        ' The same comparison against the aircraft's required build. Its result only decides
        ' whether the icon is read from the install folder below; it never affects the install
        ' status or the menu items.
        Dim DcsBuildRequirementCheck As Integer = RequiredDcsBuild.CompareTo(CurrentVersion)

        ' Every Module* field from here on is written by each handler in this file. A field left
        ' unassigned here would keep the value from whichever entry was handled last.
        ModuleNAME = "Red Flag 16-2 (A-10C)"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " A10C-REDFLAG_campaign"
        ' A relative path beginning with a backslash, the same form as the icon path that is
        ' appended to SELECTED_BUILDPATH below.
        ModulePDFPATH = "\Mods\campaigns\DCS NTTR A-10C Red Flag Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_16-2_red_flag_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411901/A10C_Red_Flag_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=gfQYB9RSE1M"
        ' The release line is built from the charted date and the same version string parsed
        ' above, so both come from the version table.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_RF162_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_RF162_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ' Doubled quotes inside the literal produce literal quote marks, and the two NewLine
        ' values put a blank line between the paragraphs.
        ModuleSUM = "The A-10C: 16-2 Red Flag Campaign is a depiction of flying the A-10C ""Warthog"" during a typical Red Flag exercise in the skies over Nevada. This campaign includes extensive briefing, map, and lineup card PDF files for each mission and was designed in consultation with the renowned author Steve Davies." & Environment.NewLine & Environment.NewLine & "All of the missions are based on input from pilots that have flown in Red Flag exercises and will provide you a challenge that will test even the most skilled virtual pilots."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: A-10C Warthog"
        ' The checkbox control itself is stored, not its Checked state, so later reads of
        ' ModuleCHECKBOX reach this entry's live checkbox.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_RF162_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/dc0/A-10C-Red-Flag-Campaign.jpg"

        ' Any exception while locating or decoding the icon, such as a missing file or an
        ' unreadable image, drops to the Catch. Every path through this block assigns ModuleICN.
        Try
            'The ED Default Icon
            If DcsBuildRequirementCheck <= 0 Then
                Dim ObjectPbox As Image
                ' Image.FromFile keeps the file open for the life of the returned image. Copying
                ' into a new Bitmap and disposing the original in the Using block releases the
                ' file while the copy stays usable.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ObjectPbox = New Bitmap(ICON_FILE)
                End Using
                ' The copy outlives the Using block, because only ICON_FILE is disposed.
                ModuleICN = ObjectPbox
            Else
                ' A positive DcsBuildRequirementCheck means the required build is newer than
                ' BUILD, so the install folder is not read at all.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ' The exception is neither logged nor shown; the default resource simply takes the
            ' icon's place.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Status comes from the caption the main button already shows, not from the file system. A
        ' caption containing the marker yields INSTALLED even when RequirementCheck is positive.
        If MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' Reached only when the caption lacks the marker. Equal versions (a result of zero)
            ' count as available.
            If RequirementCheck <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        'On Mouse Click options
        If MOUSE_BUTTON(e) = MouseButtons.Right = True Then
            ' The test above parses as (MOUSE_BUTTON(e) = MouseButtons.Right) = True, so it is the plain
            ' right-button check. The menu is shared by all entries, so its trailer caption is
            ' rewritten for each one.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' The install and uninstall menu items follow the version check alone, not the
            ' installed status. An installed entry with a positive check still gets both items
            ' disabled.
            If RequirementCheck <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' One log line per menu opening, prefixed with the date, time and category values.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' The same menu serves every entry. It is anchored to this entry's main button, 10
            ' pixels right of and 20 pixels below the button's top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN, New Point(10, 20))
        End If

        'Call the Functions when the Main Buttons are clicked
        If MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            ' Focus is required as well as the left button. A MouseDown on the title label, which
            ' also routes here, opens the panel only while the main button holds focus.
            MODULE_INFO_PANEL_OPEN()
        End If

        ' One handler serves all five action buttons, so the caller is identified by focus rather
        ' than by sender. The first focused button in this chain wins and at most one routine
        ' runs, after the shared fields above already hold this entry's data.
        If MODULES_CAMPAIGNS_A10C_RF162_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_RF162_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_RF162_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_A10C_RF162_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_A10C_RF162_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "***CPN - A-10C BFT - Movement and Data***"
    ''' <summary>
    ''' VB's relaxed delegate conversion lets this handler omit the EventArgs parameter. Checked is
    ''' Boolean, so the ElseIf catches every case the first test misses and the border always ends
    ''' highlighted or plain.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX_CheckedChanged(ByVal sender As System.Object) Handles MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    '***IF THE MODULE HAS NOT BEEN INSTALLED THEN ASSIGN PATH ACCORDINGLY 
    Private Sub CPN_A10C_BFT_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_A10C_BFT_LABEL_TITLE.MouseDown

        '**If the build version is less than the required for this module (i.e. Module is not available) then disable installation
        Dim CurrentVersion As New Version(BUILD)
        ' The available version for this entry comes from its own chart constant and is compared
        ' with BUILD exactly as in the Red Flag handler.
        Dim ModuleVersionAvailable As New Version(VERSIONS_CHART_CPN_A10C_BFM_VERS)
        Dim RequirementCheck As Integer = ModuleVersionAvailable.CompareTo(CurrentVersion)

        '**If the required DCS version is greater than the build version then DISABLE INSTALLATION
        Dim RequiredDcsBuild As New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        ' This entry checks the same aircraft build constant as the Red Flag handler, and the
        ' result again picks only the icon source.
        Dim DcsBuildRequirementCheck As Integer = RequiredDcsBuild.CompareTo(CurrentVersion)


        ' From here down only the data differs from the handler above; the order of steps is the
        ' same.
        ModuleNAME = "Basic Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ModuleID = " A10C-BFT_campaign"
        ModulePDFPATH = "\Mods\campaigns\A-10C - Basic Flight Training Qualification\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_bft_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/555531/A10C_Basic_Flight_Training_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=R7wUMAa4EjM"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_BFM_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_BFM_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The A-10C Basic Flight Training Qualification campaigns put you in the cockpit of an A-10C or A-10C II ** Warthog, and tests your ability to fly the aircraft successfully." & Environment.NewLine & Environment.NewLine & "Based on real world qualification requirements you will fly 12 performance check rides to execute against pre-defined performance objectives. If successful you will rate a Qualified rating and proceed to the next performance objective."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: A-10C Warthog or DCS: A-10C II Tank Killer"
        ' Holds this entry's checkbox, the one whose CheckedChanged handler above recolors the
        ' main button.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_BFT_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/f33/basic_flight_training_700x1000.jpg"

        Try
            'The ED Default Icon
            If DcsBuildRequirementCheck <= 0 Then
                Dim ObjectPbox As Image
                ' Reads the same skin icon file as the Red Flag entry, since both name the same
                ' aircraft folder.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ObjectPbox = New Bitmap(ICON_FILE)
                End Using
                ModuleICN = ObjectPbox
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ' Also reached when SELECTED_BUILDPATH does not lead to a readable icon file.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' With the marker present, INSTALLED is chosen before RequirementCheck is consulted.
        If MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If RequirementCheck <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        'On Mouse Click options
        If MOUSE_BUTTON(e) = MouseButtons.Right = True Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            If RequirementCheck <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' Anchored to the main button, so the menu appears there even when the right click
            ' came from the title label.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN, New Point(10, 20))
        End If

        'Call the Functions when the Main Buttons are clicked
        If MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Only one of these routines runs per event, chosen by whichever action button currently
        ' has focus.
        If MODULES_CAMPAIGNS_A10C_BFT_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_BFT_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_A10C_BFT_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_A10C_BFT_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_A10C_BFT_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "***CPN - P51D HS - Movement and Data***"
    ''' <summary>
    ''' The same selection coloring as the other checkbox handlers, applied to the High Stakes main
    ''' button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_P51D_HS_CHECKBOX_CheckedChanged(ByVal sender As System.Object) Handles MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_P51D_HS_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    '***IF THE MODULE HAS NOT BEEN INSTALLED THEN ASSIGN PATH ACCORDINGLY 
    Private Sub CPN_P51D_HS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_P51D_HS_LABEL_TITLE.MouseDown

        '**If the build version is less than the required for this module (i.e. Module is not available) then disable installation
        Dim CurrentVersion As New Version(BUILD)
        ' This entry has its own version constant, so its availability can differ from the A-10C
        ' entries under the same BUILD.
        Dim ModuleVersionAvailable As New Version(VERSIONS_CHART_CPN_P51D_HS_VERS)
        Dim RequirementCheck As Integer = ModuleVersionAvailable.CompareTo(CurrentVersion)

        '**If the required DCS version is greater than the build version then DISABLE INSTALLATION
        Dim RequiredDcsBuild As New Version(VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS)
        ' The required build comes from a propeller-aircraft constant rather than the A-10C one.
        ' The icon decision here is therefore independent of the two handlers above.
        Dim DcsBuildRequirementCheck As Integer = RequiredDcsBuild.CompareTo(CurrentVersion)

        ModuleNAME = "High Stakes Campaign"
        ModuleDEV = "Dmitry Koshelev"
        ModuleID = " P51D-HIGHSTAKES_campaign"
        ModulePDFPATH = "\Mods\campaigns\P-51D High Stakes Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-51d_high_stakes_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/555532/P51D_High_Stakes_Campaign/"
        ModuleVID = "" 'NOT AVAILABLE HERE
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_P51D_HS_DATE & " | Version: " & VERSIONS_CHART_CPN_P51D_HS_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The ""P-51D: High Stakes"" campaign is a single-player, story-driven campaign for DCS: P-51D Mustang. The premise of the campaign is that a powerful businessman and gambler named ""Maslov"" has employed the pilot-for-hire pilot Vasily Sinitsa with promises of mountains of money. In return, Vasily needs to fly and master the venerable Mustang over a string of 15 missions that will test his skills. Maslov will put the Vasily at more risk as the campaign progresses and Vasily will need to use all his skills to not only to fulfill his assigned tasks but to also save his life and, in the long run, his honor." & Environment.NewLine & Environment.NewLine & "In order to fully complete each mission and proceed to the next, Vasily will need to land his Mustang at the assigned point at the conclusion of each mission. Additionally, due to the plot of the story, Vasily will need to take care of his Mustang and minimize damage to proceed through the story."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: P-51D Mustang"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_P51D_HS_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/02e/high_stakes_700x1000.jpg"

        Try
            'The ED Default Icon
            If DcsBuildRequirementCheck <= 0 Then
                Dim ObjectPbox As Image
                ' The icon is read from the P-51D skin folder of the selected build, matching the
                ' aircraft this campaign names.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\P-51D\Skins\1\icon.png")
                    ObjectPbox = New Bitmap(ICON_FILE)
                End Using
                ModuleICN = ObjectPbox
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' An installed caption overrides the version comparison, as in the other entries.
        If MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If RequirementCheck <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        'On Mouse Click options
        If MOUSE_BUTTON(e) = MouseButtons.Right = True Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' With BUILD older than this entry's version the check is positive, and both items are
            ' disabled before the menu opens.
            If RequirementCheck <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN, New Point(10, 20))
        End If

        'Call the Functions when the Main Buttons are clicked
        If MODULES_CAMPAIGNS_P51D_HS_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            ' Opens the info panel after the shared fields were filled above, in the same order as
            ' the other handlers.
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The first focused button in this chain decides which routine runs.
        If MODULES_CAMPAIGNS_P51D_HS_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_P51D_HS_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_P51D_HS_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_P51D_HS_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_P51D_HS_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "***CPN - DUAL MR - Movement and Data***"
    ''' <summary>
    ''' Border coloring for The Museum Relic entry, following the same two-state rule as the other
    ''' checkbox handlers.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX_CheckedChanged(ByVal sender As System.Object) Handles MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    '***IF THE MODULE HAS NOT BEEN INSTALLED THEN ASSIGN PATH ACCORDINGLY 
    Private Sub CPN_DUAL_TMR_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.MouseDown

        '**If the build version is less than the required for this module (i.e. Module is not available) then disable installation
        Dim CurrentVersion As New Version(BUILD)
        ' Only one comparison is made here; this entry has no required-build check, and its icon
        ' below is fixed. Its Handles clause covers the five action buttons and the main button's
        ' MouseDown, so the menu and the info panel are reached only through the main button.
        Dim ModuleVersionAvailable As New Version(VERSIONS_CHART_CPN_DUAL_MR_VERS)
        Dim RequirementCheck As Integer = ModuleVersionAvailable.CompareTo(CurrentVersion)

        ' The Museum Relic data, loaded into the same shared fields as the other entries.
        ModuleNAME = "The Museum Relic"
        ModuleDEV = "Apache 600"
        ModuleID = " F86-MIG15-RELIC_campaign"
        ModulePDFPATH = "\Mods\campaigns\The Museum Relic\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/the_museum_relic_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/602623/The_Museum_Relic_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=sT5dmyufkUk"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_DUAL_MR_DATE & " | Version: " & VERSIONS_CHART_CPN_DUAL_MR_VERS
        ModuleCAT = "DCS Series | Campaign | Post War Era"
        ModuleSUM = """The Museum Relic"" is a story driven campaign that takes place between the two small fictional countries of Matova and Obristen. As their war stretches on into its fifth year, both nations are feeling the strain of not being able to replenish any of their lost vehicles. You will fly as a character who, at the beginning of the war, was just a civilian. But after seeing the dire situation his country is facing, decides to enlist in the Matova Army Air Corp. With his enlistment papers, he also brings with him his personal aircraft which he had donated to the Museum years ago."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' The And/Or requirement is descriptive text only; nothing in this handler tests for
        ' either aircraft.
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: F-86F Sabre And/Or DCS: MiG-15Bis"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_DUAL_TMR_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/243/the_museum_relic_700x1000.jpg"

        'The ED Default Icon
        ModuleICN = My.Resources.ED_DEFAULT_ICON

        ' The marker check decides the status first, and the version comparison is used only when
        ' it is absent.
        If MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If RequirementCheck <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        'On Mouse Click options
        If MOUSE_BUTTON(e) = MouseButtons.Right = True Then
            ' The trailer caption uses the ModuleNAME just set above, so the shared menu shows
            ' this campaign's title.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            If RequirementCheck <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' The menu is anchored at the same offset on this entry's main button as for the other
            ' entries.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN, New Point(10, 20))
        End If

        'Call the Functions when the Main Buttons are clicked
        If MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The routine is chosen by focus, because all five action buttons share this handler.
        If MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_DUAL_TMR_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "***CPN - A10C OPFURY - MODULE DETAILS***"
    ''' <summary>
    ''' This region handles only the OPFURY checkbox, switching the main button border between the
    ''' highlight color and the plain theme color.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX_CheckedChanged(ByVal sender As System.Object) Handles MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_A10C_OPFURY_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_A10C_OPFURY_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

#End Region

End Class
