' Handles the events for four navigation add-on tiles on the main form, one tile per host
' aircraft, and for the checkboxes that highlight three of those tiles. Each info handler first
' parses two version strings from the version chart and compares each one with the current BUILD.
' It then writes the tile's details into the form-wide Module* fields, picks an icon, and derives
' an install status from the main button's caption. Last, it acts on the mouse button and on which
' button has focus. The Module* fields carry no per-tile state, so each handler overwrites them
' and must fill them before any action at its end runs.
Imports System.Diagnostics.Process
Imports System.Math
Imports System.Convert
Imports System.Drawing
Imports Microsoft.Win32
Imports System.Security.Principal
Imports System.Xml.Serialization
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Management
Imports System.Runtime.CompilerServices
Imports Microsoft.VisualBasic.CallType
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports MetroSet_UI.Forms


Partial Public Class FORM_MAIN
    Inherits MetroSetForm
    ''' <summary>
    ''' Runs on MouseDown of the L-39 tile's main button and on Click of its five action buttons.
    ''' Which branch runs is decided near the end by mouse button and focus, not by sender.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_L39_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_TECHNOLOGY_NS430_L39_BUTTON_MAIN.MouseDown, MODULES_TECHNOLOGY_NS430_L39_BUTTON_INSTALL.Click, MODULES_TECHNOLOGY_NS430_L39_BUTTON_UNINSTALL.Click, MODULES_TECHNOLOGY_NS430_L39_BUTTON_MANUALS.Click, MODULES_TECHNOLOGY_NS430_L39_BUTTON_SHOP.Click, MODULES_TECHNOLOGY_NS430_L39_BUTTON_STEAM.Click
        '************************************************************************************
        '** L-39 NS430
        '************************************************************************************
        Dim CUR_BUILD As New Version(BUILD)
        ' New Version(string) needs a dotted numeric string such as 2.8.1. A shorter string
        ' compares lower: 2.8 is below 2.8.0 because the unset build field counts as -1.
        Dim NS430_L39_LATEST_VERS As New Version(VERSIONS_CHART_TECH_NS430_L39_VERS)
        ' CompareTo is negative when the charted add-on version is older than BUILD, zero when
        ' equal and positive when newer. For example, chart 2.7.0 against build 2.8.1 gives -1 and
        ' counts as available. Chart 2.9.0 against 2.8.1 gives 1 and means the build is too old.
        Dim NS430_L39_RELEASE As Integer = NS430_L39_LATEST_VERS.CompareTo(CUR_BUILD)

        ' The host aircraft version starts from the _20 chart entry.
        Dim L39_VERS As New Version(VERSIONS_CHART_JETS_DCS_L39C_20_VERS)
        If DCS_WORLD_EDGE4_VERSION = False Then
            ' The _15 entry replaces it only when DCS_WORLD_EDGE4_VERSION is False.
            L39_VERS = New Version(VERSIONS_CHART_JETS_DCS_L39C_15_VERS)
        End If
        ' L39_RELEASE only gates the icon choice below. NS430_L39_RELEASE gates the install status
        ' and the menu entries, so the add-on and its host aircraft are each judged on their own
        ' against the same build.
        Dim L39_RELEASE As Integer = L39_VERS.CompareTo(CUR_BUILD)

        ' Every Module* field is reassigned on each call. This way the info panel and the install,
        ' manual and store actions called at the end see this tile's values, not those of the last
        ' tile handled.
        ModuleNAME = "DCS: NS430 GPS For L-39C"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " NS430_L-39"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_l39/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1690512/DCS_NS_430_Navigation_System_for_L39/"
        ModuleVID = ""
        ' The release line shows the charted date and version text as they stand, without the
        ' parsing used above.
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_NS430_L39_DATE & " | Version: " & VERSIONS_CHART_TECH_NS430_L39_VERS
        ModuleCAT = "DCS Series | Navigation | Digital Era"
        ModuleSUM = "The NS 430 for the L-39 module integrates the NS 430 panel directly into the L-39C cockpit (not as a pop-up display). The NS 430 is fully wired into the electrical and radio systems of the L-39. The NS 430 panel is placed in the front cockpit, and the gunsight must be turned off to operate the NS 430." & Environment.NewLine & "For work of this module, you must also own the DCS: NS 430 and DCS: L-39 Albatros modules." & Environment.NewLine & Environment.NewLine & "* The NS430 Module is based off the Garmin GNS-430"
        ModuleMFG = "Generic Unit based off the GNS-430 By Garmin Ltd."
        ModuleRLE = "Satellite Navigation"
        ModulePRO = "1 Million+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NS-430 GPS CORE" & Environment.NewLine & "DCS: L-39C Albatros" & Environment.NewLine & "Multiple Operators, 1998 - Present"
        ' Keeps a reference to this tile's checkbox control together with the other details of the
        ' tile now described.
        ModuleCHECKBOX = MODULES_TECHNOLOGY_NS430_L39_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/23d/DCS-NS-430-Navigation-System-for-L-39%D0%A1-Cockpit-700x1000.jpg"
        Try
            ' Select Case on a Boolean acts as an if/else. The aircraft's own icon is read from
            ' the build folder only when its charted version is not newer than BUILD; otherwise
            ' the bundled default icon is used.
            Select Case L39_RELEASE <= 0
                Case True
                    ' The file image is copied into a new Bitmap, and Using then disposes the
                    ' original, which releases the lock Image.FromFile keeps on the file. A
                    ' missing or unreadable icon throws, and the Catch below puts in the default
                    ' icon.
                    Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\L-39C\Theme\1\icon.png")
                        ModuleICN = New Bitmap(ICN_FILE)
                    End Using
                Case False
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Select
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed state comes from the main button's caption holding the marker text, not
        ' from the disk. It is only as current as whatever last set that caption.
        If MODULES_TECHNOLOGY_NS430_L39_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then
            ModuleINT = "INSTALLED"
        Else
            ' When the module is not installed, the add-on version check chooses the message. A
            ' result of -1 or 0 gives the downloadable text, and a result of 1 gives the
            ' update-required text.
            Select Case NS430_L39_RELEASE <= 0
                Case True
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                Case False
                    ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End Select
        End If

        ' A right press opens the shared module context menu instead of the info panel.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The trailer entry's caption is rebuilt from ModuleNAME each time, because every tile
            ' in this class shows the same MODULE_MAIN_MENU.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall entries follow the same <= 0 rule as the status text. A module
            ' that needs a newer build can then be neither installed nor removed from the menu.
            Select Case NS430_L39_RELEASE <= 0
                Case True
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Case False
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
            End Select
            ' The log line is appended before the menu appears and is prefixed with the current
            ' date, time and application category strings.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens at offset (10, 20) in the main button's client coordinates, just
            ' inside the tile's corner.
            MODULE_MAIN_MENU.Show(MODULES_TECHNOLOGY_NS430_L39_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The info panel opens only for a left press on the main button while it holds focus. The
        ' focus test keeps a click on an action button, which also reaches this handler, from
        ' opening the panel.
        If MODULES_TECHNOLOGY_NS430_L39_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        ' The clicked action button is found by focus rather than by sender. Each line returns
        ' after its action, so at most one action runs per event.
        If MODULES_TECHNOLOGY_NS430_L39_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Return
        If MODULES_TECHNOLOGY_NS430_L39_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Return
        If MODULES_TECHNOLOGY_NS430_L39_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Return
        If MODULES_TECHNOLOGY_NS430_L39_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Return
        If MODULES_TECHNOLOGY_NS430_L39_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE() : Return
    End Sub

    ''' <summary>
    ''' Mirrors the checkbox on the MI-8 tile's main button border: checked uses the highlight
    ''' colour, and unchecked goes back to the normal button text colour. The nested test in Else
    ''' always holds there, so exactly one colour is applied per change.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_MI8MTV2_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_TECHNOLOGY_NS430_MI8MTV2_CHECKBOX.CheckedChanged
        If MODULES_TECHNOLOGY_NS430_MI8MTV2_CHECKBOX.Checked = True Then
            MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            Exit Sub
        Else
            If MODULES_TECHNOLOGY_NS430_MI8MTV2_CHECKBOX.Checked = False Then
                MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same steps as the L-39 tile, except that the host version always comes from a
    ''' single chart entry with no flag-based choice, and this tile sets a trailer address in
    ''' ModuleVID.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_MI8MTV2_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_MAIN.MouseDown, MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_INSTALL.Click, MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_UNINSTALL.Click, MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_MANUALS.Click, MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_SHOP.Click, MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_STEAM.Click
        '************************************************************************************
        '** MI-8MTV2 NS430
        '************************************************************************************
        Dim CUR_BUILD As New Version(BUILD)
        Dim NS430_MI8_LATEST_VERS As New Version(VERSIONS_CHART_TECH_NS430_MI8_VERS)
        ' If the charted add-on version equals BUILD, CompareTo returns 0, and because the checks
        ' below use <= 0 the tile counts as available.
        Dim NS430_MI8_RELEASE As Integer = NS430_MI8_LATEST_VERS.CompareTo(CUR_BUILD)

        Dim MI8_VERS As New Version(VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS)
        ' MI8_RELEASE only decides whether the helicopter's icon is read from the build folder.
        Dim MI8_RELEASE As Integer = MI8_VERS.CompareTo(CUR_BUILD)

        ' These assignments overwrite the values left by any other tile, so all of them must run
        ' before the actions at the end of the method.
        ModuleNAME = "DCS: NS430 GPS For MI-8MTV2"
        ModuleDEV = "Belsimtek"
        ModuleID = " NS430_MI-8MTV2"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_mi8mtv2/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1690513/DCS_NS_430_Navigation_System_for_Mi8MTV2/"
        ModuleVID = "https://www.youtube.com/watch?v=AfIMWyZVDmk"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_NS430_MI8_DATE & " | Version: " & VERSIONS_CHART_TECH_NS430_MI8_VERS
        ModuleCAT = "DCS Series | Navigation | Digital Era"
        ModuleSUM = "The NS 430 for the Mi-8MTV2 module integrates the NS 430 panel directly into the Mi-8MTV2 cockpit (not as a pop-up display). The NS 430 is fully wired into the electrical and radio systems of the Mi-8MTV2. The NS 430 panel is placed in the right side of the cockpit." & Environment.NewLine & "For work of this module, you must also own the DCS: NS 430 and DCS: Mi-8MTV2 modules." & Environment.NewLine & Environment.NewLine & "* The NS430 Module is based off the Garmin GNS-430"
        ModuleMFG = "Generic Unit based off the GNS-430 By Garmin Ltd."
        ModuleRLE = "Satellite Navigation"
        ModulePRO = "1 Million+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NS-430 GPS CORE" & Environment.NewLine & "DCS: Mi-8MTV2 Hip" & Environment.NewLine & "Multiple Operators, 1998 - Present"
        ModuleCHECKBOX = MODULES_TECHNOLOGY_NS430_MI8MTV2_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/a8e/DCS-NS-430-Navigation-System-for-Mi-8MTV2-Cockpit-700x1000.jpg"
        ' Loads the icon without keeping a file lock, as the other tiles do, but from the
        ' helicopter's Skins folder. Any failure during the load falls back to the bundled icon.
        Try
            Select Case MI8_RELEASE <= 0
                Case True
                    Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Mi-8MTV2\Skins\1\icon.png")
                        ModuleICN = New Bitmap(ICN_FILE)
                    End Using
                Case False
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Select
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The caption marker decides installed state, and the version check below is consulted
        ' only when it is absent.
        If MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then
            ModuleINT = "INSTALLED"
        Else
            Select Case NS430_MI8_RELEASE <= 0
                Case True
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                Case False
                    ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End Select
        End If

        ' A right press rebuilds the trailer caption and enables the menu entries under the same
        ' version rule before showing the menu on this tile.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            Select Case NS430_MI8_RELEASE <= 0
                Case True
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Case False
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
            End Select
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_MAIN, New Point(10, 20))
        End If

        ' Opens the info panel for a left press only while the main button holds focus.
        If MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        ' The order of these checks does not matter, since at most one of the buttons can hold
        ' focus, and each match returns at once.
        If MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Return
        If MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Return
        If MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Return
        If MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Return
        If MODULES_TECHNOLOGY_NS430_MI8MTV2_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE() : Return
    End Sub

    ''' <summary>
    ''' Applies the same border highlight rule as the MI-8 tile, this time to the C-101CC main
    ''' button.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.CheckedChanged
        If MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Checked = True Then
            MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            Exit Sub
        Else
            If MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX.Checked = False Then
                MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            End If
        End If
    End Sub
    ''' <summary>
    ''' In the C-101CC tile, both the add-on check and the host aircraft check read single chart
    ''' entries. The add-on entries for version and date are the same ones the C-101EB tile reads.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_C101CC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.MouseDown, MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.Click, MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.Click, MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.Click, MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.Click, MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.Click
        '************************************************************************************
        '** C-101CC NS430
        '************************************************************************************
        Dim CUR_BUILD As New Version(BUILD)
        Dim NS430_C101_LATEST_VERS As New Version(VERSIONS_CHART_TECH_NS430_C101_VERS)
        ' A positive result here later marks the tile as needing an update and disables its menu
        ' install entries.
        Dim NS430_C101_RELEASE As Integer = NS430_C101_LATEST_VERS.CompareTo(CUR_BUILD)

        Dim C101_VERS As New Version(VERSIONS_CHART_JETS_DCS_C101_VERS)
        ' C101_RELEASE only chooses between the aircraft icon from the build folder and the
        ' bundled one.
        Dim C101_RELEASE As Integer = C101_VERS.CompareTo(CUR_BUILD)

        ModuleNAME = "DCS: NS430 GPS For C-101CC"
        ModuleDEV = "AERGES"
        ModuleID = " NS430_C-101CC"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_c-101cc/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1690511/DCS_NS_430_Navigation_System_for_C101/"
        ModuleVID = ""
        ' The date and version strings shown here are the shared C-101 add-on entries.
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_NS430_C101_DATE & " | Version: " & VERSIONS_CHART_TECH_NS430_C101_VERS
        ModuleCAT = "DCS Series | Navigation | Digital Era"
        ModuleSUM = "The NS 430 for the C-101СС module integrates the NS 430 panel directly into the C-101СС cockpit (not as a pop-up display)." & Environment.NewLine & "For work of this module, you must also own the DCS: NS 430 and DCS: C-101 Aviojet by AvioDev." & Environment.NewLine & Environment.NewLine & "* The NS430 Module is based off the Garmin GNS-430"
        ModuleMFG = "Generic Unit based off the GNS-430 By Garmin Ltd."
        ModuleRLE = "Satellite Navigation"
        ModulePRO = "1 Million+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NS-430 GPS CORE" & Environment.NewLine & "DCS: C-101 Aviojet" & Environment.NewLine & "Multiple Operators, 1998 - Present"
        ModuleCHECKBOX = MODULES_TECHNOLOGY_NS430_C101CC_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/733/NS430-C101CC.jpg"
        Try
            Select Case C101_RELEASE <= 0
                Case True
                    ' The icon comes from the Themes folder of the C-101 aircraft, the same path
                    ' the C-101EB tile loads.
                    Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\C-101\Themes\1\icon.png")
                        ModuleICN = New Bitmap(ICN_FILE)
                    End Using
                Case False
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Select
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Reports INSTALLED whenever the caption holds the marker, whatever the version check
        ' would give.
        If MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then
            ModuleINT = "INSTALLED"
        Else
            Select Case NS430_C101_RELEASE <= 0
                Case True
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                Case False
                    ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End Select
        End If

        ' Right press: the context menu is set up and anchored to the C-101CC main button.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            Select Case NS430_C101_RELEASE <= 0
                Case True
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Case False
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
            End Select
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The info panel needs both a left press and focus on the main button.
        If MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        ' Runs the single action whose button holds focus, then leaves the handler.
        If MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Return
        If MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Return
        If MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Return
        If MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Return
        If MODULES_TECHNOLOGY_NS430_C101CC_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE() : Return
    End Sub

    ''' <summary>
    ''' Sets the C-101EB main button border to the highlight colour when checked and to the button
    ''' text colour when unchecked.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.CheckedChanged
        If MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Checked = True Then
            MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            Exit Sub
        Else
            If MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX.Checked = False Then
                MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
            End If
        End If
    End Sub
    ''' <summary>
    ''' The C-101EB tile reads the same version entries, date entry and icon path as the C-101CC
    ''' tile, so both tiles report the same availability. Only the names, store pages, box art and
    ''' control references differ.
    ''' </summary>
    Private Sub MODULES_TECHNOLOGY_NS430_C101EB_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.MouseDown, MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.Click, MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.Click, MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.Click, MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.Click, MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.Click
        '************************************************************************************
        '** C-101EB NS430
        '************************************************************************************
        Dim CUR_BUILD As New Version(BUILD)
        Dim NS430_C101_LATEST_VERS As New Version(VERSIONS_CHART_TECH_NS430_C101_VERS)
        ' The same add-on entry as the C-101CC tile; for example, with chart 2.8.0 and build 2.8.0
        ' both tiles get 0 and show as available.
        Dim NS430_C101_RELEASE As Integer = NS430_C101_LATEST_VERS.CompareTo(CUR_BUILD)

        Dim C101_VERS As New Version(VERSIONS_CHART_JETS_DCS_C101_VERS)
        ' The host check shares the C-101 aircraft chart entry, so the icon choice matches the
        ' C-101CC tile's as well.
        Dim C101_RELEASE As Integer = C101_VERS.CompareTo(CUR_BUILD)

        ' All the Module* fields below must be set before the dispatch at the end, just as in the
        ' other tiles.
        ModuleNAME = "DCS: NS430 GPS For C-101EB"
        ModuleDEV = "AERGES"
        ModuleID = " NS430_C-101EB"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_c-101eb/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1690510/DCS_NS_430_Navigation_System_for_C101EB/"
        ModuleVID = ""
        ' The release line is built from the shared C-101 add-on date and version text.
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_NS430_C101_DATE & " | Version: " & VERSIONS_CHART_TECH_NS430_C101_VERS
        ModuleCAT = "DCS Series | Navigation | Digital Era"
        ModuleSUM = "The NS 430 for the C-101EB module integrates the NS 430 panel directly into the C-101EB cockpit (not as a pop-up display)." & Environment.NewLine & "For work of this module, you must also own the DCS: NS 430 and DCS: C-101 Aviojet by AvioDev." & Environment.NewLine & Environment.NewLine & "* The NS430 Module is based off the Garmin GNS-430"
        ModuleMFG = "Generic Unit based off the GNS-430 By Garmin Ltd."
        ModuleRLE = "Satellite Navigation"
        ModulePRO = "1 Million+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NS-430 GPS CORE" & Environment.NewLine & "DCS: C-101 Aviojet" & Environment.NewLine & "Multiple Operators, 1998 - Present"
        ModuleCHECKBOX = MODULES_TECHNOLOGY_NS430_C101EB_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/e42/N430-C101EB.jpg"
        Try
            Select Case C101_RELEASE <= 0
                Case True
                    ' Same lock-free copy of the shared C-101 icon; a failure drops to the default
                    ' icon in the Catch.
                    Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\C-101\Themes\1\icon.png")
                        ModuleICN = New Bitmap(ICN_FILE)
                    End Using
                Case False
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Select
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The status text depends first on this tile's own caption marker, so the two C-101 tiles
        ' can differ here even though their versions match.
        If MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then
            ModuleINT = "INSTALLED"
        Else
            Select Case NS430_C101_RELEASE <= 0
                Case True
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                Case False
                    ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End Select
        End If

        ' Right press: the install and uninstall entries follow the shared C-101 add-on version
        ' result.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            Select Case NS430_C101_RELEASE <= 0
                Case True
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Case False
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
            End Select
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Anchors the shared menu to the C-101EB main button at the same offset as the other
            ' tiles.
            MODULE_MAIN_MENU.Show(MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN, New Point(10, 20))
        End If

        ' Opens the info panel only for a left press with focus on the main button.
        If MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()

        ' Dispatches by focus; each matching line runs one action and returns.
        If MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_INSTALL.Focused = True Then MODULE_INSTALL() : Return
        If MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_UNINSTALL.Focused = True Then MODULE_UNINSTALL() : Return
        If MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_MANUALS.Focused = True Then MODULE_MANUAL() : Return
        If MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_SHOP.Focused = True Then MODULE_ED_STORE() : Return
        If MODULES_TECHNOLOGY_NS430_C101EB_BUTTON_STEAM.Focused = True Then MODULE_STEAM_STORE() : Return
    End Sub
End Class
