' Handles the propeller-aircraft tiles of the module library, plus one rotary-wing checkbox. Each
' MODULE_INFO handler compares the aircraft's charted version with the running build and fills the
' form-wide Module* fields with that aircraft's details. It then picks an icon and an
' install-status line. Finally, depending on the mouse button and the focused control, it shows
' the context menu, opens the info panel or calls one of the shared install, uninstall, manual or
' store routines. Those routines run only after the fields are filled, so the assignments must
' stay ahead of the dispatch at the end of each handler. The CheckedChanged handlers only recolor
' the matching tile's border to follow its checkbox.
Imports System.IO.Compression
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region " MODULES LIBRARY: PROPELLER SECTION "
    ''' <summary>
    ''' One handler serves the tile's MouseDown and the Click of its five action buttons. Sender is
    ''' never read, so the action is chosen later from which control has focus and which mouse
    ''' button MOUSE_BUTTON reports for e.
    ''' </summary>
    Private Sub MODULES_PROPELLER_P51D_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_PROPELLER_P51D_BUTTON_SHOP.Click, MODULES_PROPELLER_P51D_BUTTON_MANUALS.Click, MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.Click, MODULES_PROPELLER_P51D_BUTTON_INSTALL.Click, MODULES_PROPELLER_P51D_BUTTON_STEAM.Click, MODULES_PROPELLER_P51D_BUTTON_MAIN.MouseDown
        Dim A_CURRENT_VER = BUILD
        Dim A_DEV_VER = VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS
        Dim CV As Version = New Version(A_CURRENT_VER)
        Dim DV As Version = New Version(A_DEV_VER)
        Dim int As Integer
        ' Version.CompareTo returns a negative number when the charted version is older than the
        ' build, zero when they are equal and a positive number when it is newer. With BUILD
        ' "2.5.6" and a chart of "2.5.5", int is negative and the module counts as available. A
        ' chart of "2.7.0" gives a positive int and marks the module as needing an update. Both
        ' strings must parse as versions, or the Version constructor throws before any field below
        ' is set.
        int = DV.CompareTo(CV)
        ' These fields are shared by every tile handler, so each click overwrites whatever the
        ' previously clicked aircraft left in them.
        ModuleNAME = "DCS: P-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " P-51D"
        ModulePDFPATH = "\Mods\Aircraft\P-51D\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_p51d_mustang/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/223770/DCS_P51D_Mustang/"
        ModuleVID = "https://www.youtube.com/watch?v=77YTorSbjpI"
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_P51D30_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "The Mustang was among the best and most well-known fighters used by the U.S. Army Air Forces during WWII. Possessing excellent range and maneuverability, the P-51 operated primarily as a long-range escort fighter and also as a ground attack fighter-bomber with bombs, rockets, and machine guns. The Mustang served in nearly every combat zone during WWII and proved to be what many consider the most successful fighter in history."
        ModuleMFG = "North American Aviation"
        ModuleRLE = "Fighter"
        ModulePRO = "15,000+ Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1942 - 1984"
        ' The checkbox control itself is stored in the shared field, not its checked state.
        ModuleCHECKBOX = MODULES_PROPELLER_P51D_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/7c6/DCS%20P-51D_DVD-Box_700x1000.jpg"
        Try
            ' The icon is read from the install folder only when the charted version is not newer
            ' than the build; otherwise the bundled default icon is used.
            If (int <= 0) Then
                ' Copying into a new Bitmap and then disposing the loaded image releases the file
                ' handle that Image.FromFile keeps open, so the icon file is not left locked while
                ' ModuleICN is in use.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\P-51D\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The tile caption carries the status marker. "• NOT INSTALLED" does not contain "•
        ' INSTALLED", because the word NOT sits between the bullet and INSTALLED, so the two tests
        ' cannot both match. If the caption has neither marker, ModuleINT is not assigned here.
        If MODULES_PROPELLER_P51D_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_P51D_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' A module that is not installed is offered for download only when its charted version
            ' is not newer than the build, the same int <= 0 test used for the icon.
            If (int <= 0) Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' Right-click opens the context menu anchored 10,20 pixels inside the main tile. Its
        ' install and uninstall entries are enabled only when int <= 0.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If (int <= 0) Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' Each menu opening is appended to the home log behind the date, time and category
            ' prefix values.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_P51D_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The info panel opens only when the main tile holds focus and MOUSE_BUTTON reports the
        ' left button; both conditions are needed.
        If MODULES_PROPELLER_P51D_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' The clicked action button is recognised by holding focus. The first focused button in
        ' this chain wins, so at most one shared routine runs per event.
        If MODULES_PROPELLER_P51D_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_PROPELLER_P51D_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_PROPELLER_P51D_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_P51D_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_P51D_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Shows the checkbox state on the tile border: the highlighted theme color when checked, the
    ''' theme's button text color when unchecked.
    ''' </summary>
    Private Sub MODULES_PROPELLER_SPITFIRE_CHECKBOX_CheckedChanged(ByVal sender As Object) Handles MODULES_PROPELLER_SPITFIRE_CHECKBOX.CheckedChanged
        If MODULES_PROPELLER_SPITFIRE_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.FlatAppearance.BorderColor = (THEME_HIGHLIGHTED_CONTROL)
        ElseIf MODULES_PROPELLER_SPITFIRE_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.FlatAppearance.BorderColor = (THEME_BUTTON_TEXT_COLOR)
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the P-51D handler. The difference is that the Spitfire has two charted
    ''' versions, and the one compared with the build depends on DCS_WORLD_EDGE4_VERSION.
    ''' </summary>
    Private Sub MODULES_PROPELLER_SPITFIRE_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.Click, MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.Click, MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.Click, MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.Click, MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.Click, MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.MouseDown
        Dim A_CURRENT_VER = BUILD
        Dim A_DEV_VER = VERSIONS_CHART_PROPELLER_DCS_SPIT_20_VERS
        Dim CV As Version = New Version(A_CURRENT_VER)
        Dim DV As Version = New Version(A_DEV_VER)
        ' When DCS_WORLD_EDGE4_VERSION is False, the 1.5 chart version replaces the 2.0 one before
        ' comparing. If the 2.0 chart is newer than the build but the 1.5 chart is not, int ends
        ' up <= 0 and the module still shows as available.
        If DCS_WORLD_EDGE4_VERSION = False Then
            DV = New Version(VERSIONS_CHART_PROPELLER_DCS_SPIT_15_VERS)
        End If
        Dim int As Integer
        int = DV.CompareTo(CV)
        ModuleNAME = "DCS: Spitfire LF Mk. IX"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " SPITFIRE-MKIX"
        ModulePDFPATH = "\Mods\Aircraft\SpitfireLFMkIX\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/spitfire/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411920/DCS_Spitfire_LF_Mk_IX/"
        ModuleVID = "https://www.youtube.com/watch?v=nGVGcQ0JosQ"
        ' The release line always lists both charted dates and both versions, whichever one was
        ' compared above.
        ModuleREL = "Release Date(s): Version 1.5: " & VERSIONS_CHART_PROPELLER_DCS_SPIT_15_DATE & " / Version 2.0+: " & VERSIONS_CHART_PROPELLER_DCS_SPIT_20_DATE & " | Version(s): " & VERSIONS_CHART_PROPELLER_DCS_SPIT_15_VERS & " / " & VERSIONS_CHART_PROPELLER_DCS_SPIT_20_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "The British Spitfire is one of the most iconic fighter aircraft of World War II. Most famous for its role in the Battle of Britain, the Spitfire served as Britain's primary fighter during the entirety of the war. The Spitfire combines graceful lines, eye-watering dogfight performance, and heavy firepower in its later variants. For DCS World, we are happy to bring you the most accurate and realistic simulation of the Spitfire LF Mk IX ever created."
        ModuleMFG = "Supermarine"
        ModuleRLE = "Fighter / Interceptor"
        ModulePRO = "20,351+ Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1938 - 1961"
        ModuleCHECKBOX = MODULES_PROPELLER_SPITFIRE_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/818/DCS_Spitfire_Mk.IX_700x1000.jpg"
        Try
            If (int <= 0) Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\SpitfireLFMkIX\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        If MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If (int <= 0) Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' Menu enabling here uses the int computed from the possibly replaced DV, so it follows
        ' the same chart as the icon and status text.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If (int <= 0) Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_PROPELLER_SPITFIRE_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        If MODULES_PROPELLER_SPITFIRE_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_PROPELLER_SPITFIRE_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_PROPELLER_SPITFIRE_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_SPITFIRE_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_SPITFIRE_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Same border rule as the Spitfire checkbox, applied to the TF-51D tile.
    ''' </summary>
    Private Sub MODULES_PROPELLER_TF51D_CHECKBOX_CheckedChanged(ByVal sender As Object) Handles MODULES_PROPELLER_TF51D_CHECKBOX.CheckedChanged
        If MODULES_PROPELLER_TF51D_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_TF51D_BUTTON_MAIN.FlatAppearance.BorderColor = (THEME_HIGHLIGHTED_CONTROL)
        ElseIf MODULES_PROPELLER_TF51D_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_TF51D_BUTTON_MAIN.FlatAppearance.BorderColor = (THEME_BUTTON_TEXT_COLOR)
        End If
    End Sub
    ''' <summary>
    ''' TF-51D tile: same version test and dispatch as the P-51D. Its fields, icon folder and
    ''' installed text differ, as noted below.
    ''' </summary>
    Private Sub MODULES_PROPELLER_TF51D_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_PROPELLER_TF51D_BUTTON_SHOP.Click, MODULES_PROPELLER_TF51D_BUTTON_MANUALS.Click, MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.Click, MODULES_PROPELLER_TF51D_BUTTON_INSTALL.Click, MODULES_PROPELLER_TF51D_BUTTON_STEAM.Click, MODULES_PROPELLER_TF51D_BUTTON_MAIN.MouseDown
        Dim A_CURRENT_VER = BUILD
        Dim A_DEV_VER = VERSIONS_CHART_PROPELLER_DCS_TF51D_VERS
        Dim CV As Version = New Version(A_CURRENT_VER)
        Dim DV As Version = New Version(A_DEV_VER)
        Dim int As Integer
        int = DV.CompareTo(CV)
        ModuleNAME = "DCS: TF-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ' ModuleID and ModuleVID are empty for this aircraft. The trailer menu caption below is
        ' still built from ModuleNAME alone.
        ModuleID = ""
        ModulePDFPATH = "\Mods\Aircraft\TF-51D\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/products/world/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/223750/DCS_World_Steam_Edition/"
        ModuleVID = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_TF51D_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_TF51D_VERS
        ModuleCAT = "DCS Series | Propeller Aircraft | Historical / WWII Era"
        ModuleSUM = "The Mustang was among the best and most well-known fighters used by the U.S. Army Air Forces during WWII. Possessing excellent range and maneuverability, the P-51 operated primarily as a long-range escort fighter and also as a ground attack fighter-bomber with bombs, rockets, and machine guns. The Mustang served in nearly every combat zone during WWII and proved to be what many consider the most successful fighter in history."
        ModuleMFG = "North American Aviation"
        ModuleRLE = "Fighter"
        ModulePRO = "15,000+ Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Operators, 1942 - 1984"
        ModuleCHECKBOX = MODULES_PROPELLER_TF51D_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ' Box art comes from an embedded resource instead of a web address as for the other
        ' aircraft in this region.
        ModuleBOXART = My.Resources.TF51D_BoxArt
        Try
            If (int <= 0) Then
                ' This icon is read from the Mods folder, whereas the other aircraft here read
                ' theirs from DemoMods.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\Mods\aircraft\TF-51D\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        If MODULES_PROPELLER_TF51D_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The installed status names the core installation instead of the plain "INSTALLED"
            ' used by the other tiles.
            ModuleINT = "INSTALLED BY DCS WORLD CORE"
        ElseIf MODULES_PROPELLER_TF51D_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If (int <= 0) Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If (int <= 0) Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_TF51D_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_PROPELLER_TF51D_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        If MODULES_PROPELLER_TF51D_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_PROPELLER_TF51D_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_PROPELLER_TF51D_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_TF51D_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_TF51D_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Same border rule as the other propeller checkboxes, applied to the Yak-52 tile.
    ''' </summary>
    Private Sub MODULES_PROPELLER_YAK52_CHECKBOX_CheckedChanged(ByVal sender As Object) Handles MODULES_PROPELLER_YAK52_CHECKBOX.CheckedChanged
        If MODULES_PROPELLER_YAK52_CHECKBOX.Checked = True Then
            MODULES_PROPELLER_YAK52_BUTTON_MAIN.FlatAppearance.BorderColor = (THEME_HIGHLIGHTED_CONTROL)
        ElseIf MODULES_PROPELLER_YAK52_CHECKBOX.Checked = False Then
            MODULES_PROPELLER_YAK52_BUTTON_MAIN.FlatAppearance.BorderColor = (THEME_BUTTON_TEXT_COLOR)
        End If
    End Sub
    ''' <summary>
    ''' Yak-52 tile: same flow as the P-51D, using its own chart version, documentation folder and
    ''' icon path.
    ''' </summary>
    Private Sub MODULES_PROPELLER_YAK52_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_PROPELLER_YAK52_BUTTON_SHOP.Click, MODULES_PROPELLER_YAK52_BUTTON_MANUALS.Click, MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.Click, MODULES_PROPELLER_YAK52_BUTTON_INSTALL.Click, MODULES_PROPELLER_YAK52_BUTTON_STEAM.Click, MODULES_PROPELLER_YAK52_BUTTON_MAIN.MouseDown
        Dim A_CURRENT_VER = BUILD
        Dim A_DEV_VER = VERSIONS_CHART_PROPELLER_DCS_YAK52_VERS
        Dim CV As Version = New Version(A_CURRENT_VER)
        Dim DV As Version = New Version(A_DEV_VER)
        Dim int As Integer
        int = DV.CompareTo(CV)
        ModuleNAME = "DCS: YAK-52 1979"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " YAK-52"
        ModulePDFPATH = "\Mods\Aircraft\Yak-52\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/yak52/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/917390/DCS_Yak52/"
        ModuleVID = "https://www.youtube.com/watch?v=I08CZwGXj-0"
        ModuleREL = "Release Date: " & VERSIONS_CHART_PROPELLER_DCS_YAK52_DATE & " | Version: " & VERSIONS_CHART_PROPELLER_DCS_YAK52_VERS
        ' The only tile in this region filed under the post-war category rather than the WWII one.
        ModuleCAT = "DCS Series | Propeller Aircraft | Post War Era"
        ModuleSUM = "The Yakovlev Yak-52 is a tandem seat, radial engine, trainer aircraft that served as the primary aircraft trainer for the Soviet Union and many other nations. Introduced in 1976, the Yak-52 has been a popular choice among air forces given its rugged construction, ease of handling, tricycle landing gear, and simple maintenance. These same characteristic have made it a popular civilian aerobatics aircraft in its later years."
        ModuleMFG = "Yakovlev"
        ModuleRLE = "Trainer / Stunt / Aerobatics"
        ModulePRO = "1,800+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Operators, 1979 - Present"
        ModuleCHECKBOX = MODULES_PROPELLER_YAK52_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/11d/DCS-Yak-52_700x1000_v2.jpg"
        Try
            If (int <= 0) Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Yak-52\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The same two-marker caption test as the other tiles. An unmatched caption again leaves
        ' ModuleINT unassigned.
        If MODULES_PROPELLER_YAK52_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_PROPELLER_YAK52_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If (int <= 0) Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If (int <= 0) Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_PROPELLER_YAK52_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_PROPELLER_YAK52_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' The same focus-based dispatch as the other tiles. The order of the chain only matters if
        ' more than one button could report focus.
        If MODULES_PROPELLER_YAK52_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_PROPELLER_YAK52_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_PROPELLER_YAK52_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_PROPELLER_YAK52_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_PROPELLER_YAK52_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region
#Region " MODULES LIBRARY: ROTARY-WING SECTION "
    ''' <summary>
    ''' Same border rule as the propeller checkboxes, applied to the AH-64D tile.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_AH64D_CHECKBOX_CheckedChanged(ByVal sender As Object) Handles MODULES_ROTARYWING_AH64D_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_AH64D_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_AH64D_BUTTON_MAIN.FlatAppearance.BorderColor = (THEME_HIGHLIGHTED_CONTROL)
        ElseIf MODULES_ROTARYWING_AH64D_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_AH64D_BUTTON_MAIN.FlatAppearance.BorderColor = (THEME_BUTTON_TEXT_COLOR)
        End If
    End Sub
#End Region
End Class
