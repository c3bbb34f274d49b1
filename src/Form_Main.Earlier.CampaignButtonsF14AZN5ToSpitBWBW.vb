' Connects the main form's campaign buttons to five shared actions: install, uninstall, open the
' manual folder, open the vendor shop page and open the Steam store page. Each handler writes the
' campaign's details into the form's Module fields and then calls the matching parameterless
' routine, so those fields are the only way this handler passes which campaign was clicked. The
' assignments must come before the call. No handler resets the fields it does not set, so they
' keep the values from earlier clicks. Because the same name, developer and ID text is copied into
' several handlers per campaign, an edit must be repeated in every copy.
Imports DCS_Updater_GUI_Utility.Core
Imports DCS_Updater_GUI_Utility.IO
Imports System.IO.File
Imports System.Management
Imports DCS_Updater_GUI_Utility.Support
Imports Microsoft.Win32
Imports System.Diagnostics.Process
Imports DCS_Updater_GUI_Utility.Tools.Utilities

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The Handles clause, not the method name, decides which control raises this event. Here the
    ''' method says F16C_RF2111 but the clause names Button_STEAM_F16_RF211. Renaming that control
    ''' therefore means editing the clause, while renaming the method changes nothing about the
    ''' wiring.
    ''' </summary>
    Private Sub Button_STEAM_F16C_RF2111_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F16_RF211.Click
        ModuleNAME = "Red Flag 21-1 (F-16CM)"
        ModuleDEV = "Bunyap Campaigns"
        ' Of the three link fields, a Steam handler sets only ModuleSTEAM_PAGE, so ModulePROD_PAGE
        ' and ModulePDFPATH keep whatever an earlier click stored. MODULE_STEAM_STORE receives
        ' this campaign's page only because the assignment runs right before the call.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536953/DCS_F16C_Red_Flag_211_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' Install handlers set ModuleID, ModuleNAME and ModuleDEV and then make one call. Worked
    ''' trace: clicking here puts the ZN5 ID in ModuleID. A later click on the RSC manual button
    ''' overwrites ModuleNAME, ModuleDEV and ModulePDFPATH but leaves ModuleID holding the ZN5
    ''' value.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_F14A_ZN5_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F14A_ZN5.Click
        ' The leading space belongs to the literal. The uninstall handler below repeats this exact
        ' string, so editing one copy without the other would give install and uninstall different
        ' IDs for the same campaign.
        ModuleID = " REFLECTED_SIMULATIONS_F14A_ZONE_5_campaign"
        ModuleNAME = "Zone 5"
        ModuleDEV = "Reflected Sims"
        ' MODULE_INSTALL takes no arguments, so the three fields set above are all that this
        ' handler passes to it. Moving the call above the assignments would make it act on the
        ' previous click's values.
        MODULE_INSTALL()
    End Sub

    ''' <summary>
    ''' Uninstall copies the install body field for field and changes only the routine it calls.
    ''' Keeping both bodies identical is what keeps one ID string serving both directions.
    ''' </summary>
    Private Sub Button_UNINSTALL_CPN_F14A_ZN5_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F14A_ZN5.Click
        ModuleID = " REFLECTED_SIMULATIONS_F14A_ZONE_5_campaign"
        ModuleNAME = "Zone 5"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    ''' <summary>
    ''' Manual handlers never touch ModuleID, so during MODULE_MANUAL it still holds the ID from the
    ''' last install or uninstall click, whichever campaign that was, or its initial value if there
    ''' has been none.
    ''' </summary>
    Private Sub Button_MANUAL_CPN_F14A_ZN5_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F14A_ZN5.Click
        ModuleNAME = "Zone 5"
        ModuleDEV = "Reflected Sims"
        ' The value names a Doc folder beneath Mods\campaigns, not a single PDF file. It starts
        ' with a backslash and has no drive letter.
        ModulePDFPATH = "\Mods\campaigns\F-14 Zone 5\Doc"
        MODULE_MANUAL()
    End Sub

    ''' <summary>
    ''' Shop handlers fill ModulePROD_PAGE and Steam handlers fill ModuleSTEAM_PAGE. These are
    ''' separate fields, so neither kind of handler clears the other's link, and each store routine
    ''' gets its own field.
    ''' </summary>
    Private Sub Button_SHOP_CPN_F14A_ZN5_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F14A_ZN5.Click
        ModuleNAME = "Zone 5"
        ModuleDEV = "Reflected Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-14a_zone_5_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_F14A_ZN5_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F14_ZN5.Click
        ModuleNAME = "Zone 5"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536954/DCS_F14A_Zone_5_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' This campaign repeats the five-handler set: install, uninstall, manual, shop and Steam.
    ''' Adding a campaign in the same style means five handlers, each with its own control in the
    ''' Handles clause and matching name and developer text.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_F18C_RSC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_RSC.Click
        ' This ID has no aircraft token, unlike the ZN5 ID above. Even so, the install and
        ' uninstall copies must remain character-for-character equal, including the leading space.
        ModuleID = " INVERTED_RISING_SQUALL_campaign"
        ModuleNAME = "Rising Squall"
        ModuleDEV = "Inverted"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_RSC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_RSC.Click
        ModuleID = " INVERTED_RISING_SQUALL_campaign"
        ModuleNAME = "Rising Squall"
        ModuleDEV = "Inverted"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_RSC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_RSC.Click
        ModuleNAME = "Rising Squall"
        ModuleDEV = "Inverted"
        ModulePDFPATH = "\Mods\campaigns\Rising Squall\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_RSC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_RSC.Click
        ModuleNAME = "Rising Squall"
        ModuleDEV = "Inverted"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_rising_squall_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The method name says F18C but the clause binds Button_STEAM_FA18_RSC. The wiring follows the
    ''' clause, so the control's name is what must match it.
    ''' </summary>
    Private Sub Button_STEAM_F18C_RSC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18_RSC.Click
        ModuleNAME = "Rising Squall"
        ModuleDEV = "Inverted"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536952/DCS_FA18C_Rising_Squall_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_AV8B_SWC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_AV8B_SWC.Click
        ' Every ModuleID in this file begins with a space and ends with a lowercase _campaign
        ' suffix, and the part in between is upper case. A new entry that follows this shape stays
        ' consistent with the rest.
        ModuleID = " HAWK42_AV8B_SKY_WARRIOR_campaign"
        ModuleNAME = "Sky Warrior"
        ModuleDEV = "Hawk42"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_AV8B_SWC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_AV8B_SWC.Click
        ModuleID = " HAWK42_AV8B_SKY_WARRIOR_campaign"
        ModuleNAME = "Sky Warrior"
        ModuleDEV = "Hawk42"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_AV8B_SWC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_AV8B_SWC.Click
        ModuleNAME = "Sky Warrior"
        ModuleDEV = "Hawk42"
        ' Folder segments in these paths keep their spaces and hyphens exactly as typed. The
        ' string is assigned verbatim, so any change to the folder name on disk must be matched
        ' here by hand.
        ModulePDFPATH = "\Mods\campaigns\AV-8B Sky Warrior\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_AV8B_SWC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_AV8B_SWC.Click
        ModuleNAME = "Sky Warrior"
        ModuleDEV = "Hawk42"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/av-8b_sky_warrior_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_AV8B_SWC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_AV8B_SWC.Click
        ModuleNAME = "Sky Warrior"
        ModuleDEV = "Hawk42"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536951/DCS_AV8B_Sky_Warrior_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_A10C_OPFR_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_OPFR.Click
        ' Install and uninstall for this campaign carry this long ID in two separate literals. A
        ' mismatch between them would go unnoticed, because no constant ties the copies together.
        ModuleID = " GROUND_POUNDER_SIMS_A10C_OPERATION_PERSIAN_FREEDOM_campaign"
        ModuleNAME = "Operation Persian Freedom"
        ModuleDEV = "Ground Pounder Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_A10C_OPFR_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_OPFR.Click
        ModuleID = " GROUND_POUNDER_SIMS_A10C_OPERATION_PERSIAN_FREEDOM_campaign"
        ModuleNAME = "Operation Persian Freedom"
        ModuleDEV = "Ground Pounder Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_A10C_OPFR_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_OPFR.Click
        ModuleNAME = "Operation Persian Freedom"
        ModuleDEV = "Ground Pounder Sims"
        ' As with the other manual handlers, only the name, developer and folder are set.
        ' ModulePROD_PAGE and ModuleSTEAM_PAGE remain as they were before the click.
        ModulePDFPATH = "\Mods\campaigns\A-10C Operation Persian Freedom\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_A10C_OPFR_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_OPFR.Click
        ModuleNAME = "Operation Persian Freedom"
        ModuleDEV = "Ground Pounder Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_operation_persian_freedom_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' Event wiring comes from Handles Button_STEAM_A10C_OPL even though the method name ends in
    ''' OPRF. A search by the method's suffix will not find the control.
    ''' </summary>
    Private Sub Button_STEAM_A10C_OPRF_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_OPL.Click
        ModuleNAME = "Operation Persian Freedom"
        ModuleDEV = "Ground Pounder Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1610882/DCS_A10C_II_Operation_Persian_Freedom_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_KA50_TPC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_KA50_TPC.Click
        ' The uninstall handler below must hold this same string. It is the only per-campaign key
        ' either handler passes along; the name and developer fields are plain display text.
        ModuleID = " DAVITSARKIS_BS2_PANDEMIC_campaign"
        ModuleNAME = "The Pandemic"
        ModuleDEV = "Davit Sarkis"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_KA50_TPC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_KA50_TPC.Click
        ModuleID = " DAVITSARKIS_BS2_PANDEMIC_campaign"
        ModuleNAME = "The Pandemic"
        ModuleDEV = "Davit Sarkis"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_KA50_TPC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_KA50_TPC.Click
        ModuleNAME = "The Pandemic"
        ModuleDEV = "Davit Sarkis"
        ' The folder segment here does not repeat ModuleNAME. Path and display name are
        ' independent strings, so changing the displayed name does not change which folder
        ' MODULE_MANUAL is pointed at.
        ModulePDFPATH = "\Mods\campaigns\Black Shark 2 Pandemic campaign\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_KA50_TPC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_KA50_TPC.Click
        ModuleNAME = "The Pandemic"
        ModuleDEV = "Davit Sarkis"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/ka-50_2_pandemic_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_KA50_TPC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_KA50_TPC.Click
        ModuleNAME = "The Pandemic"
        ModuleDEV = "Davit Sarkis"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1610881/DCS_Black_Shark_2_Pandemic_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_P47D_WPC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_P47D_WPC.Click
        ' Several campaigns in this file share the same developer text in ModuleDEV but each has
        ' its own ID. ModuleDEV therefore cannot tell campaigns apart; only ModuleID does.
        ModuleID = " REFLECTED_SIMULATIONS_P47D_WOLFPACK_campaign"
        ModuleNAME = "The Wolfpack"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_P47D_WPC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_P47D_WPC.Click
        ModuleID = " REFLECTED_SIMULATIONS_P47D_WOLFPACK_campaign"
        ModuleNAME = "The Wolfpack"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_P47D_WPC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_P47D_WPC.Click
        ModuleNAME = "The Wolfpack"
        ModuleDEV = "Reflected Sims"
        ModulePDFPATH = "\Mods\campaigns\P-47D Wolfpack\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_P47D_WPC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_P47D_WPC.Click
        ModuleNAME = "The Wolfpack"
        ModuleDEV = "Reflected Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-47d_wolfpack_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The method ends in P47D_TWP while Handles names Button_STEAM_P47_TWP. The control name in
    ''' the clause is the one that must exist on the form.
    ''' </summary>
    Private Sub Button_STEAM_P47D_TWP_Click(sender As Object, e As EventArgs) Handles Button_STEAM_P47_TWP.Click
        ModuleNAME = "The Wolfpack"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1610880/DCS_P47D_Wolfpack_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_F14A_FTB_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F14A_FTB.Click
        ' Each install click overwrites all three fields it sets, so two quick clicks on different
        ' campaigns leave only the second campaign's values in place.
        ModuleID = " REFLECTED_SIMULATIONS_F14A_FEAR_THE_BONES_campaign"
        ModuleNAME = "Fear The Bones"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F14A_FTB_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F14A_FTB.Click
        ModuleID = " REFLECTED_SIMULATIONS_F14A_FEAR_THE_BONES_campaign"
        ModuleNAME = "Fear The Bones"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F14A_FTB_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F14A_FTB.Click
        ModuleNAME = "Fear The Bones"
        ModuleDEV = "Reflected Sims"
        ModulePDFPATH = "\Mods\campaigns\F-14A Fear the Bones Campaign\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F14A_FTB_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F14A_FTB.Click
        ModuleNAME = "Fear The Bones"
        ModuleDEV = "Reflected Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-14a_fear_the_bones_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' Steam handlers set no ModuleID, so MODULE_STEAM_STORE sees the ID from whatever install or
    ''' uninstall click came last.
    ''' </summary>
    Private Sub Button_STEAM_F14_FTB_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F14_FTB.Click
        ModuleNAME = "Fear The Bones"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1678260/DCS_F14A_Fear_the_Bones_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_F18C_RPL_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_RPL.Click
        ModuleID = " OTTER517_FA18C_RISE_OF_THE_PERSIAN_LION_campaign"
        ModuleNAME = "Rise Of the Persian Lion"
        ModuleDEV = "Otter 517"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_RPL_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_RPL.Click
        ModuleID = " OTTER517_FA18C_RISE_OF_THE_PERSIAN_LION_campaign"
        ModuleNAME = "Rise Of the Persian Lion"
        ModuleDEV = "Otter 517"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_RPL_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_RPL.Click
        ModuleNAME = "Rise Of the Persian Lion"
        ModuleDEV = "Otter 517"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Rise of the Persian Lion\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_RPL_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_RPL.Click
        ModuleNAME = "Rise Of the Persian Lion"
        ModuleDEV = "Otter 517"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_rise_of_the_persian_lion_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The clause binds Button_STEAM_FA18_OPL, not a control named after this method's F18C_RPL
    ''' suffix. Rename the control and this clause together.
    ''' </summary>
    Private Sub Button_STEAM_F18C_RPL_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18_OPL.Click
        ModuleNAME = "Rise of the Persian Lion"
        ModuleDEV = "Otter 517"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1643290/DCS_FA18C_Rise_of_the_Persian_Lion_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_MIG21_CPC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_MIG21_CPC.Click
        ModuleID = " BUNYAP_CAMPAIGNS_MIG21_CONSTANT_PEG_campaign"
        ModuleNAME = "Constant Peg"
        ModuleDEV = "Bunyap Campaigns"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_MIG21_CPC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_MIG21_CPC.Click
        ModuleID = " BUNYAP_CAMPAIGNS_MIG21_CONSTANT_PEG_campaign"
        ModuleNAME = "Constant Peg"
        ModuleDEV = "Bunyap Campaigns"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_MIG21_CPC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_MIG21_CPC.Click
        ModuleNAME = "Constant Peg"
        ModuleDEV = "Bunyap Campaigns"
        ModulePDFPATH = "\Mods\campaigns\MiG-21 Constant Peg\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_MIG21_CPC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_MIG21_CPC.Click
        ModuleNAME = "Constant Peg"
        ModuleDEV = "Bunyap Campaigns"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mig-21bis_constant_peg_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The bound control is Button_STEAM_MIGG21_CP, spelled differently from the method name. Only
    ''' the clause spelling must match the form's control.
    ''' </summary>
    Private Sub Button_STEAM_MIG21_CP_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MIGG21_CP.Click
        ModuleNAME = "Constant Peg"
        ModuleDEV = "Bunyap Campaigns"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1721210/DCS_MiG21bis_Constant_Peg_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_MIG21_BOK_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_MIG21_BOK.Click
        ' ModuleDEV for this campaign is also used by the OHF handlers further down. It is typed
        ' out as a literal in every handler rather than looked up, so consistency is kept only by
        ' hand.
        ModuleID = " MARINVE_MIG21BIS_BATTLE_OF_KRASNODAR_campaign"
        ModuleNAME = "Battle of Krasnodar"
        ModuleDEV = "MarinVe"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_MIG21_BOK_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_MIG21_BOK.Click
        ModuleID = " MARINVE_MIG21BIS_BATTLE_OF_KRASNODAR_campaign"
        ModuleNAME = "Battle of Krasnodar"
        ModuleDEV = "MarinVe"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_MIG21_BOK_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_MIG21_BOK.Click
        ModuleNAME = "Battle of Krasnodar"
        ModuleDEV = "MarinVe"
        ModulePDFPATH = "\Mods\campaigns\MiG-21bis Battle of Krasnodar\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_MIG21_BOK_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_MIG21_BOK.Click
        ModuleNAME = "Battle of Krasnodar"
        ModuleDEV = "MarinVe"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mig-21bis_battle_of_krasnodar_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_MIG21_BOK_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MIG21_BOK.Click
        ModuleNAME = "Battle of Krasnodar"
        ModuleDEV = "MarinVe"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1683700/DCS_MiG21bis_Battle_of_Krasnodar_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_A10C_IF1_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_IF1.Click
        ' The ID spells the part as PART1 while ModuleNAME uses a Roman numeral. The two strings
        ' serve different fields and are never derived from each other.
        ModuleID = " NORTHERNWYVERN_A10C_IRON_FLAG_PART1_campaign"
        ModuleNAME = "Iron Flag Part I"
        ModuleDEV = "Northern Wyvern"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_A10C_IF1_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_IF1.Click
        ModuleID = " NORTHERNWYVERN_A10C_IRON_FLAG_PART1_campaign"
        ModuleNAME = "Iron Flag Part I"
        ModuleDEV = "Northern Wyvern"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_A10C_IF1_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_IF1.Click
        ModuleNAME = "Iron Flag Part I"
        ModuleDEV = "Northern Wyvern"
        ModulePDFPATH = "\Mods\campaigns\A-10C Iron Flag Part I\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_A10C_IF1_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_IF1.Click
        ModuleNAME = "Iron Flag Part I"
        ModuleDEV = "Northern Wyvern"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_ii_iron_flag_part_i_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_A10C_IF1_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_IF1.Click
        ModuleNAME = "Iron Flag Part I"
        ModuleDEV = "Northern Wyvern"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1853640/DCS_A10C_II_Iron_Flag_Part_1_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_UH1H_PLC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_UH1H_PLC.Click
        ' This ID contains a hyphen as well as underscores. The uninstall copy below repeats the
        ' hyphen, and the two must stay identical.
        ModuleID = " REFLECTED_SIMULATIONS_UH-1H_PARADISE_LOST_campaign"
        ModuleNAME = "Paradise Lost"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_UH1H_PLC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_UH1H_PLC.Click
        ModuleID = " REFLECTED_SIMULATIONS_UH-1H_PARADISE_LOST_campaign"
        ModuleNAME = "Paradise Lost"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_UH1H_PLC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_UH1H_PLC.Click
        ModuleNAME = "Paradise Lost"
        ModuleDEV = "Reflected Sims"
        ModulePDFPATH = "\Mods\campaigns\UH-1H Paradise Lost\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_UH1H_PLC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_UH1H_PLC.Click
        ModuleNAME = "Paradise Lost"
        ModuleDEV = "Reflected Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_paradise_lost_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_UH1H_PL_Click(sender As Object, e As EventArgs) Handles Button_STEAM_UH1H_PL.Click
        ModuleNAME = "Paradise Lost"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1855800/DCS_UH1H_Paradise_Lost_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_F18C_OCN_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_OCN.Click
        ' Like the previous campaign's ID, this one contains a hyphen. The exact literal, hyphen
        ' and leading space included, is what both install and uninstall pass through ModuleID.
        ModuleID = " GROUND_POUNDER_SIMS_FA-18C_OPERATION_CERBERUS_NORTH_campaign"
        ModuleNAME = "Operation Cerberus North"
        ModuleDEV = "Ground Pounder Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_OCN_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_OCN.Click
        ModuleID = " GROUND_POUNDER_SIMS_FA-18C_OPERATION_CERBERUS_NORTH_campaign"
        ModuleNAME = "Operation Cerberus North"
        ModuleDEV = "Ground Pounder Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_OCN_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_OCN.Click
        ModuleNAME = "Operation Cerberus North"
        ModuleDEV = "Ground Pounder Sims"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Operation Cerberus North\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_OCN_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_OCN.Click
        ModuleNAME = "Operation Cerberus North"
        ModuleDEV = "Ground Pounder Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_operation_cerberus_north_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_FA18_OCN_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18_OCN.Click
        ModuleNAME = "Operation Cerberus North"
        ModuleDEV = "Ground Pounder Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1941332/DCS_FA18C_Operation_Cerberus_North_by_Ground_Pounder_Sims/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_DUAL_MAD_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_DUAL_MAD.Click
        ModuleID = " STONE_SKY_MAD_campaign"
        ' This one ModuleNAME string covers a campaign for two airframes, with parentheses and a
        ' slash inside the text. It is display text only; the install key is the short ID above.
        ModuleNAME = "Mutually Assured Destruction (SA342 / UH-1H)"
        ModuleDEV = "Stone Sky"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_DUAL_MAD_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_DUAL_MAD.Click
        ModuleID = " STONE_SKY_MAD_campaign"
        ModuleNAME = "Mutually Assured Destruction (SA342 / UH-1H)"
        ModuleDEV = "Stone Sky"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_DUAL_MAD_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_DUAL_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (SA342 / UH-1H)"
        ModuleDEV = "Stone Sky"
        ' The folder segment is a short form, not the full ModuleNAME. This confirms the path is
        ' maintained separately from the displayed name.
        ModulePDFPATH = "\Mods\campaigns\MAD\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_DUAL_MAD_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_DUAL_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (SA342 / UH-1H)"
        ModuleDEV = "Stone Sky"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mad_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_DUAL_MAD_Click(sender As Object, e As EventArgs) Handles Button_STEAM_DUAL_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (SA342 / UH-1H)"
        ModuleDEV = "Stone Sky"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1941330/DCS_MAD_Campaign_by_Stone_Sky/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_AV8B_OHF_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_AV8B_OHF.Click
        ' Hyphenated ID again. The same literal appears in the uninstall handler, and both must
        ' change together.
        ModuleID = " MARINVE_AV-8B_HORMUZ_FREEDOM_campaign"
        ModuleNAME = "Operation Hormuz Freedom"
        ModuleDEV = "MarinVe"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_AV8B_OHF_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_AV8B_OHF.Click
        ModuleID = " MARINVE_AV-8B_HORMUZ_FREEDOM_campaign"
        ModuleNAME = "Operation Hormuz Freedom"
        ModuleDEV = "MarinVe"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_AV8B_OHF_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_AV8B_OHF.Click
        ModuleNAME = "Operation Hormuz Freedom"
        ModuleDEV = "MarinVe"
        ModulePDFPATH = "\Mods\campaigns\AV-8B Hormuz Freedom\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_AV8B_OHF_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_AV8B_OHF.Click
        ModuleNAME = "Operation Hormuz Freedom"
        ModuleDEV = "MarinVe"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/av-8b_hormuz_freedom_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_AV8B_OHF_Click(sender As Object, e As EventArgs) Handles Button_STEAM_AV8B_OHF.Click
        ModuleNAME = "Operation Hormuz Freedom"
        ModuleDEV = "MarinVe"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1941331/DCS_AV8B_Hormuz_Freedom_Campaign_by_MarinVe/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_A10C_OAS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_OAS.Click
        ' Install sets only ModuleID, ModuleNAME and ModuleDEV. Any link or path field still holds
        ' what an earlier shop, Steam or manual click left there.
        ModuleID = " COMBAT_KING_SIMULATIONS_A-10C_OPERATION_AGILE_SPEAR_campaign"
        ModuleNAME = "Operation Agile Spear"
        ModuleDEV = "Combat King Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_A10C_OAS_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_OAS.Click
        ModuleID = " COMBAT_KING_SIMULATIONS_A-10C_OPERATION_AGILE_SPEAR_campaign"
        ModuleNAME = "Operation Agile Spear"
        ModuleDEV = "Combat King Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_A10C_OAS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_OAS.Click
        ModuleNAME = "Operation Agile Spear"
        ModuleDEV = "Combat King Sims"
        ModulePDFPATH = "\Mods\campaigns\A-10C Operation Agile Spear\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_A10C_OAS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_OAS.Click
        ModuleNAME = "Operation Agile Spear"
        ModuleDEV = "Combat King Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_operation_agile_spear_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_A10C_OAS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_OAS.Click
        ModuleNAME = "Operation Agile Spear"
        ModuleDEV = "Combat King Sims"
        ' This URL is assigned just before the call, so MODULE_STEAM_STORE reads this campaign's
        ' page rather than the one from the previous Steam click.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1952280/DCS_A10C_Operation_Agile_Spear_Campaign_by_Combat_King_Simulations/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_F14B_OSW_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F14B_OSW.Click
        ' The same ID, including its leading space and hyphen, is repeated in the uninstall
        ' handler and must match it exactly.
        ModuleID = " SANDMAN_SIMULATIONS_F-14B_OPERATION_SANDWORM_campaign"
        ModuleNAME = "Operation Sandworm"
        ModuleDEV = "Sandman Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F14B_OSW_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F14B_OSW.Click
        ModuleID = " SANDMAN_SIMULATIONS_F-14B_OPERATION_SANDWORM_campaign"
        ModuleNAME = "Operation Sandworm"
        ModuleDEV = "Sandman Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F14B_OSW_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F14B_OSW.Click
        ModuleNAME = "Operation Sandworm"
        ModuleDEV = "Sandman Sims"
        ModulePDFPATH = "\Mods\campaigns\F-14B Operation Sandworm\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F14B_OSW_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F14B_OSW.Click
        ModuleNAME = "Operation Sandworm"
        ModuleDEV = "Sandman Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-14b_operation_sandworm_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The method name reads F14_OWS, but Handles binds Button_STEAM_F14_OSW. The clause decides
    ''' the wiring.
    ''' </summary>
    Private Sub Button_STEAM_F14_OWS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F14_OSW.Click
        ModuleNAME = "Operation Sandworm"
        ModuleDEV = "Sandman Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1961240/DCS_F14B_Operation_Sandworm_Campaign_by_Sandman_Simulations/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' For this campaign the file wires only install and uninstall. No manual, shop or Steam
    ''' handler below sets its values.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_SPIT_BWBW_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_SPIT_BWBW.Click
        ' This ID follows the file's shape: a leading space, an upper-case body and the _campaign
        ' suffix.
        ModuleID = " REFLECTED_SIMULATIONS_SPITFIRE_BEWARE_BEWARE_campaign"
        ModuleNAME = "Beware! Beware!"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_SPIT_BWBW_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_SPIT_BWBW.Click
        ModuleID = " REFLECTED_SIMULATIONS_SPITFIRE_BEWARE_BEWARE_campaign"
        ModuleNAME = "Beware! Beware!"
        ModuleDEV = "Reflected Sims"
        ' After this call the three fields still hold this campaign's values until another handler
        ' overwrites them. Any routine that reads them later sees this campaign.
        MODULE_UNINSTALL()
    End Sub
End Class
