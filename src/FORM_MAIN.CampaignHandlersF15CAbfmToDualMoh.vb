Imports System.ComponentModel
Imports System.IO
Imports System.Net.NetworkInformation
Imports System.Net.WebRequestMethods
Imports System.Runtime.InteropServices.ComTypes
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Microsoft.Win32
Imports File = System.IO.File
Imports ICSharpCode.SharpZipLib.Zip
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports WindowsInput.Native
Imports System.Windows.Forms.ListView
Imports MetroSet_UI.Child
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Extenders
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.ComponentModel.Design.ObjectSelectorEditor
Imports Syncfusion.Runtime.Serialization
Imports MetroSet_UI
Imports MetroSet_UI.Native
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Runtime.CompilerServices
Imports System.Management
Imports System.Net.Mail
Imports MetroSet_UI.Interfaces
Imports System.Windows.Forms.VisualStyles
Imports System.Reflection
Imports System.Windows.Forms.Control
Imports System.Diagnostics.Eventing.Reader
Imports System.Runtime.InteropServices

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Runs on the main button's MouseDown and on the Click of all five action buttons, so every
    ''' interaction with this campaign's tile passes through here. Each run refills the form-level
    ''' Module fields for this campaign. It then opens the menu or the info panel, or runs the one
    ''' action whose button holds focus.
    ''' </summary>
    Private Sub CPN_F15C_ABFM_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.Click
        '-------------------------------------------------------------- UPDATER VERSIONS
        Dim BUILD_LOC As System.Version = New System.Version(BUILD)                                                                                                           ' GETS LOCAL UPDATER BUILD NUMBER
        ' New System.Version throws if the chart string is null or not a valid version. This runs
        ' before the Try below, so a bad chart entry stops the handler before any Module field is
        ' set.
        Dim FILE_MODULE_VERSION As System.Version = New System.Version(VERSIONS_CHART_CPN_F15C_ABM_VERS)
        ' CompareTo gives zero or less when the chart version is not newer than the local build.
        ' For example, chart 2.1.0 against build 2.3.0 gives -1, so the campaign is available.
        ' Chart 2.4.0 against build 2.3.0 gives 1, so an update is required.
        Dim COMPARE_F15C_ABM_VER As Integer = FILE_MODULE_VERSION.CompareTo(BUILD_LOC)
        ' This aircraft version is checked against the same local build. It only decides whether
        ' the icon below may be read from the selected build path.
        Dim FILE_JETS_VERSION As System.Version = New System.Version(VERSIONS_CHART_JETS_FCS_F15C_VERS)
        Dim COMPARE_JETS_VER As Integer = FILE_JETS_VERSION.CompareTo(BUILD_LOC)
        '------------------------------------------------------ MODULE PROPERTIES
        ModuleNAME = "Aggressors Basic Manuevers (F-15C)"
        ModuleDEV = "Maple Flag"
        ModuleID = " MAPLEFLAG_F15C_AGGRESSORS_BFM_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-15C Aggressors BFM Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-15c_aggressors_bfm_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/918970/F15C_Aggressors_BFM_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=MBE7ZFjBD4Q"
        ' The version part is the raw chart string, so chart 2.5.5 gives text ending in "|
        ' Version: 2.5.5".
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F15C_ABM_DATE & " | Version: " & VERSIONS_CHART_CPN_F15C_ABM_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"

        '---------------------------------------------------------------- MODULE DESCRIPTION
        ModuleSUM = "The F-15C Aggressors BFM campaign puts you in the cockpit of an F-15C Eagle, as a new Aggressor pilot with the 65th Aggressor Squadron at Nellis Air Force Base." & Environment.NewLine & Environment.NewLine & "Based on real world procedures you will fly as Red Air against Blue Air Forces. Upon arrival you will fly a familiarization flight around the Nevada Test and Training Range (NTTR). Then you will face a series of challenging Basic Fighter Maneuver (BFM) missions against similar and dis-similar aircraft."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "Flaming Cliffs III or FCS: F-15C Eagle"
        ' ModuleCHECKBOX and the other Module fields belong to the form, not to this method. Each
        ' event therefore overwrites the values left by the last campaign clicked. All of them are
        ' set before the menu, panel or action calls below.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F15C_ABFM_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True            ' VALUE TO DETERMINE IF MODULE IS INSTALLED WITH DCS OR LOCATED IN THE THEATER MODULES
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/419/DCS%20F-15C_Agg-BFM-Camp_700x1000_v1.jpg"

        Try
            ' The icon is read from disk only when the aircraft chart version is not newer than
            ' the local build. Otherwise the default icon is used and the build path is never
            ' touched.
            If COMPARE_JETS_VER <= 0 Then
                ' A missing folder, a missing file or an unreadable image throws here and lands in
                ' the Catch, so ModuleICN is always set when this block ends.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-15C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex1 As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Install state is read from the main button's label, so this "• INSTALLED" text must
        ' match whatever writes that label. An installed campaign shows INSTALLED even when its
        ' chart version is newer than the local build.
        If MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Text.Contains("• INSTALLED") Then                            ' CHECKS IF MODULE IS INSTALLED IN THE GAME.
            ModuleINT = "INSTALLED"
        Else
            If COMPARE_F15C_ABM_VER <= 0 Then                                                       ' DETERMINED MODULE IS AVAILABLE BASED ON MANIFEST FILE VERSION COMPARED TO UPDATER LOCAL (THIS) VERSION
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '------------------------------------------------------ PERFORMS RIGHT MOUSE CLICK ACTIONS
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"       ' Sets the module name in the module menu
            ' Both install and uninstall follow only the version result, not the install state.
            ' They are always enabled or disabled together.
            If COMPARE_F15C_ABM_VER <= 0 Then                                    ' MODULE AVAILABLE
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else                                                                            ' MODULE UNAVAILABLE
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' Each entry starts with a new line, so it lands on its own line in the log box.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens 10,20 pixels from the main button's top-left corner, not at the
            ' cursor.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The right-click branch above needs no focus, but the info panel opens only on a left
        ' press while the main button has focus.
        If MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()                     ' OPEN MODULE INFORMATION DETAIL PANEL, USING MODULE PARAMETERS
            End If
        End If

        '------------------------------------------------------------- PERFORMS MODULE ACTION BUTTONS SELECTION
        If MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_INSTALL.Focused Then
            ' The action is chosen by which button has focus, not by sender, and the ElseIf chain
            ' runs at most one action per event. The main button is not in this chain, so while it
            ' holds focus no action runs.
            MODULE_INSTALL()                                                                        ' PERFORMS INSTALL TASKS - FILE SELECTION AND INSTALLATION.  CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()                                                                     ' PERFORMS UNINSTALL TASKS - FILE SELECTION AND UN-INSTALLATION.  CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()                                                            ' PERFORMS SHOW THE USER MANUALS AND QUICKSTART GUIDES. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()                                                            ' PERFORMS LOADS EAGLE DYNAMICS STORE PRODUCT PAGE IN A WEBBROWSER CONTROL. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_F15C_ABFM_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()                                                           ' PERFORMS LOADS STEAM STORE PRODUCT PAGE IN A WEBBROWSER CONTROL. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        End If
    End Sub

    ''' <summary>
    ''' Keeps the main button's border in step with the selection checkbox. It uses the highlight
    ''' color when checked and the button text color when cleared. Checked is Boolean, so the two
    ''' branches cover every case.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_L39_KUR_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_CAMPAIGNS_L39_KUR_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the F-15C handler, except the aircraft version to compare depends on
    ''' DCS_WORLD_EDGE4_VERSION.
    ''' </summary>
    Private Sub CPN_L39_KUR_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.Click
        '-------------------------------------------------------------- UPDATER VERSIONS
        Dim BUILD_LOC As System.Version = New System.Version(BUILD)                                                                                                           ' GETS LOCAL UPDATER BUILD NUMBER
        Dim FILE_MODULE_VERSION As System.Version = New System.Version(VERSIONS_CHART_CPN_L39C_KUR_VERS)
        ' Zero or less means the chart version is not newer than the local build, so the campaign
        ' counts as available.
        Dim COMPARE_L39_KUR_VER As Integer = FILE_MODULE_VERSION.CompareTo(BUILD_LOC)
        Dim FILE_JETS_VERSION As System.Version = New System.Version(VERSIONS_CHART_JETS_DCS_L39C_20_VERS)
        ' When DCS_WORLD_EDGE4_VERSION is False, the _15 chart entry replaces the _20 one. Only
        ' one of the two is ever compared, and both strings must still parse.
        If DCS_WORLD_EDGE4_VERSION = False Then
            FILE_JETS_VERSION = New System.Version(VERSIONS_CHART_JETS_DCS_L39C_15_VERS)
        End If
        Dim COMPARE_JETS_VER As Integer = FILE_JETS_VERSION.CompareTo(BUILD_LOC)
        '------------------------------------------------------ MODULE PROPERTIES
        ModuleNAME = "Kursant"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " L39_KURSANT_campaign"
        ModulePDFPATH = "\Mods\campaigns\L-39 Kursant\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/l-39_albatros_kursant/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/890290/DCS_L39_Albatros__Kursant_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=74f_qKICS9w"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_L39C_KUR_DATE & " | Version: " & VERSIONS_CHART_CPN_L39C_KUR_VERS
        ModuleCAT = "DCS Series | Campaign | Post War Era"

        '---------------------------------------------------------------- MODULE DESCRIPTION
        ModuleSUM = "The L-39 Albatros: Kursant Campaign is a single-player campaign for the L-39C/ZA aircraft. You will learning basic and advanced points:" & Environment.NewLine &
Environment.NewLine & "Low altitude navigation training, Learning aerial reconnaissance using real-life tactics, Detailed instruction on bomb, rocket, and gun weapon delivery against ground targets, following realistic ingress maneuvers, Interception of aerial targets with R-60 air-to-air missiles."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: L-39C/ZA Albatros"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_L39_KUR_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True            ' VALUE TO DETERMINE IF MODULE IS INSTALLED WITH DCS OR LOCATED IN THE THEATER MODULES
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/6be/DCS-L-39-Kursant-Camp_700x1000.jpg"

        Try
            ' The icon comes from the build path only when the chosen aircraft entry is not newer
            ' than the local build. Any load failure falls back to the default icon.
            If COMPARE_JETS_VER <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\L-39C\Theme\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex1 As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Install state comes from the main button label and takes priority over the version
        ' result.
        If MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Text.Contains("• INSTALLED") Then                            ' CHECKS IF MODULE IS INSTALLED IN THE GAME.
            ModuleINT = "INSTALLED"
        Else
            If COMPARE_L39_KUR_VER <= 0 Then                                                       ' DETERMINED MODULE IS AVAILABLE BASED ON MANIFEST FILE VERSION COMPARED TO UPDATER LOCAL (THIS) VERSION
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '------------------------------------------------------ PERFORMS RIGHT MOUSE CLICK ACTIONS
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"       ' Sets the module name in the module menu
            ' Install and uninstall are enabled together, by version alone.
            If COMPARE_L39_KUR_VER <= 0 Then                                    ' MODULE AVAILABLE
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else                                                                            ' MODULE UNAVAILABLE
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The info panel opens only on a left press while the main button has focus.
        If MODULES_CAMPAIGNS_L39_KUR_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()                     ' OPEN MODULE INFORMATION DETAIL PANEL, USING MODULE PARAMETERS
            End If
        End If

        '------------------------------------------------------------- PERFORMS MODULE ACTION BUTTONS SELECTION
        If MODULES_CAMPAIGNS_L39_KUR_BUTTON_INSTALL.Focused Then
            ' Only the focused action button runs, at most one per event.
            MODULE_INSTALL()                                                                        ' PERFORMS INSTALL TASKS - FILE SELECTION AND INSTALLATION.  CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_L39_KUR_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()                                                                     ' PERFORMS UNINSTALL TASKS - FILE SELECTION AND UN-INSTALLATION.  CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_L39_KUR_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()                                                            ' PERFORMS SHOW THE USER MANUALS AND QUICKSTART GUIDES. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_L39_KUR_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()                                                            ' PERFORMS LOADS EAGLE DYNAMICS STORE PRODUCT PAGE IN A WEBBROWSER CONTROL. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_L39_KUR_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()                                                           ' PERFORMS LOADS STEAM STORE PRODUCT PAGE IN A WEBBROWSER CONTROL. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        End If
    End Sub

    ''' <summary>
    ''' The border highlight follows the checkbox: highlighted when checked, text color when
    ''' cleared.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the L-39 handler, using the Mirage chart entries.
    ''' </summary>
    Private Sub CPN_MIRAGE2000_RF162_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.Click
        '-------------------------------------------------------------- UPDATER VERSIONS
        Dim BUILD_LOC As System.Version = New System.Version(BUILD)                                                                                                           ' GETS LOCAL UPDATER BUILD NUMBER
        Dim FILE_MODULE_VERSION As System.Version = New System.Version(VERSIONS_CHART_CPN_M2KC_RFC_VERS)
        Dim COMPARE_M2KC_RFC_VER As Integer = FILE_MODULE_VERSION.CompareTo(BUILD_LOC)
        Dim FILE_JETS_VERSION As System.Version = New System.Version(VERSIONS_CHART_JETS_DCS_M2K_20_VERS)
        ' Uses the _15 aircraft entry when DCS_WORLD_EDGE4_VERSION is False and the _20 entry
        ' otherwise.
        If DCS_WORLD_EDGE4_VERSION = False Then
            FILE_JETS_VERSION = New System.Version(VERSIONS_CHART_JETS_DCS_M2K_15_VERS)
        End If
        Dim COMPARE_JETS_VER As Integer = FILE_JETS_VERSION.CompareTo(BUILD_LOC)
        '------------------------------------------------------ MODULE PROPERTIES
        ModuleNAME = "Red Flag 16-2 (Mirage 2000C)"
        ModuleDEV = "Baltic Dragon"
        ModuleID = " BALTICDRAGON_M2000C-REDFLAG_campaign"
        ModulePDFPATH = "\Mods\campaigns\M2000C Red Flag\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/m-2000c_red_flag/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/890250/DCS_M2000C__Red_Flag_Campaign_by_Baltic_Dragon/"
        ModuleVID = "https://www.youtube.com/watch?v=M6eYHUZlaO8"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_M2KC_RFC_DATE & " | Version: " & VERSIONS_CHART_CPN_M2KC_RFC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"

        '---------------------------------------------------------------- MODULE DESCRIPTION
        ModuleSUM = "The M-2000C Red Flag Campaign is a story-driven campaign that takes place during an extraordinary Red Flag exercise at the Nevada Test and Training Range (NTTR). The campaign backstory revolves around growing hostilities between Iran and its neighbors and a partially successful coup that takes place in the United Arab Emirates, effectively splitting the country in two."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: Mirage 2000C"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MIRAGE2000_RF162_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True            ' VALUE TO DETERMINE IF MODULE IS INSTALLED WITH DCS OR LOCATED IN THE THEATER MODULES
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/418/M2000_RF_Camp_Cover_700x1000.jpg"

        Try
            ' The icon file is read only when the chosen aircraft entry is not newer than the
            ' local build. Read failures fall back to the default icon.
            If COMPARE_JETS_VER <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\M-2000C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex1 As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The label marker decides install state before any version check.
        If MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Text.Contains("• INSTALLED") Then                            ' CHECKS IF MODULE IS INSTALLED IN THE GAME.
            ModuleINT = "INSTALLED"
        Else
            If COMPARE_M2KC_RFC_VER <= 0 Then                                                       ' DETERMINED MODULE IS AVAILABLE BASED ON MANIFEST FILE VERSION COMPARED TO UPDATER LOCAL (THIS) VERSION
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '------------------------------------------------------ PERFORMS RIGHT MOUSE CLICK ACTIONS
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"       ' Sets the module name in the module menu
            ' The version result alone enables or disables both menu items.
            If COMPARE_M2KC_RFC_VER <= 0 Then                                    ' MODULE AVAILABLE
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else                                                                            ' MODULE UNAVAILABLE
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN, New Point(10, 20))
        End If

        ' A left press opens the panel only while the main button has focus.
        If MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()                     ' OPEN MODULE INFORMATION DETAIL PANEL, USING MODULE PARAMETERS
            End If
        End If

        '------------------------------------------------------------- PERFORMS MODULE ACTION BUTTONS SELECTION
        If MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_INSTALL.Focused Then
            ' Focus, not sender, picks the single action to run.
            MODULE_INSTALL()                                                                        ' PERFORMS INSTALL TASKS - FILE SELECTION AND INSTALLATION.  CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()                                                                     ' PERFORMS UNINSTALL TASKS - FILE SELECTION AND UN-INSTALLATION.  CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()                                                            ' PERFORMS SHOW THE USER MANUALS AND QUICKSTART GUIDES. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()                                                            ' PERFORMS LOADS EAGLE DYNAMICS STORE PRODUCT PAGE IN A WEBBROWSER CONTROL. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_MIRAGE2000_RF162_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()                                                           ' PERFORMS LOADS STEAM STORE PRODUCT PAGE IN A WEBBROWSER CONTROL. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        End If
    End Sub

    ''' <summary>
    ''' The border color mirrors the checkbox state.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other handlers, this one reads no aircraft version. The icon is always the
    ''' default, and nothing is read from the build path.
    ''' </summary>
    Private Sub CPN_DUAL_MOH_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.Click
        '-------------------------------------------------------------- UPDATER VERSIONS
        Dim BUILD_LOC As System.Version = New System.Version(BUILD)                                                                                                           ' GETS LOCAL UPDATER BUILD NUMBER
        ' Throws outside any Try if the chart string is null or malformed, before any Module field
        ' changes.
        Dim FILE_MODULE_VERSION As System.Version = New System.Version(VERSIONS_CHART_CPN_DUAL_MEMOFTHEHERO_VERS)
        ' Chart 2.5.0 against build 2.5.0 gives 0, which still counts as available.
        Dim COMPARE_DUAL_HERO_VER As Integer = FILE_MODULE_VERSION.CompareTo(BUILD_LOC)

        '------------------------------------------------------ MODULE PROPERTIES
        ModuleNAME = "Memory of the Hero"
        ModuleDEV = "Stone Sky"
        ModuleID = " MEMORY_OF_THE_HERO_campaign"
        ModulePDFPATH = "\Mods\campaigns\Memory of the Hero Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/memory_of_the_hero/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/935010/DCS_Mi8MTV2_and_Ka50_Memory_of_a_Hero_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=4d0Ioc9eIMc"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_DUAL_MEMOFTHEHERO_DATE & " | Version: " & VERSIONS_CHART_CPN_DUAL_MEMOFTHEHERO_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"

        '---------------------------------------------------------------- MODULE DESCRIPTION
        ModuleSUM = "The Memory of the Hero campaign follows the story of helicopter pilot Sergey Pavlovich Borisov. Being an honored sniper and research helicopter pilot and a hero of the Soviet Union and Russia, this campaign explores his experiences in the Mi-8MTV2 and the Ka-50 Black Shark. The campaign is full of danger and exciting moments as you relive some of his more harrowing experiences!"
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: Mi-8MTV2 Hip" & Environment.NewLine & "DCS: Ka-50 Black Shark 2.0 or DCS: Ka-50 Black Shark 3.0"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_DUAL_MOH_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True            ' VALUE TO DETERMINE IF MODULE IS INSTALLED WITH DCS OR LOCATED IN THE THEATER MODULES
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/b82/titlist.jpg"
        ' Set directly, because there is no aircraft version check to gate a file read.
        ModuleICN = My.Resources.ED_DEFAULT_ICON

        ' The label marker takes priority over the version result.
        If MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Text.Contains("• INSTALLED") Then                            ' CHECKS IF MODULE IS INSTALLED IN THE GAME.
            ModuleINT = "INSTALLED"
        Else
            If COMPARE_DUAL_HERO_VER <= 0 Then                                                       ' DETERMINED MODULE IS AVAILABLE BASED ON MANIFEST FILE VERSION COMPARED TO UPDATER LOCAL (THIS) VERSION
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '------------------------------------------------------ PERFORMS RIGHT MOUSE CLICK ACTIONS
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"       ' Sets the module name in the module menu
            ' Both menu items follow the version result only.
            If COMPARE_DUAL_HERO_VER <= 0 Then                                    ' MODULE AVAILABLE
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else                                                                            ' MODULE UNAVAILABLE
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The panel needs both main-button focus and a left press.
        If MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()                     ' OPEN MODULE INFORMATION DETAIL PANEL, USING MODULE PARAMETERS
            End If
        End If

        '------------------------------------------------------------- PERFORMS MODULE ACTION BUTTONS SELECTION
        If MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_INSTALL.Focused Then
            ' At most one action runs, chosen by focus.
            MODULE_INSTALL()                                                                        ' PERFORMS INSTALL TASKS - FILE SELECTION AND INSTALLATION.  CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()                                                                     ' PERFORMS UNINSTALL TASKS - FILE SELECTION AND UN-INSTALLATION.  CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()                                                            ' PERFORMS SHOW THE USER MANUALS AND QUICKSTART GUIDES. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()                                                            ' PERFORMS LOADS EAGLE DYNAMICS STORE PRODUCT PAGE IN A WEBBROWSER CONTROL. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        ElseIf MODULES_CAMPAIGNS_DUAL_MOH_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()                                                           ' PERFORMS LOADS STEAM STORE PRODUCT PAGE IN A WEBBROWSER CONTROL. CALLED BY KEY BUTTONS OR MODULE MENU ITEMS
        End If
    End Sub
End Class
