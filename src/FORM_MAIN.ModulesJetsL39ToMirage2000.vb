Imports System.IO, System.Net, System.Threading, System.Text.RegularExpressions
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Management
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Media
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.CompilerServices
Imports DCS_Updater_GUI_Utility.DCS_UPDATER_EXT_DCSWORLD_THEME
Imports DCS_Updater_GUI_Utility.DCS_UPDATER_EXT_DCSWORLD_FUNCTIONS
Imports System.Drawing.Imaging
Imports System.Security.AccessControl
Imports System.Net.Mail


Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    '~~[ UI MODULE FUNCTION: MODULES_JETS_L39_MODULE_INFO ]
    Private Sub MODULES_JETS_L39_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_L39_BUTTON_STEAM.Click, MODULES_JETS_L39_BUTTON_SHOP.Click, MODULES_JETS_L39_BUTTON_MANUALS.Click, MODULES_JETS_L39_BUTTON_MAIN.MouseDown, MODULES_JETS_L39_BUTTON_INSTALL.Click, MODULES_JETS_L39_BUTTON_UNINSTALL.Click

        '+~~#[ DCS WORLD MODULE VERSION ]+~~#
        Dim SELECTED_MODULE_VERSION As Version = New Version(BUILD)
        'DCS: L-39C VERSION | STABLE
        Dim SELECTED_MODULE_VERSION_DISPLAY As Version = New Version(VERSIONS_CHART_JETS_DCS_L39C_20_VERS)

        'Conditional for DCS WORLD TYPE
        If DCS_WORLD_EDGE4_VERSION = False Then

            'DCS: L-39C VERSION | LEGACY
            SELECTED_MODULE_VERSION_DISPLAY = New Version(VERSIONS_CHART_JETS_DCS_L39C_15_VERS)

        End If

        '+~~#[ VERSIONS CHART CHECK ]+~~#

        'COMPARES BUILD VERSION WITH VERSION NUMBER SELECTED AND CHECKS IF MODULE IS AVAILABLE IN BUILD
        Dim VERSIONS_CHART_VERSION_COMPARISON As Integer = SELECTED_MODULE_VERSION_DISPLAY.CompareTo(SELECTED_MODULE_VERSION)

        '+~~#[ ASSIGNING MODULE INFO VARIABLES ]+~~#
        'DCS MODULE: L-39C
        ModuleNAME = "DCS: L-39C/ZA Albatros"
        ' Every module handler overwrites these form-level Module* fields on each click. Whatever
        ' runs afterwards sees the last aircraft touched.
        ModuleDEV = "Belsimtek"
        ' The leading space is part of the stored value; all four handlers here keep one.
        ModuleID = " L-39"
        ' Starts with a backslash, like the icon path that is joined to SELECTED_BUILDPATH by
        ' plain concatenation.
        ModulePDFPATH = "\Mods\Aircraft\L-39C\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/albatros/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316965/DCS_L39_Albatros/"
        ModuleVID = "https://www.youtube.com/watch?v=8njCxceeQ1k"
        ' Both the 1.5 and 2.0+ dates and versions are shown whatever DCS_WORLD_EDGE4_VERSION is.
        ' Only the version comparison uses the selected one.
        ModuleREL = "Release Date(s): Version 1.5:" & VERSIONS_CHART_JETS_DCS_L39C_15_DATE & " / Version 2.0+: " & VERSIONS_CHART_JETS_DCS_L39C_20_DATE & " | Version(s): " & VERSIONS_CHART_JETS_DCS_L39C_15_VERS & " / " & VERSIONS_CHART_JETS_DCS_L39C_20_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "L-39 is two seat Jet trainer aircraft intended for basic and advanced pilot training in visual and instrument flight rules weather conditions and also for combat use against air and ground targets. The aircraft has entered service in the 70s and it is still in the operational use in over 30 countries worldwide. Try yourself in a role of a flight instructor or if you are just a beginner make your first flight with a skilled player in DCS L-39."
        ModuleMFG = "Aero Vodochody"
        ModuleRLE = "Military trainer aircraft" + " / Light ground-attack aircraft"
        ModulePRO = "2,900 Units"
        ModuleSRV = "Active"
        ' One operator per line; the last line is a summary with the service span.
        ModuleOPER = "Soviet Air Force" & Environment.NewLine _
            & "Czechoslovak Air Force" & Environment.NewLine _
            & "Libyan Air Force" & Environment.NewLine _
            & "Syrian Air Force" & Environment.NewLine _
            & "United States RAVN (Civilian Defense Contractor)" & Environment.NewLine _
            & "United States (Civilian Demonstration Teams)" & Environment.NewLine _
            & "Multiple Operators, 1971 - Present"

        ' Holds the checkbox control itself, not its Checked state.
        ModuleCHECKBOX = MODULES_JETS_L39_CHECKBOX

        '+~~#[ CAMPAIGN MODULES ]+~~#

        'ENABLES THEATER OPTION FOR CAMPAIGN INSTALLS WHEN DISPLAYED MODULE HAS PLUG AND PLAY MAP
        THEATER_CAMPAIGN_MODULE = False

        '+~~#[ DCS WORLD MODULE BOX-ART ]+~~#

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/ec6/DCS_L-39_Art_700x1000.jpg"

        '+~~#[ DCS WORLD MODULE ICON SELECT ]+~~#
        'DISPLAY AND ASSIGN MODULE ICON IMAGE
        Try

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' CompareTo gives <= 0 when the chart version is at or below BUILD, which counts
                ' as the module being present in this build. For example, chart 2.5.6 against
                ' build 2.7.0 gives -1 and the icon loads; 2.8.1 against 2.7.0 gives 1 and the
                ' default icon is used. Equal versions give 0 and count as current. A chart value
                ' with fewer parts ranks lower: 2.7 against 2.7.0 gives -1. Image.FromFile throws
                ' on a missing or unreadable file, and the Catch below covers that. The file is
                ' copied into a new bitmap and released at once.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\L-39C\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using

                'Older Version
            Else
                ' The build is older than the module, so its icon path is not tried at all.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            'Default ED ICON DO NOT CHANGE
            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        '+~~#[ MODULE INSTALL CHECK ]+~~#
        'If MODULE IS INSTALLED DISPLAY UNINSTALL BUTTON AND INSTALLED ICON
        If MODULES_JETS_L39_BUTTON_MAIN.Text.Contains("• INSTALLED") Then

            ' The bullet and space keep the two markers apart: "• NOT INSTALLED" does not contain
            ' "• INSTALLED". INSTALLED ignores the version comparison. If the button text has
            ' neither marker, ModuleINT keeps the value from the last module opened.
            ModuleINT = "INSTALLED"

            'If MODULE IS NOT INSTALLED DISPLAY INSTALL BUTTON AND NOT INSTALLED ICON
        ElseIf MODULES_JETS_L39_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' Not installed, and the chart version is at or below the running build.
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

                'Older Version
            Else
                ' Not installed, and the chart version is above the running build.
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

            End If

        End If

        '+~~#[ DISPLAY MODULE INFO PANEL ]+~~#
        'VIEW MODULE'S INFO AND OPTIONS IF MOUSE BUTTON IS RIGHT CLICK
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            ' Built from ModuleNAME, so it must stay after the assignment above.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' Both items are enabled whether or not the module is installed. Only the version
                ' comparison gates them.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

                'Older Version
            Else
                ' The build is older than the module, so both menu actions are blocked from the
                ' context menu.
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            'DISPLAY LOG INFO
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The point is in the button's client coordinates, so the menu opens just inside its
            ' top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_JETS_L39_BUTTON_MAIN, New Point(10, 20))

        End If

        '+~~#[ DISPLAY MODULE INFO PANEL ]+~~#
        'VIEW MODULE'S INFO AND OPTIONS IF MOUSE BUTTON IS LEFT CLICK
        If MODULES_JETS_L39_BUTTON_MAIN.Focused = True Then

            ' The sender is never read, so Focused is the only thing that tells which of the six
            ' wired controls raised the event. Only the main button is wired through MouseDown;
            ' the other five come in through Click. This works only while the clicked control
            ' holds focus.
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then

                ' MODULE_INFO_PANEL_OPEN and the calls below take no arguments. The Module* fields
                ' set above are what tie them to this aircraft, so keep those assignments ahead of
                ' these calls.
                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        '+~~#[ INSTALL MODULE FUNCTION ]+~~#
        'INSTALL MODULE IF BY DCS GUI UTILITY
        If MODULES_JETS_L39_BUTTON_INSTALL.Focused = True Then

            ' At most one of these branches runs per event, picked by whichever control has focus.
            MODULE_INSTALL()

            '+~~#[ UNINSTALL MODULE FUNCTION ]+~~#
            'UNINSTALL MODULE IF BY DCS GUI UTILITY
        ElseIf MODULES_JETS_L39_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

            '+~~#[ DISPLAY MODULE MANUAL IF AVAILABLE ]+~~#
            'VIEW MODULE'S MANUAL IF INSTALLED OR NOT INSTALLED
        ElseIf MODULES_JETS_L39_BUTTON_MANUALS.Focused = True Then

            ' Runs for installed and uninstalled modules alike; no install check is made here.
            MODULE_MANUAL()

            '+~~#[ VIEW MODULE'S ONLINE STORE PAGE ]+~~#
            'VIEW MODULE'S ONLINE STORE PAGE IF AVAILABLE
        ElseIf MODULES_JETS_L39_BUTTON_SHOP.Focused = True Then

            ' The DCS store page; the Steam page is handled in the next branch.
            MODULE_ED_STORE()

            '+~~#[ VIEW MODULE'S ONLINE STORE PAGE ]+~~#
            'VIEW MODULE'S ONLINE STORE PAGE IF AVAILABLE
        ElseIf MODULES_JETS_L39_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub


    '~~[ UI MODULE FUNCTION: MODULES_JETS_MB339_CHECKBOX_CheckedChanged ]
    Private Sub MODULES_JETS_MB339_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_MB339_CHECKBOX.CheckedChanged

        '+~~#[ CHECKS IF OBJECT IS SELECTED ]+~~#

        'THE RESULT WILL CHANGE THE BORDER COLOR WHEN SELECTED OR UNSELECTED
        If MODULES_JETS_MB339_CHECKBOX.Checked Then

            ' A checked module is marked by its border colour only.
            MODULES_JETS_MB339_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf Not MODULES_JETS_MB339_CHECKBOX.Checked Then

            ' The two branches cover both states, so the border always returns to the theme's text
            ' colour.
            MODULES_JETS_MB339_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub


    '~~[ UI MODULE FUNCTION: MODULES_JETS_MB339_MODULE_INFO ]
    Private Sub MODULES_JETS_MB339_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_MB339_BUTTON_STEAM.Click, MODULES_JETS_MB339_BUTTON_SHOP.Click, MODULES_JETS_MB339_BUTTON_MANUALS.Click, MODULES_JETS_MB339_BUTTON_MAIN.MouseDown, MODULES_JETS_MB339_BUTTON_INSTALL.Click, MODULES_JETS_MB339_BUTTON_UNINSTALL.Click

        '+~~#[ DCS WORLD MODULE VERSION ]+~~#
        Dim SELECTED_MODULE_VERSION As Version = New Version(BUILD)
        'DCS: MB339
        Dim SELECTED_MODULE_VERSION_DISPLAY As Version = New Version(VERSIONS_CHART_JETS_DCS_MB339_VERS)

        '+~~#[ VERSIONS CHART CHECK ]+~~#

        'COMPARES BUILD VERSION WITH VERSION NUMBER SELECTED AND CHECKS IF MODULE IS AVAILABLE IN BUILD
        Dim VERSIONS_CHART_VERSION_COMPARISON As Integer = SELECTED_MODULE_VERSION_DISPLAY.CompareTo(SELECTED_MODULE_VERSION)

        'ASSIGNING MODULE INFO VARIABLES
        'DCS MODULE: MB339
        ModuleNAME = "DCS: MB-339A/PAN"
        ' This module has a single chart version with no Edge or legacy switch, so the comparison
        ' always uses VERSIONS_CHART_JETS_DCS_MB339_VERS.
        ModuleDEV = "India Foxt Echo"
        ModuleID = " INDIAFOXTECHO_MB-339"
        ModulePDFPATH = "\Mods\Aircraft\MB-339\Docs"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mb-339/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2147490/DCS_MB339/"
        ModuleVID = "https://www.youtube.com/watch?v=hrhrhi3u11w"
        ' One date and one version, unlike the two-version layout used for the L-39 and Mirage
        ' 2000C.
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_MB339_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_MB339_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "The Aermacchi M.B.339 is a single-engine two-seat jet trainer and light attack aircraft produced by the Italian manufacturer Aermacchi, today Leonardo S.P.A.. ."
        ModuleMFG = "Aermacchi"
        ModuleRLE = "Advanced trainer aircraft / Light attack aircraft"
        ModulePRO = "230 Units"
        ModuleSRV = "Active"
        ModuleOPER = "Italian Air Force" & Environment.NewLine _
            & "Eritrean Air Force" & Environment.NewLine _
            & "United Arab Emirates Air Force" & Environment.NewLine _
            & "Multiple Operators, 1979 - Present"
        ModuleCHECKBOX = MODULES_JETS_MB339_CHECKBOX

        '+~~#[ CAMPAIGN MODULES ]+~~#

        'ENABLES THEATER OPTION FOR CAMPAIGN INSTALLS WHEN DISPLAYED MODULE HAS PLUG AND PLAY MAP
        THEATER_CAMPAIGN_MODULE = False

        '+~~#[ DCS WORLD MODULE BOX-ART ]+~~#

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/a77/gbe222z8uw7koqm7cocp3a2oflp20zvy/dcs-world-mb-339.jpg"

        '+~~#[ DCS WORLD MODULE ICON SELECT ]+~~#
        'DISPLAY AND ASSIGN MODULE ICON IMAGE
        Try

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' The icon sits under Skins rather than Theme as in the L-39 path. A wrong folder
                ' is not reported; it just falls back to the default icon.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MB-339\Skins\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using

                'Older Version
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            'Default ED ICON DO NOT CHANGE
            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        '+~~#[ MODULE INSTALL CHECK ]+~~#
        'If MODULE IS INSTALLED DISPLAY UNINSTALL BUTTON AND INSTALLED ICON
        If MODULES_JETS_MB339_BUTTON_MAIN.Text.Contains("• INSTALLED") Then

            ' Same marker rule as the L-39: the bullet prefix keeps "• NOT INSTALLED" from
            ' matching here.
            ModuleINT = "INSTALLED"

            'If MODULE IS NOT INSTALLED DISPLAY INSTALL BUTTON AND NOT INSTALLED ICON
        ElseIf MODULES_JETS_MB339_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

                'Older Version
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

            End If

        End If

        '+~~#[ DISPLAY MODULE INFO PANEL ]+~~#
        'VIEW MODULE'S INFO AND OPTIONS IF MOUSE BUTTON IS RIGHT CLICK
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' Same gate as the icon: install and uninstall are offered only when the chart
                ' version is at or below BUILD.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

                'Older Version
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            'DISPLAY LOG INFO
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_MB339_BUTTON_MAIN, New Point(10, 20))

        End If

        '+~~#[ DISPLAY MODULE INFO PANEL ]+~~#
        'VIEW MODULE'S INFO AND OPTIONS IF MOUSE BUTTON IS LEFT CLICK
        If MODULES_JETS_MB339_BUTTON_MAIN.Focused = True Then

            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then

                ' Opens on a left press of the main button only; the other buttons never reach
                ' this call.
                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        '+~~#[ INSTALL MODULE FUNCTION ]+~~#
        'INSTALL MODULE IF BY DCS GUI UTILITY
        If MODULES_JETS_MB339_BUTTON_INSTALL.Focused = True Then

            ' MODULE_INSTALL reads the MB-339 fields set at the top of this handler.
            MODULE_INSTALL()

            '+~~#[ UNINSTALL MODULE FUNCTION ]+~~#
            'UNINSTALL MODULE IF BY DCS GUI UTILITY
        ElseIf MODULES_JETS_MB339_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

            '+~~#[ DISPLAY MODULE MANUAL IF AVAILABLE ]+~~#
            'VIEW MODULE'S MANUAL IF INSTALLED OR NOT INSTALLED
        ElseIf MODULES_JETS_MB339_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

            '+~~#[ VIEW MODULE'S ONLINE STORE PAGE ]+~~#
            'VIEW MODULE'S ONLINE STORE PAGE IF AVAILABLE
        ElseIf MODULES_JETS_MB339_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

            '+~~#[ VIEW MODULE'S ONLINE STORE PAGE ]+~~#
            'VIEW MODULE'S ONLINE STORE PAGE IF AVAILABLE
        ElseIf MODULES_JETS_MB339_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub


    '~~[ UI MODULE FUNCTION: MODULES_JETS_MIRAGEF1_CHECKBOX_CheckedChanged ]
    Private Sub MODULES_JETS_MIRAGEF1_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_MIRAGEF1_CHECKBOX.CheckedChanged

        '+~~#[ CHECKS IF OBJECT IS SELECTED ]+~~#

        'THE RESULT WILL CHANGE THE BORDER COLOR WHEN SELECTED OR UNSELECTED
        If MODULES_JETS_MIRAGEF1_CHECKBOX.Checked Then

            MODULES_JETS_MIRAGEF1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf Not MODULES_JETS_MIRAGEF1_CHECKBOX.Checked Then

            MODULES_JETS_MIRAGEF1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub


    '~~[ UI MODULE FUNCTION: MODULES_JETS_MIRAGEF1_MODULE_INFO ]
    Private Sub MODULES_JETS_MIRAGEF1_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_MIRAGEF1_BUTTON_STEAM.Click, MODULES_JETS_MIRAGEF1_BUTTON_SHOP.Click, MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.Click, MODULES_JETS_MIRAGEF1_BUTTON_MAIN.MouseDown, MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.Click, MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.Click

        '+~~#[ DCS WORLD MODULE VERSION ]+~~#
        Dim SELECTED_MODULE_VERSION As Version = New Version(BUILD)
        'DCS: Mirage F.1
        Dim SELECTED_MODULE_VERSION_DISPLAY As Version = New Version(VERSIONS_CHART_JETS_DCS_MF1CE_VERS)

        '+~~#[ VERSIONS CHART CHECK ]+~~#

        'COMPARES BUILD VERSION WITH VERSION NUMBER SELECTED AND CHECKS IF MODULE IS AVAILABLE IN BUILD
        Dim VERSIONS_CHART_VERSION_COMPARISON As Integer = SELECTED_MODULE_VERSION_DISPLAY.CompareTo(SELECTED_MODULE_VERSION)

        'ASSIGNING MODULE INFO VARIABLES
        'DCS MODULE: Mirage F.1
        ModuleNAME = "DCS: Mirage F.1"
        ' Single chart version, as with the MB-339; no legacy branch applies.
        ModuleDEV = "Aerges"
        ModuleID = " AERGES_MIRAGE-F1"
        ModulePDFPATH = "\Mods\Aircraft\Mirage-F1\Docs"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mirage/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2071330/DCS_Mirage_F1/"
        ModuleVID = "https://www.youtube.com/watch?v=AsDu6EmCW3k"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_MF1CE_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_MF1CE_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "The Mirage F1 is a third-generation air superiority fighter and attack aircraft, designed and built in France. It has been exported to around a dozen countries, entering combat in many of them. More than 720 units have been manufactured between 1966 and 1992."
        ModuleMFG = "Dassault Aviation"
        ModuleRLE = "Fighter"
        ModulePRO = "726 Units"
        ' Free text shown as is; it is not one of a fixed set of values.
        ModuleSRV = "Limited"
        ModuleOPER = "French Air Force (Primary / Retired)" & Environment.NewLine _
            & "Iraqi Air Force (Retired)" & Environment.NewLine _
            & "Hellenic Air Force (Retired)" & Environment.NewLine _
            & "Spanish Air Force (Retired)" & Environment.NewLine _
            & "Multiple Operators, 1973 - Present"
        ModuleCHECKBOX = MODULES_JETS_MIRAGEF1_CHECKBOX

        '+~~#[ CAMPAIGN MODULES ]+~~#

        'ENABLES THEATER OPTION FOR CAMPAIGN INSTALLS WHEN DISPLAYED MODULE HAS PLUG AND PLAY MAP
        THEATER_CAMPAIGN_MODULE = False

        '+~~#[ DCS WORLD MODULE BOX-ART ]+~~#

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/6a7/fkvnzm1z9ippdd4t68bbnypff4tmti7s/dcs-world-mirage-f1.jpg"

        '+~~#[ DCS WORLD MODULE ICON SELECT ]+~~#
        'DISPLAY AND ASSIGN MODULE ICON IMAGE
        Try

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' The icon comes from the first numbered skin folder. If that folder is absent,
                ' the Catch supplies the default icon.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Mirage-F1\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using

                'Older Version
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            'Default ED ICON DO NOT CHANGE
            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        '+~~#[ MODULE INSTALL CHECK ]+~~#
        'If MODULE IS INSTALLED DISPLAY UNINSTALL BUTTON AND INSTALLED ICON
        If MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Text.Contains("• INSTALLED") Then

            ' Same marker rule as above. If neither marker matches, the previous module's
            ' ModuleINT remains.
            ModuleINT = "INSTALLED"

            'If MODULE IS NOT INSTALLED DISPLAY INSTALL BUTTON AND NOT INSTALLED ICON
        ElseIf MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

                'Older Version
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

            End If

        End If

        '+~~#[ DISPLAY MODULE INFO PANEL ]+~~#
        'VIEW MODULE'S INFO AND OPTIONS IF MOUSE BUTTON IS RIGHT CLICK
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' Enabled only when VERSIONS_CHART_JETS_DCS_MF1CE_VERS is at or below BUILD.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

                'Older Version
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            'DISPLAY LOG INFO
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_MIRAGEF1_BUTTON_MAIN, New Point(10, 20))

        End If

        '+~~#[ DISPLAY MODULE INFO PANEL ]+~~#
        'VIEW MODULE'S INFO AND OPTIONS IF MOUSE BUTTON IS LEFT CLICK
        If MODULES_JETS_MIRAGEF1_BUTTON_MAIN.Focused = True Then

            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then

                ' Runs after the fields above, so the panel shows the Mirage F.1 data.
                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        '+~~#[ INSTALL MODULE FUNCTION ]+~~#
        'INSTALL MODULE IF BY DCS GUI UTILITY
        If MODULES_JETS_MIRAGEF1_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

            '+~~#[ UNINSTALL MODULE FUNCTION ]+~~#
            'UNINSTALL MODULE IF BY DCS GUI UTILITY
        ElseIf MODULES_JETS_MIRAGEF1_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

            '+~~#[ DISPLAY MODULE MANUAL IF AVAILABLE ]+~~#
            'VIEW MODULE'S MANUAL IF INSTALLED OR NOT INSTALLED
        ElseIf MODULES_JETS_MIRAGEF1_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

            '+~~#[ VIEW MODULE'S ONLINE STORE PAGE ]+~~#
            'VIEW MODULE'S ONLINE STORE PAGE IF AVAILABLE
        ElseIf MODULES_JETS_MIRAGEF1_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

            '+~~#[ VIEW MODULE'S ONLINE STORE PAGE ]+~~#
            'VIEW MODULE'S ONLINE STORE PAGE IF AVAILABLE
        ElseIf MODULES_JETS_MIRAGEF1_BUTTON_STEAM.Focused = True Then

            MODULE_STEAM_STORE()

        End If

    End Sub


    '~~[ UI MODULE FUNCTION: MODULES_JETS_MIRAGE2000_CHECKBOX_CheckedChanged ]
    Private Sub MODULES_JETS_MIRAGE2000_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_MIRAGE2000_CHECKBOX.CheckedChanged

        '+~~#[ CHECKS IF OBJECT IS SELECTED ]+~~#

        'THE RESULT WILL CHANGE THE BORDER COLOR WHEN SELECTED OR UNSELECTED
        If MODULES_JETS_MIRAGE2000_CHECKBOX.Checked Then

            MODULES_JETS_MIRAGE2000_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

        ElseIf Not MODULES_JETS_MIRAGE2000_CHECKBOX.Checked Then

            MODULES_JETS_MIRAGE2000_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub


    '~~[ UI MODULE FUNCTION: MODULES_JETS_MIRAGE2000_MODULE_INFO ]
    Private Sub MODULES_JETS_MIRAGE2000_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_MIRAGE2000_BUTTON_STEAM.Click, MODULES_JETS_MIRAGE2000_BUTTON_SHOP.Click, MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.Click, MODULES_JETS_MIRAGE2000_BUTTON_MAIN.MouseDown, MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.Click, MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.Click

        '+~~#[ DCS WORLD MODULE VERSION ]+~~#
        Dim SELECTED_MODULE_VERSION As Version = New Version(BUILD)
        'DCS: Mirage 2000C
        Dim SELECTED_MODULE_VERSION_DISPLAY As Version = New Version(VERSIONS_CHART_JETS_DCS_M2K_20_VERS)

        'Conditional for DCS WORLD TYPE
        If DCS_WORLD_EDGE4_VERSION = False Then

            'DCS: Mirage 2000C
            SELECTED_MODULE_VERSION_DISPLAY = New Version(VERSIONS_CHART_JETS_DCS_M2K_15_VERS)

        End If

        '+~~#[ VERSIONS CHART CHECK ]+~~#

        'COMPARES BUILD VERSION WITH VERSION NUMBER SELECTED AND CHECKS IF MODULE IS AVAILABLE IN BUILD
        Dim VERSIONS_CHART_VERSION_COMPARISON As Integer = SELECTED_MODULE_VERSION_DISPLAY.CompareTo(SELECTED_MODULE_VERSION)

        'ASSIGNING MODULE INFO VARIABLES
        'DCS MODULE: Mirage 2000C
        ModuleNAME = "DCS: Mirage 2000C"
        ' Like the L-39, this module has 1.5 and 2.0+ chart versions. The one compared is chosen
        ' by DCS_WORLD_EDGE4_VERSION above.
        ModuleDEV = "RazBAM Sims"
        ModuleID = " RAZBAM_M-2000C"
        ModulePDFPATH = "\Mods\Aircraft\M-2000C\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/m2000c/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411892/DCS_M2000C/"
        ModuleVID = "https://www.youtube.com/watch?v=o1SFiDa-4a0"
        ' Lists both versions regardless of which one the comparison used.
        ModuleREL = "Release Date(s): Version 1.5: " & VERSIONS_CHART_JETS_DCS_M2K_15_DATE & " / Version 2.0+: " & VERSIONS_CHART_JETS_DCS_M2K_20_DATE & " | Version(s): " & VERSIONS_CHART_JETS_DCS_M2K_15_VERS & " / " & VERSIONS_CHART_JETS_DCS_M2K_20_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"
        ModuleSUM = "The M-2000C is a French multirole, single-engine fourth-generation jet fighter. It was designed in the late 1970s as a lightweight fighter based on previous delta winged aircraft for the French Air Force (Armee de l'Air). The M-2000 evolved into a multirole aircraft with several variants developed. Over 600 aircraft were built and it has been in service with nine nations."
        ModuleMFG = "Dassault Aviation"
        ModuleRLE = "Multirole Fighter"
        ModulePRO = "161 Units"
        ModuleSRV = "Active"
        ' A single operator line, so there is no summary line as in the other modules.
        ModuleOPER = "French Air Force, 1984 - Present"
        ModuleCHECKBOX = MODULES_JETS_MIRAGE2000_CHECKBOX

        '+~~#[ CAMPAIGN MODULES ]+~~#

        'ENABLES THEATER OPTION FOR CAMPAIGN INSTALLS WHEN DISPLAYED MODULE HAS PLUG AND PLAY MAP
        THEATER_CAMPAIGN_MODULE = False

        '+~~#[ DCS WORLD MODULE BOX-ART ]+~~#

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/0bf/DCS_M-2000_cover_700x1000_v3.jpg"

        '+~~#[ DCS WORLD MODULE ICON SELECT ]+~~#
        'DISPLAY AND ASSIGN MODULE ICON IMAGE
        Try

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' Uses the Skins\1 layout, as in the Mirage F.1.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\M-2000C\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using

                'Older Version
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            'Default ED ICON DO NOT CHANGE
            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        '+~~#[ MODULE INSTALL CHECK ]+~~#
        'If MODULE IS INSTALLED DISPLAY UNINSTALL BUTTON AND INSTALLED ICON
        If MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Text.Contains("• INSTALLED") Then

            ' INSTALLED wins even when the build is older than the chart version.
            ModuleINT = "INSTALLED"

            'If MODULE IS NOT INSTALLED DISPLAY INSTALL BUTTON AND NOT INSTALLED ICON
        ElseIf MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

                'Older Version
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"

            End If

        End If

        '+~~#[ DISPLAY MODULE INFO PANEL ]+~~#
        'VIEW MODULE'S INFO AND OPTIONS IF MOUSE BUTTON IS RIGHT CLICK
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            'Current Version
            If VERSIONS_CHART_VERSION_COMPARISON <= 0 Then
                ' The menu gate repeats the same comparison used for the icon and ModuleINT, so
                ' all three agree for one click.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

                'Older Version
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            'DISPLAY LOG INFO
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to the Mirage 2000C main button at the same offset as the other
            ' modules.
            MODULE_MAIN_MENU.Show(MODULES_JETS_MIRAGE2000_BUTTON_MAIN, New Point(10, 20))

        End If

        '+~~#[ DISPLAY MODULE INFO PANEL ]+~~#
        'VIEW MODULE'S INFO AND OPTIONS IF MOUSE BUTTON IS LEFT CLICK
        If MODULES_JETS_MIRAGE2000_BUTTON_MAIN.Focused = True Then

            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then

                ' Needs both a left press and focus on the main button. A right press only shows
                ' the context menu above.
                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        '+~~#[ INSTALL MODULE FUNCTION ]+~~#
        'INSTALL MODULE IF BY DCS GUI UTILITY
        If MODULES_JETS_MIRAGE2000_BUTTON_INSTALL.Focused = True Then

            MODULE_INSTALL()

            '+~~#[ UNINSTALL MODULE FUNCTION ]+~~#
            'UNINSTALL MODULE IF BY DCS GUI UTILITY
        ElseIf MODULES_JETS_MIRAGE2000_BUTTON_UNINSTALL.Focused = True Then

            MODULE_UNINSTALL()

            '+~~#[ DISPLAY MODULE MANUAL IF AVAILABLE ]+~~#
            'VIEW MODULE'S MANUAL IF INSTALLED OR NOT INSTALLED
        ElseIf MODULES_JETS_MIRAGE2000_BUTTON_MANUALS.Focused = True Then

            MODULE_MANUAL()

            '+~~#[ VIEW MODULE'S ONLINE STORE PAGE ]+~~#
            'VIEW MODULE'S ONLINE STORE PAGE IF AVAILABLE
        ElseIf MODULES_JETS_MIRAGE2000_BUTTON_SHOP.Focused = True Then

            MODULE_ED_STORE()

            '+~~#[ VIEW MODULE'S ONLINE STORE PAGE ]+~~#
            'VIEW MODULE'S ONLINE STORE PAGE IF AVAILABLE
        ElseIf MODULES_JETS_MIRAGE2000_BUTTON_STEAM.Focused = True Then

            ' The last branch; a focused control that matches none of these does nothing further.
            MODULE_STEAM_STORE()

        End If

    End Sub


    '~~[ #REGION EVENTS: UI ]
    '==============================================================================================================================================================================================
    '##############################################################################################################################################################################################

End Class
