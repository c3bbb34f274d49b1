' Handles the tiles for four helicopter modules. Each tile has a checkbox handler that recolors
' its border and one info handler for the tile's mouse-down and the clicks of its install,
' uninstall, manuals, shop and store buttons. Each info handler compares the module's charted
' version with BUILD, then fills the form-wide Module* fields with this module's text, links,
' checkbox and icon. It derives an install status from the tile caption, then opens the context
' menu, opens the info panel or runs one action. The Module* fields are overwritten on every call,
' so they always describe the tile handled last.
Imports System.Diagnostics.Eventing
Imports System.Drawing.Text
Imports System.Security.AccessControl
Imports DCS_Updater_GUI_Utility.PRIVATE_FUNCTIONS
Imports DCS_Updater_GUI_Utility.FORM_MAIN
Imports MetroSet_UI.A11y
Imports MetroSet_UI.StepIndicator
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Forms
Imports System.CodeDom
Imports System.Configuration
Imports MetroSet_UI.Components

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' One handler serves six events: mouse-down on the main tile and Click on the five action
    ''' buttons. Because all of them arrive here, the code picks the action from which control has
    ''' focus, not from sender.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_MI24P_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_MI24P_BUTTON_MAIN.MouseDown, MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.Click, MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.Click, MODULES_ROTARYWING_MI24P_BUTTON_SHOP.Click, MODULES_ROTARYWING_MI24P_BUTTON_STEAM.Click
        ' Version.CompareTo gives a negative number when the charted version is older than BUILD,
        ' zero when they are equal, and a positive number when it is newer. For example, chart
        ' 2.9.3 against build 2.9.5 gives a negative result, so the module counts as usable with
        ' this build. New Version throws on a null or malformed string, and these lines sit
        ' outside the Try below.
        Dim BuildVersionComparison1 As New Version(BUILD)
        Dim InstalledVersionComparison1 As New Version(VERSIONS_CHART_ROTARYWING_DCS_MI24P_VERS)
        Dim VersionComparison1 As Integer
        VersionComparison1 = InstalledVersionComparison1.CompareTo(BuildVersionComparison1)
        '· Setting the module information
        ModuleNAME = "DCS: Mi-24P Hind"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " MI-24P"
        ModulePDFPATH = "\Mods\Aircraft\Mi-24P\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/hind/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1593360/DCS_Mi24P_HIND/"
        ModuleVID = "https://www.youtube.com/watch?v=XoG5XzgAT5M"
        ' Built from the same chart version string used in the comparison above, so the shown
        ' release line matches the version that was tested.
        ModuleREL = "Release Date: " & VERSIONS_CHART_ROTARYWING_DCS_MI24P_DATE & " | Version: " & VERSIONS_CHART_ROTARYWING_DCS_MI24P_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Post War Era"
        ModuleSUM = "Mi-24P is the iconic, recognizable, and venerable helicopter which scores the highest number of combat involvements in various conflicts. Fast and reliable, it allows you to engage small-sized mobile and stationary ground targets with dumb and guided weapons, as well as destroy other enemy aircraft. Perform CAS missions, escort convoys, counteract enemy helicopters using a powerful double-barreled 30-mm cannon, air bombs, various guided and unguided missiles. Typically this helicopter is capable to destroy 4-6 armored targets per mission."
        ModuleMFG = "Mil"
        ModuleRLE = "Attack Helicopter / Gunship"
        ModulePRO = "2,600+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Operators, 1985 - Present"
        ' The tile's own checkbox object is assigned here, so anything working through
        ' ModuleCHECKBOX reaches this tile's checkbox.
        ModuleCHECKBOX = MODULES_ROTARYWING_MI24P_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/c9b/DCS_Mi-24P_Hind.jpg"

        Try
            If VersionComparison1 <= 0 Then
                ' The icon is read from the build folder only when the build supports the module's
                ' version. Image.FromFile keeps the file locked while that image lives, so its
                ' pixels are copied into a new Bitmap and the file image is disposed when Using
                ' ends.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Mi-24P\Skins\1\icon_active.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any load failure, such as a missing file under SELECTED_BUILDPATH or an unreadable
            ' image, falls back to the default icon rather than leaving the previous tile's icon
            ' in ModuleICN.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The status comes from the tile caption. The two markers never overlap, because in the
        ' not-installed caption the bullet is followed by NOT, so at most one branch matches. A
        ' caption with neither marker leaves ModuleINT holding whatever the previous handler call
        ' set.
        If MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' A missing module is offered for download only when its chart version is not newer
            ' than BUILD. A positive comparison means the build itself has to be updated first.
            If VersionComparison1 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' The shared trailer menu entry is relabelled for this module each time the menu
            ' opens; this module uses the Launch wording.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall menu entries use the same version test as the status text, so
            ' a module that needs a newer build can be neither installed nor removed from the
            ' menu.
            If VersionComparison1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' Logged before the menu appears, so the log records the menu opening even if nothing
            ' is then chosen.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' The point is in the tile's client coordinates, so the menu opens just inside the
            ' tile's top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_MI24P_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The info panel needs both conditions: focus on the tile itself and the left button. This
        ' keeps the right-click path above from also opening the panel.
        If MODULES_ROTARYWING_MI24P_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' At most one action runs per event, because only the first focused button in this chain
        ' is honored. The Module* fields set above already hold this module's values when the
        ' action starts.
        If MODULES_ROTARYWING_MI24P_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_ROTARYWING_MI24P_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_ROTARYWING_MI24P_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_ROTARYWING_MI24P_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()

        ElseIf MODULES_ROTARYWING_MI24P_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If

    End Sub
    ''' <summary>
    ''' Checked tiles get the highlight border and unchecked ones return to the normal button text
    ''' color, so selection is visible on the tile grid.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_MI8MTV2_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ROTARYWING_MI8MTV2_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ROTARYWING_MI8MTV2_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the MI24P handler: version test, Module* fields, icon, status, then the menu,
    ''' panel or action. The differences are noted below.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_MI8MTV2_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.MouseDown, MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.Click, MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.Click, MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.Click, MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.Click
        Dim BuildVersionComparison1 As New Version(BUILD)
        Dim InstalledVersionComparison1 As New Version(VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS)
        Dim VersionComparison1 As Integer
        VersionComparison1 = InstalledVersionComparison1.CompareTo(BuildVersionComparison1)
        '· Setting the module information
        ModuleNAME = "DCS: Mi-8MTV2 Hip"
        ModuleDEV = "Belsimtek"
        ModuleID = " MI-8MTV2"
        ModulePDFPATH = "\Mods\Aircraft\Mi-8MTV2\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_mi8mtv2_magnificent_eight/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/249310/DCS_Mi8_MTV2_Magnificent_Eight/"
        ModuleVID = "https://www.youtube.com/watch?v=V3lsCx-yVc0"
        ModuleREL = "Release Date: " & VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_DATE & " | Version: " & VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Post War Era"
        ModuleSUM = "Mi-8MTV2 offers you an opportunity to pilot the most widely produced twin-engine helicopter in the world, the Russian Mi-8 'Hip', in the most authentic model of this helicopter ever made for the PC. Over 12,000 of these machines have been produced in a wide variety of models flown in over 20 operator nations."
        ModuleMFG = "Mil"
        ModuleRLE = "Transport Helicopter"
        ModulePRO = "18,000+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Operators, 1961 - Present"
        ModuleCHECKBOX = MODULES_ROTARYWING_MI8MTV2_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/104/DCS_MI-8-DVD-cover_3.jpg"

        Try
            If VersionComparison1 <= 0 Then
                ' This module's icon is icon.png in skin folder 1, not the icon_active.png name
                ' used by the MI24P handler.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Mi-8MTV2\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Falls back to the default icon on any load error, so a stale icon from another tile
            ' is never shown.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' Download is offered only when the chart version does not exceed BUILD; otherwise the
            ' status asks for a build update.
            If VersionComparison1 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' This module's trailer entry uses the Preview wording; MI24P and OH58D use Launch.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Preview Trailer"

            ' Menu install and uninstall are enabled or disabled on the same version result as the
            ' status line.
            If VersionComparison1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Opens the shared context menu at the same 10,20 offset inside this tile.
            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN, New Point(10, 20))

        End If

        ' Opens the info panel only on a left button press on the focused tile.
        If MODULES_ROTARYWING_MI8MTV2_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Dispatch by focus, so only the first focused action button in the chain triggers its
        ' routine.
        If MODULES_ROTARYWING_MI8MTV2_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_ROTARYWING_MI8MTV2_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_ROTARYWING_MI8MTV2_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_ROTARYWING_MI8MTV2_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_ROTARYWING_MI8MTV2_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If

    End Sub
    ''' <summary>
    ''' Mirrors the checkbox state on the OH58D tile border: highlight while checked, normal text
    ''' color when cleared.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_OH58D_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ROTARYWING_OH58D_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_OH58D_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_OH58D_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ROTARYWING_OH58D_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_OH58D_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the other info handlers, tied to the OH58D tile and its five action buttons.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_OH58D_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_OH58D_BUTTON_MAIN.MouseDown, MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.Click, MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.Click, MODULES_ROTARYWING_OH58D_BUTTON_SHOP.Click, MODULES_ROTARYWING_OH58D_BUTTON_STEAM.Click
        Dim BuildVersionComparison1 As New Version(BUILD)
        Dim InstalledVersionComparison1 As New Version(VERSIONS_CHART_ROTARYWING_DCS_OH58D_VERS)
        Dim VersionComparison1 As Integer
        VersionComparison1 = InstalledVersionComparison1.CompareTo(BuildVersionComparison1)
        '· Setting the module information
        ModuleNAME = "DCS: OH-58D Kiowa"
        ModuleDEV = "Polychop Sims"
        ModuleID = " POLYCHOPSIM_OH58D"
        ModulePDFPATH = "\Mods\Aircraft\OH-58D\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/kiowa/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2948500/DCS_OH58D_Kiowa_Warrior_by_Polychop_Simulations/"
        ModuleVID = "https://www.youtube.com/watch?v=UPNiJVfNuyw"
        ModuleREL = "Release Date: " & VERSIONS_CHART_ROTARYWING_DCS_OH58D_DATE & " | Version: " & VERSIONS_CHART_ROTARYWING_DCS_OH58D_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Digital Era"
        ModuleSUM = "The Bell OH-58 Kiowa is a family of single-engine single-rotor military helicopters used for observation, utility, and direct fire support. It was produced by the American manufacturer Bell Helicopter and is closely related to the Model 206A JetRanger civilian helicopter. The OH-58 was originally developed during the early 1960s as the D-250 for the Light Observation Helicopter (LOH). While the rival Hughes OH-6 Cayuse was picked over Bell's submission in May 1965, the company refined its design to create the Model 206A, a variant of which it successfully submitted to the reopened LOH competition two years later. The initial model, designated by the service as the OH-58A, was introduced in May 1969. Successive models would follow, often with uprated engines, enhanced protection systems, and other improvements, culminating in the OH-58F. Additional improvements, such as the OH-58X, were proposed but ultimately not pursued."
        ModuleMFG = "Bell Helicopter"
        ModuleRLE = "Scout Helicopter"
        ModulePRO = "2,200+ Units"
        ModuleSRV = "Active"
        ' The operators text is several lines joined with Environment.NewLine, unlike the single
        ' line the other handlers assign.
        ModuleOPER = "United States Army (Retired)" & Environment.NewLine &
                     "Republic of China Army" & Environment.NewLine &
                     "Royal Saudi Land Forces" & Environment.NewLine &
                     "Hellenic Army" & Environment.NewLine &
                     "Multiple Operators, 1969 - Present"
        ModuleCHECKBOX = MODULES_ROTARYWING_OH58D_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/373/r5eqr2njvy1hkn0bvxvai00cf8gh3c0c/dcs-world-oh-58d-kiowa-warrior.jpg"

        Try
            If VersionComparison1 <= 0 Then
                ' This icon sits directly under Skins, without the numbered subfolder that the
                ' other three handlers use.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\OH-58D\Skins\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Any error reading or decoding the icon leaves the default icon in ModuleICN.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' A positive comparison (chart version newer than BUILD) marks the module as
            ' unavailable until the build is updated.
            If VersionComparison1 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' Trailer entry relabelled for this tile with the Launch wording.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall in the menu follow the version result, matching the status
            ' text.
            If VersionComparison1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_OH58D_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The info panel opens only for a left press while the tile itself has focus.
        If MODULES_ROTARYWING_OH58D_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Only the first focused action button runs, after all Module* fields are set.
        If MODULES_ROTARYWING_OH58D_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_ROTARYWING_OH58D_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_ROTARYWING_OH58D_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_ROTARYWING_OH58D_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_ROTARYWING_OH58D_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If

    End Sub
    ''' <summary>
    ''' Border color follows the SA342 checkbox: highlight when checked, normal button text color
    ''' when not.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_SA342_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ROTARYWING_SA342_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_SA342_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_SA342_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ROTARYWING_SA342_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_SA342_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the other info handlers, except that the version under test depends on a flag.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_SA342_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_SA342_BUTTON_MAIN.MouseDown, MODULES_ROTARYWING_SA342_BUTTON_INSTALL.Click, MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_SA342_BUTTON_MANUALS.Click, MODULES_ROTARYWING_SA342_BUTTON_SHOP.Click, MODULES_ROTARYWING_SA342_BUTTON_STEAM.Click
        Dim BuildVersionComparison1 As New Version(BUILD)
        ' SA342 has two chart entries. The 2.0 entry is the default and is replaced by the 1.5
        ' entry when DCS_WORLD_EDGE4_VERSION is False. The single comparison below uses whichever
        ' entry that flag selects.
        Dim InstalledVersionComparison1 As New Version(VERSIONS_CHART_ROTARYWING_DCS_SA342_20_VERS)
        If DCS_WORLD_EDGE4_VERSION = False Then
            InstalledVersionComparison1 = New Version(VERSIONS_CHART_ROTARYWING_DCS_SA342_15_VERS)
        End If
        Dim VersionComparison1 As Integer
        VersionComparison1 = InstalledVersionComparison1.CompareTo(BuildVersionComparison1)
        '· Setting the module information
        ModuleNAME = "DCS: SA342 Gazelle"
        ModuleDEV = "Polychop Sims"
        ModuleID = " POLYCHOPSIM_SA342"
        ModulePDFPATH = "\Mods\Aircraft\SA342\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/gazelle/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411910/DCS_SA342_Gazelle/"
        ModuleVID = "https://www.youtube.com/watch?v=mW3vAge9OzM"
        ' The release line shows both chart entries whatever the flag is, while the status and
        ' menu decisions use only the entry chosen above.
        ModuleREL = "Release Date(s): Version 1.5: " & VERSIONS_CHART_ROTARYWING_DCS_SA342_15_DATE & " / Version 2.0+: " & VERSIONS_CHART_ROTARYWING_DCS_SA342_20_DATE & " | Version(s): " & VERSIONS_CHART_ROTARYWING_DCS_SA342_15_VERS & " / " & VERSIONS_CHART_ROTARYWING_DCS_SA342_20_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Post War Era"
        ModuleSUM = "The SA342 Gazelle is a light scout/attack and transport helicopter. It was introduced in 1968 as a result of cooperation between Aérospatiale and Westland Aircraft. Operated by 23 countries, the Gazelle has served in combat operations across the world including the 1991 Gulf War, 1982 Lebanon War, Syria, and other conflicts. The Gazelle is powered by a single turbine engine that is connected to three glass-fiber reinforced plastic main rotor blades with a bearingless main rotor developed by Bölkow GmbH. It is also the first helicopter which features the famous Fenestron tail rotor."
        ModuleMFG = "Mil"
        ModuleRLE = "Transport Helicopter"
        ModulePRO = "1,700+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Operators, 1973 - Present"
        ModuleCHECKBOX = MODULES_ROTARYWING_SA342_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/104/DCS_MI-8-DVD-cover_3.jpg"

        Try
            If VersionComparison1 <= 0 Then
                ' The icon is loaded from skin folder 1 only when the selected chart version is
                ' not newer than BUILD.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\SA342\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' Falls back to the default icon when the file is missing or unreadable.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        If MODULES_ROTARYWING_SA342_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_ROTARYWING_SA342_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' Uses the flag-selected version result, so the download offer can differ between the
            ' two chart entries.
            If VersionComparison1 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' This tile uses the Preview wording for its trailer entry.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Preview Trailer"

            ' Menu install and uninstall follow the flag-selected version comparison.
            If VersionComparison1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_SA342_BUTTON_MAIN, New Point(10, 20))

        End If

        ' Left press on the focused tile opens the info panel filled with the SA342 values set
        ' above.
        If MODULES_ROTARYWING_SA342_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Focus-based dispatch: at most one action routine runs per event.
        If MODULES_ROTARYWING_SA342_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()

        ElseIf MODULES_ROTARYWING_SA342_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()

        ElseIf MODULES_ROTARYWING_SA342_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()

        ElseIf MODULES_ROTARYWING_SA342_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_ROTARYWING_SA342_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If

    End Sub

End Class
