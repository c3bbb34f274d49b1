' Fills a set of shared form fields that describe the selected add-on, then turns them into UI: an
' info panel, a right-click menu, a manuals folder launch, or a store call. The UH-60L handler
' sets every descriptive field, works out the installed state from its button's text, and then
' branches on the mouse button and on which of its three buttons has focus. The livery and mod
' shop handlers set only the name, developer and product page before calling MODULE_ED_STORE.
' Every other field keeps whatever an earlier handler left in it. MODULE_INFO_PANEL_OPEN reads the
' shared fields, so they must be assigned before it runs, and it clears the theater flag after
' each opening. Leaving the modules tab control closes the panel.
Imports MetroSet_UI
Imports System.IO.Directory
Imports System.Threading
Imports System.Net.NetworkInformation
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Management

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "VARIABLES"

    'FORM CONTROL VARIABLES

    Private Sub UH60L_UNLICENSED_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_UNLICENSED_UH60L_BUTTON_MAIN.MouseDown, MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.Click, MODULES_UNLICENSED_UH60L_BUTTON_SHOP.Click
        ' All of the Module fields are form-wide state, not locals. Every assignment here
        ' overwrites what the previous module or product handler stored, and the panel, menu and
        ' store calls below read these values.
        ModuleNAME = "UH-60L Blackhawk for DCS"
        ModuleDEV = "DCS Community Members"
        ModuleID = " UH60L_FREE"
        ' This path is relative. It is appended to SELECTED_SAVEGPATH when the manuals button
        ' opens it, so it must start with a backslash.
        ModulePDFPATH = "\Mods\Aircraft\UH-60L\Doc"
        ModulePROD_PAGE = "https://forum.dcs.world/topic/293813-uh-60l-black-hawk-mod-official-thread/"
        ' The empty store page and video values disable the matching buttons later. The panel's
        ' store button and the menu's trailer item both test for an empty string.
        ModuleSTEAM_PAGE = ""
        ModuleVID = ""

        ModuleREL = "Release Date: 02/22/2022 | Version: 1.0.0"
        ModuleCAT = "DCS Series | Unlicensed Module | Digital Era"
        ModuleSUM = "The Sikorsky UH-60 Black Hawk is a four-blade, twin-engine, medium-lift utility military helicopter manufactured by Sikorsky Aircraft. Sikorsky submitted the S-70 design for the United States Army's Utility Tactical Transport Aircraft System (UTTAS) competition in 1972. The Army designated the prototype as the YUH-60A and selected the Black Hawk as the winner of the program in 1976, after a fly-off competition with the Boeing Vertol YUH-61." _
            & Environment.NewLine & Environment.NewLine _
            & "Named after the Native American war leader Black Hawk, the UH-60A entered service with the U.S. Army in 1979, to replace the Bell UH-1 Iroquois as the Army's tactical transport helicopter. This was followed by the fielding of electronic warfare and special operations variants of the Black Hawk. Improved UH-60L and UH-60M utility variants have also been developed. Modified versions have also been developed for the U.S. Navy, Air Force, and Coast Guard. In addition to U.S. Army use, the UH-60 family has been exported to several nations. Black Hawks have served in combat during conflicts in Grenada, Panama, Iraq, Somalia, Ukraine, the Balkans, Afghanistan, and other areas in the Middle East."

        ModuleMFG = "Sikorsky Aircraft"
        ModuleRLE = "Utility Helicopter"
        ModulePRO = "5,000+ Units"
        ModuleSRV = "Active"
        ' The operator lines are joined with NewLine so that they show as separate rows under the
        ' "Required Module(s)" heading in the panel.
        ModuleOPER = "United States Army" & Environment.NewLine _
                    & "Republic of Korea Armed Forces" & Environment.NewLine _
                    & "Japan Self-Defense Forces" & Environment.NewLine _
                    & "Multiple Export Operators"

        ' The panel reads only this checkbox's Visible property, to decide whether its install and
        ' uninstall buttons are enabled.
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX
        ' False selects the aircraft wording in MODULE_INFO_PANEL_OPEN: "Manufacturer" and
        ' "Primary Role", with service and production shown. True would relabel these fields as
        ' location and region and hide those two rows.
        THEATER_CAMPAIGN_MODULE = False

        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        ' The icon comes from the installed mod's first skin folder. If the path is unset or the
        ' mod is missing, the default icon is used. The file is copied into a new bitmap and
        ' released at once.
        Try
            ' The path is built from the selected saved-games root. If that root is empty or the
            ' mod is absent, FromFile throws and the Catch below supplies the default icon.
            Using ICON_FILE As Drawing.Image = Drawing.Image.FromFile(SELECTED_SAVEGPATH & "\Mods\aircraft\UH-60L\Skins\1\icon.png")
                ModuleICN = New Drawing.Bitmap(ICON_FILE)
            End Using
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed state is read from the main button's caption, so it depends on whatever
        ' code writes "• INSTALLED" into that text. Any other caption counts as not installed.
        If MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        End If

        ' Both store buttons get the forum wording. The panel still disables the second one,
        ' because ModuleSTEAM_PAGE is empty.
        MODULE_INFO_SHOP.Text = "DOWNLOAD MODULE" & Environment.NewLine & "THROUGH ED FORUMS"
        MODULE_INFO_STEAM.Text = "DOWNLOAD MODULE" & Environment.NewLine & "THROUGH ED FORUMS"

        ' A right press on the main button builds and shows the context menu. Click events from
        ' the shop and manuals buttons are also routed through this same test.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_NAME.Text = ModuleNAME & " By " & ModuleDEV
            MODULE_MENU_NAME.Image = ModuleICN

            MODULE_MENU_INSTALL.Text = "Install " & ModuleNAME
            MODULE_MENU_UNINSTALL.Text = "Uninstall " & ModuleNAME
            MODULE_MENU_MANUALS.Text = ModuleNAME & " Manuals"
            MODULE_MENU_EDSTORE.Text = "ED E-Shop: " & ModuleNAME
            MODULE_MENU_STEAM.Text = "Steam Store: " & ModuleNAME
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' The trailer item is enabled only when a video value exists. For this module
            ' ModuleVID is empty, so the item is disabled.
            If ModuleVID = "" Then
                MODULE_MENU_TRAILER01.Enabled = False
            Else
                MODULE_MENU_TRAILER01.Enabled = True
            End If
            ' Install and uninstall are always disabled in this menu for this module, whatever
            ' ModuleINT says.
            MODULE_MENU_INSTALL.Enabled = False
            MODULE_MENU_UNINSTALL.Enabled = False

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            ' The menu opens 10 pixels right of and 20 pixels below the main button's top-left
            ' corner.
            MODULE_MAIN_MENU.Show(MODULES_UNLICENSED_UH60L_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        ' This handler is shared by three controls and two event kinds. Focus, not sender, decides
        ' which action runs: a left press on the focused main button opens the info panel.
        If MODULES_UNLICENSED_UH60L_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then MODULE_INFO_PANEL_OPEN()
        ' The shop path calls MODULE_ED_STORE with the fields just assigned above.
        If MODULES_UNLICENSED_UH60L_BUTTON_SHOP.Focused = True Then
            MODULE_ED_STORE()

        ElseIf MODULES_UNLICENSED_UH60L_BUTTON_MANUALS.Focused = True Then
            Try
                ' Process.Start is given a folder path. If it cannot be opened, the exception is
                ' caught and a "No Manuals" line is logged instead of an error dialog.
                Process.Start(SELECTED_SAVEGPATH & ModulePDFPATH)
            Catch Access As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "No Manuals For " & ModuleNAME)
            End Try

            ' Moving focus to the tab control takes it off the manuals button, so that button's
            ' Focused test does not stay true after the folder has been opened.
            Me.ActiveControl = TAB_CONTROL_MAIN_MODULES
        End If

    End Sub

    ''' <summary>
    ''' Each shop handler of this shape sets only name, developer and product page, then hands off
    ''' to MODULE_ED_STORE. Icon, summary, flags and the other fields still hold the last module's
    ''' values, so the info panel must not be opened from here without resetting them.
    ''' </summary>
    Private Sub TELDEVIK_PRODUCT_LIVERY_EDPACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_EDPACK_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F/A-18C | Eagle Dynamics Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3302267/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_VFA25PACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_VFA25PACK_SHOP_BUTTON.Click
        ' This handler follows the same three-field pattern: the product page is the only thing
        ' that differs from its neighbours.
        ModuleNAME = "DCS: F/A-18C | VFA-25 Fist of the Fleet Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3300612/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_VFA84PACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_VFA84PACK_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F/A-18C | VFA-84 Jolly Rogers Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3301187/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_VFA103PACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_VFA103PACK_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F/A-18C | VFA-103 Jolly Rogers Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3300613/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_VFA143PACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_VFA143PACK_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F/A-18C | VFA-143 Pukin' Dogs Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3300614/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_VFA151PACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_VFA151PACK_SHOP_BUTTON.Click
        ' This handler also uses the same pattern, and only ModuleNAME and ModulePROD_PAGE change
        ' per button.
        ModuleNAME = "DCS: F/A-18C | VFA-151 Vigilantes Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3300615/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_VX31PACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_VX31PACK_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F/A-18C | VX-31 Dust Devils Centennial Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3300616/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_CAMOPACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_CAMOPACK_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F/A-18C | Fictional Digital Camp Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3300617/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_AIDCPACK_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_AIDCPACK_SHOP_BUTTON.Click
        ' This is the first non-F/A-18C entry, but the same three assignments and the store call
        ' apply unchanged.
        ModuleNAME = "DCS: F-5E-3 | ROCAF AIDC Tiger Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/2558652/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_BAJT_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_BAJT_SHOP_BUTTON.Click
        ModuleNAME = "DCS / AI: C-130 | Blue Angels Jet Team ""Fat Albert"" Livery"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3300630/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_VF84_MOCKUP_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_VF84_MOCKUP_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F-86F | VF-84 Fury FJ-4 Mock up Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3115783/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_SPLATCAMO_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_SPLATCAMO_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F-86F | Generic USAF Splat Camo Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3115735/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_DIGITALCAMO_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_DIGITALCAMO_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F-86F | Generic USAF Digital Camo Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3115755/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_51FW_WH_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_51FW_WH_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F-86F | USAF 51st FW and Generic Weathered Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3115695/"
        MODULE_ED_STORE()
    End Sub

    Private Sub TELDEVIK_PRODUCT_LIVERY_51FW_PL_SHOP_BUTTON_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_LIVERY_51FW_PL_SHOP_BUTTON.Click
        ModuleNAME = "DCS: F-86F | USAF 51st FW and Generic Polished Livery Pack"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3115661/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The mod entry is handled exactly like the livery packs. Nothing here tells a mod apart from
    ''' a livery.
    ''' </summary>
    Private Sub TELDEVIK_PRODUCT_MOD_F5A_TANKS_BUTTON_SHOP_Click(sender As Object, e As EventArgs) Handles TELDEVIK_PRODUCT_MOD_F5A_TANKS_BUTTON_SHOP.Click
        ModuleNAME = "DCS: F-5E | F-5A Fuel Tanks Mod"
        ModuleDEV = "TellaTo Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/files/3339595/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' Focus leaving the modules tab control closes the panel. The manuals path relies on this: by
    ''' setting ActiveControl back to that control, it keeps focus inside the tabs.
    ''' </summary>
    Private Sub MODULE_INFO_PANEL_AUTO_HIDE(sender As Object, e As EventArgs) Handles TAB_CONTROL_MAIN_MODULES.Leave
        MODULE_INFO_PANEL_CLOSE()
    End Sub

    Private Sub MODULE_INFO_PANEL_OPEN()
        ' An empty ModuleNAME still opens the panel; only the log wording drops the module name.
        If Not ModuleNAME = "" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Info Panel for " & ModuleNAME)
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Info Panel")
        End If

        'UI - MUST BE SET UP _AFTER_ VARIABLES

        MODULE_INFO_TITLE.Text = ModuleNAME & " | " & ModuleDEV
        MODULE_INFO_CATEGORY.Text = ModuleCAT
        MODULE_INFO_RELDATE_VERSION.Text = ModuleREL


        MODULE_INFO_STATE.Text = ModuleINT

        ' A theater or campaign entry reuses ModuleMFG as a location and ModuleRLE as a region
        ' role, and hides the service and production rows.
        If THEATER_CAMPAIGN_MODULE = True Then
            MODULE_INFO_MFG.Text = "Geographic Location: " & ModuleMFG

            MODULE_INFO_PANEL_OPERATORS.Text = "Additional Information / Required Module(s):" & Environment.NewLine & ModuleOPER
            MODULE_INFO_ROLE.Text = "Primary Region Role: " & ModuleRLE

            MODULE_INFO_SERVICE.Visible = False
            MODULE_INFO_PRODUCTION.Visible = False
        ElseIf THEATER_CAMPAIGN_MODULE = False Then
            MODULE_INFO_MFG.Text = "Manufacturer: " & ModuleMFG
            MODULE_INFO_PANEL_OPERATORS.Text = "Additional Information / Required Module(s):" & Environment.NewLine & ModuleOPER
            MODULE_INFO_ROLE.Text = "Primary Role: " & ModuleRLE

            MODULE_INFO_SERVICE.Visible = True
            MODULE_INFO_PRODUCTION.Visible = True
        End If

        ' These texts are written in both branches. They are only visible when
        ' THEATER_CAMPAIGN_MODULE was False.
        MODULE_INFO_SERVICE.Text = "Service Status: " & ModuleSRV
        MODULE_INFO_PRODUCTION.Text = "Estimated Production: " & ModulePRO

        MODULE_INFO_SUMMARY_PAGE.Text = "Module Summary: " & Environment.NewLine & ModuleSUM

        MODULE_INFO_LOGO.Image = ModuleICN
        MODULE_INFO_LOGO.SizeMode = PictureBoxSizeMode.Zoom
        MODULE_INFO_BOXART.SizeMode = PictureBoxSizeMode.Zoom

        ' Box art is picked by exact string match on ModuleNAME: only these four names use
        ' built-in images. Every other name falls through to loading ModuleBOXART.
        Try
            If ModuleNAME = "DCS: TF-51D Mustang" Then
                MODULE_INFO_BOXART.Image = My.Resources.TF51D_BoxArt
            ElseIf ModuleNAME = "FCS: SU-25T Frogfoot" Then
                MODULE_INFO_BOXART.Image = My.Resources.SU25T_BoxArt
            ElseIf ModuleNAME = "DCS: Mariana Islands Theater" Then
                MODULE_INFO_BOXART.Image = My.Resources.MARIANAS_MODERN_BoxArt
            ElseIf ModuleNAME = "DCS: Caucasus Theater (2.5 Remaster)" Then
                MODULE_INFO_BOXART.Image = My.Resources.CAUCASUS_BoxArt
            Else
                MODULE_INFO_BOXART.Load(ModuleBOXART)
            End If
        Catch ex As Exception
            MODULE_INFO_BOXART.Image = My.Resources.ED_DEFAULT_BOX_ART
        End Try


        MODULE_INFO_SUMMARY_PAGE.BackColor = THEME_BACKGROUND_MAIN_COLOR
        MODULE_INFO_SUMMARY_PAGE.ForeColor = THEME_TEXT_COLOR
        MODULE_INFO_PANEL_BORDER.BackColor = THEME_TEXT_COLOR
        MODULE_INFO_PANEL.BackColor = THEME_BACKGROUND_MAIN_COLOR
        MODULE_INFO_PANEL_DIVIDER_001.ForeColor = THEME_TEXT_COLOR
        MODULE_INFO_PANEL_CLOSE_BUTTON.BackColor = THEME_BACKGROUND_MAIN_COLOR
        MODULE_INFO_PANEL_CLOSE_BUTTON.ForeColor = THEME_TEXT_COLOR
        ' The close button's hover colour is a fixed red and does not follow the theme colours
        ' used above.
        MODULE_INFO_PANEL_CLOSE_BUTTON.FlatAppearance.MouseOverBackColor = Color.FromArgb(183, 40, 40)

        ' For the UH-60L this follows MODULES_UTILITIES_MASTER_CHECKBOX. If that checkbox is
        ' hidden, both panel buttons are disabled.
        If ModuleCHECKBOX.Visible = True Then
            MODULE_INFO_INSTALL.Enabled = True
            MODULE_INFO_UNINSTALL.Enabled = True
        Else
            MODULE_INFO_INSTALL.Enabled = False
            MODULE_INFO_UNINSTALL.Enabled = False
        End If

        ' Each link button is enabled only for a non-empty value. For the UH-60L: ModuleVID is ""
        ' so the trailer is disabled, ModuleSTEAM_PAGE is "" so the store is disabled, and the
        ' forum page is set so the shop is enabled.
        If ModuleVID = "" Then
            MODULE_INFO_TRAILER.Enabled = False

        Else
            MODULE_INFO_TRAILER.Enabled = True
        End If

        If ModuleSTEAM_PAGE = "" Then
            MODULE_INFO_STEAM.Enabled = False

        Else
            MODULE_INFO_STEAM.Enabled = True
        End If

        If ModulePROD_PAGE = "" Then
            MODULE_INFO_SHOP.Enabled = False
        Else
            MODULE_INFO_SHOP.Enabled = True
        End If

        ' The border is brought to front after the panel, so it is drawn above the panel rather
        ' than hidden behind it.
        MODULE_INFO_PANEL.Show()
        MODULE_INFO_PANEL.BringToFront()
        MODULE_INFO_PANEL_BORDER.BringToFront()
        MODULE_INFO_PANEL_BORDER.Show()
        ' The theater flag is reset after every opening. A handler that sets it True affects only
        ' this one panel.
        THEATER_CAMPAIGN_MODULE = False
    End Sub

#End Region

#Region "CONTROLS"

    ''' <summary>
    ''' These buttons are declared WithEvents so that Handles clauses in the form can bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents MODULE_INFO_TRAILER As System.Windows.Forms.Button
    Friend WithEvents MODULE_INFO_UNINSTALL As System.Windows.Forms.Button
    Friend WithEvents MODULE_INFO_INSTALL As System.Windows.Forms.Button
#End Region

End Class
