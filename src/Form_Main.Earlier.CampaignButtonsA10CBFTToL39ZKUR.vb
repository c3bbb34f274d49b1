' Handles the campaign buttons on the main form: each click copies one campaign's details into
' shared form fields and then calls a routine that takes no arguments and works from whatever
' those fields hold. Install and uninstall set ModuleID. Manual sets ModulePDFPATH, shop sets
' ModulePROD_PAGE and Steam sets ModuleSTEAM_PAGE, and every handler also sets ModuleNAME and
' ModuleDEV. Nothing here clears these fields, so each keeps its last value until another click
' overwrites it. Most campaigns get install, uninstall, manual, shop and Steam handlers in that
' order. The Piercing Fury download handler is the one that opens a page itself, logs a failure
' and returns the user to the modules tab.
Imports System.Data.SqlClient
Imports System.Reflection.Emit
Imports System.Data.OleDb
Imports System.Deployment.Application
Imports System.IO.Compression
Imports Microsoft.Win32
Imports System.Management
Imports System.Security
Imports System.Security.Permissions
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Animation
Imports MetroSet_UI.Enums
Imports Newtonsoft.Json
Imports System.Threading.Timer
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "SHARED OPS VARIABLES"

#End Region

#Region "STEAM AVAILABLE/NON-UPDATE MODULES EVENTS START"

    ''' <summary>
    ''' The Handles clause, not the method name, decides which control raises this event. Here the
    ''' two names differ, so renaming the method changes nothing, and a control rename has to be
    ''' made in the Handles clause. This campaign has only a Steam page; no ModuleID is assigned in
    ''' this handler.
    ''' </summary>
    Private Sub Button_STEAM_A10C_RF162_Click(sender As Object, e As EventArgs) Handles Button_STEAM_10AC_RF162.Click
        ' The aircraft in brackets tells this Red Flag 16-2 entry apart from the AJS-37 entry
        ' further down, which carries the same campaign title.
        ModuleNAME = "Red Flag 16-2 (A-10C)"
        ModuleDEV = "Eagle Dynamics"
        ' Steam finds the page by the number after /app/; the text after that number only labels
        ' the URL.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411901/A10C_Red_Flag_Campaign/"
        ' MODULE_STEAM_STORE sees the three fields set above plus whatever ModuleID, ModulePDFPATH
        ' and ModulePROD_PAGE still hold from earlier clicks on any campaign.
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_A10C_BFT_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_BFT.Click
        ' Every ModuleID in this form starts with a single space. Keep that leading space when
        ' adding a campaign so the new ID is built like the rest. The install and uninstall
        ' handlers for one campaign must carry the identical string, or uninstall will name a
        ' different ID than install did.
        ModuleID = " A10C-BFT_campaign"
        ' ModuleNAME and ModuleID are separate literals and neither is built from the other, so
        ' editing the name text leaves the ID exactly as it was.
        ModuleNAME = "Basic Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ' MODULE_INSTALL takes no arguments, so these fields are its only input from this handler
        ' and must be assigned before the call.
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_A10C_BFT_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_BFT.Click
        ' Must match the install handler's ModuleID character for character, including the leading
        ' space.
        ModuleID = " A10C-BFT_campaign"
        ModuleNAME = "Basic Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ' Same rule as install: ModuleID has to be set before MODULE_UNINSTALL is called, since
        ' the shared field is the only way the ID reaches it.
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_A10C_BFT_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_BFT.Click
        ModuleNAME = "Basic Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ' The manual path starts with a backslash and ends at the Doc folder, not at a PDF file.
        ' It holds no drive letter or install folder.
        ModulePDFPATH = "\Mods\campaigns\A-10C - Basic Flight Training Qualification\Doc"
        ' Only ModuleNAME, ModuleDEV and ModulePDFPATH are set here. ModuleID still holds the
        ' value from the last install or uninstall click, whichever campaign that was.
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_A10C_BFT_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_BFT.Click
        ModuleNAME = "Basic Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ' All campaign shop links share the /en/shop/campaigns/ prefix and end in a slash. Only
        ' the last segment names the campaign, and it need not match ModuleID: a-10c_bft_campaign
        ' here against A10C-BFT_campaign above.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_bft_campaign/"
        ' ModulePROD_PAGE and ModuleSTEAM_PAGE are separate fields, so setting one leaves the
        ' other as an earlier click left it.
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_A10C_BFT_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_BFT.Click
        ModuleNAME = "Basic Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ' The app number is a plain literal. Neighbouring campaigns happen to have close numbers
        ' (555531 here, 555530 for Advanced Flight Training), but nothing here derives one from
        ' another.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/555531/A10C_Basic_Flight_Training_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_P51D_HS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_P51D_HS.Click
        ' This ID packs the aircraft and the campaign name into one hyphenated token. IDs in this
        ' file follow no single scheme, so copy each one exactly rather than rebuilding it from
        ' the control name.
        ModuleID = " P51D-HIGHSTAKES_campaign"
        ModuleNAME = "High Stakes Campaign"
        ModuleDEV = "Ivan Sample"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_P51D_HS_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_P51D_HS.Click
        ModuleID = " P51D-HIGHSTAKES_campaign"
        ModuleNAME = "High Stakes Campaign"
        ModuleDEV = "Ivan Sample"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_P51D_HS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_P51D_HS.Click
        ModuleNAME = "High Stakes Campaign"
        ModuleDEV = "Ivan Sample"
        ' The folder name and ModuleNAME are separate strings. Here the folder puts the aircraft
        ' type in front of the title, so changing one does not carry over to the other.
        ModulePDFPATH = "\Mods\campaigns\P-51D High Stakes Campaign\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_P51D_HS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_P51D_HS.Click
        ModuleNAME = "High Stakes Campaign"
        ModuleDEV = "Ivan Sample"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-51d_high_stakes_campaign/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The method and its control use HSC where the other High Stakes handlers use HS. Searching
    ''' for the HS suffix alone will not find this button.
    ''' </summary>
    Private Sub Button_STEAM_P51D_HSC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_P51D_HSC.Click
        ModuleNAME = "High Stakes Campaign"
        ModuleDEV = "Ivan Sample"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/555532/P51D_High_Stakes_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_DUAL_TMR_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_DUAL_TMR.Click
        ' The controls are named DUAL_TMR while the ID names both aircraft, so this ID cannot be
        ' worked out from the control name.
        ModuleID = " F86-MIG15-RELIC_campaign"
        ModuleNAME = "The Museum Relic"
        ModuleDEV = "Falcon 401"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_DUAL_TMR_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_DUAL_TMR.Click
        ModuleID = " F86-MIG15-RELIC_campaign"
        ModuleNAME = "The Museum Relic"
        ModuleDEV = "Falcon 401"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_DUAL_TMR_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_DUAL_TMR.Click
        ModuleNAME = "The Museum Relic"
        ModuleDEV = "Falcon 401"
        ' Example: clicking Install on High Stakes and then this Manual button leaves ModuleID as
        ' " P51D-HIGHSTAKES_campaign", while ModuleNAME and ModulePDFPATH describe The Museum
        ' Relic. MODULE_MANUAL is then called with fields from two campaigns.
        ModulePDFPATH = "\Mods\campaigns\The Museum Relic\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_DUAL_TMR_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_DUAL_TMR.Click
        ModuleNAME = "The Museum Relic"
        ModuleDEV = "Falcon 401"
        ' Every campaign shop slug in this file ends in _campaign, the same suffix the ModuleIDs
        ' use. The rest of each slug is written out by hand and is not built from the ID.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/the_museum_relic_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_DUAL_TMR_Click(sender As Object, e As EventArgs) Handles Button_STEAM_DUAL_TMR.Click
        ModuleNAME = "The Museum Relic"
        ModuleDEV = "Falcon 401"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/602623/The_Museum_Relic_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_A10C_OPF_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_OPF.Click
        ' This ID writes the aircraft as A-10C with a hyphen, while the training campaigns' IDs
        ' use A10C. The two spellings are different strings, so keep whichever one each handler
        ' already has.
        ModuleID = " A-10C-PIERCING_FURY_campaign"
        ModuleNAME = "Operation Piercing Fury"
        ModuleDEV = "Hawk 31"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_A10C_OPF_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_OPF.Click
        ModuleID = " A-10C-PIERCING_FURY_campaign"
        ModuleNAME = "Operation Piercing Fury"
        ModuleDEV = "Hawk 31"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_A10C_OPF_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_OPF.Click
        ModuleNAME = "Operation Piercing Fury"
        ModuleDEV = "Hawk 31"
        ' The folder drops the word Operation that ModuleNAME carries. The path must match the
        ' folder name on disk, not the display title.
        ModulePDFPATH = "\Mods\campaigns\A-10C Piercing Fury\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_A10C_OPF_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_OPF.Click
        ModuleNAME = "Operation Piercing Fury"
        ModuleDEV = "Hawk 31"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/operation_piercing_fury_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_A10C_OPF_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_OPF.Click
        ModuleNAME = "Operation Piercing Fury"
        ModuleDEV = "Hawk 31"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/549200/A10C_Operation_Piercing_Fury_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    ''' <summary>
    ''' This is the only download button in this file. Its link leads to a file page on the shop
    ''' site, not to the campaign's shop page used by the shop handler above.
    ''' </summary>
    Private Sub Button_DOWLOAD_CPN_A10C_OPF_Click(sender As Object, e As EventArgs) Handles Button_DOWLOAD_CPN_A10C_OPF.Click
        ' These two fields are set even though no shared routine is called here. They stay as set
        ' for whichever handler or routine reads them next.
        ModuleNAME = "Operation Piercing Fury"
        ModuleDEV = "Hawk 31"
        ' This handler opens its page directly instead of going through a shared routine, so it
        ' sets no page field and writes its own log message.
        Try
            ' Passing a URL to Process.Start hands it to the Windows shell, which opens it in the
            ' default browser; on .NET Framework this works because UseShellExecute defaults to
            ' true. A failure, such as no registered browser, raises an exception rather than
            ' returning a value.
            Process.Start("https://www.digitalcombatsimulator.com/en/files/3311218/")
        Catch ex As Exception
            ' The log line joins three fields and the message with no separators, so any spacing
            ' or brackets must already be part of CUR_DATE, TIME and CAT_WRN. AppendText adds at
            ' the end of the box and scrolls there.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Error Check Network/Browser")
        End Try
        ' Runs whether or not the browser launched, so the user always ends up back on the modules
        ' tab.
        MetroSetTabControl_MAIN.SelectedTab = TAB_CONTROL_MAIN_MODULES
        ' Moves keyboard focus off the clicked button onto the tab page.
        Me.ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub
    Private Sub Button_INSTALL_CPN_A10C_AFT_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_AFT.Click
        ' The controls say AFT but the ID uses AAT. Install and uninstall both carry AAT, so
        ' search by the ID string, not the control suffix, when changing it.
        ModuleID = " A10C-AAT_campaign"
        ModuleNAME = "Advanced Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_A10C_AFT_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_AFT.Click
        ModuleID = " A10C-AAT_campaign"
        ModuleNAME = "Advanced Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_A10C_AFT_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_AFT.Click
        ModuleNAME = "Advanced Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ' The folder uses the same AAT abbreviation as the ID, unlike the AFT in the control
        ' names.
        ModulePDFPATH = "\Mods\campaigns\A-10C AAT\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_A10C_AFT_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_AFT.Click
        ModuleNAME = "Advanced Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ' The shop slug spells out advanced aircraft training qualification, so it matches neither
        ' ModuleNAME nor the control abbreviation.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/advanced_aircraft_training_qualification_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_A10C_AFT_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_AFT.Click
        ModuleNAME = "Advanced Flight Training (A-10C)"
        ModuleDEV = "Maple Flag"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/555530/A10C_Advanced_Aircraft_Training_Qualification_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_F5E_ABM_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F5E_ABM.Click
        ' The controls are named ABM while the ID says BFM. The ID also starts with the same
        ' prefix as ModuleDEV, which several IDs below share.
        ModuleID = " MAPLEFLAG_F5E_BFM_campaign"
        ModuleNAME = "Aggressors Basic Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_F5E_ABM_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F5E_ABM.Click
        ModuleID = " MAPLEFLAG_F5E_BFM_campaign"
        ModuleNAME = "Aggressors Basic Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_F5E_ABM_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F5E_ABM.Click
        ModuleNAME = "Aggressors Basic Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        ' The basic and advanced F-5E documents sit in sibling folders, F-5E BFM and F-5E ACM.
        ' Mistyping those three letters would point at the other campaign's Doc folder.
        ModulePDFPATH = "\Mods\campaigns\F-5E BFM\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_F5E_ABM_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F5E_ABM.Click
        ModuleNAME = "Aggressors Basic Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-5e_abfm_campaign/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' Wired by its Handles clause to Button_STEAM_F5E_AGB; the method name plays no part in which
    ''' button triggers it.
    ''' </summary>
    Private Sub Button_STEAM_F5E_AFT_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F5E_AGB.Click
        ModuleNAME = "Aggressors Basic Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/602622/F5E_Aggressors_Basic_Fighter_Maneuvers_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_MI8_TBC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_MI8_TBC.Click
        ' Some IDs start with a prefix before the aircraft, as here and in the Oilfield ID further
        ' down. The prefix is part of the string and must be kept.
        ModuleID = " PAVELSAMPLE_MI-8MTV2_THE_BORDER_campaign"
        ModuleNAME = "The Border"
        ModuleDEV = "Pavel"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_MI8_TBC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_MI8_TBC.Click
        ModuleID = " PAVELSAMPLE_MI-8MTV2_THE_BORDER_campaign"
        ModuleNAME = "The Border"
        ModuleDEV = "Pavel"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_MI8_TBC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_MI8_TBC.Click
        ModuleNAME = "The Border"
        ModuleDEV = "Pavel"
        ' This path names the helicopter Mi-8, while the Oilfield path further down uses Mi-8MTV2.
        ' Each folder name has to be copied as it stands.
        ModulePDFPATH = "\Mods\campaigns\Mi-8 The Border\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_MI8_TBC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_MI8_TBC.Click
        ModuleNAME = "The Border"
        ModuleDEV = "Pavel"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/the_border_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_MI8_TBC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MI8_TBC.Click
        ModuleNAME = "The Border"
        ModuleDEV = "Pavel"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/602621/Mi8MTV2_The_Border_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_A10C_SSC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_SSC.Click
        ' The controls use SSC, and the ID writes the campaign as STOPNE_SHIELD. Install and
        ' uninstall must carry this exact spelling for their IDs to agree.
        ModuleID = " A10C-STOPNE_SHIELD_campaign"
        ModuleNAME = "Stone Shield"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_A10C_SSC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_SSC.Click
        ModuleID = " A10C-STOPNE_SHIELD_campaign"
        ModuleNAME = "Stone Shield"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_A10C_SSC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_SSC.Click
        ModuleNAME = "Stone Shield"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\campaigns\A-10C Stone Shield\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_A10C_SSC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_SSC.Click
        ModuleNAME = "Stone Shield"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_stone_shield_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_A10C_SSC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_SSC.Click
        ModuleNAME = "Stone Shield"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/602620/A10C_Stone_Shield_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_F5E_AAM_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F5E_AAM.Click
        ' Apart from the ACM part, this ID is the same as the F-5E basic manoeuvres ID. A slip in
        ' those three letters would hand install the other campaign's ID.
        ModuleID = " MAPLEFLAG_F5E_ACM_campaign"
        ModuleNAME = "Aggressors Advanced Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_F5E_AAM_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F5E_AAM.Click
        ModuleID = " MAPLEFLAG_F5E_ACM_campaign"
        ModuleNAME = "Aggressors Advanced Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_F5E_AAM_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F5E_AAM.Click
        ModuleNAME = "Aggressors Advanced Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        ModulePDFPATH = "\Mods\campaigns\F-5E ACM\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_F5E_AAM_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F5E_AAM.Click
        ModuleNAME = "Aggressors Advanced Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-5e_aggressors_acm_campaign/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The Steam control here ends in AGA, while the other handlers for this campaign use AAM. The
    ''' Handles clause names AGA, so that is the name to search for.
    ''' </summary>
    Private Sub Button_STEAM_F5E_AGA_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F5E_AGA.Click
        ModuleNAME = "Agressors Advanced Manuevers (F-5E)"
        ModuleDEV = "Maple Flag"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/685080/F5E_Aggressors_Air_Combat_Maneuver_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_UH1H_ARG_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_UH1H_ARG.Click
        ' This ID joins aircraft and campaign with an underscore, where most IDs above use a
        ' hyphen.
        ModuleID = " UH-1H_ARGO_campaign"
        ModuleNAME = "Argo"
        ModuleDEV = "412VFS Tom"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_UH1H_ARG_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_UH1H_ARG.Click
        ModuleID = " UH-1H_ARGO_campaign"
        ModuleNAME = "Argo"
        ModuleDEV = "412VFS Tom"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_UH1H_ARG_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_UH1H_ARG.Click
        ModuleNAME = "Argo"
        ModuleDEV = "412VFS Tom"
        ModulePDFPATH = "\Mods\campaigns\UH-1H Argo\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_UH1H_ARG_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_UH1H_ARG.Click
        ModuleNAME = "Argo"
        ModuleDEV = "412VFS Tom"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_argo_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_UH1H_ARGO_Click(sender As Object, e As EventArgs) Handles Button_STEAM_UH1H_ARGO.Click
        ModuleNAME = "Argo"
        ModuleDEV = "412VFR Tom"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/728302/UH1H_Argo_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_MI8_TOF_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_MI8_TOF.Click
        ' Like The Border, this ID starts with a prefix before the aircraft. Both must be kept
        ' whole.
        ModuleID = " NORTHWIND_MI-8MTV2_OILFIELD_campaign"
        ModuleNAME = "The Oilfield"
        ModuleDEV = "Northwind"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_MI8_TOF_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_MI8_TOF.Click
        ModuleID = " NORTHWIND_MI-8MTV2_OILFIELD_campaign"
        ModuleNAME = "The Oilfield"
        ModuleDEV = "Northwind"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_MI8_TOF_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_MI8_TOF.Click
        ModuleNAME = "The Oilfield"
        ModuleDEV = "Northwind"
        ModulePDFPATH = "\Mods\campaigns\Mi-8MTV2 Oilfield\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_MI8_TOF_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_MI8_TOF.Click
        ModuleNAME = "The Oilfield"
        ModuleDEV = "Northwind"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mi-8mtv2_oilfield_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_MI8_TOF_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MI8_TOF.Click
        ModuleNAME = "The Oilfield"
        ModuleDEV = "Northwind"
        ' Steam app numbers follow neither the order of the buttons nor the order of the
        ' campaigns: Oilfield is 728301, The Georgian War 728300 and Argo 728302.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/728301/Mi8MTV2_Oilfield_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_A10C_TTQ_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_TTQ.Click
        ' Here the ID and the control names both use TTQ, just as both use BFT for Basic Flight
        ' Training.
        ModuleID = " A10C-TTQ_campaign"
        ModuleNAME = "Tactical Training Qual. (A-10C)"
        ModuleDEV = "Maple Flag"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_A10C_TTQ_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_TTQ.Click
        ModuleID = " A10C-TTQ_campaign"
        ModuleNAME = "Tactical Training Qual. (A-10C)"
        ModuleDEV = "Maple Flag"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_A10C_TTQ_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_TTQ.Click
        ModuleNAME = "Tactical Training Qual. (A-10C)"
        ModuleDEV = "Maple Flag"
        ModulePDFPATH = "\Mods\campaigns\A-10C TTQ\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_A10C_TTQ_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_TTQ.Click
        ModuleNAME = "Tactical Training Qual. (A-10C)"
        ModuleDEV = "Maple Flag"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_ttq_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_A10C_TTQ_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_TTQ.Click
        ModuleNAME = "Tactical Training Qual. (A-10C)"
        ModuleDEV = "Maple Flag"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/706180/A10C_Tactical_Training_Qualification_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_SPIT_OEP_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_SPIT_OEP.Click
        ' The Spitfire ID runs aircraft variant and operation name together in one hyphenated
        ' token, with no prefix.
        ModuleID = " SPITFIRE-MKIX-OPERATIONEPSOM_campaign"
        ModuleNAME = "Operation Epsom"
        ModuleDEV = "B&W Campaigns"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_SPIT_OEP_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_SPIT_OEP.Click
        ModuleID = " SPITFIRE-MKIX-OPERATIONEPSOM_campaign"
        ModuleNAME = "Operation Epsom"
        ModuleDEV = "B&W Campaigns"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_SPIT_OEP_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_SPIT_OEP.Click
        ModuleNAME = "Operation Epsom"
        ModuleDEV = "B&W Campaigns"
        ' The folder is named after the aircraft variant and the operation, and leaves out the
        ' word Operation that ModuleNAME has.
        ModulePDFPATH = "\Mods\campaigns\Spitfire IX Epsom\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_SPIT_OEP_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_SPIT_OEP.Click
        ModuleNAME = "Operation Epsom"
        ModuleDEV = "B&W Campaigns"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/spitfire_operation_epsom_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_SPIT_OEP_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SPIT_OEP.Click
        ModuleNAME = "Operation Epsom"
        ModuleDEV = "B&W Campaigns"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/695860/Spitfire_Epsom_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_F15C_TGW_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F15C_TGW.Click
        ModuleID = " F15C-THE-GEORGIAN-WAR_campaign"
        ModuleNAME = "The Georgian War"
        ModuleDEV = "Amber Wyvern"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_F15C_TGW_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F15C_TGW.Click
        ModuleID = " F15C-THE-GEORGIAN-WAR_campaign"
        ModuleNAME = "The Georgian War"
        ModuleDEV = "Amber Wyvern"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_F15C_TGW_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F15C_TGW.Click
        ModuleNAME = "The Georgian War"
        ModuleDEV = "Amber Wyvern"
        ModulePDFPATH = "\Mods\campaigns\F-15C The Georgian War\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_F15C_TGW_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F15C_TGW.Click
        ModuleNAME = "The Georgian War"
        ModuleDEV = "Amber Wyvern"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-15c_the_georgian_war_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_F15C_TGW_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F15C_TGW.Click
        ModuleNAME = "The Georgian War"
        ModuleDEV = "Amber Wyvern"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/728300/F15C_The_Georgian_War_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_P51D_CHRN_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_P51D_CHRN.Click
        ' This ID starts with BW_, although Operation Epsom, with the same ModuleDEV, has no such
        ' prefix. Prefixes are not tied to ModuleDEV and must be copied per campaign.
        ModuleID = " BW_P51D-CHARNWOOD_campaign"
        ModuleNAME = "Operation Charnwood"
        ModuleDEV = "B&W Campaigns"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_P51D_CHRN_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_P51D_CHRN.Click
        ModuleID = " BW_P51D-CHARNWOOD_campaign"
        ModuleNAME = "Operation Charnwood"
        ModuleDEV = "B&W Campaigns"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_P51D_CHRN_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_P51D_CHRN.Click
        ModuleNAME = "Operation Charnwood"
        ModuleDEV = "B&W Campaigns"
        ModulePDFPATH = "\Mods\campaigns\P-51D Mustang Charnwood Campaign\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_P51D_CHRN_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_P51D_CHRN.Click
        ModuleNAME = "Operation Charnwood"
        ModuleDEV = "B&W Campaigns"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-51d_charnwood_campaign/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The method name says CHARN, but the Handles clause wires it to Button_STEAM_P51D_CHRN.
    ''' </summary>
    Private Sub Button_STEAM_P51D_CHARN_Click(sender As Object, e As EventArgs) Handles Button_STEAM_P51D_CHRN.Click
        ModuleNAME = "Operation Charnwood"
        ModuleDEV = "B&W Campaigns"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/780140/DCS_P51D_Mustang__Operation_Charnwood_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_AJ37_RF162_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_AJ37_RF162.Click
        ' The controls use AJ37 while the ID uses AJS37, and the Steam control below uses AJS37 as
        ' well. Search by both spellings when tracing this campaign.
        ModuleID = " AJS37-REDFLAG_campaign"
        ModuleNAME = "Red Flag 16-2 (AJS-37)"
        ModuleDEV = "B&W Campaigns"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_AJ37_RF162_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_AJ37_RF162.Click
        ModuleID = " AJS37-REDFLAG_campaign"
        ModuleNAME = "Red Flag 16-2 (AJS-37)"
        ModuleDEV = "B&W Campaigns"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_AJ37_RF162_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_AJ37_RF162.Click
        ModuleNAME = "Red Flag 16-2 (AJS-37)"
        ModuleDEV = "B&W Campaigns"
        ' Every other campaign's documents sit under Mods\campaigns, but this campaign's Doc
        ' folder is inside the aircraft's own Missions\Campaigns folder.
        ModulePDFPATH = "\Mods\Aircraft\AJS37\Missions\Campaigns\Viggen RF Campaign\Doc"
        ' This path goes deeper under \Mods than the others, through
        ' Aircraft\AJS37\Missions\Campaigns, before it reaches its Doc folder.
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_AJ37_RF162_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_AJ37_RF162.Click
        ModuleNAME = "Red Flag 16-2 (AJS-37)"
        ModuleDEV = "B&W Campaigns"
        ' This link opens the aircraft module's shop page, not a page for the campaign alone.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/viggen/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This handler's control is AJS37_RF162, while the install, uninstall, manual and shop
    ''' controls for the same campaign use AJ37_RF162.
    ''' </summary>
    Private Sub Button_STEAM_AJS37_RF162_Click(sender As Object, e As EventArgs) Handles Button_STEAM_AJS37_RF162.Click
        ModuleNAME = "Red Flag 16-2 (AJS-37)"
        ModuleDEV = "B&W Campaigns"
        ' As with the shop link, this Steam page belongs to the aircraft module rather than to the
        ' campaign.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411930/DCS_AJS37_Viggen/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_F15C_ABM_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F15C_ABM.Click
        ' This ID spells out AGGRESSORS_BFM where the F-5E basic ID uses only BFM, so the two IDs
        ' differ in more than the aircraft.
        ModuleID = " MAPLEFLAG_F15C_AGGRESSORS_BFM_campaign"
        ModuleNAME = "Aggressors Basic Manuevers (F-15C)"
        ModuleDEV = "Maple Flag"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_F15C_ABM_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F15C_ABM.Click
        ModuleID = " MAPLEFLAG_F15C_AGGRESSORS_BFM_campaign"
        ModuleNAME = "Aggressors Basic Manuevers (F-15C)"
        ModuleDEV = "Maple Flag"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_F15C_ABM_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F15C_ABM.Click
        ModuleNAME = "Aggressors Basic Manuevers (F-15C)"
        ModuleDEV = "Maple Flag"
        ' The folder name ends in the word Campaign, like the High Stakes, Charnwood and Viggen RF
        ' folders. Most other Doc paths here do not end that way.
        ModulePDFPATH = "\Mods\campaigns\F-15C Aggressors BFM Campaign\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_F15C_ABM_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F15C_ABM.Click
        ModuleNAME = "Aggressors Basic Manuevers (F-15C)"
        ModuleDEV = "Maple Flag"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-15c_aggressors_bfm_campaign/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This control name ends in AGB, like the F-5E basic manoeuvres Steam button. Only the
    ''' aircraft part keeps the two Handles clauses apart.
    ''' </summary>
    Private Sub Button_STEAM_F15C_AGB_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F15C_AGB.Click
        ModuleNAME = "Aggressors Basic Maneuvers (F-15C)"
        ModuleDEV = "Maple Flag"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/918970/F15C_Aggressors_BFM_Campaign/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CPN_L39Z_KUR_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_L39Z_KUR.Click
        ' The controls use L39Z while the ID uses L39 followed by an underscore. Copy the exact ID
        ' string into the uninstall handler below rather than deriving it from the control name.
        ModuleID = " L39_KURSANT_campaign"
        ModuleNAME = "Kursant"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_L39Z_KUR_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_L39Z_KUR.Click
        ModuleID = " L39_KURSANT_campaign"
        ModuleNAME = "Kursant"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub

#End Region

End Class
