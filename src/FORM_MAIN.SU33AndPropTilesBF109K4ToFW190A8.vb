' Each aircraft tile on the main form has a handler that loads that module's descriptive data into
' form-level Module fields, decides whether the module is usable by comparing its chart version
' with the local build, and then routes the event to a shared action. A right mouse button on the
' main tile opens the shared module context menu, a left button on the focused main tile opens the
' info panel, and a focused install, uninstall, manuals, shop or Steam sub-button runs the
' matching routine. Those dispatch routines take no arguments, so every Module field is assigned
' before they are called, and each event from any tile overwrites the values left by the previous
' one. Separate CheckedChanged handlers recolor a tile's border to show whether its checkbox is
' ticked.
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.Win32
Imports MetroSet_UI.Forms
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json
Imports Formatting = Newtonsoft.Json.Formatting
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Management
Imports DCS_Updater_GUI_Utility.CODE_PROFILE_CREATE_NEW

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    '###############################################################
    '[FORM]: MAIN CORE APPLICATION WINDOW
    '[FILE]: MAIN.UI
    '[DECL]: SUBS & FUNCTIONS FOR CORE USER-INTERFACE AND ITS OBJECTS
    '###############################################################

    Private Sub MODULES_JETS_SU33_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_JETS_SU33_BUTTON_STEAM.Click, MODULES_JETS_SU33_BUTTON_SHOP.Click, MODULES_JETS_SU33_BUTTON_MAIN.MouseDown, MODULES_JETS_SU33_BUTTON_UNINSTALL.Click, MODULES_JETS_SU33_BUTTON_MANUALS.Click, MODULES_JETS_SU33_BUTTON_INSTALL.Click
        ' Both Version objects are built outside the Try, so a BUILD or chart string that Version
        ' cannot parse raises an exception out of this handler before any Module field is
        ' assigned.
        Dim LOCAL_VERSION As New Version(BUILD)
        Dim UPDATE_VERSION As New Version(VERSIONS_CHART_JETS_FCS_SU33_20_VERS)
        ' The 2.0 chart version is the default, and when DCS_WORLD_EDGE4_VERSION is False the 1.5
        ' chart version replaces it, so the comparison below uses the branch that matches the
        ' selected install.
        If DCS_WORLD_EDGE4_VERSION = False Then
            UPDATE_VERSION = New Version(VERSIONS_CHART_JETS_FCS_SU33_15_VERS)
        End If
        Dim COMPARE_VERS As Integer = UPDATE_VERSION.CompareTo(LOCAL_VERSION)

        ' These form-level fields are reassigned on every event from this tile and keep this
        ' aircraft's data until another tile's handler runs. All of them are set before the
        ' dispatch calls at the end of the handler.
        ModuleNAME = "FCS: SU-33 Flanker D"
        ModuleDEV = "Eagle Dynamics"
        ' The leading space is part of the stored value, as in the other tiles' ModuleID values,
        ' so keep it when editing.
        ModuleID = " SU-33"
        ModulePDFPATH = "\Mods\Aircraft\Su-33\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/su-33_dcs_world/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/726690/Su33_for_DCS_World/"
        ModuleVID = "https://www.youtube.com/watch?v=ztYVeNt5wXs"
        ' The release text lists both the 1.5 and the 2.0 date and version, whichever branch was
        ' used in the comparison above.
        ModuleREL = "Release Date(s): Version 1.5: " & VERSIONS_CHART_JETS_FCS_SU33_15_DATE & " / Version 2.0+: " & VERSIONS_CHART_JETS_FCS_SU33_20_DATE & " | Version(s): " & VERSIONS_CHART_JETS_FCS_SU33_15_VERS & " / " & VERSIONS_CHART_JETS_FCS_SU33_20_VERS
        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft | Digital Era"
        ModuleSUM = "The Su-33 is an all-weather fighter that has been the backbone of Russian aircraft carrier aviation since the late 1990s. Based on the powerful Su-27 'Flanker', the Su-33 is a navalized version suited for operations aboard the Admiral Kuznetsov aircraft carrier. Changes to the fighter include strengthened landing gear, folding wings, more powerful engines, and the very visible canards."
        ModuleMFG = "Sukhoi"
        ModuleRLE = "Carrier Based Air Superiority Fighter"
        ModulePRO = "22 Units"
        ModuleSRV = "Active"
        ModuleOPER = "Russian Naval Aviation, 1998 - Present"
        ' Stores a reference to this tile's checkbox control itself, not its checked state.
        ModuleCHECKBOX = MODULES_JETS_SU33_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/cbe/DCS-Su-33_700x1000_v1.jpg"
        ' Only the icon load is guarded. A missing or unreadable icon file lands in the Catch and
        ' falls back to the bundled default icon.
        Try
            If COMPARE_VERS <= 0 Then
                ' Image.FromFile keeps the file locked while the image is alive. Copying it into a
                ' new Bitmap and disposing the original through Using releases the file, while
                ' ModuleICN keeps the pixels.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Su-33\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ' When an update is required the install folder is not read at all, and the
                ' default icon is shown.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' Order matters here: "• INSTALLED" is a substring of both FC3 markers, so the FC3 checks
        ' must come first or FC3 tiles would be reported as plain INSTALLED. "• NOT INSTALLED"
        ' does not contain "• INSTALLED", because NOT sits between the bullet and the word. If the
        ' tile text has none of these markers, ModuleINT keeps whatever the previous handler
        ' wrote.
        If MODULES_JETS_SU33_BUTTON_MAIN.Text.Contains("• INSTALLED BY FC3") Then
            ModuleINT = "INSTALLED BY FC3"
        ElseIf MODULES_JETS_SU33_BUTTON_MAIN.Text.Contains("• INSTALLED / DISABLED BY FC3") Then
            ModuleINT = "INSTALLED AND DISABLED BY FC3"
        ElseIf MODULES_JETS_SU33_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_SU33_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' A tile that is not installed is offered for download only when the version check
            ' passed. Otherwise the status tells the user that an update comes first.
            If COMPARE_VERS <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The context menu is one object shared by every tile, so its trailer caption and the
        ' install and uninstall entries are reset here for this aircraft before it is shown at
        ' offset (10, 20) inside the main tile.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' The menu entries follow the same version rule as the status text: they are disabled
            ' whenever the chart version is newer than the build.
            If COMPARE_VERS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log entry uses the ModuleNAME assigned above, so it names this aircraft.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_SU33_BUTTON_MAIN, New Point(10, 20))

        End If
        ' The info panel opens only for a left button while the main tile holds focus. A right
        ' button shows the menu but does not open the panel.
        If MODULES_JETS_SU33_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If

        End If
        ' The sub-button action is chosen by focus, not by sender. The checks run in this order,
        ' only the first focused button acts, and when none of them has focus nothing runs.
        If MODULES_JETS_SU33_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_JETS_SU33_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_JETS_SU33_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_SU33_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_SU33_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Switches the tile border to the theme highlight color when the box is checked and back to
    ''' the button text color when it is cleared. The two branches cover both Boolean states.
    ''' </summary>
    Private Sub MODULES_PROPELLER_BF109K4_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_PROPELLER_BF109K4_CHECKBOX.CheckedChanged
        If MODULES_PROPELLER_BF109K4_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_BF109K4_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_PROPELLER_BF109K4_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_BF109K4_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as the SU-33 handler, but uses one chart version for every install and
    ''' knows only the INSTALLED and NOT INSTALLED states, with no FC3 markers.
    ''' </summary>
    Private Sub MODULES_PROPELLER_BF109K4_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_PROPELLER_BF109K4_BUTTON_STEAM.Click, MODULES_PROPELLER_BF109K4_BUTTON_SHOP.Click, MODULES_PROPELLER_BF109K4_BUTTON_MAIN.MouseDown, MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.Click, MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.Click, MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.Click
        Dim LOCAL_VERSION As New Version(BUILD)
        ' There is no DCS_WORLD_EDGE4_VERSION switch here: this single chart version is compared
        ' with the build whichever install is selected.
        Dim UPDATE_VERSION As New Version(VERSIONS_CHART_PROPELLER_DCS_BF109_VERS)
        Dim COMPARE_VERS As Integer = UPDATE_VERSION.CompareTo(LOCAL_VERSION)

        ModuleNAME = "DCS: BF-109K4 Kurfürst"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " BF-109K4"
        ModulePDFPATH = "\Mods\Aircraft\Bf-109K-4\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/kurfurst/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316960/DCS_Bf_109_K4_Kurfrst/"
        ModuleVID = "https://www.youtube.com/watch?v=qkASwfBZa4g"
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_BF109_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_BF109_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "Bf 109 is one of the most well-known fighters of WWII. Powerful and deadly, the last production model of the only single-engined German fighter to see service throughout World War II, the Bf 109 K-4 provides an exhilarating combat experience to its drivers, and a worthy challenge to all fans of DCS: P-51D Mustang. Get inspired on control of a powerful, propeller-driven, piston engine combat aircraft."
        ModuleMFG = "Messerschmitt AG"
        ModuleRLE = "Fighter"
        ModulePRO = "32,000+ Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1937 - 1945"
        ModuleCHECKBOX = MODULES_PROPELLER_BF109K4_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/b52/Bf-109-DVD-cover_700x1000px.jpg"

        Try

            If COMPARE_VERS <= 0 Then
                ' Any failure reading this icon, such as a missing skin folder, is caught below
                ' and replaced by the default icon.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Bf-109K-4\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' Testing "• INSTALLED" first is still correct, because "• NOT INSTALLED" does not contain
        ' that marker. Text with neither marker leaves the previous ModuleINT in place.
        If MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If COMPARE_VERS <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' The caption and the install entries are rewritten on each right-click because the
            ' menu object is shared with all other tiles.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If COMPARE_VERS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_BF109K4_BUTTON_MAIN, New Point(10, 20))

        End If
        ' The left-button info panel again needs the main tile to hold focus at the moment of the
        ' MouseDown.
        If MODULES_PROPELLER_BF109K4_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If

        End If
        ' Focus decides the action here as well, so a click that leaves focus elsewhere runs none
        ' of these routines.
        If MODULES_PROPELLER_BF109K4_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_PROPELLER_BF109K4_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_PROPELLER_BF109K4_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_BF109K4_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_BF109K4_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method's own name, binds this method to the CHRISTENEAGLEII
    ''' checkbox. The border color follows the checked state exactly as in the other tiles.
    ''' </summary>
    Private Sub MODULES_PROPELLER_CRISTENEAGLEII_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.CheckedChanged
        If MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Only ModuleDEV and the data values differ from the BF-109K4 handler. The version check, icon
    ''' fallback, status text and focus-based dispatch are identical.
    ''' </summary>
    Private Sub MODULES_PROPELLER_CHRISTENEAGLEII_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.Click, MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.Click, MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.MouseDown, MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.Click, MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.Click, MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.Click
        Dim LOCAL_VERSION As New Version(BUILD)
        Dim UPDATE_VERSION As New Version(VERSIONS_CHART_PROPELLER_DCS_CEII_VERS)
        Dim COMPARE_VERS As Integer = UPDATE_VERSION.CompareTo(LOCAL_VERSION)

        ModuleNAME = "DCS: Christen Eagle II"
        ModuleDEV = "Magnitude 3 LLC"
        ' This ModuleID is a longer identifier than the other tiles use, and it still keeps the
        ' leading space.
        ModuleID = " MAGNITUDE3_CHRISTEN_EAGLE-II"
        ModulePDFPATH = "\Mods\Aircraft\Christen Eagle II\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/christen_eagle/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024703/DCS_Christen_Eagle_II/"
        ModuleVID = "https://www.youtube.com/watch?v=PMnbXY_ZbXI"
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_CEII_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_CEII_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Post War Era"
        ' VB string literals have no escape sequences, so each \n in this text is stored as a
        ' backslash followed by n, not as a line break.
        ModuleSUM = "The Christen Eagle II, which later became the Aviat Eagle II in the mid-1990s, is an aerobatic sporting biplane aircraft that has been produced in the United States since February 1977. It was designed in 1976 by a P-51 Mustang pilot and aerobatic competitor Frank Christensen. For pure flying excitement and adventure, you'll find an Eagle hard to beat, while being well within the capability of most competent tailwheel pilots. The fully inverted fuel and oil systems make all of this stuff child's play. \n Flight Review: The Enduring Eagle \n by Bob Grimstead \n\n I used to regard the Eagle as a substandard Pitts, but I was wrong. The 200-horsepower Eagle outperforms any 200-hp two-place Pitts, and its cleaner airframe is roomier, more comfortable, more affordable, better finished and has superior visibility in addition to being easier to control. As an aerobatic two-place biplane, the Eagle's ability is surpassed only by the six-cylinder Pitts S-2B with nearly 50% more power (but lower G limits)."
        ModuleMFG = "Christen (Now Aviat)"
        ModuleRLE = "Stunt / Aerobatics"
        ModulePRO = "500+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Civilian Demonstration Teams, 1979 - Present"
        ModuleCHECKBOX = MODULES_PROPELLER_CHRISTENEAGLEII_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/6ae/Christen-Eagle-2_Box-Art_v2_700x1000.jpg"

        Try

            If COMPARE_VERS <= 0 Then
                ' This path reads icon.png directly from the Skins folder, without the numbered
                ' subfolder that the other tiles use.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Christen Eagle II\Skins\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' Uses the same two markers as the BF-109K4 tile. Text with neither marker leaves
        ' ModuleINT as the previous handler set it.
        If MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If COMPARE_VERS <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The shared menu is reconfigured for this aircraft before it is shown. Its install
        ' entries are disabled when an update is required.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If COMPARE_VERS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN, New Point(10, 20))

        End If
        If MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If

        End If
        ' Only the first focused sub-button in this order triggers its routine.
        If MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_CHRISTENEAGLEII_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the other checkbox handlers: a checked box gives the highlight border, and a cleared
    ''' box gives the button text color.
    ''' </summary>
    Private Sub MODULES_PROPELLER_FW190A8_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_PROPELLER_FW190A8_CHECKBOX.CheckedChanged
        If MODULES_PROPELLER_FW190A8_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_FW190A8_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_PROPELLER_FW190A8_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_FW190A8_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as the BF-109K4 handler: one chart version, two install states, an
    ''' icon fallback and focus-based dispatch.
    ''' </summary>
    Private Sub MODULES_PROPELLER_FW190A8_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_PROPELLER_FW190A8_BUTTON_STEAM.Click, MODULES_PROPELLER_FW190A8_BUTTON_SHOP.Click, MODULES_PROPELLER_FW190A8_BUTTON_MAIN.MouseDown, MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.Click, MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.Click, MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.Click
        Dim LOCAL_VERSION As New Version(BUILD)
        Dim UPDATE_VERSION As New Version(VERSIONS_CHART_PROPELLER_DCS_FW190A8_VERS)
        Dim COMPARE_VERS As Integer = UPDATE_VERSION.CompareTo(LOCAL_VERSION)

        ModuleNAME = "DCS: FW-190A8 Anton"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " FW-190A8"
        ModulePDFPATH = "\Mods\Aircraft\FW-190A8\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/anton/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1101970/DCS_Fw_190_A8/"
        ModuleVID = "https://www.youtube.com/watch?v=Kc-5viIeqEs"
        ' The release text carries a single date and version because this module has one chart
        ' entry.
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_FW190A8_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_FW190A8_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "Designed for the German Luftwaffe by famed aircraft designer Kurt Tank in the late-1930s, the Fw -190 was the backbone of the Luftwaffe in both fighter and attack bomber roles. Powered by a large radial engine, the A version of the Focke-Wulf 190 was superior in many ways to the Bf 109s and Spitfires at the time of its introduction. In fact, this led to the development of the Mk.IX version of the Spitfire. The Spitfire LF Mk.IX and the Fw 190 A-8 make excellent counterparts for DCS World."
        ModuleMFG = "Focke-Wulf"
        ModuleRLE = "Fighter"
        ModulePRO = "20,000+ Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1941 - 1949"
        ModuleCHECKBOX = MODULES_PROPELLER_FW190A8_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/c7f/DCS_FW-190A-8_700x1000_v1.jpg"

        Try

            If COMPARE_VERS <= 0 Then
                ' A missing FW-190A8 skin icon or an unreadable file drops into the Catch below
                ' and uses the default icon.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FW-190A8\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception

            ModuleICN = My.Resources.ED_DEFAULT_ICON

        End Try

        ' A tile whose text shows "• NOT INSTALLED" takes the second branch, where the version
        ' comparison chooses between offering a download and asking for an update.
        If MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If COMPARE_VERS <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The right-button branch resets the shared menu's caption and its install entries before
        ' showing it at this tile.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If COMPARE_VERS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_FW190A8_BUTTON_MAIN, New Point(10, 20))

        End If
        If MODULES_PROPELLER_FW190A8_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If

        End If
        ' As in the other tiles, focus rather than sender selects the action, and when no
        ' sub-button is focused nothing happens.
        If MODULES_PROPELLER_FW190A8_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_PROPELLER_FW190A8_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_PROPELLER_FW190A8_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_FW190A8_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_FW190A8_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub
End Class
