' Fills the form's shared module fields (name, developer, links, summary, install state, icon) for
' two jet packs, then runs the action for whichever of that pack's buttons has focus. Install
' state and availability come from comparing version-chart strings against BUILD with
' System.Version.CompareTo; a result of zero or less means the current build has reached that
' chart version. The checkbox handlers show selection through the main button's border colour and
' keep the packs exclusive of each other and of the single aircraft in the 2024 pack. Each info
' handler must set the fields before it dispatches, because the store and trailer helpers here
' read ModuleNAME, ModuleDEV and the link fields.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "DEFINITIONS"

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to these buttons' Click events.
    ''' </summary>
    Friend WithEvents MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL As Button
#End Region

#Region "AUX FUNCTIONS"

    ''' <summary>
    ''' Opens the Steam page of whichever module last ran its info handler, since it reads only the
    ''' shared Module fields. An empty ModuleSTEAM_PAGE only logs that no page exists. Process.Start
    ''' hands the URL to the system's default handler, and any exception it raises is logged as a
    ''' warning rather than passed on.
    ''' </summary>
    Private Sub MODULE_STEAM_STORE()
        If (ModuleSTEAM_PAGE <> "") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening " & ModuleNAME & " Steam Page")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
            Try
                Process.Start(ModuleSTEAM_PAGE)
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Error Check Network/Browser")
            End Try
            ' Moves focus off the clicked button and back to the module tab control, because the
            ' info handlers below choose their action by which button is Focused.
            ActiveControl = TAB_CONTROL_MAIN_MODULES
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "No Steam Page For " & ModuleNAME)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the Steam helper, but it uses ModuleVID and logs a missing trailer when that
    ''' field is empty.
    ''' </summary>
    Private Sub MODULE_YOUTUBE_TRAILER()
        If (ModuleVID <> "") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening " & ModuleNAME & " Youtube Trailer")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
            Try
                Process.Start(ModuleVID)
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Error Check Network/Browser")
            End Try
            ActiveControl = TAB_CONTROL_MAIN_MODULES
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "No Trailer Link for " & ModuleNAME)
        End If
    End Sub
#End Region

#Region "MODULES"

    ''' <summary>
    ''' Checking this pack clears the 2024 pack's checkbox, which raises that checkbox's own handler
    ''' and resets its border. That handler's unchecked branch touches nothing else, so the two
    ''' handlers cannot loop.
    ''' </summary>
    Private Sub MODULES_JETS_FLAMINGCLIFFS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.CheckedChanged

        If MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Checked = True Then
            MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

            MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Checked = False
        ElseIf MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Checked = False Then
            MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

    ''' <summary>
    ''' One handler serves the pack's store, manual, install and uninstall clicks and the main
    ''' button's MouseDown. It builds the info fields first and then dispatches on focus.
    ''' </summary>
    Private Sub MODULES_JETS_FLAMINGCLIFFS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.Click, MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.Click, MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.Click, MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.Click, MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.Click, MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.MouseDown

        'GENERATES VERSION BOX (INSTALLED OR NOT INSTALLED)
        Dim BUILD_V As New Version(BUILD)
        ' CompareTo returns a negative number, zero or a positive number. For example, chart
        ' "2.9.0" against BUILD "2.9.3" gives -1, so the pack counts as available in this build. A
        ' string that is not a valid version makes the Version constructor throw, and this handler
        ' does not catch it.
        Dim VERSIONS_CHART_JETS_FCS_FCIII_VERS_V As New Version(VERSIONS_CHART_JETS_FCS_FCIII_VERS)
        Dim VERSIONS_CHART_JETS_FCS_FCIII_VERS_V_CHECK = VERSIONS_CHART_JETS_FCS_FCIII_VERS_V.CompareTo(BUILD_V)
        ' The EOSV chart entry decides whether an uninstalled FC3 is reported as superseded by the
        ' 2024 pack once the build reaches it.
        Dim VERSIONS_CHART_JETS_FCS_FCIII_EOSV_V As New Version(VERSIONS_CHART_JETS_FCS_FCIII_EOSV)
        Dim VERSIONS_CHART_JETS_FCS_FCIII_EOSV_V_CHECK = VERSIONS_CHART_JETS_FCS_FCIII_EOSV_V.CompareTo(BUILD_V)
        Dim VERSIONS_CHART_JETS_FCS_J11A_VERS_V As New Version(VERSIONS_CHART_JETS_FCS_J11A_VERS)
        Dim VERSIONS_CHART_JETS_FCS_J11A_VERS_V_CHECK = VERSIONS_CHART_JETS_FCS_J11A_VERS_V.CompareTo(BUILD_V)

        'MODULE INFO
        ModuleNAME = "Flaming Cliffs III"
        ' The developer credit adds the second studio only when the build has reached the J11A
        ' chart version.
        If VERSIONS_CHART_JETS_FCS_J11A_VERS_V_CHECK <= 0 Then
            ModuleDEV = "Eagle Dynamics / Deka Ironwork Sims"
        Else
            ModuleDEV = "Eagle Dynamics"
        End If
        ModuleID = " FC3"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_FCIII_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_FCIII_VERS
        ModulePDFPATH = "\Mods\Aircraft\Flaming Cliffs\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_flaming_cliffs_3/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/249320/DCS_Flaming_Cliffs_3/"
        ModuleVID = "https://www.youtube.com/watch?v=zp9RcMi5lkM"
        ModuleCHECKBOX = MODULES_JETS_FLAMINGCLIFFS_CHECKBOX

        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft Pack | Post War and Digital Era"

        ModuleSUM = "Flaming Cliffs 3 (FC3) is the continuation of the Flaming Cliffs series that features the F-15C, A-10A, Su-27, Su-33, MiG-29A, MiG-29S, Su-25T, and Su-25. Each aircraft provides an easy learning curve for new players and focuses on a broad range of aircraft rather than a detailed single aircraft. This 3rd version of Flaming Cliffs offers a new F-15C cockpit, improved flight dynamics, expanded combat area, new AI units, improved AI, a new F-15C campaign and a dozen single missions, and countless improvements to the series."

        ModuleMFG = "Multiple"
        ModuleRLE = "Fighter | Close Air Support"
        ModulePRO = "5,000+ Units (A-10A, F-15C, MIG-29, Su-25, Su-27, Su-33)"
        ModuleSRV = "Active (F-15C, MIG-29, Su-25, Su-27, Su-33) | Retired (A-10A)"
        ModuleOPER = "United States Air Force" & Environment.NewLine & "Russian Aerospace Forces" & Environment.NewLine & "Multiple Coalitions"
        ModuleCHECKBOX = MODULES_JETS_FLAMINGCLIFFS_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/9ae/DCS_FC3_cover-2014_eng.jpg"
        ' The icon file under the build path is read only when the build has reached the FC3
        ' version. A missing file, bad image or bad path falls back to the default icon through
        ' the Catch.
        Try
            If VERSIONS_CHART_JETS_FCS_FCIII_VERS_V_CHECK <= 0 Then
                ' Image.FromFile keeps the file locked while the image lives, so it is copied into
                ' a new Bitmap and the loaded image is disposed by Using.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Flaming Cliffs\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try


        'CHECKS FOR VERSION UPDATE 01/10/2025
        If MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf VERSIONS_CHART_JETS_FCS_FCIII_VERS_V_CHECK <= 0 Then
            If VERSIONS_CHART_JETS_FCS_FCIII_EOSV_V_CHECK <= 0 Then
                ModuleINT = "NOT INSTALLED | DEPRECIATED BY FC2024"
            Else
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            End If
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If


        'RIGHT CLICK AND SHOW MENU
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            'MODULE MENU STRIP
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Both inner branches enable install and uninstall, so the menu items depend only on
            ' whether the build has reached the FC3 version.
            If VERSIONS_CHART_JETS_FCS_FCIII_VERS_V_CHECK <= 0 Then
                If VERSIONS_CHART_JETS_FCS_FCIII_EOSV_V_CHECK <= 0 Then
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                Else
                    MODULE_MENU_INSTALL.Enabled = True
                    MODULE_MENU_UNINSTALL.Enabled = True
                End If
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' Opens the shared context menu 10 pixels right of and 20 pixels below the main
            ' button's top-left corner. The field values set above are already in place before it
            ' appears.
            MODULE_MAIN_MENU.Show(MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The info panel opens only for a left press while the main button holds focus. A right
        ' press shows only the menu.
        If (MODULES_JETS_FLAMINGCLIFFS_BUTTON_MAIN.Focused = True) AndAlso (MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left) Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The action is chosen from the focused button rather than from sender, and only the first
        ' focused match in this chain runs.
        If (MODULES_JETS_FLAMINGCLIFFS_BUTTON_INSTALL.Focused = True) Then
            MODULE_INSTALL()
        ElseIf (MODULES_JETS_FLAMINGCLIFFS_BUTTON_UNINSTALL.Focused = True) Then
            MODULE_UNINSTALL()
        ElseIf (MODULES_JETS_FLAMINGCLIFFS_BUTTON_MANUALS.Focused = True) Then
            MODULE_MANUAL()
        ElseIf (MODULES_JETS_FLAMINGCLIFFS_BUTTON_SHOP.Focused = True) Then
            MODULE_ED_STORE()
        ElseIf (MODULES_JETS_FLAMINGCLIFFS_BUTTON_STEAM.Focused = True) Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Checking the 2024 pack clears every single-aircraft checkbox it bundles and the FC3
    ''' checkbox. Each cleared box raises its own CheckedChanged; the A-10A handler, for example,
    ''' just resets its border.
    ''' </summary>
    Private Sub MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.CheckedChanged

        If MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Checked = True Then
            MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

            MODULES_JETS_A10A_CHECKBOX.Checked = False
            MODULES_JETS_F15C_CHECKBOX.Checked = False
            MODULES_JETS_FCS_F5E_CHECKBOX.Checked = False
            MODULES_JETS_FCS_F86F_CHECKBOX.Checked = False
            MODULES_JETS_FCS_MIG15_CHECKBOX.Checked = False
            MODULES_JETS_MIG29_CHECKBOX.Checked = False
            MODULES_JETS_SU25A_CHECKBOX.Checked = False
            MODULES_JETS_SU27_CHECKBOX.Checked = False
            MODULES_JETS_SU33_CHECKBOX.Checked = False
            MODULES_JETS_FLAMINGCLIFFS_CHECKBOX.Checked = False
        ElseIf MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX.Checked = False Then
            MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the FC3 handler with a single version check: there is no EOSV or J11A comparison and
    ''' no icon file is read.
    ''' </summary>
    Private Sub MODULES_JETS_FLAMINGCLIFFS2024_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.Click, MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.Click, MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.Click, MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.Click, MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.Click, MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.MouseDown

        'GENERATES VERSION BOX (INSTALLED OR NOT INSTALLED)
        Dim BUILD_V As New Version(BUILD)
        Dim VERSIONS_CHART_JETS_FCS_FC2024_VERS_V As New Version(VERSIONS_CHART_JETS_FCS_FC2024_VERS)
        Dim VERSIONS_CHART_JETS_FCS_FC2024_VERS_V_CHECK = VERSIONS_CHART_JETS_FCS_FC2024_VERS_V.CompareTo(BUILD_V)

        'MODULE INFO
        ModuleNAME = "Flaming Cliffs 2024"
        ModuleDEV = "Eagle Dynamics"
        ' A space-separated list of the bundled aircraft IDs, matching the checkboxes cleared when
        ' this pack is selected.
        ModuleID = " A-10A F-15C F-5E_FC F-86F_FC MIG-15BIS_FC MIG-29 SU-25A SU-27 SU-33"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_FCS_FC2024_DATE & " | Version: " & VERSIONS_CHART_JETS_FCS_FC2024_VERS
        ModulePDFPATH = ""
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/bundles/flaming_cliffs_2024/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2965350/DCS_Flaming_Cliffs_2024/"
        ModuleVID = "https://www.youtube.com/watch?v=7_dXggNCSW8"
        ModuleCHECKBOX = MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX
        ModuleCAT = "Flaming Cliffs Series | Jet Aircraft Pack | Post War and Digital Era"
        ModuleSUM = "Flaming Cliffs (FC) 2024 is the next chapter of the popular Flaming Cliffs series that features an expanded list of aircraft: The F-5E FC, F-86F FC, and MiG-15bis FC. As with all FC aircraft, these additions are easy-to-learn, with less complex controls, and includes their DCS Professional Flight Models. The more accessible FC-style concept allows new and existing players to quickly jump into the action and have fun at an exceptionally advantageous price point." & Environment.NewLine & Environment.NewLine &
        "Flaming Cliffs 2024 provides an unrivalled sense of flight that only DCS can offer. With impressive and highly realistic 3D modelling, powerful authentic weapons and ease of use, Flaming Cliffs is specifically designed for those of you looking for an unbeatable combat experience, without having to learn all the systems and a very large number of cockpit inputs typical of the full fidelity aircraft in DCS."
        ModuleMFG = "Multiple"
        ModuleRLE = "Fighter | Close Air Support"
        ModulePRO = "5K+: A-10A, F-15C, F-5E, F-86F, MIG-15BIS, MIG-29, Su-25, Su-27, Su-33"
        ModuleSRV = "Act.: F-15C, MIG-29, Su-25, Su-27, Su-33 | Ret.: A-10A, F-5E, F-86F, MIG-15BIS"
        ModuleOPER = "United States Air Force" & Environment.NewLine & "Russian Aerospace Forces" & Environment.NewLine & "Multiple Coalitions"
        ModuleCHECKBOX = MODULES_JETS_FLAMINGCLIFFS2024_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/e76/l7o0yow2t8y8huj1rky567bifzedspfj/dcs-world-flaming-cliffs-2024.jpg"
        ' This pack always uses the default icon, whatever the build.
        ModuleICN = My.Resources.ED_DEFAULT_ICON

        'CHECKS FOR VERSION UPDATE 01/10/2025
        If MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf VERSIONS_CHART_JETS_FCS_FC2024_VERS_V_CHECK <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        'RIGHT CLICK AND SHOW MENU
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            'MODULE MENU STRIP
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall are enabled together only when the build has reached the 2024
            ' chart version.
            If VERSIONS_CHART_JETS_FCS_FC2024_VERS_V_CHECK <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN, New Point(10, 20))
        End If

        ' The dispatch below is the same focus-driven chain as FC3, except that the store button
        ' here is ESHOP.
        If (MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MAIN.Focused = True) AndAlso (MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left) Then
            MODULE_INFO_PANEL_OPEN()
        End If
        If (MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_INSTALL.Focused = True) Then
            MODULE_INSTALL()
        ElseIf (MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_UNINSTALL.Focused = True) Then
            MODULE_UNINSTALL()
        ElseIf (MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_MANUALS.Focused = True) Then
            MODULE_MANUAL()
        ElseIf (MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_ESHOP.Focused = True) Then
            MODULE_ED_STORE()
        ElseIf (MODULES_JETS_FLAMINGCLIFFS2024_BUTTON_STEAM.Focused = True) Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the two pack handlers, this one only updates the A-10A button's border and clears no
    ''' other checkbox.
    ''' </summary>
    Private Sub MODULES_JETS_A10A_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_A10A_CHECKBOX.CheckedChanged

        If MODULES_JETS_A10A_CHECKBOX.Checked = True Then
            MODULES_JETS_A10A_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_A10A_CHECKBOX.Checked = False Then
            MODULES_JETS_A10A_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub
#End Region

End Class
