' Click handlers for the main form's campaign buttons. Each handler copies one campaign's fixed
' strings into shared form-level fields and then calls a common routine. Five routines are reached
' this way: MODULE_INSTALL, MODULE_UNINSTALL, MODULE_MANUAL, MODULE_ED_STORE and
' MODULE_STEAM_STORE. Each is called with no arguments, so a handler passes its values only
' through these fields. Every handler therefore assigns its fields before making the call. Install
' and uninstall handlers set ModuleID, ModuleNAME and ModuleDEV. Manual handlers set ModulePDFPATH
' in place of the ID, and the two store handlers set a page address instead.
Imports Newtonsoft.Json.Linq
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Child
Imports MetroSet_UI.Components
Imports System.Drawing.Text
Imports Newtonsoft.Json
Imports Microsoft.VisualBasic.Logging

Partial Public Class Form_Main
    Inherits MetroSetForm

    'Define Global Variables for Modules & Campaigns

#Region "Campaign Buttons"

    '====================================================================================================================================================================================================
    '=== DCS Campaigns
    '====================================================================================================================================================================================================
    'L39_KUR
    Private Sub Button_MANUAL_CPN_L39Z_KUR_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_L39Z_KUR.Click
        ' The L39Z_KUR group wires only the manual, web shop and Steam buttons, so none of its
        ' handlers assigns ModuleID. That field keeps whatever ID an earlier install or uninstall
        ' click left in it.
        ModuleNAME = "Kursant"
        ModuleDEV = "Eagle Dynamics"
        ' ModulePDFPATH is a documentation folder written relative to some base, starting with a
        ' backslash. Unlike the store fields, it holds a file-system path rather than a web
        ' address.
        ModulePDFPATH = "\Mods\campaigns\L-39 Kursant\Doc"
        ' The call comes last because the routine takes no arguments, so this campaign's values
        ' reach it only once all three fields above have been overwritten.
        MODULE_MANUAL()
    End Sub

    ''' <summary>
    ''' Store handlers set ModulePROD_PAGE instead of ModuleID or ModulePDFPATH, so those two fields
    ''' keep whatever an earlier click wrote into them.
    ''' </summary>
    Private Sub Button_SHOP_CPN_L39Z_KUR_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_L39Z_KUR.Click
        ModuleNAME = "Kursant"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/l-39_albatros_kursant/"
        ' The web shop address travels in ModulePROD_PAGE while the Steam address below uses
        ' ModuleSTEAM_PAGE. Because these are separate fields, opening one store never overwrites
        ' the other store's address.
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' This Steam handler is tied to its button only by the Handles clause, so the method name can
    ''' change freely, but renaming the control means editing this clause too.
    ''' </summary>
    Private Sub Button_STEAM_L39_KUR_Click(sender As Object, e As EventArgs) Handles Button_STEAM_L39_KUR.Click
        ModuleNAME = "Kursant"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/890290/DCS_L39_Albatros__Kursant_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'M2KC_RF162
    Private Sub Button_INSTALL_CPN_M2KC_RF162_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_M2KC_RF162.Click
        ' The ID string begins with a space, and the uninstall handler below repeats it exactly.
        ' Change both together, or install and uninstall would pass different IDs for the same
        ' campaign.
        ModuleID = " BALTICDRAGON_M2000C-REDFLAG_campaign"
        ModuleNAME = "Red Flag 16-2 (Mirage 2000C)"
        ModuleDEV = "Baltic Dragon"
        ' All three fields are overwritten just before the call, so no name, developer or ID from
        ' a previously clicked campaign can reach the install routine.
        MODULE_INSTALL()
    End Sub

    ''' <summary>
    ''' Sets the same three fields as the install handler and differs only in the routine it calls,
    ''' so the pair always acts on one ID.
    ''' </summary>
    Private Sub Button_UNINSTALL_CPN_M2KC_RF162_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_M2KC_RF162.Click
        ' Copied verbatim from the install handler, leading space included.
        ModuleID = " BALTICDRAGON_M2000C-REDFLAG_campaign"
        ModuleNAME = "Red Flag 16-2 (Mirage 2000C)"
        ModuleDEV = "Baltic Dragon"
        MODULE_UNINSTALL()
    End Sub

    ''' <summary>
    ''' The manual handler swaps ModuleID for ModulePDFPATH. The folder name is spelled differently
    ''' from the ID, so neither can be derived from the other and both are written out by hand.
    ''' </summary>
    Private Sub Button_MANUAL_CPN_M2KC_RF162_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_M2KC_RF162.Click
        ModuleNAME = "Red Flag 16-2 (Mirage 2000C)"
        ModuleDEV = "Baltic Dragon"
        ModulePDFPATH = "\Mods\campaigns\M2000C Red Flag\Doc"
        MODULE_MANUAL()
    End Sub

    ''' <summary>
    ''' ModulePROD_PAGE is set immediately before MODULE_ED_STORE, so the routine sees this group's
    ''' address rather than the one opened by the previous shop click.
    ''' </summary>
    Private Sub Button_SHOP_CPN_M2KC_RF162_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_M2KC_RF162.Click
        ModuleNAME = "Red Flag 16-2 (Mirage 2000C)"
        ModuleDEV = "Baltic Dragon"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/m-2000c_red_flag/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The method name says M2K while the other handlers in the group say M2KC. Only the Handles
    ''' clause decides which button raises this event, so the naming difference has no effect.
    ''' </summary>
    Private Sub Button_STEAM_M2K_RF162_Click(sender As Object, e As EventArgs) Handles Button_STEAM_M2K_RF162.Click
        ModuleNAME = "Red Flag 16-2 (Mirage 2000C)"
        ModuleDEV = "Baltic Dragon"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/890250/DCS_M2000C__Red_Flag_Campaign_by_Baltic_Dragon/"
        MODULE_STEAM_STORE()
    End Sub

    'MiG-21 & Mi-8_MOH
    Private Sub Button_INSTALL_CPN_DUAL_MOH_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_DUAL_MOH.Click
        ' This group covers two aircraft but still uses a single ID string. It has the same
        ' leading-space format, shared by its install and uninstall handlers.
        ModuleID = " MEMORY_OF_THE_HERO_campaign"
        ModuleNAME = "Memory of the Hero"
        ModuleDEV = "Stone Sky"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_DUAL_MOH_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_DUAL_MOH.Click
        ModuleID = " MEMORY_OF_THE_HERO_campaign"
        ModuleNAME = "Memory of the Hero"
        ModuleDEV = "Stone Sky"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_DUAL_MOH_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_DUAL_MOH.Click
        ModuleNAME = "Memory of the Hero"
        ModuleDEV = "Stone Sky"
        ' This folder ends in a word before "\Doc", while most others end directly in "\Doc". Each
        ' path is a full literal, not built from ModuleNAME, so a renamed folder must be edited
        ' here.
        ModulePDFPATH = "\Mods\campaigns\Memory of the Hero Campaign\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_DUAL_MOH_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_DUAL_MOH.Click
        ModuleNAME = "Memory of the Hero"
        ModuleDEV = "Stone Sky"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/memory_of_the_hero/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' Both the method and the control say MOTH, where the other handlers of this group say MOH.
    ''' The suffix is only a label, because the event is bound by the Handles clause.
    ''' </summary>
    Private Sub Button_STEAM_DUAL_MOTH_Click(sender As Object, e As EventArgs) Handles Button_STEAM_DUAL_MOTH.Click
        ModuleNAME = "Memory of the Hero"
        ModuleDEV = "Stone Sky"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/935010/DCS_Mi8MTV2_and_Ka50_Memory_of_a_Hero_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'SPITFIRE_THEBIGSHOW
    Private Sub Button_INSTALL_CPN_SPIT_TBS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_SPIT_TBS.Click
        ' The uninstall handler below must carry this exact ID, leading space included.
        ModuleID = " SPITFIRE-MKIX-THEBIGSHOW_campaign"
        ModuleNAME = "The Big Show"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    ''' <summary>
    ''' The method name ends in TBSH but it handles Button_UNINSTALL_CPN_SPIT_TBS.Click. Visual
    ''' Basic binds events through Handles, so the method may be renamed, while renaming the control
    ''' requires editing this clause.
    ''' </summary>
    Private Sub Button_UNINSTALL_CPN_SPIT_TBSH_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_SPIT_TBS.Click
        ModuleID = " SPITFIRE-MKIX-THEBIGSHOW_campaign"
        ModuleNAME = "The Big Show"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_SPIT_TBS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_SPIT_TBS.Click
        ModuleNAME = "The Big Show"
        ModuleDEV = "Reflected Sims"
        ' The folder name contains spaces. It is passed as one string in the field, so nothing
        ' needs quoting at this point.
        ModulePDFPATH = "\Mods\campaigns\Spitfire IX The Big Show\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_SPIT_TBS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_SPIT_TBS.Click
        ModuleNAME = "The Big Show"
        ModuleDEV = "Reflected Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/spitfire_the_big_show/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_SPIT_TBS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SPIT_TBS.Click
        ModuleNAME = "The Big Show"
        ModuleDEV = "Reflected Sims"
        ' Like every Steam handler here, this sets only ModuleNAME, ModuleDEV and
        ' ModuleSTEAM_PAGE. The ID and PDF path fields are left as earlier clicks set them.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024704/DCS_Spitfire_LF_MkIX_The_Big_Show_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'CARM_FRONTLINEGEORGIA
    Private Sub Button_INSTALL_CPN_CARM_FLG_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_CARM_FLG.Click
        ' This ID must stay identical in the install and uninstall handlers of the CARM_FLG group.
        ModuleID = " CA_FRONTLINES_GEORGIA_campaign"
        ModuleNAME = "Frontlines Georgia"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_CARM_FLG_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_CARM_FLG.Click
        ModuleID = " CA_FRONTLINES_GEORGIA_campaign"
        ModuleNAME = "Frontlines Georgia"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_CARM_FLG_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_CARM_FLG.Click
        ModuleNAME = "Frontlines Georgia"
        ModuleDEV = "Eagle Dynamics"
        ' The folder includes a spaced hyphen. It is stored as a single literal, so no separator
        ' handling happens here.
        ModulePDFPATH = "\Mods\campaigns\CA Frontlines - Georgia\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_CARM_FLG_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_CARM_FLG.Click
        ModuleNAME = "Frontlines Georgia"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/ca_frontlines_georgia/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CARM_FLG_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CARM_FLG.Click
        ModuleNAME = "Frontline Georgia"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024700/DCS_Combined_Arms_Frontlines_Georgia_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'P51D_BNB
    Private Sub Button_INSTALL_CPN_P51D_BNB_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_P51D_BNB.Click
        ' The ID again opens with a space, followed by the text the uninstall handler below
        ' repeats.
        ModuleID = " P51D-BLUENOSEDBASTARDS_campaign"
        ModuleNAME = "Blue Nosed Bastards of Bodney"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_P51D_BNB_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_P51D_BNB.Click
        ModuleID = " P51D-BLUENOSEDBASTARDS_campaign"
        ModuleNAME = "Blue Nosed Bastards of Bodney"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    ''' <summary>
    ''' The manual path and the ID name the campaign in different forms. Keep each literal as the
    ''' target expects rather than deriving one from the other.
    ''' </summary>
    Private Sub Button_MANUAL_CPN_P51D_BNB_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_P51D_BNB.Click
        ModuleNAME = "Blue Nosed Bastards of Bodney"
        ModuleDEV = "Reflected Sims"
        ModulePDFPATH = "\Mods\campaigns\P-51D The Blue Nosed Bastards of Bodney\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_P51D_BNB_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_P51D_BNB.Click
        ModuleNAME = "Blue Nosed Bastards of Bodney"
        ModuleDEV = "Reflected Sims"
        ' The shop address is fixed per campaign. Changing the store page means editing this
        ' literal only, since no other handler reads it.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-51d_tbnob/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_P51D_BNB_Click(sender As Object, e As EventArgs) Handles Button_STEAM_P51D_BNB.Click
        ModuleNAME = "Blue Nosed Bastards of Bodney"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024701/DCS_P51D_Mustang_Blue_Nosed_Bastards_of_Bodney_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'A10C_TEWv3
    Private Sub Button_INSTALL_CPN_A10C_TEWv3_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_TEWv3.Click
        ' This ID is the value the install and uninstall routines receive for the TEWv3 group. It
        ' is copied in both handlers below.
        ModuleID = " BALTICDRAGON_A10C-ENEMY_WITHIN_3_campaign"
        ModuleNAME = "The Enemy Within v3.0"
        ModuleDEV = "Baltic Dragon"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_A10C_TEWv3_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_TEWv3.Click
        ModuleID = " BALTICDRAGON_A10C-ENEMY_WITHIN_3_campaign"
        ModuleNAME = "The Enemy Within v3.0"
        ModuleDEV = "Baltic Dragon"
        MODULE_UNINSTALL()
    End Sub

    ''' <summary>
    ''' Example: clicking the RF162 install button and then this manual button leaves ModuleID
    ''' holding the RF162 ID while ModuleNAME and ModuleDEV describe TEWv3. That happens because
    ''' this handler never touches ModuleID.
    ''' </summary>
    Private Sub Button_MANUAL_CPN_A10C_TEWv3_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_TEWv3.Click
        ModuleNAME = "The Enemy Within v3.0"
        ModuleDEV = "Baltic Dragon"
        ModulePDFPATH = "\Mods\campaigns\A-10C The Enemy Within 3\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_A10C_TEWv3_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_TEWv3.Click
        ModuleNAME = "The Enemy Within v3.0"
        ModuleDEV = "Baltic Dragon"
        ' Set right before the shop routine, as in every shop handler, so the address always
        ' belongs to the button just clicked.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/the_enemy_within_3_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_A10C_TEWv3_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_TEWv3.Click
        ModuleNAME = "The Enemy Within v3.0"
        ModuleDEV = "Baltic Dragon"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1061310/DCS_A10C_Warthog__The_Enemy_Within_30_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'F18C_ABM
    Private Sub Button_INSTALL_CPN_F18C_ABM_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_ABM.Click
        ' This ID is shared by the F18C_ABM install and uninstall handlers and must match between
        ' them.
        ModuleID = " MAPLEFLAG_FA18C_AGGRESSORS_BFM_campaign"
        ModuleNAME = "Aggressors Basic Manuevers (F/A-18C)"
        ModuleDEV = "Maple Flag"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_ABM_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_ABM.Click
        ModuleID = " MAPLEFLAG_FA18C_AGGRESSORS_BFM_campaign"
        ModuleNAME = "Aggressors Basic Manuevers (F/A-18C)"
        ModuleDEV = "Maple Flag"
        MODULE_UNINSTALL()
    End Sub

    ''' <summary>
    ''' ModuleNAME is repeated identically in all five handlers of this group. Changing the
    ''' displayed name means editing each copy.
    ''' </summary>
    Private Sub Button_MANUAL_CPN_F18C_ABM_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_ABM.Click
        ModuleNAME = "Aggressors Basic Manuevers (F/A-18C)"
        ModuleDEV = "Maple Flag"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Aggressors BFM Campaign\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_ABM_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_ABM.Click
        ModuleNAME = "Aggressors Basic Manuevers (F/A-18C)"
        ModuleDEV = "Maple Flag"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_aggressors_bfm_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The method says FA18C_AGB and the control is Button_STEAM_FA18_AGB, while the group's other
    ''' handlers use F18C_ABM. Only the control named in Handles matters to the event.
    ''' </summary>
    Private Sub Button_STEAM_FA18C_AGB_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18_AGB.Click
        ModuleNAME = "Aggressors Basic Manuevers (F/A-18C)"
        ModuleDEV = "Maple Flag"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120302/FA18C_Aggressors_BFM_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'BF109_JAG
    Private Sub Button_INSTALL_CPN_BF109_JAG_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_BF109_JAG.Click
        ' The ID for the BF109_JAG group is used by both its install and uninstall handlers.
        ModuleID = " REFLECTED_SIMULATIONS_BF109K4_JAGDFLIEGER_campaign"
        ModuleNAME = "Jagdflieger"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_BF109_JAG_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_BF109_JAG.Click
        ModuleID = " REFLECTED_SIMULATIONS_BF109K4_JAGDFLIEGER_campaign"
        ModuleNAME = "Jagdflieger"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_BF109_JAG_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_BF109_JAG.Click
        ModuleNAME = "Jagdflieger"
        ModuleDEV = "Reflected Sims"
        ' The folder path is stored as written, spaces included, and reaches MODULE_MANUAL only
        ' through ModulePDFPATH.
        ModulePDFPATH = "\Mods\campaigns\Bf 109 K-4 Jagdflieger Campaign\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_BF109_JAG_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_BF109_JAG.Click
        ModuleNAME = "Jagdflieger"
        ModuleDEV = "Reflected Sims"
        ' The shop page literal is independent of the manual path and the ID, so each can be
        ' updated alone.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/bf_109_k-9_jagdflieger_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_BF109_JAG_Click(sender As Object, e As EventArgs) Handles Button_STEAM_BF109_JAG.Click
        ModuleNAME = "Jagdflieger"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1136150/DCS_Bf_109_K4_Kurfrst__Jagdflieger_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'UH1H_WAP
    Private Sub Button_INSTALL_CPN_UH1H_WAP_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_UH1H_WAP.Click
        ' The WAP group's ID follows the same space-prefixed pattern and is duplicated in the
        ' uninstall handler.
        ModuleID = " LLHMD_UH1H_WORLDS_APART_campaign"
        ModuleNAME = "Worlds Apart"
        ModuleDEV = "Low Level Heaven Mission Development"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_UH1H_WAP_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_UH1H_WAP.Click
        ModuleID = " LLHMD_UH1H_WORLDS_APART_campaign"
        ModuleNAME = "Worlds Apart"
        ModuleDEV = "Low Level Heaven Mission Development"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_UH1H_WAP_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_UH1H_WAP.Click
        ModuleNAME = "Worlds Apart"
        ModuleDEV = "Low Level Heaven Mission Development"
        ' This folder name differs in form from the ID, so it is written out in full.
        ModulePDFPATH = "\Mods\campaigns\UH-1H Worlds Apart Spring 2025\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_UH1H_WAP_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_UH1H_WAP.Click
        ModuleNAME = "Worlds Apart"
        ModuleDEV = "Low Level Heaven Mission Development"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_worlds_apart-spring_2025/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_UH1H_WAP_Click(sender As Object, e As EventArgs) Handles Button_STEAM_UH1H_WAP.Click
        ModuleNAME = "Worlds Apart"
        ModuleDEV = "Low LEvel Heaven Mission Development"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1141980/DCS_UH1H_Huey__Worlds_Apart_Spring_2025_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'F86F_HoY
    Private Sub Button_INSTALL_CPN_F86F_HOY_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F86F_HOY.Click
        ' The HOY group's install and uninstall handlers must share this ID exactly.
        ModuleID = " REFLECTED_SIMULATIONS_F86_HUNTERS_OVER_THE_YALU_campaign"
        ModuleNAME = "Hunters over the Yalu"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F86F_HOY_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F86F_HOY.Click
        ModuleID = " REFLECTED_SIMULATIONS_F86_HUNTERS_OVER_THE_YALU_campaign"
        ModuleNAME = "Hunters over the Yalu"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F86F_HOY_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F86F_HOY.Click
        ModuleNAME = "Hunters over the Yalu"
        ModuleDEV = "Reflected Sims"
        ModulePDFPATH = "\Mods\campaigns\F-86F Hunters over the Yalu\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F86F_HOY_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F86F_HOY.Click
        ModuleNAME = "Hunters over the Yalu"
        ModuleDEV = "Reflected Sims"
        ' Only the shop routine receives this address, through ModulePROD_PAGE.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-86f_hoty/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_F86F_HOY_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F86_HOY.Click
        ModuleNAME = "Hunters over the Yalu"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1357330/DCS_F86F_Sabre_Hunters_Over_the_Yalu_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'F18C_SH2
    Private Sub Button_INSTALL_CPN_F18C_SH2_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_SH2.Click
        ' This ID is used verbatim by the SH2 install and uninstall handlers.
        ModuleID = " BADGER633_FA18C_SERPENTS_HEAD_2_campaign"
        ModuleNAME = "Serpents Head II"
        ModuleDEV = "Badger 633"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_SH2_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_SH2.Click
        ModuleID = " BADGER633_FA18C_SERPENTS_HEAD_2_campaign"
        ModuleNAME = "Serpents Head II"
        ModuleDEV = "Badger 633"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_SH2_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_SH2.Click
        ModuleNAME = "Serpents Head II"
        ModuleDEV = "Badger 633"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Serpents Head 2\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_SH2_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_SH2.Click
        ModuleNAME = "Serpents Head II"
        ModuleDEV = "Badger 633"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_serpents_head_2_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The method says F18C_SH2 while the control is Button_STEAM_FA18_SH2. The Handles clause, not
    ''' the method name, binds the click.
    ''' </summary>
    Private Sub Button_STEAM_F18C_SH2_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18_SH2.Click
        ModuleNAME = "Serpents Head II"
        ModuleDEV = "Badger 633"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1347090/DCS_FA18C_Hornet_The_Serpents_Head_2_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'F18C_ROC
    Private Sub Button_INSTALL_CPN_F18C_ROC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_ROC.Click
        ' The ROC group's ID is shared with its uninstall handler and carries the same leading
        ' space.
        ModuleID = " BALTICDRAGON_FA18C_RAVEN_ONE_campaign"
        ModuleNAME = "Raven One"
        ModuleDEV = "Baltic Dragon"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_ROC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_ROC.Click
        ModuleID = " BALTICDRAGON_FA18C_RAVEN_ONE_campaign"
        ModuleNAME = "Raven One"
        ModuleDEV = "Baltic Dragon"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_ROC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_ROC.Click
        ModuleNAME = "Raven One"
        ModuleDEV = "Baltic Dragon"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Raven One\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_ROC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_ROC.Click
        ModuleNAME = "Raven One"
        ModuleDEV = "Baltic Dragon"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_raven_one/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The method name uses F18C_RONE and the control FA18_RONE, unlike the ROC suffix of the rest
    ''' of the group. Binding still comes only from Handles.
    ''' </summary>
    Private Sub Button_STEAM_F18C_RONE_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18_RONE.Click
        ModuleNAME = "Raven One"
        ModuleDEV = "Baltic Dragon"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1405241/DCS_FA18C_Hornet_Raven_One_ampaign/"
        MODULE_STEAM_STORE()
    End Sub

    'MI8_TC1
    Private Sub Button_INSTALL_CPN_MI8_TC1_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_MI8_TC1.Click
        ' The TC1 group's ID is used by both its install and uninstall handlers, character for
        ' character.
        ModuleID = " STONE_SKY_MI8MTV2_CREW_PART1_campaign"
        ModuleNAME = "The Crew Part I"
        ModuleDEV = "Stone Sky"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_MI8_TC1_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_MI8_TC1.Click
        ModuleID = " STONE_SKY_MI8MTV2_CREW_PART1_campaign"
        ModuleNAME = "The Crew Part I"
        ModuleDEV = "Stone Sky"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_MI8_TC1_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_MI8_TC1.Click
        ModuleNAME = "The Crew Part I"
        ModuleDEV = "Stone Sky"
        ' The PDF folder is a complete relative path, so changing its location means editing only
        ' this literal.
        ModulePDFPATH = "\Mods\campaigns\Mi-8MTV2 Crew Part 1\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_MI8_TC1_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_MI8_TC1.Click
        ModuleNAME = "The Crew Part I"
        ModuleDEV = "Stone Sky"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mi-8mtv2_crew_part_1/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_MI8_TC1_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MI8_TC1.Click
        ModuleNAME = "The Crew Part I"
        ModuleDEV = "Stone Sky"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1405240/DCS_Mi8MTV2_Crew_Part_1_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'FW190A8_HOR
    Private Sub Button_INSTALL_CPN_FW190A8_HOR_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_FW190A8_HOR.Click
        ' ModuleNAME contains an exclamation mark, which is plain text inside a string literal.
        ModuleID = " REFLECTED_SIMULATIONS_FW_190_A8_HORRIDO_campaign"
        ModuleNAME = "Horrido!"
        ModuleDEV = "Reflected Sims"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_FW190A8_HOR_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_FW190A8_HOR.Click
        ModuleID = " REFLECTED_SIMULATIONS_FW_190_A8_HORRIDO_campaign"
        ModuleNAME = "Horrido!"
        ModuleDEV = "Reflected Sims"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_FW190A8_HOR_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_FW190A8_HOR.Click
        ModuleNAME = "Horrido!"
        ModuleDEV = "Reflected Sims"
        ModulePDFPATH = "\Mods\campaigns\Fw 190 A-8 Horrido\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_FW190A8_HOR_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_FW190A8_HOR.Click
        ModuleNAME = "Horrido!"
        ModuleDEV = "Reflected Sims"
        ' The exclamation mark appears percent-encoded inside this address. The literal is stored
        ' exactly as written, and this handler does no encoding or decoding.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fw_190_a-8_horrido%21_campaign/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_FW190_HOR_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FW190_HOR.Click
        ModuleNAME = "Horrido!"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1418400/DCS_Fw_190_A8_Horrido_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'F18C_OPC
    Private Sub Button_INSTALL_CPN_F18C_OPC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_OPC.Click
        ' The ID begins with a space followed by digits. It is a plain string that is assigned
        ' as-is and parsed nowhere in this file.
        ModuleID = " 373VFSPHOENIX_FA18C_OPERATION_PONTUS_campaign"
        ModuleNAME = "Operation Pontus"
        ' ModuleDEV holds several comma-separated credits as one string. None of these handlers
        ' splits it, and the same full string is repeated in each handler of the group.
        ModuleDEV = "Baltic Dragon, 373VFS Greg, 373VFS Petritis"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_OPC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_OPC.Click
        ModuleID = " 373VFSPHOENIX_FA18C_OPERATION_PONTUS_campaign"
        ModuleNAME = "Operation Pontus"
        ModuleDEV = "Baltic Dragon, 373VFS Greg, 373VFS Petritis"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_OPC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_OPC.Click
        ModuleNAME = "Operation Pontus"
        ModuleDEV = "Baltic Dragon, 373VFS Greg, 373VFS Petritis"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Operation Pontus\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_OPC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_OPC.Click
        ModuleNAME = "Operation Pontus"
        ModuleDEV = "Baltic Dragon, 373VFS Greg, 373VFS Petritis"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_operation_pontus_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The method says F18C_OPON and the control FA18_OPON. Renaming the control requires updating
    ''' this Handles clause.
    ''' </summary>
    Private Sub Button_STEAM_F18C_OPON_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18_OPON.Click
        ModuleNAME = "Operation Pontus"
        ModuleDEV = "Baltic Dragon, 373VFS Greg, 373VFS Petritis"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1537760/DCS_FA18C_Operation_Pontus_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'F5E_BSR
    Private Sub Button_INSTALL_CPN_F5E_BSR_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F5E_BSR.Click
        ' ModuleNAME contains an apostrophe. Inside a double-quoted literal, Visual Basic reads it
        ' as text, not as the start of a comment.
        ModuleID = " SORELRO_F5E_BLACK_SEA_RESOLVE_79_campaign"
        ModuleNAME = "Black Sea Resolve '79"
        ModuleDEV = "SorelRo"
        MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F5E_BSR_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F5E_BSR.Click
        ModuleID = " SORELRO_F5E_BLACK_SEA_RESOLVE_79_campaign"
        ModuleNAME = "Black Sea Resolve '79"
        ModuleDEV = "SorelRo"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F5E_BSR_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F5E_BSR.Click
        ModuleNAME = "Black Sea Resolve '79"
        ModuleDEV = "SorelRo"
        ' The folder path also contains an apostrophe, which likewise stays part of the string.
        ModulePDFPATH = "\Mods\campaigns\F-5E Black Sea Resolve '79\Doc"
        MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F5E_BSR_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F5E_BSR.Click
        ModuleNAME = "Black Sea Resolve '79"
        ModuleDEV = "SorelRo"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-5e_black_sea_resolve_79_campaign/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' This is the group's Steam handler, following the same three-field pattern as all the others.
    ''' </summary>
    Private Sub Button_STEAM_F5E_BSR_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F5E_BSR.Click
        ModuleNAME = "Black Sea Resolve '79"
        ModuleDEV = "SorelRo"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1536950/DCS_F5E_Black_Sea_Resolve_79_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    'F16C_RF211
    Private Sub Button_INSTALL_CPN_F16C_RF211_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F16C_RF211.Click
        ' The final group wires install, uninstall, manual and web shop handlers. Its ID follows
        ' the same leading-space format.
        ModuleID = " BUNYAP_CAMPAIGNS_F16C_RED_FLAG_21_1_campaign"
        ModuleNAME = "Red Flag 21-1 (F-16CM)"
        ModuleDEV = "Bunyap Campaigns"
        MODULE_INSTALL()
    End Sub

    ''' <summary>
    ''' Uses the same ID as the install handler above, so install and uninstall target one campaign.
    ''' </summary>
    Private Sub Button_UNINSTALL_CPN_F16C_RF211_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F16C_RF211.Click
        ModuleID = " BUNYAP_CAMPAIGNS_F16C_RED_FLAG_21_1_campaign"
        ModuleNAME = "Red Flag 21-1 (F-16CM)"
        ModuleDEV = "Bunyap Campaigns"
        MODULE_UNINSTALL()
    End Sub

    ''' <summary>
    ''' ModuleID is left as an earlier install or uninstall click set it. Only the name, developer
    ''' and folder are refreshed here.
    ''' </summary>
    Private Sub Button_MANUAL_CPN_F16C_RF211_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F16C_RF211.Click
        ModuleNAME = "Red Flag 21-1 (F-16CM)"
        ModuleDEV = "Bunyap Campaigns"
        ModulePDFPATH = "\Mods\campaigns\F-16C Red Flag 21-1\Doc"
        MODULE_MANUAL()
    End Sub

    ''' <summary>
    ''' This is the last handler in the region. It sets ModulePROD_PAGE before MODULE_ED_STORE, like
    ''' every shop handler above.
    ''' </summary>
    Private Sub Button_SHOP_CPN_F16C_RF211_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F16C_RF211.Click
        ModuleNAME = "Red Flag 21-1 (F-16CM)"
        ModuleDEV = "Bunyap Campaigns"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-16c_red_flag_21-1_campaign/"
        MODULE_ED_STORE()
    End Sub

#End Region

End Class
