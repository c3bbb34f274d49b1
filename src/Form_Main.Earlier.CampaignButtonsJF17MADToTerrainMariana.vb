' Connects each campaign and terrain button on the main form to one of five shared helpers:
' install, uninstall, manual, shop page or store page. A click handler writes the add-on's details
' into form-level fields and then calls its helper with no arguments, so those fields are the only
' channel between the two. The fields keep their values between clicks. A helper therefore sees
' whatever an earlier handler left in any field the current handler did not write. The Normandy
' handlers are the only ones that branch: they pick the display name, and for the shop page the
' URL, by comparing BUILD with NORMANDY2.
Imports System
Imports System.Management
Imports System.Security.Permissions

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Campaign - Beware! Beware!"

    ''' <summary>
    ''' Each add-on region has up to five handlers: install, uninstall, manual, shop page and store
    ''' page. Every handler sets only the fields its helper needs, and always sets ModuleNAME and
    ''' ModuleDEV. All assignments must come before the Call, because the helper reads the shared
    ''' fields, not arguments.
    ''' </summary>
    Private Sub Button_MANUAL_CPN_SPIT_BWBW_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_SPIT_BWBW.Click
        ' The name and developer strings are repeated as literals in every handler of a region.
        ' Renaming an add-on means editing each copy, and a missed copy would make that one button
        ' pass a different name to its helper.
        ModuleNAME = "Beware! Beware!"
        ModuleDEV = "Reflected Sims"
        ' Manual paths keep the same form as every other entry: a leading backslash, starting
        ' under Mods and ending in the Doc folder.
        ModulePDFPATH = "\Mods\campaigns\Spitfire Beware! Beware!\Doc"
        ' The call passes no arguments, so the helper can only get the path through ModulePDFPATH.
        ' Leaving out the assignment above would hand it whatever path the previous manual click
        ' stored.
        Call MODULE_MANUAL()
    End Sub

    ''' <summary>
    ''' This region defines manual, shop and store-page handlers only, with no install or uninstall
    ''' pair. No button in it ever writes ModuleID, so that field keeps whatever an earlier click
    ''' left there.
    ''' </summary>
    Private Sub Button_SHOP_CPN_SPIT_BWBW_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_SPIT_BWBW.Click
        ModuleNAME = "Beware! Beware!"
        ModuleDEV = "Reflected Sims"
        ' The shop handlers set ModulePROD_PAGE and leave ModuleSTEAM_PAGE untouched, so each
        ' store helper depends only on its own URL field.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/spitfire_beware_beware_campaign/"
        ' MODULE_ED_STORE is reached only after ModulePROD_PAGE has been overwritten with this
        ' campaign's address. A second click on a different shop button replaces the URL
        ' completely rather than appending to it.
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_SPIT_BWBW_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SPIT_BWBW.Click
        ModuleNAME = "Beware! Beware!"
        ModuleDEV = "Reflected Sims"
        ' The store-page handlers set ModuleSTEAM_PAGE and leave ModulePROD_PAGE untouched.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2004130/DCS_Spitfire_Beware_Beware_Campaign_by_Reflected_Sims/"
        ' This store-page helper receives the name, the developer and the URL through fields
        ' alone. Swapping the order of the three assignments changes nothing, as long as all of
        ' them stay above the Call.
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - Mutually Assured Destruction (JF-17)"

    ''' <summary>
    ''' Install handlers write three fields, namely ModuleID, ModuleNAME and ModuleDEV, and never
    ''' touch the manual or URL fields. The order among the three assignments is free, but all must
    ''' stay above the Call.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_JF17_MAD_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_JF17_MAD.Click
        ' The leading space is added as a separate literal in every install and uninstall handler.
        ' The value handed on is " STONE_SKY_MAD_JF17_THUNDER_campaign", not the bare ID. A new
        ' entry has to keep the same " " + ID form so the install and uninstall helpers receive
        ' identically shaped values.
        ModuleID = " " + "STONE_SKY_MAD_JF17_THUNDER_campaign"
        ModuleNAME = "Mutually Assured Destruction (JF-17)"
        ModuleDEV = "Stone Sky"
        ' All three fields are freshly written at this point, so nothing from a previous click in
        ' another region can reach this install call.
        Call MODULE_INSTALL()
    End Sub

    ''' <summary>
    ''' Uninstall must use exactly the same ModuleID as the matching install handler. The two values
    ''' are written out separately, so editing one means editing both.
    ''' </summary>
    Private Sub Button_UNINSTALL_CPN_JF17_MAD_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_JF17_MAD.Click
        ModuleID = " " + "STONE_SKY_MAD_JF17_THUNDER_campaign"
        ModuleNAME = "Mutually Assured Destruction (JF-17)"
        ModuleDEV = "Stone Sky"
        ' Every field the uninstall helper could take from this handler is rewritten just above.
        ' Clicking another add-on's install button first cannot leak that add-on's ID into this
        ' call.
        Call MODULE_UNINSTALL()
    End Sub

    ''' <summary>
    ''' Manual, shop and store handlers never assign ModuleID. After an install or uninstall click,
    ''' ModuleID still holds that earlier add-on's value when these helpers run.
    ''' </summary>
    Private Sub Button_MANUAL_CPN_JF17_MAD_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_JF17_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (JF-17)"
        ModuleDEV = "Stone Sky"
        ' Campaign manuals sit under \Mods\campaigns and map manuals under \Mods\terrains. Copying
        ' a handler between the two groups means changing that second segment as well as the
        ' folder name.
        ModulePDFPATH = "\Mods\campaigns\MAD JF-17 Thunder\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_JF17_MAD_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_JF17_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (JF-17)"
        ModuleDEV = "Stone Sky"
        ' Campaign shop URLs all lie under the same shop path for campaigns and end in a slash.
        ' The whole URL is one literal, and nothing in this code builds, trims or checks it before
        ' the helper is called.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mad_jf-17_thunder_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_JF17_MAD_Click(sender As Object, e As EventArgs) Handles Button_STEAM_JF17_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (JF-17)"
        ModuleDEV = "Stone Sky"
        ' The store-page URL carries its own app number in the path. That number is not derived
        ' from ModuleID or any other field, so the two are kept in step only by hand.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2019580/DCS_MAD_JF17_Thunder_Campaign_by_Stone_Sky/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - Raven One Dominant Fury"

    ''' <summary>
    ''' This region follows the same five-handler pattern as the one above. Its ModuleID literal
    ''' mixes hyphens with underscores and is handed on exactly as written, apart from the added
    ''' leading space.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_F18C_RDF_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_RDF.Click
        ModuleID = " " + "BALTICDRAGON_FA-18C_RAVEN_ONE_DOMINANT_FURY_campaign"
        ModuleNAME = "Raven One Dominant Fury"
        ModuleDEV = "Baltic Dragon"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_RDF_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_RDF.Click
        ModuleID = " " + "BALTICDRAGON_FA-18C_RAVEN_ONE_DOMINANT_FURY_campaign"
        ModuleNAME = "Raven One Dominant Fury"
        ModuleDEV = "Baltic Dragon"
        ' The uninstall helper is given the same three fields as the install helper, so the pair
        ' differs only in which helper runs.
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_RDF_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_RDF.Click
        ModuleNAME = "Raven One Dominant Fury"
        ModuleDEV = "Baltic Dragon"
        ' The folder name in this path contains spaces. It is stored as one literal, and no
        ' quoting or escaping is applied here before MODULE_MANUAL reads it.
        ModulePDFPATH = "\Mods\campaigns\FA-18C Raven One Dominant Fury\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_RDF_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_RDF.Click
        ModuleNAME = "Raven One Dominant Fury"
        ModuleDEV = "Baltic Dragon"
        ' Only ModulePROD_PAGE changes between this handler and the manual handler above. The name
        ' and developer literals are the same in both.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_raven_one_dominant_fury_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The Handles clause binds this method to the control Button_STEAM_FA18_RODF, whose name
    ''' differs from the method name. Renaming the method is harmless, but renaming the control on
    ''' the form breaks this binding unless the clause is updated too.
    ''' </summary>
    Private Sub Button_STEAM_FA18_RODF_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18_RODF.Click
        ModuleNAME = "Raven One Dominant Fury"
        ModuleDEV = "Baltic Dragon"
        ' The URL in this handler is written independently of the shop URL above, so a change to
        ' one page is not reflected in the other.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2057930/DCS_FA18C_Raven_One_Dominant_Fury_campaign_by_Baltic_Dragon/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - Rise Of the Persian Lion Part II"

    ''' <summary>
    ''' These handlers are named with RPL_II but bound to controls ending in RPL2. The Handles
    ''' clause, not the method name, decides which button runs them.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_F18C_RPL_II_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_RPL2.Click
        ' ModuleID here ends in _II_campaign, while every Handles clause in the region names RPL2.
        ' A text search for one spelling will not find the other.
        ModuleID = " " + "BADGER633_FA18C_RISE_OF_THE_PERSIAN_LION_II_campaign"
        ModuleNAME = "Rise Of the Persian Lion Part II"
        ModuleDEV = "Badger 633"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_RPL_II_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_RPL2.Click
        ModuleID = " " + "BADGER633_FA18C_RISE_OF_THE_PERSIAN_LION_II_campaign"
        ModuleNAME = "Rise Of the Persian Lion Part II"
        ModuleDEV = "Badger 633"
        ' This handler uses the same ModuleID literal as the install handler above. Both therefore
        ' act on the value with its leading space, whichever button the user clicks.
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_RPL_II_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_RPL2.Click
        ModuleNAME = "Rise Of the Persian Lion Part II"
        ModuleDEV = "Badger 633"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Rise of the Persian Lion\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_RPL_II_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_RPL2.Click
        ModuleNAME = "Rise Of the Persian Lion Part II"
        ModuleDEV = "Badger 633"
        ' Shop handlers write no ModuleID, so this call leaves that field as the last install or
        ' uninstall click set it.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_rise_of_the_persian_lion_ii_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' This handler is bound to Button_STEAM_CPN_F18C_RPL2. The other handlers in this region use
    ''' names without the CPN_ part for their Steam buttons.
    ''' </summary>
    Private Sub Button_STEAM_F18C_RPL_II_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CPN_F18C_RPL2.Click
        ModuleNAME = "Rise of the Persian Lion Part II"
        ModuleDEV = "Badger 633"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2236870/DCS_FA18C_Rise_of_the_Persian_Lion_II_Campaign_by_Badger633/"
        ' The store-page helper is given only the three fields set above. The Handles clause's use
        ' of the CPN_ part does not change what the helper receives.
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - Mutually Assured Destruction (AH-64D)"

    ''' <summary>
    ''' This region shares its developer string and part of its name with an earlier region. Every
    ''' ID, path and URL literal here is its own, so the buttons of the two regions never act on
    ''' each other's add-on.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_AH64D_MAD_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_AH64D_MAD.Click
        ' For example, the ID literal here has 29 characters. Adding the leading space gives
        ' ModuleID a length of 1 + 29 = 30, with the space at index 0.
        ModuleID = " " + "STONE_SKY_MAD_AH-64D_campaign"
        ModuleNAME = "Mutually Assured Destruction (AH-64D)"
        ModuleDEV = "Stone Sky"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_AH64D_MAD_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_AH64D_MAD.Click
        ModuleID = " " + "STONE_SKY_MAD_AH-64D_campaign"
        ModuleNAME = "Mutually Assured Destruction (AH-64D)"
        ModuleDEV = "Stone Sky"
        ' The same 30-character value as in the install handler reaches the uninstall helper,
        ' because both lines concatenate identical literals.
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_AH64D_MAD_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_AH64D_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (AH-64D)"
        ModuleDEV = "Stone Sky"
        ' This folder name has no spaces, unlike several campaign folders above. The helper
        ' receives it exactly as typed, leading backslash included.
        ModulePDFPATH = "\Mods\campaigns\MAD AH-64D\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_AH64D_MAD_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_AH64D_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (AH-64D)"
        ModuleDEV = "Stone Sky"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mad_ah-64d_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CPN_AH64D_MAD_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CPN_AH64D_MAD.Click
        ModuleNAME = "Mutually Assured Destruction (AH-64D)"
        ModuleDEV = "Stone Sky"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2286850/DCS_MAD_AH64D_Campaign_by_Stone_Sky/"
        ' This handler, like every store-page handler here, sets only the URL field beyond the
        ' name and developer, so ModulePROD_PAGE from an earlier shop click stays untouched.
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - Speed & Angels"

    ''' <summary>
    ''' This region has all five handlers. Its install and uninstall IDs are identical literals, as
    ''' the pair requires.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_F14A_SAA_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F14A_SAA.Click
        ModuleID = " " + "REFLECTED_SIMULATIONS_F14_SPEED_AND_ANGELS_campaign"
        ModuleNAME = "Speed & Angels"
        ModuleDEV = "Reflected Sims"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F14A_SAA_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F14A_SAA.Click
        ModuleID = " " + "REFLECTED_SIMULATIONS_F14_SPEED_AND_ANGELS_campaign"
        ModuleNAME = "Speed & Angels"
        ModuleDEV = "Reflected Sims"
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F14A_SAA_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F14A_SAA.Click
        ModuleNAME = "Speed & Angels"
        ModuleDEV = "Reflected Sims"
        ' The ampersand in the folder name and in ModuleNAME is an ordinary character inside a VB
        ' string literal. No escaping is needed or applied here.
        ModulePDFPATH = "\Mods\campaigns\F-14 Speed & Angels\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F14A_SAA_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F14A_SAA.Click
        ModuleNAME = "Speed & Angels"
        ModuleDEV = "Reflected Sims"
        ' The shop page URL spells the name out in words rather than with an ampersand. It is used
        ' exactly as written.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-14_speed_and_angels_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CPN_F14A_SAA_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CPN_F14A_SAA.Click
        ModuleNAME = "Speed & Angels"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2281600/DCS_F14B_Speed_and_Angels_Campaign_by_Reflected_Simulations/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - V For Victory"

    ''' <summary>
    ''' This is another campaign with the full five-handler set. The install ID, the manual folder
    ''' name and the two URLs are four separate literals that must be kept consistent by hand.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_MOS_VFV_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_MOS_VFV.Click
        ModuleID = " " + "REFLECTED_SIMULATIONS_MOSQUITO_V_FOR_VICTORY_campaign"
        ModuleNAME = "V For Victory"
        ModuleDEV = "Reflected Sims"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_MOS_VFV_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_MOS_VFV.Click
        ModuleID = " " + "REFLECTED_SIMULATIONS_MOSQUITO_V_FOR_VICTORY_campaign"
        ModuleNAME = "V For Victory"
        ModuleDEV = "Reflected Sims"
        ' Uninstall is called last, after ModuleID, ModuleNAME and ModuleDEV have all been
        ' rewritten for this add-on.
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_MOS_VFV_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_MOS_VFV.Click
        ModuleNAME = "V For Victory"
        ModuleDEV = "Reflected Sims"
        ' This manual folder name differs in wording from both ModuleID and ModuleNAME. The path
        ' is the only thing that locates the documents, not the name.
        ModulePDFPATH = "\Mods\campaigns\Mosquito V for Victory\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_MOS_VFV_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_MOS_VFV.Click
        ModuleNAME = "V For Victory"
        ModuleDEV = "Reflected Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/mosquito_fb_vi_-_v_for_victory_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CPN_MOS_VFV_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CPN_MOS_VFV.Click
        ModuleNAME = "V For Victory"
        ModuleDEV = "Reflected Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2281560/DCS_Mosquito_FB_IV__V_for_Victory_Campaign_Reflected_Simulations/"
        ' Each store-page click sends the helper the URL set on the line above, with no dependence
        ' on BUILD or ModuleID.
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - The Kerman"

    ''' <summary>
    ''' This region follows the five-handler pattern. Its ModuleID literal contains a hyphen and is
    ''' prefixed with the usual single space.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_AV8B_TKC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_AV8B_TKC.Click
        ModuleID = " " + "GROUND_POUNDER_SIMS_AV-8B_KERMAN_campaign"
        ModuleNAME = "The Kerman"
        ModuleDEV = "Ground Pounder Sims"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_AV8B_TKC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_AV8B_TKC.Click
        ModuleID = " " + "GROUND_POUNDER_SIMS_AV-8B_KERMAN_campaign"
        ModuleNAME = "The Kerman"
        ModuleDEV = "Ground Pounder Sims"
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_AV8B_TKC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_AV8B_TKC.Click
        ModuleNAME = "The Kerman"
        ModuleDEV = "Ground Pounder Sims"
        ModulePDFPATH = "\Mods\campaigns\AV-8B Kerman\Doc"
        ' The helper is given the relative path only. Nothing here joins it to an install
        ' directory, so that step happens outside these handlers if at all.
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_AV8B_TKC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_AV8B_TKC.Click
        ModuleNAME = "The Kerman"
        ModuleDEV = "Ground Pounder Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/av-8b_kerman_campaign/"
        ' Shop handler for this campaign; only ModulePROD_PAGE varies from the manual handler
        ' above.
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CPN_AV8B_TKC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CPN_AV8B_TKC.Click
        ModuleNAME = "The Kerman"
        ModuleDEV = "Ground Pounder Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2288320/DCS_DCS_AV8B_Kerman_Campaign_by_Ground_Pounder_Sims/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - Inherent Resolve"

    ''' <summary>
    ''' This campaign region follows the same five-handler layout as the ones above, so changing one
    ''' field's literal in one handler does not update the others.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_F18C_IRC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_IRC.Click
        ModuleID = " " + "LOOKING_GLASS_FA18C_INHERENT_RESOLVE_campaign"
        ModuleNAME = "Inherent Resolve"
        ModuleDEV = "Looking Glass"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_IRC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_IRC.Click
        ModuleID = " " + "LOOKING_GLASS_FA18C_INHERENT_RESOLVE_campaign"
        ModuleNAME = "Inherent Resolve"
        ModuleDEV = "Looking Glass"
        ' Uninstall reads the same ModuleID literal as install, so both act on the identical
        ' leading-space value.
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_IRC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_IRC.Click
        ModuleNAME = "Inherent Resolve"
        ModuleDEV = "Looking Glass"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Inherent Resolve\Doc"
        ' The manual path here follows the same aircraft-prefix-plus-title folder form as several
        ' earlier campaigns. It is given to the helper as a plain literal.
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_IRC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_IRC.Click
        ModuleNAME = "Inherent Resolve"
        ModuleDEV = "Looking Glass"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_inherent_resolve_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CPN_F18C_IRC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CPN_F18C_IRC.Click
        ModuleNAME = "Inherent Resolve"
        ModuleDEV = "Looking Glass"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2316470/DCS_FA18C_Inherent_Resolve_Campaign_by_Looking_Glass/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - Flaming Sunrise"

    ''' <summary>
    ''' This region follows the same five-handler pattern. Its install and uninstall ID literals
    ''' match character for character.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_F18C_FS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F18C_FS.Click
        ModuleID = " " + "SANDMAN_SIMULATIONS_FA-18C_FLAMING_SUNRISE_campaign"
        ModuleNAME = "Flaming Sunrise"
        ModuleDEV = "Sandman Sims"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_F18C_FS_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F18C_FS.Click
        ModuleID = " " + "SANDMAN_SIMULATIONS_FA-18C_FLAMING_SUNRISE_campaign"
        ModuleNAME = "Flaming Sunrise"
        ModuleDEV = "Sandman Sims"
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_F18C_FS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F18C_FS.Click
        ModuleNAME = "Flaming Sunrise"
        ModuleDEV = "Sandman Sims"
        ModulePDFPATH = "\Mods\campaigns\FA-18C Flaming Sunrise\Doc"
        ' The same field sequence is used as in every manual handler: name, developer, path, then
        ' the call.
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_F18C_FS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F18C_FS.Click
        ModuleNAME = "Flaming Sunrise"
        ModuleDEV = "Sandman Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/fa-18c_flaming_sunrise_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CPN_F18C_FS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CPN_F18C_FS.Click
        ModuleNAME = "Flaming Sunrise"
        ModuleDEV = "Sandman Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2413980/DCS_FA18C_Flaming_Sunrise_Campaign_by_Sandman_Simulations/"
        ' ModuleSTEAM_PAGE is overwritten here. A later shop click leaves this value in place
        ' because shop handlers never write that field.
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Campaign - The Last Show"

    ''' <summary>
    ''' This is the last campaign region in the file, with the full five-handler set.
    ''' </summary>
    Private Sub Button_INSTALL_CPN_UH1H_TLS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_UH1H_TLS.Click
        ModuleID = " " + "SORELRO_UH-1H_THE_HUEY_LAST_SHOW_campaign"
        ModuleNAME = "The Last Show"
        ModuleDEV = "SorelRo"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CPN_UH1H_TLS_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_UH1H_TLS.Click
        ModuleID = " " + "SORELRO_UH-1H_THE_HUEY_LAST_SHOW_campaign"
        ModuleNAME = "The Last Show"
        ModuleDEV = "SorelRo"
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CPN_UH1H_TLS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_UH1H_TLS.Click
        ModuleNAME = "The Last Show"
        ModuleDEV = "SorelRo"
        ModulePDFPATH = "\Mods\campaigns\UH-1H The Huey Last Show\Doc"
        ' This manual path holds the campaign's own folder name, which differs from ModuleNAME.
        ' The two are separate literals and change independently.
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CPN_UH1H_TLS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_UH1H_TLS.Click
        ModuleNAME = "The Last Show"
        ModuleDEV = "SorelRo"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/uh-1h_the_huey_last_show_campaign/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CPN_UH1H_TLS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CPN_UH1H_TLS.Click
        ModuleNAME = "The Last Show"
        ModuleDEV = "SorelRo"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2431910/DCS_UH1H_The_Huey_Last_Show_Campaign_by_SorelRo/"
        ' Only the store-page URL field is written here besides the name and developer.
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Map - Caucasus"

    ''' <summary>
    ''' Terrain IDs end in _terrain instead of _campaign, but keep the same leading-space form. For
    ''' example, the literal here is 8 + 1 + 7 = 16 characters, so ModuleID becomes 17 characters
    ''' long.
    ''' </summary>
    Private Sub Button_INSTALL_CAUCASUS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CAUCASUS.Click
        ModuleID = " " + "CAUCASUS_terrain"
        ModuleNAME = "DCS: Caucasus Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_CAUCASUS_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CAUCASUS.Click
        ModuleID = " " + "CAUCASUS_terrain"
        ModuleNAME = "DCS: Caucasus Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CAUCASUS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CAUCASUS.Click
        ModuleNAME = "DCS: Caucasus Theater"
        ModuleDEV = "Eagle Dynamics"
        ' This is the first handler in the file whose manual path goes under terrains rather than
        ' campaigns.
        ModulePDFPATH = "\Mods\terrains\Caucasus\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_CAUCASUS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CAUCASUS.Click
        ModuleNAME = "DCS: Caucasus Theater"
        ModuleDEV = "Eagle Dynamics"
        ' This shop URL sits under a products path, while the other terrain shop handlers use a
        ' shop path. It is used as written.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/products/terrains/caucasus_terrain/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_CAUCASUS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CAUCASUS.Click
        ModuleNAME = "DCS: Caucasus Theater"
        ModuleDEV = "Eagle Dynamics"
        ' The Caucasus store-page button opens the store page of the base game itself, not a
        ' separate map page.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/223750/DCS_World_Steam_Edition/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Map - Nevada Test And Training Range (NTTR)"

    ''' <summary>
    ''' ModuleNAME contains a slash. It is passed as a display string, and no handler in this file
    ''' splits or parses it.
    ''' </summary>
    Private Sub Button_INSTALL_NTTR_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_NTTR.Click
        ' The literal here is 6 + 1 + 7 = 14 characters, so ModuleID is 15 characters with its
        ' leading space.
        ModuleID = " " + "NEVADA_terrain"
        ModuleNAME = "DCS: Nevada / NTTR Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_NTTR_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_NTTR.Click
        ModuleID = " " + "NEVADA_terrain"
        ModuleNAME = "DCS: Nevada / NTTR Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_NTTR_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_NTTR.Click
        ModuleNAME = "DCS: Nevada / NTTR Theater"
        ModuleDEV = "Eagle Dynamics"
        ' The folder segment follows the wording of the ID literal, not the abbreviation used in
        ' the button names.
        ModulePDFPATH = "\Mods\terrains\Nevada\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_NTTR_Click(sender As Object, e As EventArgs) Handles Button_SHOP_NTTR.Click
        ModuleNAME = "DCS: Nevada / NTTR Theater"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/nttr_terrain/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_NTTR_Click(sender As Object, e As EventArgs) Handles Button_STEAM_NTTR.Click
        ModuleNAME = "DCS: Nevada / NTTR Theater"
        ModuleDEV = "Eagle Dynamics"
        ' The store-page URL is a fixed literal and does not depend on which map build is
        ' installed.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411891/DCS_NEVADA_Test_and_Training_Range_Map/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Map - Normandy 1944 / Normandy 2.0"

    ''' <summary>
    ''' Normandy keeps one install ID, " NORMANDY_terrain", on both sides of the build check. Only
    ''' the display name changes with BUILD, so install and uninstall act on the same content
    ''' whichever name is shown.
    ''' </summary>
    Private Sub Button_INSTALL_NORMANDY_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_NORMANDY.Click
        ModuleID = " " + "NORMANDY_terrain"
        ' The same BUILD >= NORMANDY2 test is repeated in the install, uninstall, manual and shop
        ' handlers. Changing the threshold or its direction in one place and not the others would
        ' make those buttons show different product names for the same build.
        If BUILD >= NORMANDY2 Then
            ' When BUILD equals NORMANDY2 exactly, the >= test is true and the 2.0 name is chosen.
            ' Only a BUILD strictly below NORMANDY2 gets the older name.
            ModuleNAME = "DCS: Normandy 2.0 Theater"
        Else
            ModuleNAME = "DCS: Normandy Theater"
        End If
        ModuleDEV = "UGRA Media"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_NORMANDY_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_NORMANDY.Click
        ' The ID is assigned before the build check and is the same on both sides. An add-on
        ' installed while one name was shown is removed under the same ID after BUILD changes.
        ModuleID = " " + "NORMANDY_terrain"
        If BUILD >= NORMANDY2 Then
            ModuleNAME = "DCS: Normandy 2.0 Theater"
        Else
            ModuleNAME = "DCS: Normandy Theater"
        End If
        ModuleDEV = "UGRA Media"
        ' By the time this runs, ModuleNAME holds whichever of the two names the comparison
        ' picked. ModuleID and ModuleDEV are fixed.
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_NORMANDY_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_NORMANDY.Click
        ' Only ModuleNAME depends on the build in this handler. ModuleDEV and the path are
        ' assigned after the If and are the same for both outcomes.
        If BUILD >= NORMANDY2 Then
            ModuleNAME = "DCS: Normandy 2.0 Theater"
        Else
            ModuleNAME = "DCS: Normandy Theater"
        End If
        ModuleDEV = "UGRA Media"
        ' The manual path does not depend on the build, so both Normandy names open documents from
        ' the same Doc folder.
        ModulePDFPATH = "\Mods\terrains\Normandy\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_NORMANDY_Click(sender As Object, e As EventArgs) Handles Button_SHOP_NORMANDY.Click
        ' ModuleDEV is set before the If because it is the same for both branches. Each branch
        ' sets ModuleNAME and ModulePROD_PAGE together, so the name shown always matches the page
        ' opened.
        ModuleDEV = "UGRA Media"
        If BUILD >= NORMANDY2 Then
            ModuleNAME = "DCS: Normandy 2.0 Theater"
            ' For example, a BUILD at or above NORMANDY2 sends the 2.0 shop page to
            ' MODULE_ED_STORE, and any lower BUILD sends the older page.
            ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/normandy_2.0_terrain/"
        Else
            ModuleNAME = "DCS: Normandy Theater"
            ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/normandy_terrain/"
        End If
        Call MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' The two Normandy store-page buttons do not look at BUILD. This one always uses the older
    ''' name and page, and the next one always uses the 2.0 name and page. Which one the user
    ''' reaches depends only on which button is clicked.
    ''' </summary>
    Private Sub Button_STEAM_NORMANDY_Click(sender As Object, e As EventArgs) Handles Button_STEAM_NORMANDY.Click
        ModuleNAME = "DCS: Normandy Theater"
        ModuleDEV = "UGRA Media"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/684850/DCS_Normandy_1944_Map/"
        Call MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' This button opens the 2.0 upgrade page whatever BUILD holds, and sets the 2.0 name to match.
    ''' </summary>
    Private Sub Button_STEAM_NORMANDY2_Click(sender As Object, e As EventArgs) Handles Button_STEAM_NORMANDY2.Click
        ModuleNAME = "DCS: Normandy 2.0 Theater"
        ModuleDEV = "UGRA Media"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2314970/DCS_Normandy_2_Upgrade_from_Normandy_1944/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Map - Persian Gulf"

    ''' <summary>
    ''' This terrain has all five handlers and no build check. The ID literal is 11 + 1 + 7 = 19
    ''' characters, so ModuleID is 20.
    ''' </summary>
    Private Sub Button_INSTALL_PERSIANGULF_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_PERSIANGULF.Click
        ModuleID = " " + "PERSIANGULF_terrain"
        ModuleNAME = "DCS: Persian Gulf Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_PERSIANGULF_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_PERSIANGULF.Click
        ModuleID = " " + "PERSIANGULF_terrain"
        ModuleNAME = "DCS: Persian Gulf Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_PERSIANGULF_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_PERSIANGULF.Click
        ModuleNAME = "DCS: Persian Gulf Theater"
        ModuleDEV = "Eagle Dynamics"
        ' The folder segment is written without a space, while the display name has one. The two
        ' are separate literals and change independently.
        ModulePDFPATH = "\Mods\terrains\PersianGulf\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_PERSIANGULF_Click(sender As Object, e As EventArgs) Handles Button_SHOP_PERSIANGULF.Click
        ModuleNAME = "DCS: Persian Gulf Theater"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/persiangulf_terrain/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_PERSIANGULF_Click(sender As Object, e As EventArgs) Handles Button_STEAM_PERSIANGULF.Click
        ModuleNAME = "DCS: Persian Gulf Theater"
        ModuleDEV = "Eagle Dynamics"
        ' The store-page URL is fixed and independent of ModuleID, so both must be edited by hand
        ' if the add-on changes.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411890/DCS_Persian_Gulf/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Map - The Channel"

    ''' <summary>
    ''' This map follows the same five-handler pattern, with matching install and uninstall IDs.
    ''' </summary>
    Private Sub Button_INSTALL_THECHANNEL_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_THECHANNEL.Click
        ModuleID = " " + "THECHANNEL_terrain"
        ModuleNAME = "DCS: The Channel Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_THECHANNEL_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_THECHANNEL.Click
        ModuleID = " " + "THECHANNEL_terrain"
        ModuleNAME = "DCS: The Channel Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_THECHANNEL_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_THECHANNEL.Click
        ModuleNAME = "DCS: The Channel Theater"
        ModuleDEV = "Eagle Dynamics"
        ' The folder segment drops the space found in the display name, the same way as the
        ' previous terrain's path.
        ModulePDFPATH = "\Mods\terrains\TheChannel\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_THECHANNEL_Click(sender As Object, e As EventArgs) Handles Button_SHOP_THECHANNEL.Click
        ModuleNAME = "DCS: The Channel Theater"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/the_channel_terrain/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_THECHANNEL_Click(sender As Object, e As EventArgs) Handles Button_STEAM_THECHANNEL.Click
        ModuleNAME = "DCS: The Channel Theater"
        ModuleDEV = "Eagle Dynamics"
        ' This handler writes only ModuleSTEAM_PAGE besides the name and developer, leaving
        ' ModulePROD_PAGE as the last shop click set it.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120301/DCS_The_Channel/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Map - Syria"

    ''' <summary>
    ''' The literal here is 5 + 1 + 7 = 13 characters, so ModuleID is 14 with its leading space.
    ''' </summary>
    Private Sub Button_INSTALL_SYRIA_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SYRIA.Click
        ModuleID = " " + "SYRIA_terrain"
        ModuleNAME = "DCS: Syria Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_SYRIA_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SYRIA.Click
        ModuleID = " " + "SYRIA_terrain"
        ModuleNAME = "DCS: Syria Theater"
        ModuleDEV = "Eagle Dynamics"
        ' Uninstall runs on the same 14-character ID as the install handler above.
        Call MODULE_UNINSTALL()
    End Sub


    ''' <summary>
    ''' The manual helper gets only a name, a developer and a relative path. The same three fields
    ''' are set for every terrain, so any new map follows this pattern.
    ''' </summary>
    Private Sub Button_MANUAL_SYRIA_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SYRIA.Click
        ModuleNAME = "DCS: Syria Theater"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\terrains\Syria\Doc"
        Call MODULE_MANUAL()
    End Sub

    Private Sub Button_SHOP_SYRIA_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SYRIA.Click
        ModuleNAME = "DCS: Syria Theater"
        ModuleDEV = "Eagle Dynamics"
        ' The shop URL is a terrain shop path literal and is not built from ModuleID or
        ' ModuleNAME.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/syria_terrain/"
        Call MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_SYRIA_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SYRIA.Click
        ModuleNAME = "DCS: Syria Theater"
        ModuleDEV = "Eagle Dynamics"
        ' Like every store-page handler, this one leaves ModuleID and ModulePDFPATH as earlier
        ' clicks set them.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120300/DCS_Syria/"
        Call MODULE_STEAM_STORE()
    End Sub

#End Region

#Region "Map - Mariana Islands"

    ''' <summary>
    ''' The Mariana Islands region has install, uninstall and manual handlers only. Its install and
    ''' uninstall IDs follow the same leading-space form as every other terrain.
    ''' </summary>
    Private Sub Button_INSTALL_MARIANAISLANDS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MARIANAISLANDS.Click
        ModuleID = " " + "MARIANAISLANDS_terrain"
        ModuleNAME = "DCS: Mariana Islands Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_INSTALL()
    End Sub

    Private Sub Button_UNINSTALL_MARIANAISLANDS_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MARIANAISLANDS.Click
        ModuleID = " " + "MARIANAISLANDS_terrain"
        ModuleNAME = "DCS: Mariana Islands Theater"
        ModuleDEV = "Eagle Dynamics"
        Call MODULE_UNINSTALL()
    End Sub

    ''' <summary>
    ''' This region defines no shop or store-page buttons. The manual handler is its last, and the
    ''' only one that writes ModulePDFPATH.
    ''' </summary>
    Private Sub Button_MANUAL_MARIANAISLANDS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MARIANAISLANDS.Click
        ModuleNAME = "DCS: Mariana Islands Theater"
        ModuleDEV = "Eagle Dynamics"
        ' As with the other terrains, the folder segment is the display name with spaces removed
        ' and the product prefix dropped.
        ModulePDFPATH = "\Mods\terrains\MarianaIslands\Doc"
        Call MODULE_MANUAL()
    End Sub

#End Region

End Class
