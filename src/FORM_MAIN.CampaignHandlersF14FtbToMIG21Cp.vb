' Drives the campaign tiles on the main form for the campaigns named in its handlers. Three info
' handlers share one flow. Each compares the campaign release and the aircraft version against
' BUILD, overwrites every shared Module* field with that campaign's data, and picks an icon and an
' install-status text. It then acts on the mouse button and on which tile button has focus. The
' fields must be filled before the menu, the info panel or an action routine is called, so these
' act on the campaign just clicked. Three checkbox handlers tie each tile's selection to its main
' button's border color.
Partial Public Class FORM_MAIN ' MAIN APPLICATION FORM (MODULES, PATCHES AND MANUALS)
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Fields declared without As are typed Object. Each of the three info handlers assigns all
    ''' nineteen of them, so after any click they describe the campaign clicked most recently.
    ''' ModuleCHECKBOX holds a checkbox control, ModuleICN an image, and the rest hold strings.
    ''' </summary>
    Private ModuleNAME, ModuleDEV, ModuleID, ModuleBOXART,
        ModuleOPER, ModulePDFPATH, ModulePROD_PAGE, ModuleSTEAM_PAGE, ModuleCHECKBOX,
        ModuleINT, ModuleCAT, ModuleSUM, ModuleREL, ModuleICN, ModuleVID, ModuleSRV, ModulePRO,
        ModuleRLE, ModuleMFG

    ''' <summary>
    ''' A field must be declared WithEvents before it can appear in a Handles clause; these three
    ''' Steam buttons are wired to the info handlers below.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM As Button
    Friend WithEvents MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM As Button

    ' COMPANION TAB MODULES FORM PANEL DISPLAY CONTROLER
    Private Sub CPN_F14_FTB_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.MouseDown
        ' Version parses dotted strings and throws on malformed text. These constructions sit
        ' outside the Try, so a bad build or chart string ends the handler before any field is
        ' assigned.
        Dim BUILD_CHECK = New Version(BUILD)
        Dim RELEASE_F14_FTB = New Version(VERSIONS_CHART_CPN_F14A_FTB_VERS) ' DCS:F-14 FEAR THE BONES CAMPAIGN
        ' CompareTo returns a negative, zero or positive result. With release 2.7.5 and build
        ' 2.7.6 the result is negative, which the checks below treat as supported by the selected
        ' build.
        Dim RELEASE_F14_FTB_COMPARED_RESULTS As Integer = RELEASE_F14_FTB.CompareTo(BUILD_CHECK)
        ' The aircraft comparison only chooses the icon; the campaign release comparison alone
        ' decides the status text and the menu permissions.
        Dim MODULE_F14 = New Version(VERSIONS_CHART_JETS_DCS_F14B_VERS)
        Dim MODULE_F14_COMPARED_RESULTS As Integer = MODULE_F14.CompareTo(BUILD_CHECK)

        ' GLOBAL INFO TAB BAR STRING SHOW
        ModuleNAME = "Fear The Bones"
        ModuleDEV = "Reflected Sims"
        ' The leading space is part of the stored value and is kept as written.
        ModuleID = " REFLECTED_SIMULATIONS_F14A_FEAR_THE_BONES_campaign"
        ' The path is relative and begins with a backslash.
        ModulePDFPATH = "\Mods\campaigns\F-14A Fear the Bones Campaign\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-14a_fear_the_bones_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1678260/DCS_F14A_Fear_the_Bones_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=314PPECeZlQ"
        ' The release line is built from the chart's date and version strings, so it follows
        ' whatever those chart values hold.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F14A_FTB_DATE & " | Version: " & VERSIONS_CHART_CPN_F14A_FTB_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ' The summary is a single string joined with & across source lines; the trailing space in
        ' each segment keeps words apart at the joins.
        ModuleSUM = "April 1989. The USS Valley Forge cruiser had an accident on the Black Sea just off the coast of the Soviet Union, and the USS Theodore Roosevelt is being sent there to support the rescue operation with VF-84 on board. " &
                    "Jaws, Jester, Ghost, Pyro, Caveman, Grip, Elvis and Glory, all hot shot F-14A Tomcat fighter jocks of the 'Jolly Rogers' are itching to see some action, but they might get more than they bargained for. Join them in fighting MIGs, " &
                    "intercepting Bears, defending the fleet, escorting Alpha strikes and much more in this relaxed, story-driven campaign that is an entertaining mix of realism and 1980s style fiction. Kick the tires, light the fires and make them " &
                    "'Fear the Bones!'"
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Environment.NewLine puts each required item on its own display line.
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine & "DCS: F-14 Tomcat"
        ' The control itself is stored, not its Checked state, so the shared field refers to this
        ' campaign's checkbox.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F14_FTB_CHECKBOX
        ' Every info handler in this file sets this flag to True.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/318/ixrawmbnu9e8s0zx3l9y3s7tk6m6kdpt/DCS_F-14A_Fear_the_Bones_Campaign.jpg"

        ' DISPLAY/CHOOSE DEMOMODS OR MODS ICONS TO USE ON INFO WINDOW BASED ON COMPARED VERSIONS
        Try
            ' Zero or negative means the aircraft version is at or below the selected build, so
            ' its demo icon is read from the build folder. Image.FromFile raises if the file is
            ' missing or unreadable, and the Catch falls back to the default icon.
            If MODULE_F14_COMPARED_RESULTS <= 0 Then
                ' Copying into a new Bitmap and then disposing the loaded Image at End Using
                ' releases the handle that Image.FromFile keeps open, so the icon file does not
                ' stay locked.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F14\Skins\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE) ' ED DEMO ICON 64 x 64
                End Using
            Else
                ' When the aircraft version is newer than the build, the default icon is used and
                ' no file is read.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' COMPARED AND SHOW MODULE VERSION STATUS, DEFAULT SHOW AS INSTALLED VERSION TEXT IF LATEST VERSION ALREADY INSTALLED
        If MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf RELEASE_F14_FTB_COMPARED_RESULTS <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' A single context menu serves every tile, so its trailer label and permissions are reset
        ' for this campaign on each right press.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' COMPARED RESULTS TO LATEST GIVES PERMISSION TO INSTALL OR UNINSTALL
            If RELEASE_F14_FTB_COMPARED_RESULTS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The leading NewLine starts each log entry on its own line of the textbox.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens 10 pixels right of and 20 pixels below the main button's top-left
            ' corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The info panel opens only for a left press while the main button holds focus.
        If MODULES_CAMPAIGNS_F14_FTB_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The action is chosen by which sub-button has focus, not by sender. The first focused
        ' button in this order wins, and nothing runs when none of them has focus, as after a
        ' press on the main button.
        If MODULES_CAMPAIGNS_F14_FTB_BUTTON_INSTALL.Focused Then
            ' CALL INSTALL MODULE SCRIPT
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F14_FTB_BUTTON_UNINSTALL.Focused Then
            ' CALL UNINSTALL MODULE SCRIPT
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F14_FTB_BUTTON_MANUALS.Focused Then
            ' CALL GET MODULE MANUAL SCRIPT
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F14_FTB_BUTTON_SHOP.Focused Then
            ' CALL GET MODULE STORE PAGE
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F14_FTB_BUTTON_STEAM.Focused Then
            ' CALL GET STEAMPAGE SCRIPT
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' The border mirrors the checkbox: the highlight color when checked and the normal button text
    ''' color when unchecked. The ElseIf tests the exact negation, so one branch always runs.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX_CheckedChanged(sender As Object) _
        Handles MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    Private Sub CPN_F18C_ROTPL1_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.MouseDown
        ' The flow matches the handler above, using this campaign's release chart entry and its
        ' own aircraft version entry for the two comparisons.
        Dim BUILD_CHECK = New Version(BUILD)
        Dim RELEASE_F18C_ROTPL1 = New Version(VERSIONS_CHART_CPN_F18C_ROTPL_VERS) ' DCS:FA-18C RISE OF THE PERSIAN LION CAMPAIGN
        Dim RELEASE_F18C_ROTPL1_COMPARED_RESULTS As Integer = RELEASE_F18C_ROTPL1.CompareTo(BUILD_CHECK)
        Dim MODULE_F18C = New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim MODULE_F18C_COMPARED_RESULTS As Integer = MODULE_F18C.CompareTo(BUILD_CHECK)

        ModuleNAME = "Rise Of the Persian Lion"
        ModuleDEV = "Badger 633"
        ModuleID = " BADGER633_FA18C_RISE_OF_THE_PERSIAN_LION_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Rise of the Persian Lion\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_rise_of_the_persian_lion_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1643290/DCS_FA18C_Rise_of_the_Persian_Lion_Campaign/"
        ModuleVID = "https://vimeo.com/586398975"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_ROTPL_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_ROTPL_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ' Two Environment.NewLine values put a blank line between the summary's paragraphs.
        ModuleSUM = "As another sunrise breaks over the shimmering Iranian desert horizon, things in the Gulf are about to change in a big way. It appears that the I.R.G.C is no longer subservient to the Clerics as before. Fuelled by the recent severe international sanctions " &
        "its new aggressive leader by the name of 'Asad' has sworn to take full control of the Straits of Hormuz. In response, an international force has been deployed to the area with the USS Abraham Lincoln at its heart." & Environment.NewLine & Environment.NewLine &
        "As Lieutenant Scott Waters, call sign 'Ford', deployment on USS John C Stennis in the Black Sea draws to a close, both he and his wingman, are soon to become part of this new force in the Gulf. Things are balanced on a pin head, tensions in the Gulf are about " &
        "to be raised to breaking point and beyond."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine & "DCS: F/A-18C Hornet"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_ROTPL1_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/6e5/qfipsk1hslgpecmnjvsos2y7f3n6tub8/fa-18c_rise_of_the_persian_lion_campaign.jpg"

        ' DISPLAY/CHOOSE ICONS TO USE ON INFO WINDOW BASED ON COMPARED VERSIONS
        Try
            ' Unlike the first handler, this icon path includes a numbered skin folder. If that
            ' folder is missing, the Catch supplies the default icon.
            If MODULE_F18C_COMPARED_RESULTS <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE) ' ED DEMO ICON 64 x 64
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' COMPARED AND SHOW MODULE VERSION STATUS, DEFAULT SHOW AS INSTALLED VERSION TEXT IF LATEST VERSION ALREADY INSTALLED
        If MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf RELEASE_F18C_ROTPL1_COMPARED_RESULTS <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The trailer label names the video host that ModuleVID points to for this campaign.
            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"
            ' COMPARED RESULTS TO LATEST GIVES PERMISSION TO INSTALL OR UNINSTALL
            If RELEASE_F18C_ROTPL1_COMPARED_RESULTS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to this campaign's main button, so it appears over the tile
            ' that was pressed.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The focus test keeps a left press from opening the panel unless the main button is the
        ' focused control.
        If MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The same focus-ordered dispatch applies; a click on a sub-button gives it focus, which
        ' selects its routine.
        If MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_INSTALL.Focused Then
            ' CALL INSTALL MODULE SCRIPT
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_UNINSTALL.Focused Then
            ' CALL UNINSTALL MODULE SCRIPT
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_MANUALS.Focused Then
            ' CALL GET MODULE MANUAL SCRIPT
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_SHOP.Focused Then
            ' CALL GET MODULE STORE PAGE
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F18C_ROTPL1_BUTTON_STEAM.Focused Then
            ' CALL GET STEAMPAGE SCRIPT
            MODULE_STEAM_STORE()
        End If
    End Sub

    '////////////// SELECT CONTROLLER //////////////
    Private Sub MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX_CheckedChanged(sender As Object) _
        Handles MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.CheckedChanged
        ' The same border rule applies to this tile's main button.
        If MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    Private Sub CPN_MIG21_CP_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.MouseDown
        ' The flow matches the other info handlers, with this campaign's release entry and its
        ' aircraft's version entry.
        Dim BUILD_CHECK = New Version(BUILD)
        Dim RELEASE_MIG21_CP = New Version(VERSIONS_CHART_CPN_MIG21_CPC_VERS) ' DCS:MIG-21 CONSTANT PEG CAMPAIGN
        Dim RELEASE_MIG21_CP_COMPARED_RESULTS As Integer = RELEASE_MIG21_CP.CompareTo(BUILD_CHECK)
        Dim MODULE_MIG21 = New Version(VERSIONS_CHART_JETS_DCS_MIG21_VERS)
        Dim MODULE_MIG21_COMPARED_RESULTS As Integer = MODULE_MIG21.CompareTo(BUILD_CHECK)

        ModuleNAME = "Constant Peg"
        ModuleDEV = "Bunyap Campaigns"
        ModuleID = " BUNYAP_CAMPAIGNS_MIG21_CONSTANT_PEG_campaign"
        ModulePDFPATH = "\Mods\campaigns\MiG-21 Constant Peg\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mig-21bis_constant_peg_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1721210/DCS_MiG21bis_Constant_Peg_Campaign/"
        ModuleVID = "https://vimeo.com/637100149"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_MIG21_CPC_DATE & " | Version: " & VERSIONS_CHART_CPN_MIG21_CPC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The Constant Peg Campaign is based on operations carried out by the USAF's 4477th Test and Evaluation Squadron, the 'Red Eagles'. These 10 missions are set in 1988 and replicate the unit's typical operations from Tonopah Test Range Airfield, Nevada. " &
                    "You will take flight in a MiG-21 to expose pilots from operational units to Soviet aircraft, and to replicate adversary tactics during realistic combat training scenarios. Face off against the F-14 Tomcat and F-15 Eagle in one versus one and two " &
                    "versus two air combat. Lead your flight against a larger force during realistic Fighter Weapons School 'Mission Employment' training and a 'Red Flag' exercise mission."
        ModuleMFG = "Western Hemisphere | North America"
        ModuleRLE = "Military Training Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ' Two required items are listed here, so the text contains a single line break.
        ModuleOPER = "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: MIG-21Bis Fishbed"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MIG21_CP_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/0ac/34hf3jhb586dupb5tv6gv4yrwrtr1ds9/DCS_World_MiG-21_Constant_Peg.jpg"

        ' DISPLAY/CHOOSE DEMOMODS OR MODS ICONS TO USE ON INFO WINDOW BASED ON COMPARED VERSIONS
        Try
            ' A demo icon is read only when the aircraft version is at or below the build; any
            ' load failure falls to the Catch.
            If MODULE_MIG21_COMPARED_RESULTS <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MiG-21bis\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE) ' ED DEMO ICON 64 x 64
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        ' COMPARED AND SHOW MODULE VERSION STATUS, DEFAULT SHOW AS INSTALLED VERSION TEXT IF LATEST VERSION ALREADY INSTALLED
        If MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' An installed label overrides the release test, just as in the other handlers.
            ModuleINT = "INSTALLED"
        ElseIf RELEASE_MIG21_CP_COMPARED_RESULTS <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' A right press resets the shared menu's label and permissions for this campaign before
        ' the menu is shown.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Vimeo Video: " & ModuleNAME & " Launch Trailer"
            ' COMPARED RESULTS TO LATEST GIVES PERMISSION TO INSTALL OR UNINSTALL
            If RELEASE_MIG21_CP_COMPARED_RESULTS <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to this tile's main button at the same 10, 20 offset.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Only the first focused sub-button in this order triggers its routine.
        If MODULES_CAMPAIGNS_MIG21_CP_BUTTON_INSTALL.Focused Then
            ' CALL INSTALL MODULE SCRIPT
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_MIG21_CP_BUTTON_UNINSTALL.Focused Then
            ' CALL UNINSTALL MODULE SCRIPT
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_MIG21_CP_BUTTON_MANUALS.Focused Then
            ' CALL GET MODULE MANUAL SCRIPT
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_MIG21_CP_BUTTON_SHOP.Focused Then
            ' CALL GET MODULE STORE PAGE
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_MIG21_CP_BUTTON_STEAM.Focused Then
            ' CALL GET STEAMPAGE SCRIPT
            MODULE_STEAM_STORE()
        End If
    End Sub

    Private Sub MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX_CheckedChanged(sender As Object) _
        Handles MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.CheckedChanged
        ' The remaining tile's border follows its checkbox using the same two theme colors.
        If MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_MIG21_BOK_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_MIG21_BOK_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
End Class
