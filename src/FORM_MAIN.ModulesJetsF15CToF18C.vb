' Drives the module tiles for four jet aircraft and the checkbox of a fifth inside the main form.
' Each aircraft's info handler compares that module's chart version with the selected build and
' fills the form-level Module* fields with its text, links, icon, checkbox and status. It then
' opens the context menu, the info panel or one of the shared install, uninstall, manual and store
' routines. Every handler writes the same Module* fields, and within a handler all fields are set
' before any of those routines is called. The checkbox handlers only recolour the border of the
' matching main tile button.
Imports System.Data.SqlTypes
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Management
Imports System.Net.NetworkInformation
Imports MetroSet_UI.Extensions

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "AIRCRAFTS: JETS (DIGITAL)"

#Region "FLAMING CLIFFS 3 AIRCRAFT, EXPANSIONS AND SCENARIOS"
    '' -----------------------------------------------
    '' F-15C MODULE
    '' -----------------------------------------------
    Private Sub MODULES_JETS_F15C_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_F15C_BUTTON_SHOP.Click, MODULES_JETS_F15C_BUTTON_MANUALS.Click, MODULES_JETS_F15C_BUTTON_UNINSTALL.Click, MODULES_JETS_F15C_BUTTON_INSTALL.Click, MODULES_JETS_F15C_BUTTON_STEAM.Click, MODULES_JETS_F15C_BUTTON_MAIN.MouseDown
        '' SET BUILD NUMERICALS FOR AVAILABILITY COMPARISON
        Dim VER As Version = New Version(BUILD)
        ' CURRENTMOD_VER comes from the F-15C entry of the version chart and VER from the selected
        ' build. New Version throws on an empty or malformed string. These lines sit outside the
        ' Try below, so such an exception leaves the handler before any Module* field is written.
        Dim CURRENTMOD_VER As Version = New Version(VERSIONS_CHART_JETS_FCS_F15C_VERS)
        ' CompareTo checks major, minor, build and revision in that order and returns a negative,
        ' zero or positive value. VERCOMP <= 0 means the chart version is not newer than the
        ' build. For example, chart 2.9.0 against build 2.9.3 is negative, so the module counts as
        ' available, while chart 2.9.4 against build 2.9.3 is positive. A missing component ranks
        ' below zero, so chart 2.9 against build 2.9.0 is also negative.
        Dim VERCOMP As Integer = CURRENTMOD_VER.CompareTo(VER)

        ' From here on the shared Module* fields hold F-15C values until another aircraft handler
        ' overwrites them. Nothing in this handler clears them first.
        ModuleNAME = "FCS: F-15C Eagle"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " F-15C"
        ModulePDFPATH = "\Mods\Aircraft\F-15C\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/f-15c_dcs_world/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/250300/F15C_for_DCS_World/"
        ModuleVID = "https://www.youtube.com/watch?v=Dqk3ya_lPAM"
        ' The release line uses the same chart version string as VERCOMP, so the version shown and
        ' the availability decision come from one value.
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_F15C_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_F15C_VERS
        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft | Digital Era"

        ModuleSUM = "The McDonnell Douglas / Boeing F-15C Eagle is a highly maneuverable fourth-generation twin-engine all-weather tactical fighter. It has been the air superiority fighter mainstay of U.S. and NATO forces since the 1970s and will remain as such well into the 21st century." & "Air superiority is achieved through high maneuverability at a wide range of airspeeds and altitudes, as well as advanced weapons and avionics."
        ModuleMFG = "McDonnell Douglas (Now Boeing)"
        ModuleRLE = "Air Superiority Fighter"
        ModulePRO = "483 Units"
        ModuleSRV = "Active"
        ' The operators are joined with Environment.NewLine, so each one ends up on its own line
        ' of a single string.
        ModuleOPER = "United States Air Force,  1975 - Present" & Environment.NewLine &
            "Israeli Air Force,  1977 - Present" & Environment.NewLine &
            "Royal Saudi Air Force,  1981 - Present" & Environment.NewLine &
            "Japanese Air Self-Defense Force (As F-15J),  1981 - Present"

        '' --------------------------------------
        '' ALL AIRCRAFTS: AVAILABLE IN CAMPAIGN?
        '' --------------------------------------
        ModuleCHECKBOX = MODULES_JETS_F15C_CHECKBOX
        ' This shared flag is assigned on every call. Otherwise it would keep the value left by
        ' whichever module handler ran before.
        THEATER_CAMPAIGN_MODULE = False

        '' -----------------------------------
        '' ALL AIRCRAFTS: BOX ART SOURCE LINK
        '' -----------------------------------
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/a35/F-15C-DVD-cover-eng_700x1000px.jpg"

        '' ------------------------------
        '' ALL AIRCRAFTS: ICON RESOURCES
        '' ------------------------------
        '' CHECK FOR ADDITIONAL ICON RESOURCE FROM ED
        Try
            ' The build's own icon.png is read only when the chart version is not newer than the
            ' build. Otherwise the disk is not touched.
            If VERCOMP <= 0 Then
                ' IMAGE.FROMFILE THROWS IF THE FILE IS MISSING OR IS NOT A VALID IMAGE. THE LOADED
                ' IMAGE IS COPIED INTO A NEW BITMAP AND DISPOSED, SO THE FILE IS RELEASED AT ONCE.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-15C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any failure while reading the file, such as a missing icon.png in the selected
            ' build, falls back to the bundled default. This means ModuleICN is assigned on every
            ' path through this block.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        '' SET THE MODULE STATUS FOR SPECIFIC AIRCRAFT LINE
        If MODULES_JETS_F15C_BUTTON_MAIN.Text.Contains("• INSTALLED BY FC3") Then
            ' The two FC3 captions are tested before the plain "• INSTALLED" text because both of
            ' them also contain it. In the reverse order they would be reported as plain
            ' INSTALLED.
            ModuleINT = "INSTALLED BY FC3"
        ElseIf MODULES_JETS_F15C_BUTTON_MAIN.Text.Contains("• INSTALLED / DISABLED BY FC3") Then
            ModuleINT = "INSTALLED AND DISABLED BY FC3"
        ElseIf MODULES_JETS_F15C_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_F15C_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' "• NOT INSTALLED" does not contain "• INSTALLED", because "NOT " sits between the
            ' bullet and the word, so uninstalled tiles reach this branch. If the caption matches
            ' none of the four texts, ModuleINT keeps whatever value it last held.
            If VERCOMP <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '' SELECT OPTION FROM RIGHT CLICK
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' Right-press path. The trailer menu text is built from ModuleNAME, which is already
            ' set to this aircraft above.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            '' CHECK IF AVAILABLE WITH VERCOMP AND ENABLE / DISABLE AVAILABLE OPTIONS
            If VERCOMP <= 0 Then
                ' The install and uninstall menu items follow the same VERCOMP rule as the status
                ' line. Both are disabled together when the chart version is newer than the build.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                '' DISABLE INSTALL / UNINSTALL OPTIONS IF NOT AVAILABLE
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            '' WRITE MODULE MENU OPEN
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            '' SHOW MODULE MENU FOR LEFT-RIGHT CONTEXT MENU
            MODULE_MAIN_MENU.Show(MODULES_JETS_F15C_BUTTON_MAIN, New Point(10, 20))
        End If

        '' SELECT OPTION FROM INFO PANEL
        If MODULES_JETS_F15C_BUTTON_MAIN.Focused Then
            ' The info panel opens only on a left press while the main tile button has focus. The
            ' right-press branch above does not exit, so this check also runs after the menu has
            ' been shown.
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                '' CLICKED LEFT
                MODULE_INFO_PANEL_OPEN()
            Else : End If
        End If

        '' SELECT OPTION FROM BUTTON INTERFACE
        If MODULES_JETS_F15C_BUTTON_INSTALL.Focused Then
            ' One handler serves five Click events and the tile's MouseDown. It chooses the action
            ' by which button has focus, not by sender, and the ElseIf chain runs at most one
            ' routine.
            MODULE_INSTALL()
        ElseIf MODULES_JETS_F15C_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_F15C_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_F15C_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_F15C_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        Else : End If
    End Sub
    '' ---------------------------------------------------
    '' F-15E MODULE
    '' ---------------------------------------------------
    '' CHECKBOX
    Private Sub MODULES_JETS_F15E_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F15E_CHECKBOX.CheckedChanged
        ' The border is highlighted while the checkbox is checked and returns to the normal button
        ' text colour when it is cleared.
        If MODULES_JETS_F15E_CHECKBOX.Checked = True Then
            MODULES_JETS_F15E_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F15E_CHECKBOX.Checked = False Then
            MODULES_JETS_F15E_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        Else : End If
    End Sub
    ''' <summary>
    ''' Follows the same sequence as the F-15C handler, with its own chart entry, folder names and
    ''' links. It tests only two status captions.
    ''' </summary>
    Private Sub MODULES_JETS_F15E_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_F15E_BUTTON_SHOP.Click, MODULES_JETS_F15E_BUTTON_MANUALS.Click, MODULES_JETS_F15E_BUTTON_UNINSTALL.Click, MODULES_JETS_F15E_BUTTON_INSTALL.Click, MODULES_JETS_F15E_BUTTON_STEAM.Click, MODULES_JETS_F15E_BUTTON_MAIN.MouseDown
        '' SET BUILD NUMERICALS FOR AVAILABILITY COMPARISON
        Dim VER As Version = New Version(BUILD)
        Dim CURRENTMOD_VER As Version = New Version(VERSIONS_CHART_JETS_DCS_F15E_VERS)
        ' Example: an F-15E chart version of 2.8.3 against a selected build of 2.8.2 gives VERCOMP
        ' = 1. Every branch below then takes its "not available" side: default icon, "UPDATE
        ' REQUIRED" status and disabled install/uninstall menu items.
        Dim VERCOMP As Integer = CURRENTMOD_VER.CompareTo(VER)

        ModuleNAME = "DCS: F-15E Strike Eagle"
        ModuleDEV = "RazBAM Simulations"
        ' The ID keeps its leading space exactly as written.
        ModuleID = " RAZBAM_F-15E"
        ModulePDFPATH = "\Mods\Aircraft\F-15E\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/f-15e/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2316890/DCS_F15E/"
        ModuleVID = "https://www.youtube.com/watch?v=_dmLypv8jkw"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_F15E_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_F15E_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"

        ' The two sentences join with no separator, so the first literal ends in a space to keep
        ' them apart.
        ModuleSUM =
            "The F-15E is a dual-role fighter designed to perform air-to-air and air-to-ground missions. An array of avionics and electronics systems gives the F-15E the capability to fight at low altitude, day or night and in all weather. " &
            "The aircraft uses two crew members, a pilot and a weapon systems officer. Previous models of the F-15 are assigned air-to-air roles; the 'E' model is a dual-role fighter. It has the capability to fight its way to a target over long ranges, destroy enemy ground positions and fight its way out."
        ModuleMFG = "McDonnell Douglas (Now Boeing)"
        ModuleRLE = "Multirole Strike Fighter"
        ModulePRO = "525 Units"
        ModuleSRV = "Active"
        ModuleOPER = "United States Air Force,  1988 - Present" & Environment.NewLine &
            "Royal Saudi Air Force, 1997 - Present" & Environment.NewLine &
            "Israeli Air Force, 1998 - Present" & Environment.NewLine &
            "Republic of Korea Air Force, 2005 - Present"

        '' --------------------------------------
        '' ALL AIRCRAFTS: AVAILABLE IN CAMPAIGN?
        '' --------------------------------------
        ModuleCHECKBOX = MODULES_JETS_F15E_CHECKBOX
        ' Assigned on every call for the same reason as in the F-15C handler.
        THEATER_CAMPAIGN_MODULE = False

        '' -----------------------------------
        '' ALL AIRCRAFTS: BOX ART SOURCE LINK
        '' -----------------------------------
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/83c/f2119crbgllut0xmm6s269nmwrfem21a/dcs-world-f-15e.jpg"

        '' ------------------------------
        '' ALL AIRCRAFTS: ICON RESOURCES
        '' ------------------------------
        '' CHECK FOR ADDITIONAL ICON RESOURCE FROM ED
        Try
            If VERCOMP <= 0 Then
                ' Looks in the F-15E skin folder of the selected build. The copy into a new Bitmap
                ' lets the file be released when Using ends.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-15E\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' A read failure falls back to the default icon, just as when VERCOMP is positive.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        '' SET THE MODULE STATUS FOR SPECIFIC AIRCRAFT LINE
        If MODULES_JETS_F15E_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' Only "• INSTALLED" and "• NOT INSTALLED" are tested here. A caption containing any
            ' FC3 text would therefore match this first branch and be reported as INSTALLED.
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_F15E_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' Same availability split as the F-15C: zero or negative VERCOMP means the build is at
            ' least the chart version.
            If VERCOMP <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '' SELECT OPTION FROM RIGHT CLICK
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' The menu item texts are rewritten on each right press. The shared MODULE_MAIN_MENU
            ' otherwise still shows the previous aircraft's trailer name.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            '' CHECK IF AVAILABLE WITH VERCOMP AND ENABLE / DISABLE AVAILABLE OPTIONS
            If VERCOMP <= 0 Then
                ' The enabled state of both menu items is set on every right press, so a state
                ' left by another aircraft does not carry over.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                '' DISABLE INSTALL / UNINSTALL OPTIONS IF NOT AVAILABLE
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            '' WRITE MODULE MENU OPEN
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            '' SHOW MODULE MENU FOR LEFT-RIGHT CONTEXT MENU
            MODULE_MAIN_MENU.Show(MODULES_JETS_F15E_BUTTON_MAIN, New Point(10, 20))
        End If

        '' SELECT OPTION FROM INFO PANEL
        If MODULES_JETS_F15E_BUTTON_MAIN.Focused Then
            ' A left press opens the info panel only after all Module* fields above have been set
            ' for this aircraft.
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                '' CLICKED LEFT
                MODULE_INFO_PANEL_OPEN()
            Else : End If
        End If

        '' SELECT OPTION FROM BUTTON INTERFACE
        If MODULES_JETS_F15E_BUTTON_INSTALL.Focused Then
            ' Shared routines are called with no arguments, so the Module* fields set above are
            ' the only per-aircraft data this handler gives them.
            MODULE_INSTALL()
        ElseIf MODULES_JETS_F15E_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_F15E_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_F15E_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_F15E_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        Else : End If
    End Sub '' MODULE INFO MODULES-JETS-DIGITAL-F15E

    '' -----------------------------------------------
    '' F-16C MODULE
    '' -----------------------------------------------
    '' CHECKBOX
    Private Sub MODULES_JETS_F16C_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F16C_CHECKBOX.CheckedChanged
        If MODULES_JETS_F16C_CHECKBOX.Checked = True Then
            MODULES_JETS_F16C_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F16C_CHECKBOX.Checked = False Then
            MODULES_JETS_F16C_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        Else : End If
    End Sub
    ''' <summary>
    ''' Same sequence as the other aircraft handlers, driven by the F16CM chart entry while the
    ''' folders use F-16C.
    ''' </summary>
    Private Sub MODULES_JETS_F16C_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_F16C_BUTTON_SHOP.Click, MODULES_JETS_F16C_BUTTON_MANUALS.Click, MODULES_JETS_F16C_BUTTON_UNINSTALL.Click, MODULES_JETS_F16C_BUTTON_INSTALL.Click, MODULES_JETS_F16C_BUTTON_STEAM.Click, MODULES_JETS_F16C_BUTTON_MAIN.MouseDown
        '' SET BUILD NUMERICALS FOR AVAILABILITY COMPARISON
        Dim VER As Version = New Version(BUILD)
        ' The chart field is named F16CM while ModuleID and both folder paths use F-16C. These are
        ' separate strings and have to be kept in step by hand.
        Dim CURRENTMOD_VER As Version = New Version(VERSIONS_CHART_JETS_DCS_F16CM_VERS)
        ' Example: chart 2.7.0 against build 2.7.0 gives VERCOMP = 0, which counts as available
        ' everywhere below.
        Dim VERCOMP As Integer = CURRENTMOD_VER.CompareTo(VER)

        ModuleNAME = "DCS: F-16CM Viper"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " F-16C"
        ModulePDFPATH = "\Mods\Aircraft\F-16C\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/viper/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1090850/DCS_F16C_Viper/"
        ModuleVID = "https://www.youtube.com/watch?v=DXZsi7CTpys"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_F16CM_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_F16CM_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"

        ' Two literals joined with &. The first ends in a space so the sentences stay separate.
        ModuleSUM = "The F-16C Viper is a single-engine, supersonic, multi-role fighter that is flown by the United States and many other countries. Over 4,600 Vipers have been built, making it one of the most successful fighter aircraft in history. " &
            "The Viper is equally capable at downing aircraft as it is attacking ground targets. It is equipped with a large suite of sensors that include radar, target pod, and a helmet mounted sight; and its’ weapons include an internal 20mm cannon, unguided bombs and rockets, laser- and GPS-guided bombs, air-to-surface missiles of all sorts, and both radar- and infrared-guided air-to-air missiles."
        ModuleMFG = "Lockheed Martin (Formerly General Dynamics)"
        ModuleRLE = "Multirole Air Superiority Fighter"
        ModulePRO = "4,500+ Units"
        ModuleSRV = "Active"
        ' Only two operator lines, again joined with Environment.NewLine.
        ModuleOPER = "United States Air Force,  1984 - Present" & Environment.NewLine &
            "Multiple Allied Operators, 1990 - Present"

        '' --------------------------------------
        '' ALL AIRCRAFTS: AVAILABLE IN CAMPAIGN?
        '' --------------------------------------
        ModuleCHECKBOX = MODULES_JETS_F16C_CHECKBOX
        ' Assigned on every call for the same reason as above.
        THEATER_CAMPAIGN_MODULE = False

        '' -----------------------------------
        '' ALL AIRCRAFTS: BOX ART SOURCE LINK
        '' -----------------------------------
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/c3a/DCS_F-16C_700x1000_v3-1.jpg"

        '' ------------------------------
        '' ALL AIRCRAFTS: ICON RESOURCES
        '' ------------------------------
        '' CHECK FOR ADDITIONAL ICON RESOURCE FROM ED
        Try
            If VERCOMP <= 0 Then
                ' The path follows the same DemoMods\aircraft\<folder>\Skins\1 pattern, with F-16C
                ' as the folder.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-16C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any exception from the file read leaves the default icon in place of the build's
            ' icon.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        '' SET THE MODULE STATUS FOR SPECIFIC AIRCRAFT LINE
        If MODULES_JETS_F16C_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' Plain INSTALLED check only. There is no FC3 distinction for this tile.
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_F16C_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERCOMP <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '' SELECT OPTION FROM RIGHT CLICK
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' The trailer text always names the aircraft set in ModuleNAME a few lines above.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            '' CHECK IF AVAILABLE WITH VERCOMP AND ENABLE / DISABLE AVAILABLE OPTIONS
            If VERCOMP <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                '' DISABLE INSTALL / UNINSTALL OPTIONS IF NOT AVAILABLE
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            '' WRITE MODULE MENU OPEN
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            '' SHOW MODULE MENU FOR LEFT-RIGHT CONTEXT MENU
            MODULE_MAIN_MENU.Show(MODULES_JETS_F16C_BUTTON_MAIN, New Point(10, 20))
        End If

        '' SELECT OPTION FROM INFO PANEL
        If MODULES_JETS_F16C_BUTTON_MAIN.Focused Then
            ' Focus on the main button together with a left press is what opens the panel. A right
            ' press only shows the menu.
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                '' CLICKED LEFT
                MODULE_INFO_PANEL_OPEN()
            Else : End If
        End If

        '' SELECT OPTION FROM BUTTON INTERFACE
        If MODULES_JETS_F16C_BUTTON_INSTALL.Focused Then
            ' At most one of these runs, and none runs when focus is on the main tile button.
            MODULE_INSTALL()
        ElseIf MODULES_JETS_F16C_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_F16C_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_F16C_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_F16C_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        Else : End If
    End Sub '' MODULE INFO MODULES-JETS-DIGITAL-F16C

    '' -----------------------------------------------
    '' F/A-18C MODULE
    '' -----------------------------------------------
    '' CHECKBOX
    Private Sub MODULES_JETS_F18C_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F18C_CHECKBOX.CheckedChanged
        If MODULES_JETS_F18C_CHECKBOX.Checked = True Then
            MODULES_JETS_F18C_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F18C_CHECKBOX.Checked = False Then
            MODULES_JETS_F18C_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        Else : End If
    End Sub
    ''' <summary>
    ''' Same sequence as the other handlers, for the FA18C chart entry and the FA-18C folders.
    ''' </summary>
    Private Sub MODULES_JETS_F18C_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_F18C_BUTTON_SHOP.Click, MODULES_JETS_F18C_BUTTON_MANUALS.Click, MODULES_JETS_F18C_BUTTON_UNINSTALL.Click, MODULES_JETS_F18C_BUTTON_INSTALL.Click, MODULES_JETS_F18C_BUTTON_STEAM.Click, MODULES_JETS_F18C_BUTTON_MAIN.MouseDown
        '' SET BUILD NUMERICALS FOR AVAILABILITY COMPARISON
        Dim VER As Version = New Version(BUILD)
        ' Example: chart 2.5.6 against build 2.9.0 differs at the minor number (5 < 9), so VERCOMP
        ' is negative and the module counts as available.
        Dim CURRENTMOD_VER As Version = New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim VERCOMP As Integer = CURRENTMOD_VER.CompareTo(VER)

        ModuleNAME = "DCS: F/A-18C Hornet"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " FA-18C"
        ModulePDFPATH = "\Mods\Aircraft\FA-18C\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/hornet/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411950/DCS_FA18C_Hornet/"
        ModuleVID = "https://www.youtube.com/watch?v=I3fm4HwVdE8"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_FA18C_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_FA18C_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Digital Era"

        ' Three literals are concatenated. The first two end in a space so the words do not run
        ' together.
        ModuleSUM = "The F/A-18C is a true multi-role fighter that can switch from attacking surface targets to engaging air targets with the press of a button. Equally at home on an aircraft carrier or airfield, the F/A-18C is equipped with " &
            "a large suite of sensors that include radar, target pod, and a helmet mounted sight. In addition to its internal 20mm cannon, the F/A-18C can be armed with large assortment of unguided bombs and rockets, laser- and -GPS-guided bombs, " &
            "air-to-surface missiles of all sorts, and both radar- and infrared-guided air-to-air missiles."
        ModuleMFG = "McDonnell Douglas (Now Boeing)"
        ModuleRLE = "Carrier Borne Multirole Fighter"
        ModulePRO = "1,500+ Units"
        ModuleSRV = "Active"
        ' Six operator lines built with Environment.NewLine between them.
        ModuleOPER = "United States Navy,  1989 - 2021 (Primary / Retired)" & Environment.NewLine &
            "Royal Australian Air Force, 199x - 2021 (Retired)" & Environment.NewLine &
            "United States Marine Corps., 1989 - Present" & Environment.NewLine &
            "Spanish Air and Space Force, 199x - Present" & Environment.NewLine &
            "Finnish Air Force, 199x - Present" & Environment.NewLine &
            "Kuwait Air Force, 199x - Present"

        '' --------------------------------------
        '' ALL AIRCRAFTS: AVAILABLE IN CAMPAIGN?
        '' --------------------------------------
        ModuleCHECKBOX = MODULES_JETS_F18C_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False

        '' -----------------------------------
        '' ALL AIRCRAFTS: BOX ART SOURCE LINK
        '' -----------------------------------
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/791/3if0qn6wnvqrrsfxbzfixnp6alezzsaw/F18_New_Eshop_cover_700x1000.png"

        '' ------------------------------
        '' ALL AIRCRAFTS: ICON RESOURCES
        '' ------------------------------
        '' CHECK FOR ADDITIONAL ICON RESOURCE FROM ED
        Try
            If VERCOMP <= 0 Then
                ' The folder name FA-18C here matches ModuleID and ModulePDFPATH above.
                Using ICN_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICN_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        '' SET THE MODULE STATUS FOR SPECIFIC AIRCRAFT LINE
        If MODULES_JETS_F18C_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' As with the F-15E and F-16C, only two captions are distinguished.
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_F18C_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VERCOMP <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '' SELECT OPTION FROM RIGHT CLICK
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' The menu text and item states are written for this aircraft before the menu is shown
            ' under the main tile button at offset (10, 20).
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            '' CHECK IF AVAILABLE WITH VERCOMP AND ENABLE / DISABLE AVAILABLE OPTIONS
            If VERCOMP <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                '' DISABLE INSTALL / UNINSTALL OPTIONS IF NOT AVAILABLE
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            '' WRITE MODULE MENU OPEN
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            '' SHOW MODULE MENU FOR LEFT-RIGHT CONTEXT MENU
            MODULE_MAIN_MENU.Show(MODULES_JETS_F18C_BUTTON_MAIN, New Point(10, 20))
        End If

        '' SELECT OPTION FROM INFO PANEL
        If MODULES_JETS_F18C_BUTTON_MAIN.Focused Then
            ' The left-press check sits inside the focus check, so the panel never opens from the
            ' five smaller buttons.
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                '' CLICKED LEFT
                MODULE_INFO_PANEL_OPEN()
            Else : End If
        End If

        '' SELECT OPTION FROM BUTTON INTERFACE
        If MODULES_JETS_F18C_BUTTON_INSTALL.Focused Then
            ' The chain is evaluated after the right-press and info-panel blocks, so a single
            ' event can both show the menu and reach this dispatch.
            MODULE_INSTALL()
        ElseIf MODULES_JETS_F18C_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_F18C_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_F18C_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_F18C_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        Else : End If
    End Sub '' MODULE INFO MODULES-JETS-DIGITAL-FA18C


    '' -----------------------------------------------
    '' F-4E MODULE
    '' -----------------------------------------------
    Private Sub MODULES_JETS_F4E_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F4E_CHECKBOX.CheckedChanged
        ' Only the checkbox colouring for this aircraft appears in this file. It follows the same
        ' rule as the other checkbox handlers.
        If MODULES_JETS_F4E_CHECKBOX.Checked = True Then
            MODULES_JETS_F4E_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F4E_CHECKBOX.Checked = False Then
            MODULES_JETS_F4E_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        Else : End If
    End Sub

#End Region

#End Region

End Class
