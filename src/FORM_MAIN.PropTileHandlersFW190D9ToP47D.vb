' Wires one tile per propeller aircraft module to two kinds of handler. A checkbox handler only
' recolours the tile's main button border to show whether the tile is selected. An info handler
' compares the module's charted version with the running build and fills the form-wide Module*
' fields, replacing whatever the previous tile stored. It then works out the icon and install
' text, and opens the context menu, the info panel or one of the install, uninstall, manual and
' store routines. Because those routines take no arguments, the fields must be filled before the
' dispatch at the end of each handler, and the whole handler runs again on every click.
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports System.IO.Compression
Imports MetroSet_UI.Forms
Imports System.ServiceProcess
Imports System.ComponentModel
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Win32
Imports System.Management
Imports System.Web.Script.Serialization
Imports Newtonsoft.Json
Imports Newtonsoft.Json.JsonConvert
Imports Newtonsoft

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Selection feedback only: the border takes the highlight colour while checked and the plain
    ''' button text colour once cleared. The state is read back from the checkbox itself, not from
    ''' sender.
    ''' </summary>
    Private Sub MODULES_PROPELLER_FW190D9_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_PROPELLER_FW190D9_CHECKBOX.CheckedChanged
        '' MODULE SELECTION HANDLER ''
        If MODULES_PROPELLER_FW190D9_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_FW190D9_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_PROPELLER_FW190D9_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_FW190D9_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' One handler serves six events of the tile: five button clicks plus MouseDown on the main
    ''' button. It therefore works out which action to take from focus and from the mouse button,
    ''' not from sender.
    ''' </summary>
    Private Sub MODULES_PROPELLER_FW190D9_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.Click, MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.Click,
                                                                                            MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.Click, MODULES_PROPELLER_FW190D9_BUTTON_SHOP.Click, MODULES_PROPELLER_FW190D9_BUTTON_STEAM.Click, MODULES_PROPELLER_FW190D9_BUTTON_MAIN.MouseDown
        '' MODULE INFO HANDLER ''
        Dim BUILD_VER As Version = New Version(BUILD)
        ' Both strings must parse as System.Version. For example, "2.5" and "2.7.1" parse, but a
        ' malformed string makes the constructor throw here, before the Try below is reached.
        Dim MODULE_VER As Version = New Version(VERSIONS_CHART_PROPELLER_DCS_FW190D9_VERS)
        ' CompareTo is negative when the module version is lower than the build, 0 when equal, and
        ' positive when higher. For example, module 2.5.6 against build 2.7.0 gives a negative
        ' result, so the module counts as available.
        Dim VERSION_COMPARE As Integer = MODULE_VER.CompareTo(BUILD_VER)
        ' Module Variables
        ModuleNAME = "DCS: FW-190D9 Dora"
        ' From here down, form-level fields are overwritten with this module's data, so they
        ' always describe the tile clicked last. They are read after the handler returns, by the
        ' routines called at the end.
        ModuleDEV = "Eagle Dynamics"
        ' The leading space is part of the value and travels with it wherever the ID is
        ' concatenated.
        ModuleID = " FW-190D9"
        ModulePDFPATH = "\Mods\Aircraft\FW-190D9\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dora/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/250990/DCS_Fw_190_D9_Dora/"
        ModuleVID = "https://www.youtube.com/watch?v=SB01zdeW5KY"
        ' Built from the chart's date and version. A version of 2.7.1, for example, gives text
        ' ending in " | Version: 2.7.1".
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_FW190D9_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_FW190D9_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "Designed for the German Luftwaffe by famed aircraft designer Kurt Tank in the late-1930s, the Fw -190 was the backbone of the Luftwaffe in both fighter and attack bomber roles. Powered by a large radial engine, the A version of the Focke-Wulf 190 was superior in many ways to the Bf 109s and Spitfires at the time of its introduction. In fact, this led to the development of the Mk.IX version of the Spitfire. The Spitfire LF Mk.IX and the Fw 190 A-8 make excellent counterparts for DCS World."
        ModuleMFG = "Focke-Wulf"
        ModuleRLE = "Fighter"
        ModulePRO = "20,000+ Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1941 - 1949"
        ' Keeps a reference to this tile's checkbox, replacing the one stored by whichever tile
        ' was handled before.
        ModuleCHECKBOX = MODULES_PROPELLER_FW190D9_CHECKBOX
        ' Every aircraft tile in this file clears this flag, so the module is never treated as a
        ' theatre or campaign entry.
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/15d/FW-190-DVD-cover.jpg"
        Try
            ' "= 0 OrElse < 0" means the module version is not newer than the build. Only then is
            ' the build folder searched for the skin icon.
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' Image.FromFile keeps the file open until the image is disposed, so a copy is kept
                ' and the loaded image is released at once.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FW-190D9\Skins\1\icon.png")
                    ' The Bitmap copy stays usable after the Using block releases the loaded
                    ' image.
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ' A module newer than the build gets the bundled default icon without touching the
                ' build folder.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' A missing file, an unreadable image or a bad SELECTED_BUILDPATH all fall back to the
            ' same default icon instead of stopping the handler.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Installation
        If MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' "• NOT INSTALLED" does not contain "• INSTALLED", because the bullet sits before
            ' NOT, so the two tests never both match. Text with neither marker leaves ModuleINT as
            ' the last handler set it.
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' Not installed but not newer than the build, so the module can be downloaded.
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ' Not installed and newer than the build: the build must be updated first.
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' Module Menu
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' Right-click path. The shared menu is relabelled for this module each time, since
            ' every tile reuses the same menu items.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' The menu's install and uninstall items follow the same version rule as the icon
                ' and the install text.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' Logs the menu opening with the shared date, time and category prefixes.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu appears 10 px right and 20 px down from the main button's top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_FW190D9_BUTTON_MAIN, New Point(10, 20))
        End If
        ' A left press on the main button opens the info panel only while that button holds focus.
        ' A press that does not move focus to it does nothing here.
        If MODULES_PROPELLER_FW190D9_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' The action is chosen by which tile button currently has focus. The chain stops at the
        ' first match, and a MouseDown on the main button matches none of these five.
        If MODULES_PROPELLER_FW190D9_BUTTON_INSTALL.Focused = True Then
            Call MODULE_INSTALL()
        ElseIf MODULES_PROPELLER_FW190D9_BUTTON_UNINSTALL.Focused = True Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_PROPELLER_FW190D9_BUTTON_MANUALS.Focused = True Then
            Call MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_FW190D9_BUTTON_SHOP.Focused = True Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_FW190D9_BUTTON_STEAM.Focused = True Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Same selection feedback as the other tiles, applied to this tile's main button.
    ''' </summary>
    Private Sub MODULES_PROPELLER_I16_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_PROPELLER_I16_CHECKBOX.CheckedChanged
        '' MODULE SELECTION HANDLER ''
        If MODULES_PROPELLER_I16_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_I16_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_PROPELLER_I16_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_I16_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the other info handlers, with this module's version chart entries, paths and
    ''' texts.
    ''' </summary>
    Private Sub MODULES_PROPELLER_I16_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_PROPELLER_I16_BUTTON_INSTALL.Click, MODULES_PROPELLER_I16_BUTTON_UNINSTALL.Click,
                                                                                            MODULES_PROPELLER_I16_BUTTON_MANUALS.Click, MODULES_PROPELLER_I16_BUTTON_SHOP.Click, MODULES_PROPELLER_I16_BUTTON_STEAM.Click, MODULES_PROPELLER_I16_BUTTON_MAIN.MouseDown
        '' MODULE INFO HANDLER ''
        Dim BUILD_VER As Version = New Version(BUILD)
        ' This tile's version string; it must parse just like BUILD.
        Dim MODULE_VER As Version = New Version(VERSIONS_CHART_PROPELLER_DCS_I16_VERS)
        Dim VERSION_COMPARE As Integer = MODULE_VER.CompareTo(BUILD_VER)
        ' Module Variables
        ModuleNAME = "DCS: I-16 Ishachok"
        ' From here the shared Module* fields are replaced with this module's values before any
        ' routine below reads them.
        ModuleDEV = "OctopusG"
        ModuleID = " OCTOPUSG_I-16"
        ModulePDFPATH = "\Mods\Aircraft\I-16\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/i-16/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1084210/DCS_I16/"
        ModuleVID = "https://www.youtube.com/watch?v=3-Fs8p0Gbp8"
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_I16_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_I16_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "The Polikarpov I-16 is a Soviet fighter aircraft of revolutionary design it is the world's first low-wing monoplane fighter with retractable landing gear. It is one of the longest-lived fighters of the period, serving until as late as 1950, in Spain. It has the complex nature. Get inspired!"
        ModuleMFG = "Polikarpov"
        ModuleRLE = "Fighter"
        ModulePRO = "10,292 Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1935 - 1945"
        ModuleCHECKBOX = MODULES_PROPELLER_I16_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ' Set last among the fields, before the icon is resolved.
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/198/DCS-I-16-cover-700x1000.jpg"
        Try
            ' Icon lookup happens only when the module version is at or below the build.
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\I-16\Skins\1\icon.png")
                    ' Copy kept so the icon file itself is released when the Using block ends.
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any failure while loading falls back to the bundled default icon.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Installation
        If MODULES_PROPELLER_I16_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' Matches only the installed marker; the not-installed text fails this substring test.
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_I16_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' Available: not newer than the build.
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ' Newer than the build, so an update is required.
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' Module Menu
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' The shared menu's trailer item is relabelled for this module.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' Install and uninstall are offered only when the module is not newer than the
                ' build.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Opens the shared menu anchored to this tile's main button.
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_I16_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_PROPELLER_I16_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                ' Left press with the main button focused opens the info panel for the fields just
                ' set.
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' Focus decides which routine runs; all of them rely on the fields filled above.
        If MODULES_PROPELLER_I16_BUTTON_INSTALL.Focused = True Then
            Call MODULE_INSTALL()
        ElseIf MODULES_PROPELLER_I16_BUTTON_UNINSTALL.Focused = True Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_PROPELLER_I16_BUTTON_MANUALS.Focused = True Then
            Call MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_I16_BUTTON_SHOP.Focused = True Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_I16_BUTTON_STEAM.Focused = True Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' This handler's name says MOSQUITOFBVI, but it is bound to the MOSQUITO checkbox and
    ''' recolours the MOSQUITO main button.
    ''' </summary>
    Private Sub MODULES_PROPELLER_MOSQUITOFBVI_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_PROPELLER_MOSQUITO_CHECKBOX.CheckedChanged
        '' MODULE SELECTION HANDLER ''
        If MODULES_PROPELLER_MOSQUITO_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_PROPELLER_MOSQUITO_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    Private Sub MODULES_PROPELLER_MOSQUITO_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.Click, MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.Click,
                                                                                            MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.Click, MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.Click, MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.Click, MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.MouseDown
        '' MODULE INFO HANDLER ''
        Dim BUILD_VER As Version = New Version(BUILD)
        ' Version chart entry for this tile, compared with BUILD below.
        Dim MODULE_VER As Version = New Version(VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_VERS)
        Dim VERSION_COMPARE As Integer = MODULE_VER.CompareTo(BUILD_VER)
        ' Module Variables
        ModuleNAME = "DCS: Mosquito FB Mk. VI"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " MOSQUITO-FBMKVI"
        ModulePDFPATH = "\Mods\Aircraft\MosquitoFBMkVI\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mosquito/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1724230/DCS_Mosquito_FB_VI/"
        ModuleVID = "https://www.youtube.com/watch?v=BaQVkA8C0bU"
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "One of the most revolutionary and effective combat aircraft of WWII, the British de Havilland Mosquito was in service with the Royal Air Force (RAF) from 1940 to 1961. A brilliant and innovative design, the ‘Mossie’ left a bright and lasting mark in the history of aviation."
        ModuleMFG = "de Havilland"
        ModuleRLE = "Fighter Bomber"
        ModulePRO = "7,781 Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1941 - 1963"
        ' Points the shared checkbox field at this tile's checkbox.
        ModuleCHECKBOX = MODULES_PROPELLER_MOSQUITO_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/14a/pvaonilbviddfqf5nh3bo3g2xvlwgdus/DCS_World_Mosquito_FB_VI.jpg"
        Try
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' Icon path inside the build's demo folder for this aircraft; read only when the
                ' version check passes.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MosquitoFBMkVI\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Same fallback as the Else branch, so the default icon appears whether the module is
            ' too new or the file is unusable.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Installation
        If MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' Not installed and not newer than the build.
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' Module Menu
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Menu availability follows the same comparison as the install text.
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Shows the shared menu at the same fixed offset used by every tile.
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_PROPELLER_MOSQUITO_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                ' Info panel opens only on a left press while this main button has focus.
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' Runs at most one of the five routines, chosen by focus.
        If MODULES_PROPELLER_MOSQUITO_BUTTON_INSTALL.Focused = True Then
            Call MODULE_INSTALL()
        ElseIf MODULES_PROPELLER_MOSQUITO_BUTTON_UNINSTALL.Focused = True Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_PROPELLER_MOSQUITO_BUTTON_MANUALS.Focused = True Then
            Call MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_MOSQUITO_BUTTON_SHOP.Focused = True Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_MOSQUITO_BUTTON_STEAM.Focused = True Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Recolours this tile's main button border to show whether the tile is selected.
    ''' </summary>
    Private Sub MODULES_PROPELLER_P47D_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_PROPELLER_P47D_CHECKBOX.CheckedChanged
        '' MODULE SELECTION HANDLER ''
        If MODULES_PROPELLER_P47D_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_P47D_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_PROPELLER_P47D_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_P47D_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    Private Sub MODULES_PROPELLER_P47D_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_PROPELLER_P47D_BUTTON_INSTALL.Click, MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.Click,
                                                                                            MODULES_PROPELLER_P47D_BUTTON_MANUALS.Click, MODULES_PROPELLER_P47D_BUTTON_SHOP.Click, MODULES_PROPELLER_P47D_BUTTON_STEAM.Click, MODULES_PROPELLER_P47D_BUTTON_MAIN.MouseDown
        '' MODULE INFO HANDLER ''
        Dim BUILD_VER As Version = New Version(BUILD)
        ' Parsed the same way as the other tiles; a malformed chart string throws before the Try.
        Dim MODULE_VER As Version = New Version(VERSIONS_CHART_PROPELLER_DCS_P47D_VERS)
        Dim VERSION_COMPARE As Integer = MODULE_VER.CompareTo(BUILD_VER)
        ' Module Variables
        ModuleNAME = "DCS: P-47D Thunderbolt"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " P47D30"
        ' Relative documentation path; it starts with a separator, like the other tiles.
        ModulePDFPATH = "\Mods\Aircraft\P-47D-30\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/thunderbolt/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120304/DCS_P47D_Thunderbolt/"
        ModuleVID = "https://www.youtube.com/watch?v=zGFwlbKdqkY"
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_P47D_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_P47D_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "The P-47 Thunderbolt, nicknamed the Jug, served the United States Army Air Forces (USAAF) in World War II, and 15,636 were built between 1941 and 1945. France, the United Kingdom, Soviet Union, Mexico and Brazil also operated the P-47."
        ModuleMFG = "Republic Aviation"
        ModuleRLE = "Fighter Bomber"
        ModulePRO = "15,636 Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1942 - 1966"
        ' Switches the shared checkbox reference to this tile.
        ModuleCHECKBOX = MODULES_PROPELLER_P47D_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/811/DCS_P-47D_700x1000_v3.jpg"
        Try
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' Loaded only when the module version is at or below the build.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\P-47D-30\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Default icon on any load failure.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Installation
        If MODULES_PROPELLER_P47D_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' Installed marker found on the main button text.
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_P47D_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                ' Download offered because the module is not newer than the build.
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ' Module is newer than the build, so it cannot be installed yet.
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' Module Menu
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' Menu text is rebuilt from the ModuleNAME just assigned.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VERSION_COMPARE = 0 OrElse VERSION_COMPARE < 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Anchors the shared menu to this tile's main button.
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_P47D_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_PROPELLER_P47D_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                ' Left press with focus opens the info panel.
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' Dispatch by focused button; the earlier checks in the chain take precedence.
        If MODULES_PROPELLER_P47D_BUTTON_INSTALL.Focused = True Then
            Call MODULE_INSTALL()
        ElseIf MODULES_PROPELLER_P47D_BUTTON_UNINSTALL.Focused = True Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_PROPELLER_P47D_BUTTON_MANUALS.Focused = True Then
            Call MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_P47D_BUTTON_SHOP.Focused = True Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_P47D_BUTTON_STEAM.Focused = True Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Selection feedback for this tile. In this file it has only the checkbox handler, no info
    ''' handler.
    ''' </summary>
    Private Sub MODULES_PROPELLER_P51D_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_PROPELLER_P51D_CHECKBOX.CheckedChanged
        '' MODULE SELECTION HANDLER ''
        If MODULES_PROPELLER_P51D_CHECKBOX.Checked = True Then
            ' Checked tiles get the highlight border.
            MODULES_PROPELLER_P51D_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_PROPELLER_P51D_CHECKBOX.Checked = False Then
            ' Cleared tiles return to the plain button text colour.
            MODULES_PROPELLER_P51D_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
End Class
