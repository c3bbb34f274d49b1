' Drives the campaign tiles for the Mi-8 "The Crew Part I", Fw 190 "Horrido!" and F/A-18C
' "Operation Pontus" entries, plus the checkbox highlight for the F5E_BSR tile. Each campaign has
' a checkbox handler that mirrors its check state onto the main button's border colour. Each also
' has one shared handler, wired to the main button's MouseDown and to Click on its shop, manuals,
' install, uninstall and Steam buttons. That handler first fills the form-wide Module* fields with
' the campaign's metadata, icon and install status, then dispatches on mouse button and focus.
' Because the fields are shared state, they are always overwritten before any menu, panel or
' action routine runs, so those routines see the values of the campaign just clicked.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' Declared WithEvents so the Handles clauses in the info handlers below can attach to each
    ''' Steam button's Click event.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM As Button

    ''' <summary>
    ''' Keeps the tile's border in step with the checkbox: the highlight colour while checked, the
    ''' plain button-text colour otherwise. The handler takes only sender, which VB's relaxed
    ''' delegate binding allows for a CheckedChanged handler.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub
    ''' <summary>
    ''' One handler serves six events, so e is mouse data for the main button's MouseDown and plain
    ''' click data for the five action buttons. MOUSE_BUTTON(e) is called either way, and focus is
    ''' what tells the sources apart further down.
    ''' </summary>
    Private Sub CPN_MI8_TC1_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.Click

        ' System.Version parses dotted strings such as "2.7.0"; a malformed BUILD or chart string
        ' throws here, outside the Try below, and ends the handler before any field is set.
        Dim BUILD_VERSION As New System.Version(BUILD)
        Dim MODULE_VERSION_01 As New System.Version(VERSIONS_CHART_CPN_MI8_TCI_VERS)
        ' CompareTo gives a negative, zero or positive result; zero or below means the campaign
        ' needs a build no newer than the selected one. For example, campaign 2.5.6 against build
        ' 2.7.0 is negative, so it is available; campaign 2.8.0 against build 2.7.0 is positive,
        ' so an update is required.
        Dim VERSION_AVAILABLE01 As Integer = MODULE_VERSION_01.CompareTo(BUILD_VERSION)

        ' The aircraft's own chart version is compared separately, and only that result decides
        ' whether the icon is loaded from the install below.
        Dim rot_wing_version As New System.Version(VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS)
        Dim rot_wing_compare As Integer = rot_wing_version.CompareTo(BUILD_VERSION)

        ModuleNAME = "The Crew Part I"
        ModuleDEV = "Stone Sky"
        ModuleID = " STONE_SKY_MI8MTV2_CREW_PART1_campaign"
        ' Relative path with a leading backslash, the same form as the icon path that is appended
        ' to SELECTED_BUILDPATH below.
        ModulePDFPATH = "\Mods\campaigns\Mi-8MTV2 Crew Part 1\Doc"

        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mi-8mtv2_crew_part_1/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1405240/DCS_Mi8MTV2_Crew_Part_1_Campaign/"

        ModuleVID = "https://www.youtube.com/watch?v=TosFhfOZzL0"

        ' Release line built from the same chart version that drives availability, so the version
        ' shown and the availability check always agree.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_MI8_TCI_DATE & " | " & "Version: " & VERSIONS_CHART_CPN_MI8_TCI_VERS
        ModuleCAT = "DCS Series" & " | " & "Campaign" & " | " & "Post War Era"

        ModuleSUM = "And again, you take over the seat of the commander of a Mi-8MTV2." & _
        Environment.NewLine & Environment.NewLine & _
        "You are Dmitry Tarasov - a young pilot, who climbs the career ladder and is faced with professional difficulties that your crew helps to overcome. The adventure story of the Crew campaign consists of two parts."

        ModuleMFG = "Eastern Hemisphere" & " | " & "Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ModuleOPER = "DCS: Caucasus 2.5 Theater" & _
            Environment.NewLine & "DCS: MI-8MTV2 HIP"

        ' Stores a reference to this tile's checkbox rather than its state, so later code can read
        ' or change the live control.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MI8_TC1_CHECKBOX
        ' Set to True for every campaign in this file, and it stays in effect until another
        ' handler writes it.
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/f4f/CREW2020P1_700x1000.jpg"
        ' The icon comes from the install's aircraft skin only when the aircraft version is at or
        ' below the build; otherwise the bundled default is used.
        Try
            If rot_wing_compare <= 0 Then
                ' Image.FromFile keeps the file open until the image is disposed, so a copy is
                ' made into a new Bitmap and the original is released when Using ends.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Mi-8MTV2\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Installed state is read from the main button's caption, not from disk. A caption
        ' containing "• INSTALLED" wins regardless of version; otherwise availability decides
        ' between the two NOT INSTALLED texts.
        If MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If VERSION_AVAILABLE01 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' A right-click rebuilds the context menu for this campaign before showing it, since the
        ' menu is shared by every tile.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME) & " Launch Trailer"

            ' Install and uninstall menu items share the availability result: both are enabled at
            ' zero or below and both are disabled when an update is required.
            If VERSION_AVAILABLE01 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' Opens the menu anchored to the main button, offset 10 px right and 20 px down from
            ' its top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN, New Point(10, 20))
        End If

        ' A left press opens the info panel only while the main button has focus, which happens
        ' after the Module* fields above have been refreshed.
        If MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The action buttons are told apart by focus, because they all arrive through the same
        ' handler. The first focused button found runs its routine, and Exit Sub stops any later
        ' check from also firing.
        If MODULES_CAMPAIGNS_MI8_TC1_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_MI8_TC1_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_MI8_TC1_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_MI8_TC1_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_MI8_TC1_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
            Exit Sub
        End If
    End Sub

    Private Sub MODULES_CAMPAIGNS_FW190A8_HOR_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_FW190A8_HOR_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_FW190A8_HOR_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_FW190A8_HOR_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the Mi-8 handler, but the icon decision uses the propeller-aircraft chart
    ''' version and the FW-190A8 skin icon.
    ''' </summary>
    Private Sub CPN_FW190A8_HOR_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_STEAM.Click
        Dim BUILD_VERSION As New System.Version(BUILD)
        Dim MODULE_VERSION_01 As New System.Version(VERSIONS_CHART_CPN_FW190_HOR_VERS)
        Dim VERSION_AVAILABLE01 As Integer = MODULE_VERSION_01.CompareTo(BUILD_VERSION)

        ' Separate from the campaign version. A build can support the campaign yet still show the
        ' default icon if this comparison is positive.
        Dim prop_wing_version As New System.Version(VERSIONS_CHART_PROPELLER_DCS_FW190A8_VERS)
        Dim prop_wing_compare As Integer = prop_wing_version.CompareTo(BUILD_VERSION)

        ModuleNAME = "Horrido!"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_FW_190_A8_HORRIDO_campaign"
        ModulePDFPATH = "\Mods\campaigns\Fw 190 A-8 Horrido\Doc"

        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fw_190_a-8_horrido%21_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1418400/DCS_Fw_190_A8_Horrido_Campaign/"

        ModuleVID = "https://www.youtube.com/watch?v=DfzkrjeJDzU"

        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_FW190_HOR_DATE & " | " & "Version: " & VERSIONS_CHART_CPN_FW190_HOR_VERS
        ModuleCAT = "DCS Series" & " | " & "Campaign" & " | " & "WWII Era"

        ' Summary text is assembled from literal pieces joined with line continuations; the spaces
        ' at each piece boundary keep words apart when joined.
        ModuleSUM = "August, 1944. You arrive to Merville-Calonne to take over the leadership" & _
            " of 7./JG26 flying Focke Wulf 190A-8s. Most of the pilots are mere teenagers with" & _
            " only a few flying hours, and your job is to turn them into an efficient fighting unit under" & _
            " the ever-increasing pressures of the war. The Western-Allies have gained complete " & _
            "air superiority over the continent, and their ground forces are advancing rapidly through France." & _
            " Experience the thrill of attacking large bomber formations head-on, or the terror of taking off " & _
            "amid the bullets of low flying Mustangs. Escort bombers to their target across the hazy " & _
            "Channel, or strafe enemy vehicles advancing relentlessly towards Germany. Join the last of" & _
            " the Jagdfliegers as they fight desperately day after day in the final months of the Third Reich."

        ModuleMFG = "Eastern Hemisphere" & " | " & "Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ' Requirement list, one entry per line, joined with Environment.NewLine so it displays as
        ' a stacked list.
        ModuleOPER = "DCS: THe Channel Theater" & _
            Environment.NewLine & "DCS: WWII Assets Pack" & _
            Environment.NewLine & "DCS: FW-190A8 Anton"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_FW190A8_HOR_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/cc7/Horrido_cover-700x1000.jpg"
        Try
            If prop_wing_compare <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FW-190A8\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Caption check as in the other handlers. The caption text is the only source of the
        ' installed state here.
        If MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If VERSION_AVAILABLE01 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The right-click path shows this campaign's name in the trailer item and in the log
        ' entry, because ModuleNAME was just set above.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME) & " Launch Trailer"

            If VERSION_AVAILABLE01 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' Focus-based dispatch as above. Checks run in the order install, uninstall, manuals,
        ' shop, Steam, and only one routine runs per event.
        If MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_FW190A8_HOR_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
            Exit Sub
        End If
    End Sub

    Private Sub MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow again, keyed to the F/A-18C chart entries; the icon decision uses the jets chart
    ''' version and the FA-18C skin icon.
    ''' </summary>
    Private Sub CPN_F18C_OPN_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.Click
        Dim BUILD_VERSION As New System.Version(BUILD)
        Dim MODULE_VERSION_01 As New System.Version(VERSIONS_CHART_CPN_F18C_OPC_VERS)
        Dim VERSION_AVAILABLE01 As Integer = MODULE_VERSION_01.CompareTo(BUILD_VERSION)

        ' This jets comparison affects only the icon, while availability still comes from the
        ' campaign comparison above it.
        Dim jets_version As New System.Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim jets_compare As Integer = jets_version.CompareTo(BUILD_VERSION)

        ModuleNAME = "Operation Pontus"
        ModuleDEV = "Baltic Dragon, 373VFS Greg, 373VFS Petritis"
        ModuleID = " 373VFSPHOENIX_FA18C_OPERATION_PONTUS_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Operation Pontus\Doc"

        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_operation_pontus_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1537760/DCS_FA18C_Operation_Pontus_Campaign/"

        ModuleVID = "https://www.youtube.com/watch?v=zKKXQjNq6jM"

        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_OPC_DATE & " | " & "Version: " & VERSIONS_CHART_CPN_F18C_OPC_VERS
        ModuleCAT = "DCS Series" & " | " & "Campaign" & " |" & " Digital Era"

        ' Chr(34) inserts double quotes around the campaign and squadron names inside the summary
        ' string.
        ModuleSUM = "" & Chr(34) & "Operation Pontus" & Chr(34) & " is a story driven DLC campaign" & _
            " that puts you in the seat" & _
            " of the legendary F/A-18C Hornet. As the Commanding Officer (CO) of the VFA-131 (aka " & _
            Chr(34) & "Wildcats" & Chr(34) & "), you will have to plan, design and execute" & _
            " various demanding missions for your squadron, day and night with different weather" & _
            " conditions against an intelligent and adaptive enemy."
        ModuleMFG = "Eastern Hemisphere" & " | " & "Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ' Lists three requirements on separate lines, one more than the Mi-8 entry.
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & _
            Environment.NewLine & "DCS: Super Carrier" & _
            Environment.NewLine & "DCS: F/A-18C Hornet"

        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_OPN_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/f7c/Operation_Pontus_Cover.jpg"
        Try
            If jets_compare <= 0 Then
                ' Icon loaded from the FA-18C skin folder under the selected build, using the same
                ' copy-then-dispose pattern as the other handlers.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Status text follows the same rule as the other handlers, so all three tiles report
        ' installed and availability states identically.
        If MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If VERSION_AVAILABLE01 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The context menu is filled for this campaign only when the right button was pressed;
        ' other presses leave it unchanged.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME) & " Launch Trailer"

            If VERSION_AVAILABLE01 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' Install, uninstall, manuals, shop and Steam are checked in the same fixed order, each
        ' ending the handler once it runs.
        If MODULES_CAMPAIGNS_F18C_OPN_BUTTON_INSTALL.Focused = True Then
            MODULE_INSTALL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_F18C_OPN_BUTTON_UNINSTALL.Focused = True Then
            MODULE_UNINSTALL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_F18C_OPN_BUTTON_MANUALS.Focused = True Then
            MODULE_MANUAL()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_F18C_OPN_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_F18C_OPN_BUTTON_STEAM.Focused = True Then
            MODULE_STEAM_STORE()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Only the border-highlight handler for the F5E_BSR tile appears here; it follows the same
    ''' checked/unchecked colour rule as the three tiles above.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F5E_BSR_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F5E_BSR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
End Class
