' Supplies the info panel, right-click menu and store actions for one campaign tile and three
' utility tiles on the main form. Each handler first writes its tile's details into the form-wide
' Module* fields, then works out an icon and an install status, and only after that calls the
' shared panel, menu, install or store routines. Those routines therefore see the values of
' whichever tile fired last. Each tile's main mouse-down and its small buttons share one handler,
' and the action is chosen by mouse button and by which control has focus, not by sender. Only the
' campaign tile compares version strings against the running build.
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters.Binary
Imports MetroSet_UI
Imports MetroSet_UI.Components
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Design
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Forms
Imports System.Management
Imports System.Text.RegularExpressions
Imports CG = System.Configuration
Imports System.Drawing.Text
Imports System.Threading.Thread
Imports System.Xml.XPath
Imports System.Net.NetworkInformation
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TextBox
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Windows.Forms.VisualStyles
Imports Button = System.Windows.Forms.Button
Imports TextBox = System.Windows.Forms.TextBox
Imports CheckBox = System.Windows.Forms.CheckBox
Imports RichTextBox = System.Windows.Forms.RichTextBox
Imports System.Linq
Imports System.Reflection

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses can wire them. The utility handlers rewrite the
    ''' two info-panel button captions each time they run.
    ''' </summary>
    Friend WithEvents MODULE_INFO_STEAM As Button
    Friend WithEvents MODULE_INFO_SHOP As Button
    ''' <summary>
    ''' Every utility handler assigns this one checkbox as ModuleCHECKBOX, so all three utility
    ''' tiles share it, while the campaign tile uses its own.
    ''' </summary>
    Friend WithEvents MODULES_UTILITIES_MASTER_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox
    Friend WithEvents MODULES_UTILITIES_TACVIEW_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM As Button

    ''' <summary>
    ''' Serves the campaign tile's main mouse-down and its install, uninstall, manuals, shop and
    ''' Steam clicks. It fills the shared fields, then either shows the menu, opens the panel or
    ''' runs one button action.
    ''' </summary>
    Private Sub CPN_F18C_RAM_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.Click

        ' System.Version compares each component as a number. A chart version of 2.9.5 against a
        ' build of 2.9.10 gives -1 (2 = 2, 9 = 9, then 5 < 10), which means the build is new
        ' enough. A malformed string makes the constructor throw, and these lines sit outside any
        ' Try.
        Dim CVAR = New Version(BUILD)
        Dim CVAR2 = New Version(VERSIONS_CHART_CPN_F18C_RAM_VERS)
        Dim RESULT = CVAR2.CompareTo(CVAR)

        ' RESULT2 only decides whether the icon is read from the build folder below. It has no
        ' effect on the install status.
        Dim BVAR = New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim RESULT2 = BVAR.CompareTo(CVAR)

        ModuleNAME = "The Rampagers"
        ModuleDEV = "Baltic Dragon"
        ModuleID = " BALTIC_DRAGON_FA18C_THE_RAMPAGERS_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C The Rampagers\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_the_rampagers_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3559790/DCS_FA18C_The_Rampagers_Campaign_by_Baltic_Dragon/"
        ModuleVID = "https://www.youtube.com/watch?v=ocsFC7WS1-4"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_RAM_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_RAM_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The Rampagers campaign was developed by Baltic Dragon and Whipbird Production. Follow the F/A-18C squadron - VFA-83 The Rampagers - aboard the USS Harry S Truman as their tour is extended by a month to reinforce Operation Inherent Resolve in Syria from the Eastern Mediterranean Sea." & Environment.NewLine & Environment.NewLine &
            "Throughout the 17 missions of the campaign, Player and his squadron mates will get front row seats to the events of June 2016 in the air war against the Islamic State of Iraq and the Levant. The missions and storyline are inspired by true events that included the ramping up of offensive operations to liberate key territory in the northern Aleppo province of Syria, deep strikes against oil, cash deposits and smuggling activities, and not least increasing tension and brinkmanship with Russian forces determined to reinstate the balance of power in the region." & Environment.NewLine & Environment.NewLine &
            "This campaign is a docusim that features realistic departure and recovery procedures, airspace controls and target engagements, however in an accessible format that is supported by briefings, kneeboards and hints. Through briefings and dialogue, the player will as the story progresses become familiar with the operational complexities and key events in air war against ISIS of mid-2016. Missions use HOTAS for key radio commands and no use of space bar to progress events. Missions account for the player’s performance and possible errors, and the player has full control of their wingman or wingmen." & Environment.NewLine &
            "Donations are made from sales revenue to help refugees from the war in Syria."

        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Syria" & Environment.NewLine & "DCS: F/A-18C Hornet" & Environment.NewLine & "DCS: Super Carrier"

        ' Points the shared checkbox field at this campaign's own checkbox rather than the
        ' utilities' shared one.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX

        ' True only in this handler. The three utility handlers below set it back to False.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/3c8/xwoey8t2jxkw9jul7exhs2mudg76ok26/dcs-fa-18c-the-rampagers-campaign.jpg"

        ' Image.FromFile throws if the file is missing or not a valid image, so the default icon
        ' covers both a missing file and a build too old to have it. The loaded file is copied
        ' into a new bitmap and released at once.
        Try
            ' Zero or below means the build is at or above the aircraft's chart version, so the
            ' icon is read from the build path.
            If RESULT2 <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed marker is tested first and wins whatever the version. "• NOT INSTALLED"
        ' does not contain "• INSTALLED" because its bullet is followed by NOT, so that text falls
        ' through to the version test.
        If MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf RESULT <= 0 Then
            ' Reached only when the tile is not marked installed. A RESULT of zero or below means
            ' the build meets the campaign's required version.
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' Unlike the utility handlers, this branch updates only the trailer caption and the
        ' install/uninstall state. The other menu captions, the menu image and the trailer item's
        ' enabled state keep whatever the last handler set.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Uses the same RESULT gate as the status text, so the menu offers install and
            ' uninstall exactly when the status reads available.
            If RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' The log line is written before the menu opens, so it appears even if the menu is
            ' dismissed at once.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens 10 pixels right of and 20 pixels below the main tile's top-left
            ' corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN, New Point(10, 20))
        End If

        ' Needs both focus on the main tile and the left button. A right-button mouse-down takes
        ' the menu branch above instead, so the two never run together.
        If MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' One handler serves every button, so the action is chosen by which button holds focus.
        ' Only one control can have focus, so a mouse-down on the main tile matches none of these
        ' branches.
        If MODULES_CAMPAIGNS_F18C_RAM_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_RAM_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F18C_RAM_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F18C_RAM_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Handles this utility tile's main mouse-down and its shop and Steam clicks. It follows the
    ''' same fill, icon, status, menu and dispatch order as the other utility handlers.
    ''' </summary>
    Private Sub MODULES_UTILITIES_TACVIEW_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.MouseDown, MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.Click, MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.Click

        ModuleNAME = "Tacview for DCS"
        ModuleDEV = "© Raia Software Inc."
        ModuleID = " TACVIEW"
        ModulePDFPATH = "\Mods\tech\Tacview\"
        ModulePROD_PAGE = "https://www.tacview.net/purchase/buy/en/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1174860/Tacview/"
        ModuleVID = "https://www.youtube.com/watch?v=epPKd-xFyLc"
        ModuleREL = "Release Date: 03/19/2013 | Version: 1.2.4"
        ModuleCAT = "DCS Series | Mission Analysis | Digital Era"
        ModuleSUM = "Eager to understand what really happened during your last flight? Tacview is a universal flight analysis tool that allows you to easily analyze and understand any flight in order to improve skills much faster than with conventional debriefing formats." & Environment.NewLine & "Whether you are a private pilot, a virtual squadron leader, or a casual simer, Tacview is an invaluable tool which enables you to understand what really happened and to improve piloting style as well as tactical skills!"
        ModuleMFG = "Raia Software Inc."
        ModuleRLE = "Flight Analysis"
        ModulePRO = "1 Million+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Operators, 2013 - Present"
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX

        ' Utility tiles use the built-in default box art rather than an image address.
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART

        ' Utility icons come from the saved-games path with no version gate. Any load failure,
        ' including a missing file, falls back to the default icon.
        Try
            Using ICON_FILE As Image = Image.FromFile(SELECTED_SAVEGPATH & "\Mods\tech\Tacview\Theme\icon.png")
                ModuleICN = New Bitmap(ICON_FILE)
            End Using
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        ' If the tile text has neither marker, ModuleINT is not assigned here. It keeps the value
        ' left by the previously clicked tile.
        If MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        End If


        ' Only the shop caption is changed here, so the Steam info button keeps whatever caption
        ' it last had.
        MODULE_INFO_SHOP.Text = "PURCHASE UTILITY" & Environment.NewLine & "THROUGH RAIA SOFTWARE"

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' Utility handlers rebuild every menu caption and the menu image, because the menu is
            ' shared with the other tiles.
            MODULE_MENU_NAME.Text = ModuleNAME & " By " & ModuleDEV
            MODULE_MENU_NAME.Image = ModuleICN
            MODULE_MENU_INSTALL.Text = "Install " & ModuleNAME
            MODULE_MENU_UNINSTALL.Text = "Uninstall " & ModuleNAME
            MODULE_MENU_MANUALS.Text = ModuleNAME & " Manuals"
            MODULE_MENU_EDSTORE.Text = "ED E-Shop: " & ModuleNAME
            MODULE_MENU_STEAM.Text = "Steam Store: " & ModuleNAME
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Teaser Trailer"

            ' The trailer item is enabled only for a non-empty ModuleVID.
            If ModuleVID = "" Then
                MODULE_MENU_TRAILER01.Enabled = False
            Else
                MODULE_MENU_TRAILER01.Enabled = True
            End If

            ' Install and uninstall are always disabled in the menu for utility tiles, whatever
            ' their status.
            MODULE_MENU_INSTALL.Enabled = False
            MODULE_MENU_UNINSTALL.Enabled = False

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_UTILITIES_TACVIEW_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_UTILITIES_TACVIEW_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The main tile is not in this chain, so its mouse-down never starts a store action.
        If MODULES_UTILITIES_TACVIEW_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_UTILITIES_TACVIEW_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as the previous utility handler, but only the main tile and the shop
    ''' button are wired to it.
    ''' </summary>
    Private Sub MODULES_UTILITIES_SRS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_UTILITIES_SRS_BUTTON_MAIN.MouseDown, MODULES_UTILITIES_SRS_BUTTON_SHOP.Click

        ModuleNAME = "SRS for DCS"
        ModuleDEV = "RadioSmith"
        ModuleID = " SRSForDCS"
        ModulePDFPATH = "\Mods\tech\DCS-SRS\"
        ModulePROD_PAGE = "https://radiosmith.example/DCS-SimpleRadioStandalone/releases/tag/2.0.6.0"
        ' Left empty, and no Steam button is wired to this handler.
        ModuleSTEAM_PAGE = ""
        ModuleVID = "https://www.youtube.com/watch?v=UesYZVKZMWs"
        ModuleREL = "Release Date: 06/03/2016 | Version: 1.0"
        ModuleCAT = "DCS Series | Communications | Digital Era"
        ModuleSUM = "Introducing the snappily named: DCS Simple Radio Standalone, The goal of this project is to bring integrated Radio Comms into DCS similar to my existing TS plugin and others (Aries, UniversRadio, TARS) but without relying on TeamSpeak. The Standalone is meant to be a compliment for TS, allowing players to use Full Radio voice comms if they want with the eventual goal of the program automatically connecting when connecting to a multiplayer server. TS is then used as a fall back to establish frequencies or for those that don't have the radio."
        ModuleMFG = "RadioSmith"
        ModuleRLE = "Flight Communications"
        ModulePRO = "1 Million+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Operators, 2016 - Present"
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX

        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART

        Try
            ' This icon comes from a different subfolder than ModulePDFPATH names. A file missing
            ' there falls back to the default icon.
            Using ICON_FILE As Image = Image.FromFile(SELECTED_SAVEGPATH & "\Mods\Services\DCS-SRS\Theme\icon.png")
                ModuleICN = New Bitmap(ICON_FILE)
            End Using
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        If MODULES_UTILITIES_SRS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_UTILITIES_SRS_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        End If

        ' Both info-panel buttons get the same download caption because this tile has no separate
        ' Steam page.
        MODULE_INFO_SHOP.Text = "DOWNLOAD UTILITY" & Environment.NewLine & "THROUGH RADIOSMITH GITHUB"
        MODULE_INFO_STEAM.Text = "DOWNLOAD UTILITY" & Environment.NewLine & "THROUGH RADIOSMITH GITHUB"

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_NAME.Text = ModuleNAME & " By " & ModuleDEV
            MODULE_MENU_NAME.Image = ModuleICN
            MODULE_MENU_INSTALL.Text = "Install " & ModuleNAME
            MODULE_MENU_UNINSTALL.Text = "Uninstall " & ModuleNAME
            MODULE_MENU_MANUALS.Text = ModuleNAME & " Manuals"
            MODULE_MENU_EDSTORE.Text = "ED E-Shop: " & ModuleNAME
            MODULE_MENU_STEAM.Text = "Steam Store: " & ModuleNAME
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Teaser Trailer"

            ' All three utility handlers set a video, so this test only disables the item if
            ' ModuleVID is later emptied.
            If ModuleVID = "" Then
                MODULE_MENU_TRAILER01.Enabled = False
            Else
                MODULE_MENU_TRAILER01.Enabled = True
            End If

            ' Install and uninstall are disabled here as for every utility tile.
            MODULE_MENU_INSTALL.Enabled = False
            MODULE_MENU_UNINSTALL.Enabled = False

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_UTILITIES_SRS_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_UTILITIES_SRS_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The shop button is the only button action. Its click goes to MODULE_ED_STORE after
        ' ModulePROD_PAGE has been set above.
        If MODULES_UTILITIES_SRS_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the previous handler, wired to the main tile and shop button, with its icon
    ''' read from its own saved-games subfolder.
    ''' </summary>
    Private Sub MODULES_UTILITIES_OLYMPUS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.MouseDown, MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.Click

        ModuleNAME = "Olympus for DCS"
        ModuleDEV = "Mapwright & DCS Community"
        ModuleID = " OLYMPUSForDCS"
        ModulePDFPATH = "\Mods\Services\Olympus\"
        ModulePROD_PAGE = "https://mapwright.example/DCSOlympus"
        ModuleSTEAM_PAGE = ""
        ModuleVID = "https://www.youtube.com/watch?v=0ppoDZKKpGw"
        ModuleREL = "Release Date: 12/16/2023 | Version: 1.0.3"
        ModuleCAT = "DCS Series | Mission Control | Digital Era"
        ModuleSUM = "DCS Olympus is a mod for DCS World. It allows users to spawn, control, task, group, and remove units from a DCS World server using a real-time map interface, similarly to Real Time Strategy games. The user interface also provides useful informations units, like loadouts, fuel, tasking, and so on. In the future, more features for DCS World GCI and JTAC will be available."
        ModuleMFG = "Mapwright"
        ModuleRLE = "Mission Control"
        ModulePRO = "Unknown"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Operators, 2023 - Present"
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX

        THEATER_CAMPAIGN_MODULE = False
        ' Shares the default box art used by the other utility tiles.
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART

        Try
            Using ICON_FILE As Image = Image.FromFile(SELECTED_SAVEGPATH & "\Mods\Services\Olympus\Theme\icon.png")
                ModuleICN = New Bitmap(ICON_FILE)
            End Using
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        ' As in the other utilities, text with neither marker leaves ModuleINT unchanged from the
        ' last tile.
        If MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        End If

        ' Both info-panel captions point to the same download source, matching the empty
        ' ModuleSTEAM_PAGE above.
        MODULE_INFO_SHOP.Text = "DOWNLOAD UTILITY" & Environment.NewLine & "THROUGH MAPWRIGHT GITHUB"
        MODULE_INFO_STEAM.Text = "DOWNLOAD UTILITY" & Environment.NewLine & "THROUGH MAPWRIGHT GITHUB"

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_NAME.Text = ModuleNAME & " By " & ModuleDEV
            MODULE_MENU_NAME.Image = ModuleICN
            MODULE_MENU_INSTALL.Text = "Install " & ModuleNAME
            MODULE_MENU_UNINSTALL.Text = "Uninstall " & ModuleNAME
            MODULE_MENU_MANUALS.Text = ModuleNAME & " Manuals"
            MODULE_MENU_EDSTORE.Text = "ED E-Shop: " & ModuleNAME
            MODULE_MENU_STEAM.Text = "Steam Store: " & ModuleNAME
            ' This caption says Launch Trailer, where the other two utility handlers say Teaser
            ' Trailer.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            If ModuleVID = "" Then
                MODULE_MENU_TRAILER01.Enabled = False
            Else
                MODULE_MENU_TRAILER01.Enabled = True
            End If

            MODULE_MENU_INSTALL.Enabled = False
            MODULE_MENU_UNINSTALL.Enabled = False

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Anchored to this tile's main button with the same offset as the other handlers.
            MODULE_MAIN_MENU.Show(MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_UTILITIES_OLYMPUS_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The only button action for this tile. The right-click and left-click branches above
        ' depend on the main tile instead.
        If MODULES_UTILITIES_OLYMPUS_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        End If
    End Sub

End Class
