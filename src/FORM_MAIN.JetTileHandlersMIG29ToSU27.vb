' Turns clicks on the tiles of five Flaming Cliffs jets into a shared description of the current
' module, then runs the action the user asked for. Each MODULE_INFO handler compares that module's
' listed version with the running BUILD. It then fills the form-wide Module* fields with text,
' links, icon and install status. Only after that does it open the context menu, the info panel,
' or one of the install, uninstall, manual or store routines. Because every tile writes the same
' fields, whichever handler ran last decides what those routines find, and the CheckedChanged
' handlers only recolour a tile's border to mirror its selection checkbox.
Imports System.Management
Imports System.IO.Compression
Imports Newtonsoft.Json
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSetForm
#Region "Flaming Cliffs Series"
#Region "JETS"
#Region "MiG-29 Fulcrum"
    ''' <summary>
    ''' One handler serves six events: clicks on the five side buttons and a mouse press on the main
    ''' tile. It never reads sender. Instead it fills the shared fields for this module, then uses
    ''' MOUSE_BUTTON(e) and which button holds focus to decide what to do.
    ''' </summary>
    Private Sub MODULES_JETS_MIG29_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_MIG29_BUTTON_STEAM.Click, MODULES_JETS_MIG29_BUTTON_SHOP.Click, MODULES_JETS_MIG29_BUTTON_MANUALS.Click, MODULES_JETS_MIG29_BUTTON_UNINSTALL.Click, MODULES_JETS_MIG29_BUTTON_INSTALL.Click, MODULES_JETS_MIG29_BUTTON_MAIN.MouseDown
        ' The Version constructor throws on a string it cannot parse, and these lines sit outside
        ' the Try below. So BUILD and the chart version must both be dotted numeric versions such
        ' as "2.7.0".
        Dim CURR_VERSION As New Version(BUILD)
        Dim INST_VERSION As New Version(VERSIONS_CHART_JETS_FCS_MIG29_VERS)
        ' CompareTo gives a negative, zero or positive result. Module "2.5.6" against build
        ' "2.7.0" gives -1, so the module counts as usable on this build. Module "2.8.0" against
        ' the same build gives 1, which later disables install and reports that an update is
        ' required.
        Dim INST_COMPARE As Integer = INST_VERSION.CompareTo(CURR_VERSION)
        ' Every field from here down is assigned before any menu, panel or routine call at the end
        ' of the handler. Those calls therefore find this module's values rather than what the
        ' previously clicked tile left behind.
        ModuleNAME = "FCS: MIG-29 Fulcrum"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " MIG-29"
        ModulePDFPATH = "\Mods\Aircraft\MiG-29\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mig-29_dcs_world/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/957110/MiG29_for_DCS_World/"
        ModuleVID = "https://www.youtube.com/watch?v=P95miBHVuNQ"
        ' Built from the chart's date and version fields at click time, so the text follows
        ' whatever those fields hold when the tile is pressed.
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_MIG29_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_MIG29_VERS
        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft | Post War Era"
        ModuleSUM = "The MiG-29 is a single seat, twin-engined, fourth generation supersonic fighter aircraft born during the closing phase of the Cold War. With primary roles being close range intercept and air superiority."
        ModuleMFG = "Mikoyan-Gurevich"
        ModuleRLE = "Air Superiority Fighter"
        ModulePRO = "1,600+ Units"
        ModuleSRV = "Active"
        ' Operators are joined with Environment.NewLine so each sits on its own line, with the
        ' service span on the last line.
        ModuleOPER = "Russian Aerospace Forces (Primary)" & Environment.NewLine & "Indian Air Force" & Environment.NewLine & "Uzbekistan Air and Air Defence Forces" & Environment.NewLine & "Ukrainian Air Force" & Environment.NewLine & "United States RAVN (Civilian Defense Contractor)" & Environment.NewLine & "Multiple Operators, 1983 - Present"
        ' Records which selection checkbox belongs to the module now being described.
        ModuleCHECKBOX = MODULES_JETS_MIG29_CHECKBOX
        ' Reset on every call, because the field is shared and another handler may have left it
        ' True.
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/b88/DCS_MiG-29_700x1000_v1.jpg"
        ' The icon is read from the selected install only when the module's version is not newer
        ' than the build. Otherwise, or when FromFile throws because the file is missing or
        ' unreadable, the embedded default icon is used.
        Try
            If INST_COMPARE <= 0 Then
                ' Image.FromFile keeps the file locked until the image is disposed. Copying it
                ' into a new Bitmap and letting Using dispose the original releases the file while
                ' ModuleICN stays usable.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MiG-29\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Order matters here. "• INSTALLED" is a substring of both FC3 labels, so those must be
        ' tested first or they would be reported as plain INSTALLED. "• NOT INSTALLED" does not
        ' contain "• INSTALLED", so it still reaches its own branch. If the tile text matches none
        ' of the four, ModuleINT is not assigned and keeps its previous value.
        If MODULES_JETS_MIG29_BUTTON_MAIN.Text.Contains("• INSTALLED BY FC3") Then
            ModuleINT = "INSTALLED BY FC3"
        ElseIf MODULES_JETS_MIG29_BUTTON_MAIN.Text.Contains("• INSTALLED / DISABLED BY FC3") Then
            ModuleINT = "INSTALLED AND DISABLED BY FC3"
        ElseIf MODULES_JETS_MIG29_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_MIG29_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' A missing module is offered for download only when its version is not newer than the
            ' build, using the same comparison as the icon and the menu.
            If INST_COMPARE <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' Right-click path: the trailer item's label, the install and uninstall items and a log
        ' entry are all prepared before the shared context menu is shown on the main tile.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall switch together. A compare result of 1 disables both, while 0
            ' or -1 enables both.
            If INST_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log entry goes on a new line, prefixed with the date, time and category strings,
            ' and names the module through the ModuleNAME value set above.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens 10 pixels right and 20 pixels down from the main tile's top-left
            ' corner, so it appears over the tile that was clicked.
            Me.MODULE_MAIN_MENU.Show(MODULES_JETS_MIG29_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The info panel opens only for a left press while the main tile has focus. Clicks on the
        ' side buttons, which also raise this handler, therefore do not open it.
        If MODULES_JETS_MIG29_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' Focus, not sender, tells which side button was clicked. At most one branch runs, and
        ' while the main tile holds focus none of them match.
        If MODULES_JETS_MIG29_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_MIG29_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_MIG29_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_MIG29_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_MIG29_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region
#Region "SU-25A Frogfoot"
    ''' <summary>
    ''' Mirrors the checkbox on the main tile: checked gives the highlight border colour, unchecked
    ''' the normal button-text colour. The second test covers every remaining case, since Checked is
    ''' a Boolean.
    ''' </summary>
    Private Sub MODULES_JETS_SU25A_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_SU25A_CHECKBOX.CheckedChanged
        If MODULES_JETS_SU25A_CHECKBOX.Checked = True Then
            Me.MODULES_JETS_SU25A_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_SU25A_CHECKBOX.Checked = False Then
            Me.MODULES_JETS_SU25A_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the MiG-29 handler, with this module's text, version fields, icon path and
    ''' trailer label.
    ''' </summary>
    Private Sub MODULES_JETS_SU25A_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_SU25A_BUTTON_UNINSTALL.Click, MODULES_JETS_SU25A_BUTTON_INSTALL.Click, MODULES_JETS_SU25A_BUTTON_MAIN.MouseDown, MODULES_JETS_SU25A_BUTTON_STEAM.Click, MODULES_JETS_SU25A_BUTTON_SHOP.Click, MODULES_JETS_SU25A_BUTTON_MANUALS.Click
        Dim CURR_VERSION As New Version(BUILD)
        Dim INST_VERSION As New Version(VERSIONS_CHART_JETS_FCS_SU25A_VERS)
        Dim INST_COMPARE As Integer = INST_VERSION.CompareTo(CURR_VERSION)
        ModuleNAME = "FCS: SU-25A Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " SU-25A"
        ModulePDFPATH = "\Mods\Aircraft\Su-25A\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/su-25_dcs_world/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/245580/Su25_for_DCS_World/"
        ModuleVID = "https://www.youtube.com/watch?v=_qgXdFToPyk"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_SU25A_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_SU25A_VERS
        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft | Post War Era"
        ModuleSUM = "The Su-25 'Grach' (Rook), NATO callsigned 'Frogfoot', is a dedicated strike attack aircraft designed for the close air support and anti-tank roles. The Su-25 has seen combat in several conflicts during its more than 25 years in service. The Su-25 combines excellent pilot protection and high speed compared to most dedicated attack aircraft. It can be armed with a variety of weapon systems including guided missiles, bombs, rockets, and its internal 30mm cannon."
        ModuleMFG = "Sukhoi"
        ModuleRLE = "Close Air Support"
        ModulePRO = "1,000+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Russian Aerospace Forces (Primary)" & Environment.NewLine & "Ukrainian Air Force" & Environment.NewLine & "Korean People's Army Air Force" & Environment.NewLine & "Peruvian Air Force" & Environment.NewLine & "Multiple Operators, 1981 - Present"
        ModuleCHECKBOX = MODULES_JETS_SU25A_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/e0c/DCS-Su-25-DVD-cover.jpg"
        Try
            If INST_COMPARE <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Su-25A\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Same ordering rule as the MiG-29 status check: both FC3 labels are tested before the
        ' plain "• INSTALLED" that they contain.
        If MODULES_JETS_SU25A_BUTTON_MAIN.Text.Contains("• INSTALLED BY FC3") Then
            ModuleINT = "INSTALLED BY FC3"
        ElseIf MODULES_JETS_SU25A_BUTTON_MAIN.Text.Contains("• INSTALLED / DISABLED BY FC3") Then
            ModuleINT = "INSTALLED AND DISABLED BY FC3"
        ElseIf MODULES_JETS_SU25A_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_SU25A_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If INST_COMPARE <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        ' The trailer label differs from the MiG-29 and SU-27 handlers, but the enabling rule and
        ' the menu placement are the same.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " X-Stounds Trailer"
            If INST_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            Me.MODULE_MAIN_MENU.Show(MODULES_JETS_SU25A_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_JETS_SU25A_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        If MODULES_JETS_SU25A_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_SU25A_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_SU25A_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_SU25A_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_SU25A_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region
#Region "SU-25T Frogfoot"
    ''' <summary>
    ''' Same border mirroring as the SU-25A checkbox handler, applied to the SU-25T tile.
    ''' </summary>
    Private Sub MODULES_JETS_SU25T_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_SU25T_CHECKBOX.CheckedChanged
        If MODULES_JETS_SU25T_CHECKBOX.Checked = True Then
            Me.MODULES_JETS_SU25T_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_SU25T_CHECKBOX.Checked = False Then
            Me.MODULES_JETS_SU25T_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Follows the shared flow with three differences: box art taken from embedded resources, an
    ''' icon from another folder, and a simpler install status.
    ''' </summary>
    Private Sub MODULES_JETS_SU25T_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_SU25T_BUTTON_UNINSTALL.Click, MODULES_JETS_SU25T_BUTTON_INSTALL.Click, MODULES_JETS_SU25T_BUTTON_MAIN.MouseDown, MODULES_JETS_SU25T_BUTTON_STEAM.Click, MODULES_JETS_SU25T_BUTTON_SHOP.Click, MODULES_JETS_SU25T_BUTTON_MANUALS.Click
        Dim CURR_VERSION As New Version(BUILD)
        Dim INST_VERSION As New Version(VERSIONS_CHART_JETS_FCS_SU25T_VERS)
        Dim INST_COMPARE As Integer = INST_VERSION.CompareTo(CURR_VERSION)
        ModuleNAME = "FCS: SU-25T Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = ""
        ModulePDFPATH = "\Mods\Aircraft\Su-25T\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/products/world/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/245580/Su25_for_DCS_World/"
        ModuleVID = "https://www.youtube.com/watch?v=_qgXdFToPyk"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_SU25T_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_SU25T_VERS
        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft | Digital Era"
        ModuleSUM = "The Su-25 Frogfoot is the primary close air support aircraft of Russia and many other countries. The Su-25T is an improved version of the Su-25, that includes more advanced weapons and sensors. Capable of employing anti-tank missiles, anti-SAM radar missiles, rockets and bombs, the Frogfoot is a balance of speed, firepower, survivability, and battlefield versatility."
        ModuleMFG = "Sukhoi"
        ModuleRLE = "Close Air Support"
        ModulePRO = "11 Units (3 Prototype, 8 LRIP)"
        ModuleSRV = "Active"
        ModuleOPER = "Russian Aerospace Forces, 1990 - Present"
        ModuleCHECKBOX = MODULES_JETS_SU25T_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ' Here the box art is an image from the project's resources, whereas the other handlers
        ' assign a URL string to the same field.
        ModuleBOXART = My.Resources.SU25T_BoxArt
        Try
            If INST_COMPARE <= 0 Then
                ' The icon comes from the Theme subfolder under Mods, not from the DemoMods skin
                ' path used by the other jets.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\Mods\aircraft\Su-25T\Theme\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Any tile text containing "• INSTALLED", including an FC3 label, is reported as installed
        ' by the core. Otherwise the status depends only on the version check. Unlike the other
        ' handlers, ModuleINT is therefore always assigned here, even when the tile shows no
        ' recognised label.
        If MODULES_JETS_SU25T_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED BY DCS WORLD CORE"
        ElseIf INST_COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " X-Stounds Trailer"
            If INST_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            Me.MODULE_MAIN_MENU.Show(MODULES_JETS_SU25T_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_JETS_SU25T_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' As in the other handlers, the side-button routines take no arguments. They run only
        ' after this module's fields have been set above.
        If MODULES_JETS_SU25T_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_SU25T_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_SU25T_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_SU25T_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_SU25T_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region
#Region "SU-27 Flanker"
    Private Sub MODULES_JETS_SU27_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_SU27_CHECKBOX.CheckedChanged
        If MODULES_JETS_SU27_CHECKBOX.Checked = True Then
            Me.MODULES_JETS_SU27_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_SU27_CHECKBOX.Checked = False Then
            Me.MODULES_JETS_SU27_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Follows the shared flow, but also compares a second chart version with the build to choose
    ''' the developer credit.
    ''' </summary>
    Private Sub MODULES_JETS_SU27_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_SU27_BUTTON_STEAM.Click, MODULES_JETS_SU27_BUTTON_SHOP.Click, MODULES_JETS_SU27_BUTTON_MAIN.MouseDown, MODULES_JETS_SU27_BUTTON_UNINSTALL.Click, MODULES_JETS_SU27_BUTTON_INSTALL.Click, MODULES_JETS_SU27_BUTTON_MANUALS.Click
        Dim CURR_VERSION As New Version(BUILD)
        Dim INST_VERSION As New Version(VERSIONS_CHART_JETS_FCS_SU27_VERS)
        Dim INST_COMPARE As Integer = INST_VERSION.CompareTo(CURR_VERSION)
        ' Same parsing precondition as the module version: this second chart value must also be a
        ' valid version string, or the constructor throws before any field is set.
        Dim INST_VERSION_EAOS As New Version(VERSIONS_CHART_JETS_FCS_FCIII_EOSV)
        Dim INST_COMPARE_EAOS As Integer = INST_VERSION_EAOS.CompareTo(CURR_VERSION)
        ModuleNAME = "FCS: SU-27 Flanker"
        ' Example: with the second version at "2.8.0" and the build at "2.9.0", the result is -1
        ' and the two-name credit is shown. With the build at "2.7.0", the result is 1 and only
        ' the single developer is credited.
        If INST_COMPARE_EAOS <= 0 Then
            ModuleDEV = "Eagle Dynamics / Deka Ironwork Sims"
        Else
            ModuleDEV = "Eagle Dynamics"
        End If
        ModuleID = " SU-27"
        ModulePDFPATH = "\Mods\Aircraft\Su-27\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/su-27_dcs_world/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/250310/Su27_for_DCS_World/"
        ModuleVID = "https://www.youtube.com/watch?v=neKlg9amzZ4"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_SU27_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_SU27_VERS
        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft | Digital Era"
        ModuleSUM = "The Su-27, NATO codename Flanker, is one of the pillars of modern-day Russian combat aviation. Built to counter the American F-15 Eagle, the Flanker is a twin-engine, supersonic, highly maneuvrable air superiority fighter."
        ModuleMFG = "Sukhoi"
        ModuleRLE = "Air Superiority Fighter"
        ModulePRO = "680+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Russian Aerospace Forces (Primary)" & Environment.NewLine & "People's Liberation Army Air Force (As J-11)" & Environment.NewLine & "Uzbekistan Air and Air Defence Forces" & Environment.NewLine & "Multiple Operators, 1977 - Present"
        ModuleCHECKBOX = MODULES_JETS_SU27_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/6b4/DCS-Su-27-DVD-cover-2014_700x1000px.jpg"
        Try
            If INST_COMPARE <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Su-27\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Same FC3-first ordering as the MiG-29 status check, so the plain "• INSTALLED" test
        ' cannot swallow the FC3 labels.
        If MODULES_JETS_SU27_BUTTON_MAIN.Text.Contains("• INSTALLED BY FC3") Then
            ModuleINT = "INSTALLED BY FC3"
        ElseIf MODULES_JETS_SU27_BUTTON_MAIN.Text.Contains("• INSTALLED / DISABLED BY FC3") Then
            ModuleINT = "INSTALLED AND DISABLED BY FC3"
        ElseIf MODULES_JETS_SU27_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_SU27_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If INST_COMPARE <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If INST_COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            Me.MODULE_MAIN_MENU.Show(MODULES_JETS_SU27_BUTTON_MAIN, New Point(10, 20))
        End If
        ' The panel opens only on a left press with the main tile focused, matching the other
        ' jets.
        If MODULES_JETS_SU27_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        If MODULES_JETS_SU27_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_JETS_SU27_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_JETS_SU27_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_JETS_SU27_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_JETS_SU27_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub
#End Region
#Region "SU-33 Flanker-D"
    ''' <summary>
    ''' Border mirroring for the SU-33 tile: checked gives the highlight colour and unchecked the
    ''' button-text colour, as for the other checkboxes.
    ''' </summary>
    Private Sub MODULES_JETS_SU33_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_SU33_CHECKBOX.CheckedChanged
        If MODULES_JETS_SU33_CHECKBOX.Checked = True Then
            Me.MODULES_JETS_SU33_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_SU33_CHECKBOX.Checked = False Then
            Me.MODULES_JETS_SU33_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
#End Region
#End Region
#End Region
End Class
