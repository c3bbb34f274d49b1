Imports System.IO, System.Security.AccessControl, System.Text, System.Threading
Imports MetroSet_UI.Child, MetroSet_UI.Design, MetroSet_UI.Components, MetroSet_UI.Controls, MetroSet_UI.Forms
Imports Microsoft.Win32
Imports System.ComponentModel
Imports IWshRuntimeLibrary
Imports System.Media


Partial Public Class FORM_MAIN
    Inherits MetroSetForm


    'UPDATE CHART DATA

    ''' <summary>
    ''' One handler for the main button's MouseDown and for the Click of the five action buttons.
    ''' The branch is chosen by which button has focus, not by sender, so the pressed button must
    ''' hold focus when this runs.
    ''' </summary>
    Private Sub CPN_A10C_TEWV3_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.Click


        ' BUILD is Object, so the Version overload is picked at run time. A Nothing, empty or
        ' malformed string throws here, before any field is set or any menu is shown.
        Dim EWV3_BUILD As New Version(BUILD)
        ' This parses the campaign's required version and throws on bad input, just like BUILD.
        Dim EWV3_VERS As New Version(VERSIONS_CHART_CPN_A10C_EWCv3_VERS)
        Dim OUTPUT_EWV3 As Integer = EWV3_VERS.CompareTo(EWV3_BUILD)

        ' This parse is not inside the Try below, so a bad aircraft version throws rather than
        ' falling back to the default icon.
        Dim A10C_VERS As New Version(VERSIONS_CHART_JETS_DCS_A10C_VERS)
        ' The aircraft version is compared with the same build as the campaign.
        Dim OUTPUT_A10C As Integer = A10C_VERS.CompareTo(EWV3_BUILD)

        'MODULE NAME
        ModuleNAME = "The Enemy Within v3.0"
        'MODULE DEVELOPER
        ModuleDEV = "Baltic Dragon"
        'MODULE IDENTIFICATION
        ModuleID = " BALTICDRAGON_A10C-ENEMY_WITHIN_3_campaign"
        'MODULE DOCUMENTATION
        ModulePDFPATH = "\Mods\campaigns\A-10C The Enemy Within 3\Doc"
        'MODULE INFORMATION PAGE
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/the_enemy_within_3_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1061310/DCS_A10C_Warthog__The_Enemy_Within_30_Campaign/"
        'MODULE DEVELOPER PRODUCT PROMO VIDEO
        ModuleVID = "https://www.youtube.com/watch?v=qceaXN36YaY"
        'MODULE RELEASE DATE
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_A10C_EWCv3_DATE & " | Version: " & VERSIONS_CHART_CPN_A10C_EWCv3_VERS
        'MODULE CATEGORY
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        'MODULE SUMMARY
        ModuleSUM = "The Enemy Within 3.0 is a complete remake of the critically-acclaimed The Enemy Within campaign for the A-10C Warthog." & System.Environment.NewLine & System.Environment.NewLine & "This story-driven campaign puts you in cockpit of the Warthog as part of a small, 6-ship US detachment sent to Georgia. Your mission is to help contain a growing threat from a terrorist organization calling itself the ""Caucasus Liberation Army"" (CLA). As the story unfolds, you will be faced with a variety of challenges, including close air support, precision strikes, combat search and rescue, anti-ship strikes, and even air to air combat."
        'MODULE MANUFACTURE REGION
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        'MODULE OPERATION REGION
        ModuleRLE = "Transcontinental Region"
        'MODULE PRODUCT QUANTITY
        ModulePRO = "1 Unit"
        'MODULE ACTIVE SERVICE ENTRY
        ModuleSRV = "Active"
        'MODULE OPERATION
        ModuleOPER = "DCS: Caucasus 2.5 Theater" & System.Environment.NewLine & "DCS: A-10C Warthog or DCS: A-10C Tank Killer II"
        'MODULE CHECKBOXES
        ModuleCHECKBOX = MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX
        'MODULE THEATERS RELATED FUNCTION
        THEATER_CAMPAIGN_MODULE = True
        'MODULE BOXART / IMAGE
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/69b/TheEnemyWithin3%20_Cover_4_700x1000.jpg"


        '##################################################
        'MODULE ICON
        '##################################################
        ' FIRST TRY- READ FROM INTEGRATED MODULE ICON FILE
        '##################################################
        Try

            ' The icon is read from the install only when the build is at least the aircraft
            ' version. Otherwise the bundled default icon is used without touching the disk.
            If OUTPUT_A10C <= 0 Then

                ' Image.FromFile throws if the file is missing or is not a valid image, and the
                ' Catch below handles that. The file is released once the copy below is made.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\A-10C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
            ' IN EVENT THE MODULE ICON FILE CANNOT BE FOUND
            ' DEFAULT DCSUU APP ICON IS SELECTED
        Catch ex As Exception
            ' Any failure here, including a bad path built from SELECTED_BUILDPATH, falls back to
            ' the default icon instead of aborting the handler.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' CHECK THE TITLE OF THE BUTTON- DOES IT HAVE THE BULLET POINT !
        ' IF IT HAS THE BULLET POINT- THEN ITS INSTALLED ALREADY ! FOR FALSE- NO BULLET ITS NOT PRESENT
        If MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ' The install state is read from the button caption. The caption must contain the
            ' exact text "• INSTALLED", bullet included, or the entry counts as not installed.
            ModuleINT = "INSTALLED"
        Else
            ' The not-installed state is split by the same campaign-against-build comparison used
            ' for the menu below.
            If OUTPUT_EWV3 <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If

        End If

        '##################################################
        ' RIGHT CLICK CONTEXT MENU
        '##################################################

        ' ON RIGHT CLICK 
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            ' The menu is shared by all entries, so its trailer caption is rewritten on each right
            ' click.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall are enabled together or disabled together. Neither depends on
            ' whether the entry is installed, only on whether the build is new enough.
            If OUTPUT_EWV3 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' The prefix pieces are joined with no separator, so any spacing must already be in
            ' CUR_DATE, TIME and CAT_APP.
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' show context menu
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN, New System.Drawing.Point(10, 20))

        End If


        ' ON B1 LEFT- MAIN BUTTON
        If MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.Focused Then

            ' The info panel opens only for a left press on a focused main button. A right press
            ' shows the menu above and does not open the panel.
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then

                ' OPEN MODULE INFO TAB WITH DATA
                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        ' ON B2 INSTALL BUTTON
        If MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_INSTALL.Focused Then
            ' Each action ends the handler, so one event triggers at most one action even if focus
            ' checks could match more than one button.
            MODULE_INSTALL()
            Exit Sub
        End If

        ' ON B3 UNINSTALL BUTTON
        If MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
            Exit Sub
        End If

        ' ON B4 MANUAL BUTTON
        If MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
            Exit Sub
        End If

        ' ON B5 SHOP BUTTON
        If MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
            Exit Sub
        End If
        ' This is the last check, so it needs no Exit Sub.
        If MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ' CHECKED CHANGED EVENT
    Private Sub MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.CheckedChanged

        ' IF CHECKBOX IS CHECKED RUN PROCESS
        If MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Checked Then

            'Highlight button on checkbox enable
            MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

            'END OF CODE
            Exit Sub

            'IF CHECKBOX IS NOT TRUE RUN THIS CODE
        ElseIf MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX.Checked = False Then

            'Reset Highlight/Focus color to main color
            MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub

    ''' <summary>
    ''' This has the same flow as the A-10C handler, but uses the F/A-18C aircraft version for the
    ''' icon and the campaign version for availability.
    ''' </summary>
    Private Sub CPN_F18C_ABFM_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.Click


        ' This throws on a Nothing or malformed BUILD before any state changes.
        Dim ABM_BUILD As New Version(BUILD)
        Dim ABM_VERS As New Version(VERSIONS_CHART_CPN_F18C_ABM_VERS)
        Dim OUTPUT_ABM As Integer = ABM_VERS.CompareTo(ABM_BUILD)

        Dim FA18C_VERS As New Version(VERSIONS_CHART_JETS_DCS_FA18C_VERS)
        Dim OUTPUT_FA18C As Integer = FA18C_VERS.CompareTo(ABM_BUILD)

        'MODULE NAME
        ModuleNAME = "Aggressors Basic Flight Manuevers (F/A-18C)"
        'MODULE DEVELOPER
        ModuleDEV = "Maple Flag"
        'MODULE IDENTIFICATION
        ModuleID = " MAPLEFLAG_FA18C_AGGRESSORS_BFM_campaign"
        'MODULE DOCUMENTATION
        ModulePDFPATH = "\Mods\campaigns\FA-18C Aggressors BFM Campaign\Doc"
        'MODULE INFORMATION PAGE
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_aggressors_bfm_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120302/FA18C_Aggressors_BFM_Campaign/"
        'MODULE DEVELOPER PRODUCT PROMO VIDEO
        ModuleVID = "https://www.youtube.com/watch?v=ZzdI6-1Kapc"
        'MODULE RELEASE DATE
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_F18C_ABM_DATE & " | Version: " & VERSIONS_CHART_CPN_F18C_ABM_VERS
        'MODULE CATEGORY
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        'MODULE SUMMARY
        ModuleSUM = "The F/A-18C Aggressors BFM campaign puts you in the cockpit of an FA-18C Hornet, as a new Aggressor pilot with VFC-12 the ""Fighting Omars"" on loan to the 65th Aggressor Squadron at Nellis Air Force Base. Based on real world procedures you will fly as Red Air against Blue Air Forces. Upon arrival you will fly a familiarization flight around the Nevada Test and Training Range (NTTR). Then you will face a series of challenging Basic Fighter Maneuver (BFM) missions against similar and dis-similar aircraft."
        'MODULE MANUFACTURE REGION
        ModuleMFG = "Western Hemisphere | North America"
        'MODULE OPERATION REGION
        ModuleRLE = "Military Training Region"
        'MODULE PRODUCT QUANTITY
        ModulePRO = "1 Unit"
        'MODULE ACTIVE SERVICE ENTRY
        ModuleSRV = "Active"
        'MODULE OPERATION
        ModuleOPER = "DCS: NTTR / Nevada Theater" & System.Environment.NewLine & "DCS: F/A-18C Hornet"
        'MODULE CHECKBOXES
        ModuleCHECKBOX = MODULES_CAMPAIGNS_F18C_ABFM_CHECKBOX
        'MODULE THEATERS RELATED FUNCTION
        THEATER_CAMPAIGN_MODULE = True
        'MODULE BOXART / IMAGE
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/bf5/FA-18C_Aggressors_BFM_Camp_700x1000.jpg"


        '##################################################
        'MODULE ICON
        '##################################################
        ' FIRST TRY- READ FROM INTEGRATED MODULE ICON FILE
        '##################################################
        Try

            ' The icon is loaded from the install only when the build is at least the F/A-18C
            ' version. Read failures fall back to the default icon.
            If OUTPUT_FA18C <= 0 Then

                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\FA-18C\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
            ' IN EVENT THE MODULE ICON FILE CANNOT BE FOUND
            ' DEFAULT DCSUU APP ICON IS SELECTED
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' CHECK THE TITLE OF THE BUTTON- DOES IT HAVE THE BULLET POINT !
        ' IF IT HAS THE BULLET POINT- THEN ITS INSTALLED ALREADY ! FOR FALSE- NO BULLET ITS NOT PRESENT
        If MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' This is zero or less when the campaign version is not newer than the build, for
            ' example 2.5.5 against 2.5.6 gives -1.
            If OUTPUT_ABM <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If

        End If

        '##################################################
        ' RIGHT CLICK CONTEXT MENU
        '##################################################

        ' ON RIGHT CLICK 
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' This gates the shared menu's install and uninstall items on build version only.
            If OUTPUT_ABM <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' show context menu
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN, New System.Drawing.Point(10, 20))

        End If


        ' ON B1 LEFT- MAIN BUTTON
        If MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MAIN.Focused Then

            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then

                ' OPEN MODULE INFO TAB WITH DATA
                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        ' ON B2 INSTALL BUTTON
        If MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
            Exit Sub
        End If

        ' ON B3 UNINSTALL BUTTON
        If MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
            Exit Sub
        End If

        ' ON B4 MANUAL BUTTON
        If MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
            Exit Sub
        End If

        ' ON B5 SHOP BUTTON
        If MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_F18C_ABFM_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ' CHECKED CHANGED EVENT
    Private Sub MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.CheckedChanged

        ' IF CHECKBOX IS CHECKED RUN PROCESS
        If MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Checked Then

            'Highlight button on checkbox enable
            MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

            'END OF CODE
            Exit Sub

            'IF CHECKBOX IS NOT TRUE RUN THIS CODE
        ElseIf MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX.Checked = False Then

            'Reset Highlight/Focus color to main color
            MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub

    ''' <summary>
    ''' This has the same flow as the other campaign handlers, using the Bf 109 aircraft version for
    ''' the icon and the campaign version for availability.
    ''' </summary>
    Private Sub CPN_BF109_JAG_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.Click, MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.Click

        ' This throws on a Nothing or malformed BUILD before any state changes.
        Dim BF109_JAG_BUILD As New Version(BUILD)
        Dim BF109_JAG_VERS As New Version(VERSIONS_CHART_CPN_BF109_JAG_VERS)
        Dim OUTPUT_BF109_JAG As Integer = BF109_JAG_VERS.CompareTo(BF109_JAG_BUILD)

        Dim BF109_VERS As New Version(VERSIONS_CHART_PROPELLER_DCS_BF109_VERS)
        Dim OUTPUT_BF109 As Integer = BF109_VERS.CompareTo(BF109_JAG_BUILD)

        'MODULE NAME
        ModuleNAME = "Jagdflieger"
        'MODULE DEVELOPER
        ModuleDEV = "Reflected Sims"
        'MODULE IDENTIFICATION
        ModuleID = " REFLECTED_SIMULATIONS_BF109K4_JAGDFLIEGER_campaign"
        'MODULE DOCUMENTATION
        ModulePDFPATH = "\Mods\campaigns\Bf 109 K-4 Jagdflieger Campaign\Doc"
        'MODULE INFORMATION PAGE
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/bf_109_k-9_jagdflieger_campaign/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1136150/DCS_Bf_109_K4_Kurfrst__Jagdflieger_Campaign/"
        'MODULE DEVELOPER PRODUCT PROMO VIDEO
        ModuleVID = "https://www.youtube.com/watch?v=J5QZeqdmQr8"
        'MODULE RELEASE DATE
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_BF109_JAG_DATE & " | Version: " & VERSIONS_CHART_CPN_BF109_JAG_VERS
        'MODULE CATEGORY
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        'MODULE SUMMARY
        ModuleSUM = "It's March 1944, the beginning of the end. The Reich has become a fortress without a roof. The large formations of Allied four motors have become daily visitors. Come, join the German Luftwaffe in these dire times. Jump into one of JG26's Messerschmitt Bf-109-s, and find out what it’s like to attack the ""fat cats"" head on, or to take off in a hail of bullets from the attacking Mustangs. Watch the Allied forces land on the beaches of Normandy, and support the retreating Wehrmacht. Let all the details immerse you in this semi-historical campaign and make you feel like a young Jagdflieger fighting a lost battle, where, like 1944, survival is the most you can hope for."
        'MODULE MANUFACTURE REGION
        ModuleMFG = "Eastern Hemisphere | Europe"
        'MODULE OPERATION REGION
        ModuleRLE = "Historical WWII Conflict Region"
        'MODULE PRODUCT QUANTITY
        ModulePRO = "1 Unit"
        'MODULE ACTIVE SERVICE ENTRY
        ModuleSRV = "Active"
        'MODULE OPERATION
        ModuleOPER = "DCS: Normandy 1944 Theater or DCS: Normandy 2.0 Theater" & System.Environment.NewLine & "DCS: WWII Assets Pack" & System.Environment.NewLine & "DCS: BF-109 Kurfürst"
        'MODULE CHECKBOXES
        ModuleCHECKBOX = MODULES_CAMPAIGNS_BF109_JAG_CHECKBOX
        'MODULE THEATERS RELATED FUNCTION
        THEATER_CAMPAIGN_MODULE = True
        'MODULE BOXART / IMAGE
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/545/Jagdflieger_cover.jpg"


        '##################################################
        'MODULE ICON
        '##################################################
        ' FIRST TRY- READ FROM INTEGRATED MODULE ICON FILE
        '##################################################
        Try

            ' The icon is loaded from the install only when the build is at least the Bf 109
            ' version. Read failures fall back to the default icon.
            If OUTPUT_BF109 <= 0 Then

                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Bf-109K-4\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
            ' IN EVENT THE MODULE ICON FILE CANNOT BE FOUND
            ' DEFAULT DCSUU APP ICON IS SELECTED
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' CHECK THE TITLE OF THE BUTTON- DOES IT HAVE THE BULLET POINT !
        ' IF IT HAS THE BULLET POINT- THEN ITS INSTALLED ALREADY ! FOR FALSE- NO BULLET ITS NOT PRESENT
        If MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' The availability text and the menu gating both use this same comparison, so they
            ' always agree.
            If OUTPUT_BF109_JAG <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"

            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If

        End If

        '##################################################
        ' RIGHT CLICK CONTEXT MENU
        '##################################################

        ' ON RIGHT CLICK 
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            If OUTPUT_BF109_JAG <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' show context menu
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN, New System.Drawing.Point(10, 20))

        End If


        ' ON B1 LEFT- MAIN BUTTON
        If MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MAIN.Focused Then

            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then

                ' OPEN MODULE INFO TAB WITH DATA
                MODULE_INFO_PANEL_OPEN()

            End If

        End If

        ' ON B2 INSTALL BUTTON
        If MODULES_CAMPAIGNS_BF109_JAG_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
            Exit Sub
        End If

        ' ON B3 UNINSTALL BUTTON
        If MODULES_CAMPAIGNS_BF109_JAG_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
            Exit Sub
        End If

        ' ON B4 MANUAL BUTTON
        If MODULES_CAMPAIGNS_BF109_JAG_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
            Exit Sub
        End If

        ' ON B5 SHOP BUTTON
        If MODULES_CAMPAIGNS_BF109_JAG_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
            Exit Sub
        End If
        If MODULES_CAMPAIGNS_BF109_JAG_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ' CHECKED CHANGED EVENT
    Private Sub MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.CheckedChanged

        ' IF CHECKBOX IS CHECKED RUN PROCESS
        If MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Checked Then

            'Highlight button on checkbox enable
            MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL

            'END OF CODE
            Exit Sub

            'IF CHECKBOX IS NOT TRUE RUN THIS CODE
        ElseIf MODULES_CAMPAIGNS_UH1H_WAP_CHECKBOX.Checked = False Then

            'Reset Highlight/Focus color to main color
            MODULES_CAMPAIGNS_UH1H_WAP_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR

        End If

    End Sub

#Region "  Form Controls "

#End Region

End Class
