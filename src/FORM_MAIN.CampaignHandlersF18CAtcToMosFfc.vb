' Three campaign entries on the main form share one flow, run on a right or left MouseDown on an
' entry's main button or a Click on one of its five action buttons. Each handler first writes that
' campaign's text, links, version state, icon and checkbox into the form-wide Module* fields, then
' opens the context menu, opens the info panel, or runs the action whose button holds focus.
' Because every handler overwrites the same fields, they describe whichever entry was touched
' last. The checkbox handlers keep each main button's border color in step with its checkbox, and
' a fourth entry gets only that border handler here.
Imports System.CodeDom.Compiler
Imports Microsoft.SqlServer.Server
Imports System.Drawing.Text
Imports System.Threading

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in this class can attach to it. The last
    ''' checkbox handler in this file recolors this button's border.
    ''' </summary>
    Friend WithEvents MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN As Button

    ''' <summary>
    ''' Shared by the five action buttons' Click and the main button's MouseDown. Only the MouseDown
    ''' tells a mouse button; a Click reads as MouseButtons.None.
    ''' </summary>
    Private Sub CPN_F18C_ATC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.MouseDown
        Dim V_B = New Version(BUILD)
        Dim V_U = New Version(VERSIONS_CHART_CPN_F18C_ATC_VERS)
        ' V_C_BU compares the campaign's own version. It drives the install status and whether the
        ' menu's install and uninstall items are enabled.
        Dim V_C_BU = V_U.CompareTo(V_B)

        Dim F18_V_U = New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        ' F18_V_C_BU compares the aircraft's version instead, and is used only to choose the icon.
        Dim F18_V_C_BU = F18_V_U.CompareTo(V_B)

        ModuleNAME = "Artic Thunder"
        ModuleDEV = "Baltic Dragon"
        ' The leading space is part of the stored value and is kept as written.
        ModuleID = " BALTIC_DRAGON_FA-18C_ARCTIC_THUNDER_campaign"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Arctic Thunder\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_arctic_thunder_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3315940/DCS_FA18C_Arctic_Thunder_Campaign_by_Baltic_Dragon/"

        ModuleVID = "https://www.youtube.com/watch?v=HYp_9iXoF88"
        ' Builds a label such as "Release Date: <chart date> | Version: <chart version>" from the
        ' same chart entries used in the version check above.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_ATC_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_ATC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "February 2024. Finland is on the verge of joining NATO, when the unthinkable happens: Russian armed forces push through the border while cruise missiles rain down on the country. Several western allies join the conflict at once to fight alongside their Finnish brothers in arms. Among them is the 112th Fighter Squadron of the Air National Guard, who had just arrived from a training exercise in the UK." & Environment.NewLine & Environment.NewLine & "For the release of the DCS Kola map, Baltic Dragon and Reflected Simulations created a fictional scenario based on real life events and tactics. Fly a Viper with the legendary Stingers to defeat the invaders in Reflected Simulations’s version, or Strap into a Finnish Hornet and take off from a hidden road base in its twin campaign made by Baltic Dragon (These 2 campaigns are sold separately)."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "North Atlantic Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Kola" & Environment.NewLine & "DCS: F/A-18C Hornet"
        ' Holds a reference to this entry's checkbox control, not its checked state, so later
        ' reads see the state at the time they run.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_ATC_CHECKBOX

        ' Set again on every run, so a value left by a previously opened entry is always
        ' overwritten.
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/6f1/4c94qv9bojlos1ax48be132e445us1o4/dcs-fa-18c-arctic-thunder-campaign.jpg"
        Try
            ' The icon is read from the selected build's folder only when the aircraft version
            ' passes the check. Otherwise the bundled default is used, and so is any exception
            ' from the file read, such as a missing file.
            If F18_V_C_BU <= 0 Then
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ' Copying into a new Bitmap lets the Using block dispose the loaded image
                    ' right away. That releases the file handle Image.FromFile keeps open for as
                    ' long as the image lives.
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The button caption is checked first, so a caption containing "• INSTALLED" reports
        ' INSTALLED even when the chart version is newer than the build. Only uninstalled entries
        ' fall through to the version test.
        If MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf V_C_BU <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' This block runs after every Module* field is set, so the menu opens with this campaign's
        ' values already in place. It does not return early, so the focus checks below still run
        ' afterward.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Uses the same rule as the status text: both menu items are enabled together only
            ' when the campaign version is not newer than the build.
            If V_C_BU <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' The newline is prepended, so each log entry begins on its own line after the
            ' previous one.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' The point is relative to the main button, so the menu appears 10 pixels right of and
            ' 20 pixels below its top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN, New Point(10, 20))
        End If

        ' Requiring both focus and a left button keeps a right-click from opening the info panel
        ' as well as the menu.
        If MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' The action is chosen by which button holds focus rather than by sender. Only one control
        ' holds focus at a time, so at most one branch runs. When the call comes from the main
        ' button's MouseDown, that button has focus and none of these branches fire.
        If MODULES_CAMPAIGNS_F18C_ATC_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_ATC_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F18C_ATC_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F18C_ATC_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F18C_ATC_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Takes a single sender argument, matching the CheckedChanged event of the checkbox control
    ''' this form uses. It mirrors the checked state onto the main button's border: highlighted when
    ''' checked, the theme's button text color when not.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the F/A-18C handler. It uses the F-16C chart entries, icon path and controls.
    ''' </summary>
    Private Sub CPN_F16C_ATC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.MouseDown
        Dim V_B = New Version(BUILD)
        Dim V_U = New Version(VERSIONS_CHART_CPN_F16C_ATC_VERS)
        ' Same rule as the F/A-18C handler: zero or less enables download status and the menu's
        ' install items.
        Dim V_C_BU = V_U.CompareTo(V_B)

        Dim F16_V_U = New Version(VERSIONS_CHART_JETS_DCS_F16CM_VERS)
        ' Checked against the F-16C aircraft chart entry and used only to pick the icon.
        Dim F16_V_C_BU = F16_V_U.CompareTo(V_B)

        ' Same display name as the F/A-18C entry. ModuleDEV and ModuleID are what tell the two
        ' apart once written into the shared fields.
        ModuleNAME = "Artic Thunder"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_F-16C_ARCTIC_THUNDER_campaign"
        ModulePDFPATH = "\Mods\campaigns\F-16C Arctic Thunder\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-16c_arctic_thunder_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3315930/DCS_F16C_Arctic_Thunder_Campaign_by_Reflected_Simulations/"

        ModuleVID = "https://www.youtube.com/watch?v=RHSxVd4DG1E"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F16C_ATC_DATE & " | Version: " & VERSIONS_CHART_CPN_F16C_ATC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "February 2024. Finland is on the verge of joining NATO, when the unthinkable happens: Russian armed forces push through the border while cruise missiles rain down on the country. Several western allies join the conflict at once to fight alongside their Finnish brothers in arms. Among them is the 112th Fighter Squadron of the Air National Guard, who had just arrived from a training exercise in the UK." & Environment.NewLine & Environment.NewLine & "For the release of the DCS Kola map, Baltic Dragon and Reflected Simulations created a fictional scenario based on real life events and tactics. Fly a Viper with the legendary Stingers to defeat the invaders in Reflected Simulations’s version, or Strap into a Finnish Hornet and take off from a hidden road base in its twin campaign made by Baltic Dragon (These 2 campaigns are sold separately)."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "North Atlantic Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Kola" & Environment.NewLine & "DCS: F-16C Viper"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F16C_ATC_CHECKBOX

        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/8cd/6ub4oup2s9rgcwvst8zs9lt97mghhexf/dcs-f-16c-arctic-thunder-campaign.jpg"

        Try
            If F16_V_C_BU <= 0 Then
                ' The icon path differs from the F/A-18C handler only in its aircraft folder. The
                ' Bitmap copy again frees the file once the Using block ends.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-16C\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed caption takes priority over the version result here too.
        If MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf V_C_BU <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Menu install and uninstall items follow the campaign version, not the aircraft
            ' version checked for the icon.
            If V_C_BU <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN, New Point(10, 20))
        End If

        ' Opens the panel only on a left MouseDown while the main button has focus, after all
        ' shared fields hold F-16C values.
        If MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' Dispatches on focus in the same order as the other handlers; with no action button
        ' focused, nothing runs.
        If MODULES_CAMPAIGNS_F16C_ATC_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F16C_ATC_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_F16C_ATC_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F16C_ATC_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F16C_ATC_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the Mosquito entry's main-button border in step with its checkbox, using the same two
    ''' theme colors as the other border handlers.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
    ''' <summary>
    ''' Same flow as the other campaign handlers. It uses the Mosquito chart entries and controls.
    ''' </summary>
    Private Sub CPN_MOS_FFC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.MouseDown
        Dim V_B = New Version(BUILD)
        Dim V_U = New Version(VERSIONS_CHART_CPN_MOS_FFC_VERS)
        Dim V_C_BU = V_U.CompareTo(V_B)

        Dim DCS_V_U = New Version(VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_VERS)
        ' This handler compares against the propeller aircraft chart entry; the result only
        ' chooses between the build's icon file and the default.
        Dim DCS_V_C_BU = DCS_V_U.CompareTo(V_B)

        ModuleNAME = "Freeman's Folly"
        ModuleDEV = "SUNTS Simulations"
        ModuleID = " SUNTS_MOSQUITO_FREEMANS_FOLLY_campaign"
        ModulePDFPATH = "\Mods\campaigns\Mosquito FBMkVI Freeman's Folly\Doc"

        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mosquito_fbmkvi_freemans_folly_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3549300/DCS_Mosquito_FB_VI_Freemans_Folly_Campaign_by_SUNTS_Simulations/"

        ModuleVID = "https://www.youtube.com/watch?v=0JXgimScUk8"
        ' Release label built from the Mosquito campaign's chart date and version, in the same
        ' format as the other entries.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_MOS_FFC_DATE & " | Version: " & VERSIONS_CHART_CPN_MOS_FFC_VERS
        ' The category names a different era from the two jet campaigns, so the three entries do
        ' not share one category string.
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ModuleSUM = "A story based campaign with two fictitious protagonists F/Lt Dougie Maxwell (RAAF), a former Blemhiem Mk.1 (F) pilot and F/Sgt Ginger Fenwick is your Geordie navigator from Cramlington in the North East of England. It can be flown as a novice or veteran DCS Mosquito pilot alike and the WWII Asset Pack is not required. Mission types are based upon actual historical records and Mosquito Squadron ORBS (Operations Record Books), as are the weather conditions for the dates your sorties are flown. Missions include Photographic reconnaissance, Path finding, Anti shipping, GEE-H assisted bombing and night fighter operations to name a few. Throughout the campaign your Navigator will perform multiple tasks including tuning the navigational radios. During successful progression of your campaign, your career also progresses to include postings detachments and promotion, all depicted in mini intro missions in addition to the 12 flyable ones."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: The Channel" & Environment.NewLine & "DCS: Mosquito FB VI"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MOS_FFC_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/6c2/i18pgrdnk4u3c4aolyfk4nfyupsfml4f/dcs-mosquito-fbmkvi-freemans-folly-campaign.jpg"
        Try
            If DCS_V_C_BU <= 0 Then
                ' If the build folder lacks this aircraft's icon file, FromFile throws, and the
                ' Catch below falls back to the bundled default.
                Using ICON_FILE As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MosquitoFBMkVI\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If

        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Status is derived in the same order: caption first, then the campaign version against
        ' BUILD.
        If MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf V_C_BU <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            ' The menu caption says "Introduction Trailer" here, where the other two handlers say
            ' "Launch Trailer".
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Introduction Trailer"

            ' Both items switch together. A campaign newer than the build leaves install and
            ' uninstall disabled even if the caption says it is installed.
            If V_C_BU <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' The log line names ModuleNAME, which this handler has just set, so the entry names
            ' this campaign and not a previously opened one.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The panel opens only when the main button itself is focused and the left button was
        ' pressed.
        If MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' At most one of these action calls runs per event, chosen by focus, after the shared
        ' fields hold this campaign's values.
        If MODULES_CAMPAIGNS_MOS_FFC_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_MOS_FFC_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_MOS_FFC_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_MOS_FFC_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_MOS_FFC_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Recolors the fourth entry's main button declared at the top of this file. The checked branch
    ''' uses the highlight color and any other state restores the theme's button text color.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.CheckedChanged
        If MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Checked Then
            MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_RAM_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_RAM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
End Class
