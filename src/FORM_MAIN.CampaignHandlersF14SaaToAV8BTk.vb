' Fills the form's shared Module* fields with the descriptive data of three campaign entries and
' sends presses on each entry's buttons to common actions. It also recolours each row's main
' button border when its checkbox changes. Each MODULE_INFO handler compares charted version
' strings against BUILD to decide availability and which icon to show. It then writes name, links,
' text and status into the shared fields. Finally it shows the context menu on a right press,
' opens the info panel on a left press of the main button, or calls the install, uninstall, manual
' or store routine for whichever row button holds focus. Because the fields are shared across the
' class, every assignment must finish before those calls, and each run overwrites whatever a
' previous entry left there.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic.ApplicationServices
Imports MetroSet_UI.Controls
Imports Microsoft.Win32
Imports System.IO.Compression
Imports System.Reflection
Imports System.Windows

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm






    ''' <summary>
    ''' Runs for a mouse press on the main button and for a click on any of the five row buttons.
    ''' All six events share this one body, so the focused control, not sender, decides which action
    ''' follows.
    ''' </summary>
    Private Sub CPN_F14A_SAA_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.Click


        ' BUILD is parsed as a System.Version, so it needs two to four dot-separated numeric
        ' parts. A malformed string throws here, outside the Try below, and leaves the handler
        ' before any field is written.
        Dim V1 As Version = New Version(BUILD)


        Dim V2 As Version = New Version(VERSIONS_CHART_CPN_F14A_SAA_VERS)
        ' CompareTo gives zero or a negative value when the campaign's charted version is not
        ' newer than the build. For example, campaign 2.8.1 against build 2.8.3 gives -1
        ' (available), while 2.9.0 against 2.8.3 gives 1 (update required). Unspecified parts
        ' count as lower, so 2.8 compares below 2.8.0.
        Dim V2_RESULT As Integer = V2.CompareTo(V1)

        Dim F14B_V2 As Version = New Version(VERSIONS_CHART_JETS_DCS_F14B_VERS)
        ' The aircraft's own charted version is compared separately. Its result only decides
        ' whether the icon is read from the selected build folder.
        Dim F14B_V2_RESULT As Integer = F14B_V2.CompareTo(V1)


        ' From here to the dispatch, every assignment writes class-wide fields; values from the
        ' previously shown entry are replaced, not merged.
        ModuleNAME = "Speed & Angels"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_F14_SPEED_AND_ANGELS_campaign"

        ModulePDFPATH = "\Mods\campaigns\F-14 Speed & Angels\Doc"

        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-14_speed_and_angels_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2281600/DCS_F14B_Speed_and_Angels_Campaign_by_Reflected_Simulations/"


        ModuleVID = "https://www.youtube.com/watch?v=JvzIY2VLzcc"


        ' The release line reuses the same chart version string compared above, so the displayed
        ' version and the availability test come from one value.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F14A_SAA_DATE & " | Version: " & VERSIONS_CHART_CPN_F14A_SAA_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Some dreams are worth fighting for. " & Chr(34) & "Speed And Angels, the Campaign" & Chr(34) & " is a joint production between Reflected Simulations, and Commander Paco Chierici. Paco is a former Tomcat fighter pilot and F-5 bandit. He is the creator and producer of the film Speed and Angels and the novel Lions of the Sky. Together Paco and Reflected have joined forces to bring you a truly epic DCS campaign combining next level realism and immersion. Together Paco and Reflected have joined forces to bring you a truly epic DCS campaign passionately weaving story, realism, and immersion. You will live the campaign. Strap in." & Environment.NewLine & Environment.NewLine & "Have you ever wondered what it would be like to fly an actual Tomcat in combat? To feel the pressure of the moment, the skills you learned so very recently bouncing around in your head as you're racing toward an angry bandit with 1000 knots of closure? To press into danger after a wingman evaporates from a missile hit? To engage a 4th generation fighter loaded to the gills with deadly missiles and 30mm rounds? Have you ever wondered how you would fare with the weight of the moment resting squarely on your shoulders?"
        ModuleMFG = "Western Hemisphere | North America and Pacific Ocean"
        ModuleRLE = "Military Training and Pacific Island Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ' Entries are joined with Environment.NewLine so each requirement appears on its own line
        ' when the text is shown.
        ModuleOPER = "DCS: Marianas Theater" & Environment.NewLine & "DCS: NTTR / Nevada Theater" & Environment.NewLine & "DCS: Super Carrier" & Environment.NewLine & "DCS: F-14 Tomcat"


        ' Points the shared checkbox reference at this row's own checkbox, so code that works
        ' through ModuleCHECKBOX acts on this entry.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F14_SAA_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/fbe/ykgbcs5f74ok070tga47pyah8in0d6i6/dcs-f-14-speed_and_angels_campaign.jpg"

        Try
            ' When the aircraft chart version is at or below the build, the icon is read from the
            ' selected build path. Otherwise, or if that file is missing or unreadable, the
            ' built-in default resource is used.
            If F14B_V2_RESULT <= 0 Then
                ' Copying into a new Bitmap inside Using lets the file be released once the loaded
                ' image is disposed, since Image.FromFile keeps the file locked while that image
                ' lives.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F14\Skins\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Installed state is read from the main button's caption, so it depends on the "•
        ' INSTALLED" marker being written there. A caption without the marker falls through to the
        ' availability test.
        If MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' Same rule as above: zero or negative means the campaign's version fits the current
            ' build.
            If V2_RESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If


        ' A right press shows the context menu but does not return, so the focus checks below
        ' still run afterwards.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then


            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall items follow availability together; both are disabled when the
            ' campaign needs a newer build.
            If V2_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The NewLine comes first so each log entry starts on its own line after the previous
            ' one.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)



            ' The menu is placed 10 pixels right and 20 pixels down from the main button's
            ' top-left corner, in that button's coordinates.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN, New System.Drawing.Point(10, 20))

        End If

        ' Only a left press opens the info panel, and only while the main button has focus. And
        ' evaluates both operands, so MOUSE_BUTTON(e) is called on every run.
        If MODULES_CAMPAIGNS_F14_SAA_BUTTON_MAIN.Focused And MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' At most one action runs, chosen by the first focused row button in this order. A clicked
        ' button normally takes focus, which is how this shared handler tells the row buttons
        ' apart. When the main button was pressed, none of these has focus and nothing here runs.
        If MODULES_CAMPAIGNS_F14_SAA_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_F14_SAA_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_F14_SAA_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_F14_SAA_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_F14_SAA_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    '-----------------
    Private Sub MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.CheckedChanged
        ' Highlights the main button border while the row is checked and restores the normal text
        ' colour when it is unchecked. The two branches together cover both values of Checked.
        If MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as CPN_F14A_SAA_MODULE_INFO, applied to the MOSQUITO_VFV row with its own chart
    ''' versions, fields, icon path and buttons.
    ''' </summary>
    Private Sub CPN_MOS_VFV_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.Click


        Dim V1 As Version = New Version(BUILD)

        Dim V2 As Version = New Version(VERSIONS_CHART_CPN_MOS_VFV_VERS)
        ' Zero or negative again means available; for instance, a chart value equal to BUILD gives
        ' 0 and enables install.
        Dim V2_RESULT As Integer = V2.CompareTo(V1)


        Dim PROP_V2 As Version = New Version(VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_VERS)
        ' PROP_V2 holds the aircraft's chart version, so the icon path below is tried only when
        ' that version does not exceed the build.
        Dim PROP_V2_RESULT As Integer = PROP_V2.CompareTo(V1)

        ModuleNAME = "V For Victory"
        ModuleDEV = "Reflected Sims"
        ModuleID = " REFLECTED_SIMULATIONS_MOSQUITO_V_FOR_VICTORY_campaign"

        ModulePDFPATH = "\Mods\campaigns\Mosquito V for Victory\Doc"

        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mosquito_fb_vi_-_v_for_victory_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2281560/DCS_Mosquito_FB_IV__V_for_Victory_Campaign_Reflected_Simulations/"


        ModuleVID = "https://www.youtube.com/watch?v=q_hOfbbtRkA"


        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_MOS_VFV_DATE & " | Version: " & VERSIONS_CHART_CPN_MOS_VFV_VERS
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ModuleSUM = "Some of the thrilling sorties flown by Mosquito units in World War II belong to movie screens rather than history books. The ’wooden wonder’ flew in an astonishing variety of roles, and some of them were truly stranger than fiction. ’V for Victory’ will take you through most of these different sorties: Night intruder, ranger, oboe pathfinder, noball, photo recce, Joan Eleanor - just to mention a few. It also contains accurate recreations of some of the most iconic Mossie missions of the war. Help the prisoners break out from the Amiens prison, bomb the Gestapo headquarters, or attack the radio station as Reichsmarshall Goering is delivering a propaganda speech. Put on your Irvin jacket, climb into the cockpit, and see if you have what it takes to be the leader of a Mosquito Squadron."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ModuleOPER = "DCS: The Channel Theater" & Environment.NewLine & "DCS: WWII Assets Pack" & Environment.NewLine & "DCS: Mosquito FB VI"


        ' ModuleCHECKBOX now refers to the MOSQUITO_VFV checkbox, replacing whichever row was
        ' assigned before.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_MOSQUITO_VFV_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/10d/fdtlnmv1hhe0el0xfrdlobahhdpepvwl/dcs-mosquito-fb-vi-v-for-victory-campaign.jpg"

        Try
            ' The icon lives under the Skins\1 subfolder here. Any exception while loading it
            ' leaves the default resource icon in place.
            If PROP_V2_RESULT <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\MosquitoFBMkVI\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Status takes one of the same three outcomes: installed by caption, otherwise available
        ' or update required by V2_RESULT.
        If MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If V2_RESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If


        If MOUSE_BUTTON(e) = MouseButtons.Right Then


            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Menu items are enabled from the campaign comparison, not from the aircraft
            ' comparison used for the icon.
            If V2_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' Anchored to this row's main button, so the menu appears beside the entry that was
            ' pressed.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN, New System.Drawing.Point(10, 20))

        End If

        If MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MAIN.Focused And MOUSE_BUTTON(e) = MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Dispatch order matches the other handlers, and focus decides which of the five actions
        ' runs.
        If MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_MOSQUITO_VFV_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    '-----------------
    Private Sub MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.CheckedChanged
        ' Same highlight rule as the other rows, applied to the AV8B_TK main button border.
        If MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow for the AV8B_TK row, with one extra step that chooses which aircraft chart entry
    ''' drives the icon.
    ''' </summary>
    Private Sub CPN_AV8B_TKC_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.Click


        Dim V1 As Version = New Version(BUILD)


        Dim V2 As Version = New Version(VERSIONS_CHART_CPN_AV8B_TKC_VERS)
        Dim V2_RESULT As Integer = V2.CompareTo(V1)

        Dim AV8B_V2 As Version = New Version(VERSIONS_CHART_JETS_DCS_AV8B_20_VERS)
        ' The _20 chart entry is the default. When DCS_WORLD_EDGE4_VERSION is False, the _15 entry
        ' replaces it before comparing. So with that flag False, only the _15 value decides
        ' whether the icon is loaded from the build folder.
        If DCS_WORLD_EDGE4_VERSION = False Then
            AV8B_V2 = New Version(VERSIONS_CHART_JETS_DCS_AV8B_15_VERS)
        End If
        ' Computed only after the possible swap, so the comparison uses whichever entry was
        ' selected.
        Dim AV8B_V2_RESULT As Integer = AV8B_V2.CompareTo(V1)


        ModuleNAME = "The Kerman"
        ModuleDEV = "Ground Pounder Sims"
        ModuleID = " GROUND_POUNDER_SIMS_AV-8B_KERMAN_campaign"

        ModulePDFPATH = "\Mods\campaigns\AV-8B Kerman\Doc"

        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/av-8b_kerman_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2288320/DCS_DCS_AV8B_Kerman_Campaign_by_Ground_Pounder_Sims/"

        ModuleVID = "https://www.youtube.com/watch?v=a9SQ6ESBW-o"


        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_AV8B_TKC_DATE & " | Version: " & VERSIONS_CHART_CPN_AV8B_TKC_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "Join ‘Detachment B’ of US Marine Corps Harrier squadron VMA-311 as they embark on ‘The Kerman Campaign’. The 2011 Arab Spring has driven civil unrest across the middle east and in Iran has resulted in the violent repression of it’s citizens, this chain of events has led to the formation of a US led coalition and the launch of Operation Persian Freedom. The Kerman Campaign puts you in the shoes of USMC Captain Mitch ‘Mike-Mike’ Mickleson as the Harrier pilots of ‘Det B’ fight to protect their fellow marines on the ground." & Environment.NewLine & Environment.NewLine & "This highly immersive and exciting campaign is set across 11 missions and features a standalone story set within the Operation Persian Freedom campaign storyline. The Kerman Campaign will push virtual Harrier pilots to the limits as they experience intense and detailed close air support operations."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"

        ModuleOPER = "DCS: Persian Gulf Theater" & Environment.NewLine & "DCS: AV-8B Harrier II"


        ModuleCHECKBOX = MODULES_CAMPAIGNS_AV8B_TK_CHECKBOX
        ' Each of the three handlers sets this flag to True, so it holds True after any of them
        ' runs.
        THEATER_CAMPAIGN_MODULE = True


        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/637/oeizd2mhdh5h70tmzsq209upz1jfcsnd/dcs-av-8b-kerman-campaign.jpg"

        Try
            ' The aircraft result gates the file load; a positive result skips the disk read
            ' entirely and uses the default icon.
            If AV8B_V2_RESULT <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AV8BNA\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Caption test comes first, so an entry marked installed shows INSTALLED even when its
        ' version is newer than the build.
        If MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            If V2_RESULT <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If


        If MOUSE_BUTTON(e) = MouseButtons.Right Then


            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Both menu items use the campaign result, so a newer campaign disables them even if
            ' the icon loaded.
            If V2_RESULT <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' Shown only on a right press, after the status and menu item states have been set for
            ' this entry.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN, New System.Drawing.Point(10, 20))

        End If

        If MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MAIN.Focused And MOUSE_BUTTON(e) = MouseButtons.Left Then
            ' Runs after every shared field above is filled, so the panel opens with this entry's
            ' data.
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Each action routine is called with no arguments, so it depends on the fields set earlier
        ' in this handler.
        If MODULES_CAMPAIGNS_AV8B_TK_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_AV8B_TK_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()

        ElseIf MODULES_CAMPAIGNS_AV8B_TK_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_AV8B_TK_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_AV8B_TK_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub


    Private Sub MODULES_CAMPAIGNS_F18C_IR_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.CheckedChanged
        ' The F18C_IR checkbox follows the same highlight rule, recolouring the F18C_IR main
        ' button border on each change.
        If MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_F18C_IR_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_F18C_IR_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub
End Class
