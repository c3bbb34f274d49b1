' Handlers for three campaign entries in a module list, plus border-highlight toggles for three
' campaign checkboxes. Each info handler parses the build version and two chart versions, one for
' the campaign and one for its aircraft, and compares each chart version with the build. It then
' fills the form's shared Module* fields with that campaign's text, links, icon and install state.
' Only after those fields are set does it show a context menu, open the info panel, or run the
' install, uninstall, manual or store routine for whichever of the entry's buttons has focus. The
' checkbox handlers switch the main button's border between two theme values held in fields that
' every entry shares.
Imports System
Imports System.IO.Compression
Imports System.Text.RegularExpressions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TextBox
Imports DCS_Updater_GUI_Utility.MODULES_MESSAGEBOX
Imports MetroSet_UI.Controls
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN

    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Border colour used when an entry's checkbox is cleared; typed Object, so it is converted
    ''' when assigned to BorderColor.
    ''' </summary>
    Private THEME_BUTTON_TEXT_COLOR As Object
    ''' <summary>
    ''' Border colour used when an entry's checkbox is checked; every checkbox handler here reads
    ''' this one field.
    ''' </summary>
    Private THEME_HIGHLIGHTED_CONTROL As Object


    ''' <summary>
    ''' One handler serves MouseDown on the main button and Click on the install, uninstall,
    ''' manuals, shop and store buttons. The same field setup runs for every one of those events,
    ''' and the Focused checks at the end pick the single action.
    ''' </summary>
    Private Sub CPN_P51D_DEB_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_P51D_DE_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_P51D_DE_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_P51D_DE_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_P51D_DE_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_P51D_DE_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_P51D_DE_BUTTON_SHOP.Click

        'PASS KEY VARIABLES
        ' BUILD must hold text that Version can parse: two to four dot-separated non-negative
        ' integers. Anything else throws here, outside the Try, so nothing below runs and the
        ' fields keep the previous campaign's values.
        Dim BUILD_VERS As Version = New Version(BUILD)
        ' CompareTo gives a value <= 0 when the campaign's chart version is not newer than the
        ' build. For example, chart "2.9.1" against build "2.9.3" gives -1, so the campaign counts
        ' as available. Chart "2.9.5" against the same build gives 1, so an update is required. A
        ' missing component counts as lower, so "2.9" against "2.9.0" also gives -1.
        Dim ControlCPN_P51D_DEB = VERSIONS_CHART_CPN_P51D_DEBDEN_VERS
        Dim ControlCPN_P51D_DEB_Version As Version = New Version(ControlCPN_P51D_DEB)
        Dim ControlCPN_P51D_DEB_Ust1 As Integer = ControlCPN_P51D_DEB_Version.CompareTo(BUILD_VERS)

        ' This second comparison uses the aircraft's chart version. It only decides whether the
        ' aircraft skin icon is tried below and has no effect on install state.
        Dim ControlCAM_PROPELLER_P51D30 = VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS
        Dim ControlCAM_PROPELLER_P51D30_Version As Version = New Version(ControlCAM_PROPELLER_P51D30)
        Dim ControlCAM_PROPELLER_P51D30_1 As Integer = ControlCAM_PROPELLER_P51D30_Version.CompareTo(BUILD_VERS)

        ' These assignments overwrite shared fields on every event. The calls at the end therefore
        ' see this campaign's values only because the assignments come first.
        ModuleNAME = "Debden Eagles"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_P-51D_DEBDEN_EAGLES_campaign"
        ModulePDFPATH = "\Mods\campaigns\P-51D Debden Eagles\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-51d_debden_eagles_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2692050/DCS_P51D_Debden_Eagles_Campaign_by_Reflected_Simulations/"
        ModuleVID = "https://www.youtube.com/watch?v=WyKlYnvXh4s"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_P51D_DEBDEN_DATE & " | Version: " & VERSIONS_CHART_CPN_P51D_DEBDEN_VERS
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ModuleSUM = "Some of the first American airmen to join the air war over Europe were the volunteers of the RAF’s Eagle Squadrons. In 1942 they were transferred to the Mighty Eighth Air Force under the 4th Fighter Group, based in Debden, Essex. The 4th was the first fighter group to penetrate German airspace, the first to escort bombers over Berlin, and led the first shuttle mission from England to Russia. Under the indomitable leadership of Colonel Don Blakeslee, they became the highest scoring unit of the USAAF, destroying 1,016 enemy aircraft in the air and on the ground."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Prerequisites are joined with Environment.NewLine, so they appear one per line wherever
        ' ModuleOPER is shown.
        ModuleOPER = "DCS: Normandy 1944 or DCS: Normandy 2.0 Theater" & Environment.NewLine & "DCS: WWII Assets Pack" & Environment.NewLine & "DCS: P-51D Mustang"
        ' Stores a reference to this entry's checkbox rather than its state, so later reads see
        ' its current Checked value.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_P51D_DE_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/34a/6eg90msm6j86rwnkyka54vg41ykwe18k/dcs-p-51d-debden-eagles-campaign.jpg"

        ' Any failure while loading the skin icon, such as a missing file or an unreadable image,
        ' falls back to the default icon. The handler then carries on instead of aborting.
        Try
            If ControlCAM_PROPELLER_P51D30_1 <= 0 Then
                ' Copying into a new Bitmap and disposing the loaded image releases the file,
                ' since Image.FromFile keeps the file open while the image it returns is alive.
                ' ModuleICN therefore holds no lock on the build folder.
                Using iconFile As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\P-51D\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(iconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Install state is read from the main button's label, not from disk. A label containing "•
        ' INSTALLED" wins regardless of the version comparison.
        If MODULES_CAMPAIGNS_P51D_DE_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' Same rule as the menu below: chart version <= build means the campaign can be
            ' fetched now, otherwise the build is too old.
            If ControlCPN_P51D_DEB_Ust1 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The right-click branch runs on MouseDown of the main button. The install and uninstall
        ' menu items are enabled together and disabled together, and neither depends on the
        ' installed label.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If ControlCPN_P51D_DEB_Ust1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens at offset (10, 20) from the main button's top-left corner, so it
            ' appears over that button.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_P51D_DE_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The info panel opens only on a left press while the main button has focus. A right press
        ' shows just the menu.
        If MODULES_CAMPAIGNS_P51D_DE_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            Call MODULE_INFO_PANEL_OPEN()
        End If
        ' The chain picks exactly one action from whichever action button has focus. At most one
        ' control has focus, so the order of the checks decides nothing.
        If MODULES_CAMPAIGNS_P51D_DE_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_P51D_DE_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_P51D_DE_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_P51D_DE_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_P51D_DE_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the checkbox state onto the main button's border. The ElseIf test is the exact
    ''' negation of the If, so one of the two branches always runs.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F15C_AACM_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F15C_AACM_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F15C_AACM_CHECKBOX.Checked Then
            Me.MODULES_CAMPAIGNS_F15C_AACM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_F15C_AACM_CHECKBOX.Checked Then
            Me.MODULES_CAMPAIGNS_F15C_AACM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the first handler, but with this campaign's fields and its aircraft's chart
    ''' version as the icon gate.
    ''' </summary>
    Private Sub CPN_F15C_ACM_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F15C_AACM_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F15C_AACM_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F15C_AACM_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F15C_AACM_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F15C_AACM_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F15C_AACM_BUTTON_SHOP.Click

        'PASS BUILD VERSION VARIABLE AND MODULE VERSION VARIABLES TO CHECK IF NEED TO DOWNLOAD OR UPDATE
        ' As above, BUILD and the chart version must both parse as Version, or this throws before
        ' any field is set.
        Dim BUILD_VERS As Version = New Version(BUILD)
        Dim CpnF15CVersion = VERSIONS_CHART_CPN_F15C_AACM_VERS
        Dim CpnF15CVersionValue As Version = New Version(CpnF15CVersion)
        Dim CpnF15CInstust1 As Integer = CpnF15CVersionValue.CompareTo(BUILD_VERS)

        ' Aircraft comparison for the icon only. A value <= 0 means the build is at least the
        ' aircraft's chart version, so its skin icon is looked for under the selected build path.
        Dim CAM_JETS_FCS_F15C_Version = VERSIONS_CHART_JETS_FCS_F15C_VERS
        Dim CAM_JETS_FCS_F15C_VersionValue As Version = New Version(CAM_JETS_FCS_F15C_Version)
        Dim CAM_JETS_FCS_F15C_1 As Integer = CAM_JETS_FCS_F15C_VersionValue.CompareTo(BUILD_VERS)
        ModuleNAME = "Aggressors A.C.M. (F-15C)"
        ModuleDEV = "Maple Flag"
        ModuleID = " MAPLEFLAG_F-15C_AGGRESSORS_ACM_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-15C Aggressors ACM\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-15c_aggressors_air_combat_maneuvering_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2742450/DCS_F15C_Aggressors_Air_Combat_Maneuvering_Campaign_by_Maple_Flag/"
        ' An empty trailer link is stored as is. The right-click menu text below still names a
        ' trailer for this campaign.
        ModuleVID = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F15C_AACM_DATE & " | Version: " & VERSIONS_CHART_CPN_F15C_AACM_VERS
        ModuleCAT = "FCS Series | Campaign | Digital Era"
        ModuleSUM = "The F-15C Aggressors ACM campaign puts you in the cockpit of an F-15C Eagle, as a new Aggressor pilot with the 65th Aggressor Squadron at Nellis Air Force Base. Based on real world procedures you will fly as Red Air against Blue Air Forces. " & Environment.NewLine & Environment.NewLine & "You will face a series of challenging Air Combat Maneuver (ACM) missions against dis-similar aircraft with a wingman for assistance. Each mission will comprise two - 2 vs 2 air to air engagements. Tankers are available if you wish to refuel before the second engagement."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "Flaming Cliffs III or FSC: F-15C Eagle"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F15C_AACM_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/9c7/0a1uwm4r6x6si00cs1d4xxen2w5941o2/dcs-f-15c-aggressors-air-combat-maneuvering-campaign.jpg"

        ' As before, a missing or unreadable icon file, or an aircraft chart version newer than
        ' the build, gives the default icon.
        Try
            If CAM_JETS_FCS_F15C_1 <= 0 Then
                Using iconFile As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-15C\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(iconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' A label containing "• INSTALLED" overrides the version result, so an installed campaign
        ' never shows "UPDATE REQUIRED".
        If MODULES_CAMPAIGNS_F15C_AACM_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If CpnF15CInstust1 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' Menu items follow the campaign comparison only. For example, a campaign chart version of
        ' 2.9.5 against build 2.9.3 disables both install and uninstall, even when the entry is
        ' labelled installed.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If CpnF15CInstust1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F15C_AACM_BUTTON_MAIN, New Point(10, 20))

        End If

        ' Left press with the main button focused opens the panel, which reads the fields just set
        ' above.
        If MODULES_CAMPAIGNS_F15C_AACM_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            Call MODULE_INFO_PANEL_OPEN()
        End If
        If MODULES_CAMPAIGNS_F15C_AACM_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F15C_AACM_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F15C_AACM_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F15C_AACM_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F15C_AACM_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Same border toggle as the other checkboxes, switching between the two shared theme fields.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Checked Then
            Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX.Checked Then
            Me.MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow again. The campaign comparison drives install state and menu items, and the
    ''' aircraft comparison drives the icon.
    ''' </summary>
    Private Sub CPN_F18C_OGL_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_OGL_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_OGL_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.Click

        'PASS BUILD VERSION VARIABLE AND MODULE VERSION VARIABLES TO CHECK IF NEED TO DOWNLOAD OR UPDATE
        Dim BUILD_VERS As Version = New Version(BUILD)
        Dim CpnF18COGLVersion = VERSIONS_CHART_CPN_F18C_OGL_VERS
        Dim CpnF18COGLVersionValue As Version = New Version(CpnF18COGLVersion)
        Dim CpnF18COGLInstust1 As Integer = CpnF18COGLVersionValue.CompareTo(BUILD_VERS)

        ' The aircraft chart version gates the icon from the aircraft's skin folder. If the build
        ' is older than that version, the default icon is used without touching the disk.
        Dim FA18CVersion = VERSIONS_CHART_JETS_DCS_FA18C_VERS
        Dim FA18CVersionValue As Version = New Version(FA18CVersion)
        Dim FA18CInstust1 As Integer = FA18CVersionValue.CompareTo(BUILD_VERS)
        ModuleNAME = "Operation Green Line"
        ModuleDEV = "Badger 633"
        ModuleID = " BADGER633_FA18C_OPERATION_GREEN_LINE_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Operation Green Line\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_operation_green_line_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2982410/DCS_FA18C_Operation_Green_Line_by_Badger633/"
        ModuleVID = ""
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_OGL_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_OGL_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "This campaign is based on fictitious events and follows on from ""Ford"" and ""Matrix's"" exploits in the Straits of Hormuz on board the USS Abraham Lincoln in the ""Rise of the Persian Lion II"" Campaign. Although operations commence in Cyprus, much to ""Fords"" surprise, events will soon reach out to Turkey, Syria, Israel, and Jordan, testing both your flying accuracy and strike capabilities in the F/A-18C Hornet."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Syria Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine & "DCS: F/A-18C Hornet"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_OGL_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/8ad/zd8hz05qbtctxjk8xt1ivp0e2auz3hc9/dcs-fa-18c-operation-green-line-campaign.jpg"

        ' Every path through this block leaves ModuleICN set, either to the copied skin icon or to
        ' the default resource.
        Try
            If FA18CInstust1 <= 0 Then
                Using iconFile As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(iconFile)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed label is checked first, and the version result only splits the two
        ' not-installed messages.
        If MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If CpnF18COGLInstust1 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' A right press logs the opening to the home log box before showing the menu, so the log
        ' entry comes first.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If CpnF18COGLInstust1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True

            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN, New Point(10, 20))

        End If

        If MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            Call MODULE_INFO_PANEL_OPEN()
        End If
        ' Only one of these routines runs per event, and each runs after all the shared fields for
        ' this campaign are in place.
        If MODULES_CAMPAIGNS_F18C_OGL_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_OGL_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_OGL_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F18C_OGL_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F18C_OGL_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Border toggle for a fourth checkbox, switching between the same two shared theme fields as
    ''' the others.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Checked Then

            Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf Not MODULES_CAMPAIGNS_F18C_OMB_CHECKBOX.Checked Then

            ' Cleared state restores the text-colour border, undoing the highlight set in the
            ' branch above.
            Me.MODULES_CAMPAIGNS_F18C_OMB_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

End Class
