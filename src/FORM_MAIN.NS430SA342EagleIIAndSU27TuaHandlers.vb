' Handles the form's controls for three add-on entries (two navigation-unit modules and one
' campaign) plus the checkbox of a fourth entry. Each entry has a checkbox handler that recolours
' its main button's border. Each also has an info handler wired to the main button's MouseDown and
' to the Click of its install, uninstall, manuals, shop and store buttons. The info handler
' compares version strings against BUILD, writes the entry's details into the form-wide Module*
' fields, and picks an icon and an install status; only then does it open the context menu, the
' info panel or one of the action routines. Every entry writes into the same shared fields, so the
' handler that ran last decides what later routines see.
Imports System.Drawing.Text
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DCS_Updater_GUI_Utility.PLANESET_MANAGER
Imports MetroSet_UI
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
        Inherits MetroSet_UI.Forms.MetroSetForm

        'version variables

        Friend WithEvents MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_INSTALL As System.Windows.Forms.Button
        ''' <summary>
        ''' The buttons of the second navigation entry, declared WithEvents so the Handles clauses
        ''' below can attach to their events.
        ''' </summary>
        Friend WithEvents MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_UNINSTALL As System.Windows.Forms.Button
        Friend WithEvents MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MANUALS As System.Windows.Forms.Button
        Friend WithEvents MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_SHOP As System.Windows.Forms.Button
        Friend WithEvents MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_STEAM As System.Windows.Forms.Button
        Friend WithEvents MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MAIN As System.Windows.Forms.Button

        ''' <summary>
        ''' Keeps the main button's border in step with the checkbox: the highlight colour while
        ''' checked, the plain button text colour otherwise. Checked is tested for True and for
        ''' False, so exactly one line applies on each change.
        ''' </summary>
        Private Sub MODULES_TECHNOLOGY_NS430_SA342_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_TECHNOLOGY_NS430_SA342_CHECKBOX.CheckedChanged
            If MODULES_TECHNOLOGY_NS430_SA342_CHECKBOX.Checked = True Then MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            If MODULES_TECHNOLOGY_NS430_SA342_CHECKBOX.Checked = False Then MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End Sub

        ''' <summary>
        ''' One handler serves all six controls of this entry. It rebuilds the shared module fields
        ''' on every call, then uses the pressed mouse button and which control has focus to decide
        ''' what to do.
        ''' </summary>
        Private Sub MODULES_TECHNOLOGY_NS430_SA342_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MAIN.MouseDown, MODULES_TECHNOLOGY_NS430_SA342_BUTTON_INSTALL.Click, MODULES_TECHNOLOGY_NS430_SA342_BUTTON_UNINSTALL.Click, MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MANUALS.Click, MODULES_TECHNOLOGY_NS430_SA342_BUTTON_SHOP.Click, MODULES_TECHNOLOGY_NS430_SA342_BUTTON_STEAM.Click
            ' Version's constructor throws on a string that is not two to four dotted numbers, so
            ' a malformed BUILD or chart value ends the handler before any shared field is
            ' written.
            Dim BUILD_CHECK = New Version(BUILD)
            Dim ModuleIDVersion = New Version(VERSIONS_CHART_TECH_NS430_SA342_VERS)
            ' CompareTo is negative or zero when the module's version is not newer than the build.
            ' For example, 2.7.1 against 2.8.0 gives -1 and the module counts as available, while
            ' 2.9.0 against 2.8.0 gives 1 and an update is required.
            Dim VER_RESULT = ModuleIDVersion.CompareTo(BUILD_CHECK)
            Dim RESULT As Integer
            Dim VERSION_PREVIEW_SA342 = New Version(VERSIONS_CHART_ROTARYWING_DCS_SA342_20_VERS)
            ' The preview version starts from one chart value and is replaced by the other only
            ' when DCS_WORLD_EDGE4_VERSION is False. RESULT from that version then decides whether
            ' the icon can come from the build folder.
            If DCS_WORLD_EDGE4_VERSION = False Then VERSION_PREVIEW_SA342 = New Version(VERSIONS_CHART_ROTARYWING_DCS_SA342_15_VERS)
            RESULT = VERSION_PREVIEW_SA342.CompareTo(BUILD_CHECK)
            ' Every Module* value is assigned before any menu, panel or action call below, so
            ' those calls run with this entry's data already in place.
            ModuleNAME = "DCS: NS430 GPS For SA342"
            ModuleDEV = "Polychop Simulations"
            ModuleID = " NS430_SA342"
            ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
            ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_sa342/"
            ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1882810/DCS_NS_430_Navigation_System_for_SA342_Gazelle/"
            ' An empty ModuleVID leaves this entry with no video address, unlike the campaign
            ' entry further down.
            ModuleVID = ""
            ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_NS430_SA342_DATE & " | Version: " & VERSIONS_CHART_TECH_NS430_SA342_VERS
            ModuleCAT = "DCS Series | Navigation | Digital Era"
            ModuleSUM = "The NS 430 for the SA342 Gazelle module integrates the NS 430 panel directly into the SA342 Gazelle cockpit (not as a pop-up display)." & Environment.NewLine &
                "For work of this module, you must also own the DCS: NS 430 and DCS: SA342 Gazelle by Polychop Simulations." & Environment.NewLine & Environment.NewLine &
                "* The NS430 Module is based off the Garmin GNS-430"
            ModuleMFG = "Generic Unit based off the GNS-430 By Garmin Ltd."
            ModuleRLE = "Satellite Navigation"
            ModulePRO = "1 Million+ Units"
            ModuleSRV = "Active"
            ModuleOPER = "DCS: NS-430 GPS CORE" & Environment.NewLine & "DCS: SA342 Gazelle" & Environment.NewLine & "Multiple Operators, 1998 - Present"
            ' The checkbox reference and the campaign flag are shared fields too; False marks this
            ' entry as not a theater or campaign.
            ModuleCHECKBOX = MODULES_TECHNOLOGY_NS430_SA342_CHECKBOX
            THEATER_CAMPAIGN_MODULE = False
            ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/ad4/DCS-NS-430-for-SA342-700x1000.jpg"
            ' The icon comes from the build folder only when the preview version is not newer than
            ' the build. Otherwise the built-in default icon is used, and the same default applies
            ' if FromFile throws because the file is missing or unreadable.
            Try
                If RESULT <= 0 Then
                    ' Copying into a new Bitmap and disposing the loaded Image at End Using
                    ' releases the handle that Image.FromFile keeps open, so the icon file is not
                    ' left locked.
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\SA342\Skins\1\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE)
                    End Using
                Else
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
                End If
            Catch ex As Exception
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Try
            ' Status order: a main button whose text contains the installed marker wins outright.
            ' Otherwise the version comparison chooses between available and update required, and
            ' a VER_RESULT of exactly 0 counts as available.
            If MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then ModuleINT = "INSTALLED" Else If VER_RESULT <= 0 Then ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD" Else ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            ' A right press opens the shared context menu. Install and uninstall are enabled only
            ' when the module's version is not newer than the build, matching the status text
            ' above.
            If MOUSE_BUTTON(e) = MouseButtons.Right Then
                MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
                If VER_RESULT <= 0 Then
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Else
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
                End If
                ' The log line is appended before the menu appears, prefixed with the shared date,
                ' time and category strings.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
                ' The menu pops up 10 pixels right of and 20 pixels below the main button's
                ' top-left corner.
                MODULE_MAIN_MENU.Show(MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MAIN, New Point(10, 20))
            End If
            ' The info panel opens only for a left press while the main button holds focus.
            If MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MAIN.Focused Then If MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()
            ' All Click events share this handler, so the action is chosen by which button holds
            ' focus. The ElseIf chain runs at most one action per call.
            If MODULES_TECHNOLOGY_NS430_SA342_BUTTON_INSTALL.Focused Then
                MODULE_INSTALL()
            ElseIf MODULES_TECHNOLOGY_NS430_SA342_BUTTON_UNINSTALL.Focused Then
                MODULE_UNINSTALL()
            ElseIf MODULES_TECHNOLOGY_NS430_SA342_BUTTON_MANUALS.Focused Then
                MODULE_MANUAL()
            ElseIf MODULES_TECHNOLOGY_NS430_SA342_BUTTON_SHOP.Focused Then
                MODULE_ED_STORE()
            ElseIf MODULES_TECHNOLOGY_NS430_SA342_BUTTON_STEAM.Focused Then
                MODULE_STEAM_STORE()
            End If
        End Sub

        ''' <summary>
        ''' Same border toggle as the first navigation entry, applied to the second entry's checkbox
        ''' and main button.
        ''' </summary>
        Private Sub MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_CHECKBOX.CheckedChanged
            If MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_CHECKBOX.Checked = True Then MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            If MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_CHECKBOX.Checked = False Then MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End Sub

        ''' <summary>
        ''' Mirrors the first navigation handler but also listens to the title label's MouseDown.
        ''' Its preview version comes from a single chart value, with no switch.
        ''' </summary>
        Private Sub MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MAIN.MouseDown, MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_INSTALL.Click, MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_UNINSTALL.Click, MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MANUALS.Click, MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_SHOP.Click, MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_STEAM.Click, MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_LABEL_TITLE.MouseDown
            Dim BUILD_CHECK = New Version(BUILD)
            Dim ModuleIDVersion = New Version(VERSIONS_CHART_TECH_NS430_CE2_VERS)
            Dim VER_RESULT = ModuleIDVersion.CompareTo(BUILD_CHECK)
            Dim RESULT As Integer
            ' Only one chart value feeds the icon decision here, so RESULT does not depend on
            ' DCS_WORLD_EDGE4_VERSION.
            Dim AIRCRAFT_PREVIEW_VERSIONS_CEII = New Version(VERSIONS_CHART_PROPELLER_DCS_CEII_VERS)
            RESULT = AIRCRAFT_PREVIEW_VERSIONS_CEII.CompareTo(BUILD_CHECK)
            ModuleNAME = "DCS: NS430 GPS For Christen Eagle II"
            ModuleDEV = "Magnitude 3 LLC"
            ModuleID = " NS430_CHRISTEN_EAGLE_II"
            ModulePDFPATH = "\Mods\aircraft\NS430_Christen Eagle II\Doc"
            ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_christen_eagle/"
            ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1725570/DCS_NS_430_Navigation_System/"
            ModuleVID = ""
            ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_NS430_CE2_DATE & " | Version: " & VERSIONS_CHART_TECH_NS430_CE2_VERS
            ModuleCAT = "DCS Series | Navigation | Digital Era"
            ModuleSUM = "The NS 430 for the Christen Eagle II module integrates the NS 430 panel directly into the Christen Eagle II cockpit (not as a pop-up display)." & Environment.NewLine &
                "For work of this module, you must also own the DCS: NS 430 and DCS: Christen Eagle II by Magnitude III." & Environment.NewLine & Environment.NewLine &
                "* The NS430 Module is based off the Garmin GNS-430"
            ModuleMFG = "Generic Unit based off the GNS-430 By Garmin Ltd."
            ModuleRLE = "Satellite Navigation"
            ModulePRO = "1 Million+ Units"
            ModuleSRV = "Active"
            ModuleOPER = "DCS: NS-430 GPS CORE" & Environment.NewLine & "DCS: Christen Eagle II" & Environment.NewLine & "Multiple Operators, 1998 - Present"
            ModuleCHECKBOX = MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_CHECKBOX
            THEATER_CAMPAIGN_MODULE = False
            ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/60e/hacp2hml9zqm987u5tn823rl45k1dlvu/dcs-ns430-christen-eagle.jpg"
            Try
                If RESULT <= 0 Then
                    ' This icon path has no numbered skin folder, unlike the paths of the other
                    ' two entries.
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Christen Eagle II\Skins\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE)
                    End Using
                Else
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
                End If
            Catch ex As Exception
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Try
            ' Same status order as the first entry: the installed marker on the main button first,
            ' then the version comparison, with a result of 0 counting as available.
            If MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then ModuleINT = "INSTALLED" Else If VER_RESULT <= 0 Then ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD" Else ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            If MOUSE_BUTTON(e) = MouseButtons.Right Then
                MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
                ' Menu install and uninstall follow the same rule as the status: enabled for a
                ' negative or zero VER_RESULT.
                If VER_RESULT <= 0 Then
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Else
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
                End If
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
                MODULE_MAIN_MENU.Show(MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MAIN, New Point(10, 20))
            End If
            ' A left press while the main button holds focus opens the info panel.
            If MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MAIN.Focused Then If MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()
            ' Focus again picks the single action to run, with the install button checked first.
            If MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_INSTALL.Focused Then
                MODULE_INSTALL()
            ElseIf MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_UNINSTALL.Focused Then
                MODULE_UNINSTALL()
            ElseIf MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_MANUALS.Focused Then
                MODULE_MANUAL()
            ElseIf MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_SHOP.Focused Then
                MODULE_ED_STORE()
            ElseIf MODULES_TECHNOLOGY_NS430_CHRISTENEAGLEII_BUTTON_STEAM.Focused Then
                MODULE_STEAM_STORE()
            End If
        End Sub
        ''' <summary>
        ''' Border toggle for the campaign entry, using the same two theme colours as the navigation
        ''' entries.
        ''' </summary>
        Private Sub MODULES_CAMPAIGNS_SU27_TUA_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_SU27_TUA_CHECKBOX.CheckedChanged
            If MODULES_CAMPAIGNS_SU27_TUA_CHECKBOX.Checked = True Then MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            If MODULES_CAMPAIGNS_SU27_TUA_CHECKBOX.Checked = False Then MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End Sub

        ''' <summary>
        ''' Campaign variant of the info handler. The icon decision uses the aircraft chart version,
        ''' the campaign flag is set to True, and focus on either the main button or the title label
        ''' can open the info panel.
        ''' </summary>
        Private Sub CPN_SU27_UAC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_SU27_TUA_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_SU27_TUA_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_SU27_TUA_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_SU27_TUA_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_SU27_TUA_LABEL_TITLE.MouseDown
            Dim BUILD_CHECK = New Version(BUILD)
            Dim ModuleIDVersion = New Version(VERSIONS_CHART_CPN_SU27_UAC_VERS)
            Dim VER_RESULT = ModuleIDVersion.CompareTo(BUILD_CHECK)
            Dim RESULT As Integer
            Dim AIRCRAFT_PREVIEW_VERSION_SU27 = New Version(VERSIONS_CHART_JETS_FCS_SU27_VERS)
            ' RESULT compares the aircraft's chart version with the build, so the aircraft's own
            ' icon is used whenever that version is not newer than the build.
            RESULT = AIRCRAFT_PREVIEW_VERSION_SU27.CompareTo(BUILD_CHECK)
            ModuleNAME = "The Ultimate Argument Campaign"
            ModuleDEV = "Eagle Dynamics"
            ModuleID = " SU27-ULTIMATE_campaign"
            ModulePDFPATH = "\Mods\campaigns\Su-27 - The Ultimate Argument\Doc"
            ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/su-27_the_ultimate_argument_campaign/"
            ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316963/Su27_The_Ultimate_Argument_Campaign/"
            ' Unlike the two navigation entries, this one carries a video address in ModuleVID.
            ModuleVID = "https://www.youtube.com/watch?v=GbEee--OPoM"
            ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_SU27_UAC_DATE & " | Version: " & VERSIONS_CHART_CPN_SU27_UAC_VERS
            ModuleCAT = "FCS Series | Campaign | Digital Era"
            ' Doubled quotes inside the literal produce the quotation marks around the campaign
            ' title.
            ModuleSUM = """Su-27 - The Ultimate Argument"" Is the storyline campaign For the Russian Air Force pilot flying the Su-27 aircraft For the Digital Combat Simulator. The campaign Is based On a fictional Caucasus conflict scenario, into which border states Of the region got involved. Throughout 20 missions you will have To put up intense air combat, To escort And protect your aircraft, combat air patrols, ground strikes, search For enemy In mountains And gorges, fly day And night."
            ModuleMFG = "Eastern Hemisphere | Europe / Asia"
            ModuleRLE = "Transcontinental Region"
            ModulePRO = "1 Unit"
            ModuleSRV = "Active"
            ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "Flaming Cliffs III or FCS: Su-27 Flanker"
            ModuleCHECKBOX = MODULES_CAMPAIGNS_SU27_TUA_CHECKBOX
            ' True marks this entry as a theater or campaign, unlike the two navigation entries,
            ' which set False.
            THEATER_CAMPAIGN_MODULE = True
            ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/807/DCS-site-cover-700x1000-1-EN.jpg"
            Try
                If RESULT <= 0 Then
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Su-27\Skins\1\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE)
                    End Using
                Else
                    ModuleICN = My.Resources.ED_DEFAULT_ICON
                End If
            Catch ex As Exception
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End Try
            ' Status follows the same order as the other entries, with VER_RESULT taken from the
            ' campaign's own chart version.
            If MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MAIN.Text.Contains("• INSTALLED") = True Then ModuleINT = "INSTALLED" Else If VER_RESULT <= 0 Then ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD" Else ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            ' The right-press branch matches the other entries, including the log line and the
            ' menu offset.
            If MOUSE_BUTTON(e) = MouseButtons.Right Then
                MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
                If VER_RESULT <= 0 Then
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Else
                    MODULE_MENU_INSTALL.Enabled = False
                    MODULE_MENU_UNINSTALL.Enabled = False
                End If
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
                MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MAIN, New Point(10, 20))
            End If
            ' Or evaluates both focus checks; either one, combined with a left press, opens the
            ' info panel.
            If MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MAIN.Focused Or MODULES_CAMPAIGNS_SU27_TUA_LABEL_TITLE.Focused Then If MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()
            ' Focus picks the action exactly as in the other entries.
            If MODULES_CAMPAIGNS_SU27_TUA_BUTTON_INSTALL.Focused Then
                MODULE_INSTALL()
            ElseIf MODULES_CAMPAIGNS_SU27_TUA_BUTTON_UNINSTALL.Focused Then
                MODULE_UNINSTALL()
            ElseIf MODULES_CAMPAIGNS_SU27_TUA_BUTTON_MANUALS.Focused Then
                MODULE_MANUAL()
            ElseIf MODULES_CAMPAIGNS_SU27_TUA_BUTTON_SHOP.Focused Then
                MODULE_ED_STORE()
            ElseIf MODULES_CAMPAIGNS_SU27_TUA_BUTTON_STEAM.Focused Then
                MODULE_STEAM_STORE()
            End If
        End Sub
        ''' <summary>
        ''' The handler's name ends in TRC while its controls end in TR. The Handles clause, not the
        ''' name, ties it to the checkbox, and it applies the same two-colour border toggle.
        ''' </summary>
        Private Sub MODULES_CAMPAIGNS_KA50_TRC_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_KA50_TR_CHECKBOX.CheckedChanged
            If MODULES_CAMPAIGNS_KA50_TR_CHECKBOX.Checked = True Then MODULES_CAMPAIGNS_KA50_TR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
            If MODULES_CAMPAIGNS_KA50_TR_CHECKBOX.Checked = False Then MODULES_CAMPAIGNS_KA50_TR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End Sub

    End Class
