' Holds the event handlers behind the MiG jet entries on the main form. Each entry has a checkbox
' handler that recolours its main button's border, and most entries also have one info handler.
' That info handler serves the main button's MouseDown and the Click of five action buttons. It
' compares the module's charted version with BUILD, then overwrites the form-wide Module* fields
' with that module's details, icon and install status. Only after every field is set does it show
' the context menu, open the info panel or call an install, uninstall, manual or store routine.
Imports System.Management
Imports System.Runtime.InteropServices.ComTypes
Imports Newtonsoft.Json
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Components

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "*** JETS | DCS: MIG-15Bis Fagot ***"

    ''' <summary>
    ''' The border switches between two theme colours only, so after any toggle it shows whether the
    ''' module is selected. The ElseIf branch is the unchecked case.
    ''' </summary>
    Private Sub MODULES_JETS_MIG15_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_MIG15_CHECKBOX.CheckedChanged
        If MODULES_JETS_MIG15_CHECKBOX.Checked = True Then
            MODULES_JETS_MIG15_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_MIG15_CHECKBOX.Checked = False Then
            MODULES_JETS_MIG15_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' This one handler serves six events from six controls. The sender is never inspected: which
    ''' action runs is decided further down by the mouse button and by which control holds focus.
    ''' </summary>
    Private Sub MODULES_JETS_MIG15_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_MIG15_BUTTON_MAIN.MouseDown, MODULES_JETS_MIG15_BUTTON_INSTALL.Click, MODULES_JETS_MIG15_BUTTON_UNINSTALL.Click, MODULES_JETS_MIG15_BUTTON_MANUALS.Click, MODULES_JETS_MIG15_BUTTON_SHOP.Click, MODULES_JETS_MIG15_BUTTON_STEAM.Click
        ' Both strings must parse as a Version of the form major.minor[.build[.revision]]. This
        ' parsing sits outside the Try below, so nothing here replaces a malformed value with a
        ' default.
        Dim CURRENT_BUILD As New Version(BUILD)
        Dim SELECTED_MODULE_VERSION As New Version(VERSIONS_CHART_JETS_DCS_MIG15_VERS)
        ' CompareTo compares each component as a number. For example, chart 2.5.6 against build
        ' 2.7.0 gives a negative result (available), and 2.8.0 against 2.7.0 gives a positive one
        ' (update required). 2.10.0 ranks above 2.9.0, and 2.7 ranks below 2.7.0 because a missing
        ' component counts as lower.
        Dim VERSION_COMPARE As Integer = SELECTED_MODULE_VERSION.CompareTo(CURRENT_BUILD)

        ' *** PRIMARY RESOURCES ***
        ModuleNAME = "DCS: MIG-15Bis Fagot"
        ModuleDEV = "Belsimtek"
        ' The leading space is part of the stored ID value, and the other entries keep the same
        ' form.
        ModuleID = " MIG-15BIS"
        ' The path starts with a backslash, in the same form as the icon fragment appended to
        ' SELECTED_BUILDPATH further down.
        ModulePDFPATH = "\Mods\Aircraft\MiG-15bis\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mig15bis/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316967/DCS_MiG15Bis/"
        ModuleVID = "https://www.youtube.com/watch?v=PAM0wjOvIBQ"

        ' The displayed version comes from the same chart string used in the comparison above, so
        ' the text shown and the availability gating cannot disagree.
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_MIG15_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_MIG15_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "MiG-15bis is a swept wing jet fighter, developed in Mikoyan-Gurevich design bureau. It is arguably one of the best fighters of early 50's. One of the most widely produced jet fighters ever made, it became the symbol of Soviet aviation. It was primary intended to be air superiority fighter with limited attack airplane capabilities. It has a powerful armament: two 23-mm and one 37-mm cannons."
        ModuleMFG = "Mikoyan-Gurevich"
        ModuleRLE = "Fighter"
        ModulePRO = "13,000+ Units"
        ModuleSRV = "Limited"
        ' Operators are joined with Environment.NewLine, so each one takes its own line when the
        ' text is displayed.
        ModuleOPER = "Soviet Air Forces (Primary / Retired)" & Environment.NewLine & "People 's Liberation Army Air Force (Retired)" & Environment.NewLine & "Korean People's Army Air Force" & Environment.NewLine & "Multiple Operators, 1949 - Present"

        ' Stores a reference to this entry's checkbox, so the shared field points at the checkbox
        ' of whichever module was selected last.
        ModuleCHECKBOX = MODULES_JETS_MIG15_CHECKBOX
        ' Every selection reassigns this flag, so a value left by a previously selected entry
        ' never carries over.
        THEATER_CAMPAIGN_MODULE = False

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/4ef/DCS_MiG-15_DVD_cover_v4_700x1000px.jpg"

        ' Image.FromFile throws when the icon file is missing or is not a valid image. The Catch
        ' then falls back to the bundled default icon instead of leaving ModuleICN from the
        ' previous module.
        Try
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    ' Copying into a new Bitmap and disposing the loaded image at End Using
                    ' releases the lock Image.FromFile holds on the file. Only the independent
                    ' copy is kept.
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MiG-15bis\Skins\1\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE)
                    End Using
                ' A module newer than the current build gets the default icon without any disk
                ' access.
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Select
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Install state is read back from the main button's text. The NOT INSTALLED text does not
        ' contain the INSTALLED marker as a substring, so the branch order does not matter. If
        ' neither marker is present, ModuleINT keeps its earlier value.
        If MODULES_JETS_MIG15_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_MIG15_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' A module that is not installed is split further by the same version test: download
            ' is offered only when the chart version is at or below the build.
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End Select
        End If

        ' A right press opens the module's context menu. Install and uninstall are enabled only
        ' when the version test allows it.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The trailer item uses ModuleNAME, which is why all the resource fields are assigned
            ' before this block.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
            End Select
            ' The log line is built from the date, time and category prefixes followed by the
            ' module name.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The point is in the button's client coordinates, so the menu opens 10 pixels right
            ' and 20 pixels down from the button's top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_JETS_MIG15_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        ' The info panel opens only on a left press while the main button itself has focus. By
        ' this point all the Module* fields for this entry have been filled.
        If MODULES_JETS_MIG15_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Dispatch depends on focus rather than sender. The main button's MouseDown also reaches
        ' this chain, so an action runs only when one of the five action buttons holds focus, and
        ' the ElseIf chain allows at most one.
        If MODULES_JETS_MIG15_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_MIG15_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_MIG15_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_MIG15_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_MIG15_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If
    End Sub

#End Region

#Region "*** JETS | FCS: MIG-15Bis Fagot ***"

    ''' <summary>
    ''' Same two-colour border toggle as the other entries, applied to the FCS variant's main
    ''' button.
    ''' </summary>
    Private Sub MODULES_JETS_FCS_MIG15_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_FCS_MIG15_CHECKBOX.CheckedChanged
        If MODULES_JETS_FCS_MIG15_CHECKBOX.Checked = True Then
            MODULES_JETS_FCS_MIG15_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_FCS_MIG15_CHECKBOX.Checked = False Then
            MODULES_JETS_FCS_MIG15_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as the DCS MiG-15 handler but reads the FCS chart version and date, so
    ''' each variant is gated against BUILD on its own.
    ''' </summary>
    Private Sub MODULES_JETS_FCS_MIG15_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_FCS_MIG15_BUTTON_MAIN.MouseDown, MODULES_JETS_FCS_MIG15_BUTTON_SHOP.Click, MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.Click, MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.Click, MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.Click, MODULES_JETS_FCS_MIG15_BUTTON_STEAM.Click
        Dim CURRENT_BUILD As New Version(BUILD)
        Dim SELECTED_MODULE_VERSION As New Version(VERSIONS_CHART_JETS_FCS_MIG15_VERS)
        ' The result drives the icon, the status text and the menu enabling, all through the
        ' single comparison computed here.
        Dim VERSION_COMPARE As Integer = SELECTED_MODULE_VERSION.CompareTo(CURRENT_BUILD)

        ' *** PRIMARY RESOURCES ***
        ModuleNAME = "FCS: MIG-15Bis Fagot"
        ModuleDEV = "Belsimtek"
        ' This ID and the paths below use the _FC folder names, which keeps the variant's files
        ' apart from the DCS MiG-15 entry even though the description text is identical.
        ModuleID = " MIG-15BIS_FC"
        ModulePDFPATH = "\Mods\Aircraft\MiG-15bis_FC\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mig-15bis_flaming_cliffs/"
        ' The Steam button stays wired into this handler even though this entry assigns a
        ' different store-page value from the others.
        ModuleSTEAM_PAGE = ""
        ModuleVID = "https://www.youtube.com/watch?v=7_dXggNCSW8"

        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_MIG15_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_MIG15_VERS
        ModuleCAT = "FCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "MiG-15bis is a swept wing jet fighter, developed in Mikoyan-Gurevich design bureau. It is arguably one of the best fighters of early 50's. One of the most widely produced jet fighters ever made, it became the symbol of Soviet aviation. It was primary intended to be air superiority fighter with limited attack airplane capabilities. It has a powerful armament: two 23-mm and one 37-mm cannons."
        ModuleMFG = "Mikoyan-Gurevich"
        ModuleRLE = "Fighter"
        ModulePRO = "13,000+ Units"
        ModuleSRV = "Limited"
        ModuleOPER = "Soviet Air Forces (Primary / Retired)" & Environment.NewLine & "People 's Liberation Army Air Force (Retired)" & Environment.NewLine & "Korean People's Army Air Force" & Environment.NewLine & "Multiple Operators, 1949 - Present"

        ModuleCHECKBOX = MODULES_JETS_FCS_MIG15_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/a46/7q7vc2huxnrw1qb026df5lfsl75ko7xu/dcs-world-mig-15bis-flaming-cliffs.jpg"

        ' The icon is read from this variant's own DemoMods skin folder. A missing file or a newer
        ' chart version falls back to the default icon.
        Try
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MiG-15bis_FC\Skins\1\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE)
                    End Using
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Select
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The status text comes from this variant's own main button, independent of the DCS MiG-15
        ' button.
        If MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End Select
        End If

        ' The menu is anchored to the FCS main button, so it appears next to the entry the user
        ' pressed.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
            End Select
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_FCS_MIG15_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        If MODULES_JETS_FCS_MIG15_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Dispatch to the shared routines happens only after the fields above point at the FCS
        ' variant.
        If MODULES_JETS_FCS_MIG15_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_FCS_MIG15_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_FCS_MIG15_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_FCS_MIG15_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_FCS_MIG15_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

#End Region

#Region "*** JETS | DCS: MIG-19P Farmer ***"


    ''' <summary>
    ''' Border toggle for the MiG-19 entry, using the same theme colours.
    ''' </summary>
    Private Sub MODULES_JETS_MIG19_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_MIG19_CHECKBOX.CheckedChanged
        If MODULES_JETS_MIG19_CHECKBOX.Checked = True Then
            MODULES_JETS_MIG19_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_MIG19_CHECKBOX.Checked = False Then
            MODULES_JETS_MIG19_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause lists the buttons in a different order from the MiG-15 entry. The order
    ''' has no effect, because the action is picked later by focus.
    ''' </summary>
    Private Sub MODULES_JETS_MIG19_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_MIG19_BUTTON_MAIN.MouseDown, MODULES_JETS_MIG19_BUTTON_SHOP.Click, MODULES_JETS_MIG19_BUTTON_MANUALS.Click, MODULES_JETS_MIG19_BUTTON_UNINSTALL.Click, MODULES_JETS_MIG19_BUTTON_INSTALL.Click, MODULES_JETS_MIG19_BUTTON_STEAM.Click
        Dim CURRENT_BUILD As New Version(BUILD)
        Dim SELECTED_MODULE_VERSION As New Version(VERSIONS_CHART_JETS_DCS_MIG19_VERS)
        ' Zero means the chart version equals the build, and the Case Is <= 0 branches treat that
        ' as available.
        Dim VERSION_COMPARE As Integer = SELECTED_MODULE_VERSION.CompareTo(CURRENT_BUILD)

        ' *** PRIMARY RESOURCES ***
        ModuleNAME = "DCS: MIG-19P Farmer"
        ModuleDEV = "RazBAM Sims"
        ' This ID has the same leading-space form as the other entries.
        ModuleID = " RAZBAM_MIG19P"
        ModulePDFPATH = "\Mods\Aircraft\MiG-19P\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/farmer/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024702/DCS_MiG19P_Farmer/"
        ModuleVID = "https://www.youtube.com/watch?v=UEzHrs8YqD8"

        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_MIG19_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_MIG19_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "The Mikoyan-Gurevich MiG-19 (Russian: Микоян и Гуревич МиГ-19; NATO reporting name: Farmer) is a Soviet second-generation, single-seat, twin jet-engined fighter aircraft. It was the first Soviet production aircraft capable of supersonic speeds in level flight. A comparable U.S. 'Century Series' fighter was the North American F-100 Super Sabre, although the MiG-19 would primarily oppose the more modern McDonnell Douglas F-4 Phantom II and Republic F-105 Thunderchief over North Vietnam."
        ModuleMFG = "Mikoyan-Gurevich"
        ModuleRLE = "Fighter"
        ' ModulePRO and ModuleSRV are plain display strings and are never parsed as numbers.
        ModulePRO = "2,000+ Units"
        ModuleSRV = "Retired"
        ' This operator list has three lines instead of the MiG-15's four. Each line ends up on
        ' its own row through Environment.NewLine.
        ModuleOPER = "Soviet Air Forces (Primary / Retired)" & Environment.NewLine & "People's Liberation Army Air Force (Retired)" & Environment.NewLine & "Multiple Operators, 1955 - 1974"

        ModuleCHECKBOX = MODULES_JETS_MIG19_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/7f5/MiG-19P_by_RAZBAM.jpg"

        Try
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    ' The icon fragment must match the folder name under DemoMods exactly. Any
                    ' mismatch raises inside the Try and yields the default icon.
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MiG-19P\Skins\1\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE)
                    End Using
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Select
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The checked text belongs to the MiG-19 main button, so its label must keep the bullet
        ' markers for ModuleINT to be refreshed.
        If MODULES_JETS_MIG19_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_MIG19_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End Select
        End If

        ' The right-press path repeats the enabling logic, so a newer-than-build MiG-19 cannot be
        ' installed from the menu either.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
            End Select
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_MIG19_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        If MODULES_JETS_MIG19_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Only the focused action button among the five triggers its routine. The main button's
        ' MouseDown falls through here without any action.
        If MODULES_JETS_MIG19_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_MIG19_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_MIG19_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_MIG19_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_MIG19_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

#End Region

#Region "*** JETS | DCS: MIG-21Bis Fishbed ***"

    ''' <summary>
    ''' Border toggle for the MiG-21 entry.
    ''' </summary>
    Private Sub MODULES_JETS_MIG21_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_MIG21_CHECKBOX.CheckedChanged
        If MODULES_JETS_MIG21_CHECKBOX.Checked = True Then
            MODULES_JETS_MIG21_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_MIG21_CHECKBOX.Checked = False Then
            MODULES_JETS_MIG21_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same six-event handler pattern as above, gated by the MiG-21 chart version against BUILD.
    ''' </summary>
    Private Sub MODULES_JETS_MIG21_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_MIG21_BUTTON_MAIN.MouseDown, MODULES_JETS_MIG21_BUTTON_SHOP.Click, MODULES_JETS_MIG21_BUTTON_MANUALS.Click, MODULES_JETS_MIG21_BUTTON_UNINSTALL.Click, MODULES_JETS_MIG21_BUTTON_INSTALL.Click, MODULES_JETS_MIG21_BUTTON_STEAM.Click
        Dim CURRENT_BUILD As New Version(BUILD)
        Dim SELECTED_MODULE_VERSION As New Version(VERSIONS_CHART_JETS_DCS_MIG21_VERS)
        ' A positive result, for example 2.9.1 against build 2.9.0, marks the module as
        ' unavailable until the build catches up.
        Dim VERSION_COMPARE As Integer = SELECTED_MODULE_VERSION.CompareTo(CURRENT_BUILD)

        ' *** PRIMARY RESOURCES ***
        ModuleNAME = "DCS: MIG-21Bis Fishbed"
        ModuleDEV = "Magnitude III LLC"
        ModuleID = " MIG-21BIS"
        ModulePDFPATH = "\Mods\Aircraft\MiG-21bis\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mig21bis/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316964/DCS_MiG21Bis/"
        ModuleVID = "https://www.youtube.com/watch?v=A-UJ4T-sbOY"

        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_MIG21_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_MIG21_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "Initially designed in the late 1950s, the MiG-21 is today one of the most iconic tactical fighter/interceptor aircraft. It has participated in several local wars and conflicts and is still seeing widespread use in original or upgraded versions. Well known for its simplicity and durability, it was the aircraft of choice for many pilots and a highly respected opponent during the early jet era."
        ModuleMFG = "Mikoyan-Gurevich"
        ModuleRLE = "Fighter"
        ModulePRO = "8,000+ Units"
        ModuleSRV = "Limited"
        ' This entry lists only two operator lines, joined by a single Environment.NewLine.
        ModuleOPER = "Soviet Air Forces (Primary / Retired)" & Environment.NewLine & "Multiple Operators, 1955 - Present"

        ModuleCHECKBOX = MODULES_JETS_MIG21_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False

        ' The box-art value is stored as a URL string only. This handler never downloads it.
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/38f/FP_Hires.jpg"

        Try
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    ' The icon path is relative to SELECTED_BUILDPATH, so a different build
                    ' directory gives a different icon, or the default one if the file is absent
                    ' there.
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MiG-21bis\Skins\1\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE)
                    End Using
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Select
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' ModuleINT is set only from these two markers. Other label texts leave it unchanged.
        If MODULES_JETS_MIG21_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_MIG21_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End Select
        End If

        ' The menu's install and uninstall items are shared across all entries, so each right
        ' press resets their Enabled state for the module just pressed.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            Select Case VERSION_COMPARE
                Case Is <= 0 ' SELECTED VERSION IS LOWER OR SAME AS CURRENT INSTALLED VERSION (AVAILABLE FOR DOWNLOAD)
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Case Else ' SELECTED VERSION IS HIGHER THAN CURRENT INSTALLED VERSION (UN-SELECTABLE)
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
            End Select
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_MIG21_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If
        ' The info panel opens only for a left press on the focused MiG-21 main button.
        If MODULES_JETS_MIG21_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The five buttons map one-to-one to the install, uninstall, manual, publisher-store and
        ' Steam routines.
        If MODULES_JETS_MIG21_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_MIG21_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_MIG21_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_MIG21_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_MIG21_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
        End If

    End Sub

#End Region

#Region "*** JETS | DCS: MIG-29A Fulcrum ***"

    ''' <summary>
    ''' This region has only the border toggle for the MiG-29 checkbox. Nothing here assigns the
    ''' Module* fields for this entry.
    ''' </summary>
    Private Sub MODULES_JETS_MIG29_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_MIG29_CHECKBOX.CheckedChanged
        If MODULES_JETS_MIG29_CHECKBOX.Checked = True Then
            MODULES_JETS_MIG29_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_MIG29_CHECKBOX.Checked = False Then
            MODULES_JETS_MIG29_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

#End Region

End Class
