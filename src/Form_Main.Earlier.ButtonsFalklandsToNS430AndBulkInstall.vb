' Connects the main form's per-module buttons to shared routines. Each per-module handler writes
' the module's display name and developer into form-level fields, adds one value for its action
' (install ID, manual folder, store page or Steam page), then calls a routine that takes no
' arguments. The data therefore passes only through shared state: fields must be assigned before
' the call, and any field a handler leaves alone still holds whatever an earlier click put there.
' Three manual handlers skip the shared routine, open their folder with Process.Start and write
' any failure to the log text box. The last four handlers set a mode word and a message prefix,
' then pass control to the batch routines for listed or unlisted modules.
Imports System.Threading
Imports Microsoft.Win32
Imports System.IO.Compression
Imports System.Management
Imports Newtonsoft.Json
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json.Linq
Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Store handlers fill ModulePROD_PAGE for MODULE_ED_STORE, and Steam handlers fill the
    ''' separate ModuleSTEAM_PAGE for MODULE_STEAM_STORE. If a handler sets the wrong field, the
    ''' routine still holds the page from an earlier click.
    ''' </summary>
    Private Sub Button_SHOP_MARIANAISLANDS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MARIANAISLANDS.Click
        'Open:https://www.digitalcombatsimulator.com/en/products/terrains/marianas_terrain/
        ModuleNAME = "DCS: Mariana Islands Theater"
        ' Each per-module handler assigns ModuleNAME and ModuleDEV before its call because the
        ' routines take no arguments. If a handler skipped them, this module's page would appear
        ' beside the name and developer of whichever module was clicked before.
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/products/terrains/marianas_terrain/"
        ' This call comes last so every field above is already in place. Shop handlers never touch
        ' ModuleID or ModulePDFPATH, so here those fields still hold values from the latest
        ' install, uninstall or manual click. Those values may belong to a different module.
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This handler pairs with the shop handler above: it sets the same name and developer but a
    ''' different page field and routine. ModulePROD_PAGE is not cleared here, so after both buttons
    ''' are clicked, both page fields hold this module's addresses at once.
    ''' </summary>
    Private Sub Button_STEAM_MARIANA_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MARIANA.Click
        'Open:https://store.steampowered.com/app/1677150/DCS_Marianas/
        ModuleNAME = "DCS: Mariana Islands Theater"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1677150/DCS_Marianas/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_FALKLANDS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_FALKLANDS.Click
        ' Every ModuleID in this file starts with a single space. The install and uninstall
        ' handlers of one module use the identical string. New entries should keep the same form
        ' so both routines receive the ID in the same shape.
        ModuleID = " FALKLANDS_terrain"
        ' This module's name and developer strings are repeated by hand in its install, uninstall,
        ' manual, shop and Steam handlers. Nothing links the copies, so a rename must touch all
        ' five, or the handlers will report the module under different names.
        ModuleNAME = "DCS: South Atlantic / Falklands Theater"
        ModuleDEV = "RazBAM Sims"
        ' Only ModuleID, ModuleNAME and ModuleDEV are refreshed before this call. ModulePDFPATH
        ' and both page fields keep whatever earlier clicks left in them.
        MODULE_INSTALL()
    End Sub
    ''' <summary>
    ''' This mirrors the install handler: the same three fields get the same three values and only
    ''' the routine differs, so install and uninstall act on one module.
    ''' </summary>
    Private Sub Button_UNINSTALL_FALKLANDS_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_FALKLANDS.Click
        ModuleID = " FALKLANDS_terrain"
        ModuleNAME = "DCS: South Atlantic / Falklands Theater"
        ModuleDEV = "RazBAM Sims"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_FALKLANDS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_FALKLANDS.Click
        ModuleNAME = "DCS: South Atlantic / Falklands Theater"
        ModuleDEV = "RazBAM Sims"
        ' Manual paths start with a backslash and are relative to the selected game folder. Store
        ' pages, by contrast, are full web addresses.
        ModulePDFPATH = "\Mods\terrains\Falklands\Doc"
        ' This handler has no Try block, so any failure to open the folder is left to
        ' MODULE_MANUAL. The three community manual handlers further down open their folder
        ' themselves and log the failure locally.
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_FALKLANDS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_FALKLANDS.Click
        'Open:https://www.digitalcombatsimulator.com/en/shop/terrains/south_atlantic_terrain/
        ModuleNAME = "DCS: South Atlantic / Falklands Theater"
        ModuleDEV = "RazBAM Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/south_atlantic_terrain/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_FALKLANDS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FALKLANDS.Click
        'Open:https://store.steampowered.com/app/2017210/DCS_South_Atlantic/
        ModuleNAME = "DCS: South Atlantic / Falklands Theater"
        ModuleDEV = "RazBAM Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2017210/DCS_South_Atlantic/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_SINAI_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SINAI.Click
        ' Terrain IDs here pair a map tag with a _terrain suffix, for example " FALKLANDS_terrain"
        ' and " SINAIMAP_terrain". The map tag need not match the manual folder name, which for
        ' this module is Sinai.
        ModuleID = " SINAIMAP_terrain"
        ModuleNAME = "DCS: Sinai Theater"
        ModuleDEV = "OnReTech"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_SINAI_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SINAI.Click
        ModuleID = " SINAIMAP_terrain"
        ModuleNAME = "DCS: Sinai Theater"
        ModuleDEV = "OnReTech"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_SINAI_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SINAI.Click
        ModuleNAME = "DCS: Sinai Theater"
        ModuleDEV = "OnReTech"
        ' The middle path segment groups manuals by kind: \Mods\terrains for maps, \Mods\tech for
        ' CA, the WWII assets and the carrier, and \Mods\Aircraft for the NS430 family and the
        ' community aircraft. Each path must match the installed folder name exactly, spaces
        ' included, as in "WWII Units".
        ModulePDFPATH = "\Mods\terrains\Sinai\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_SINAI_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SINAI.Click
        'Open:https://www.digitalcombatsimulator.com/en/shop/terrains/sinai_terrain/
        ModuleNAME = "DCS: Sinai Theater"
        ModuleDEV = "OnReTech"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/sinai_terrain/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_SINAI_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SINAI.Click
        'Open:https://store.steampowered.com/app/2320360/DCS_Sinai_Map_by_OnReTech/
        ModuleNAME = "DCS: Sinai Theater"
        ModuleDEV = "OnReTech"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2320360/DCS_Sinai_Map_by_OnReTech/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_CA_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CA.Click
        ' This ID is only a space and two letters, with no suffix like the terrain IDs. ID shapes
        ' differ across module kinds, so each one must be copied exactly as written.
        ModuleID = " CA"
        ModuleNAME = "DCS: Combined Arms"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CA_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CA.Click
        ModuleID = " CA"
        ModuleNAME = "DCS: Combined Arms"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_CA_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CA.Click
        ModuleNAME = "DCS: Combined Arms"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\tech\CombinedArms\Doc"
        ' The folder segment "CombinedArms" has no space, while the display name does. Folder
        ' strings and display strings are set independently and need not agree.
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CA_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CA.Click
        'Open:https://www.digitalcombatsimulator.com/en/shop/modules/dcs_combined_arms/
        ModuleNAME = "DCS: Combined Arms"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_combined_arms/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, binds this handler to Button_STEAM_CARMS, so the
    ''' two names may differ without effect. Renaming the control means editing the Handles clause.
    ''' </summary>
    Private Sub Button_STEAM_CAMRS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CARMS.Click
        'Open:https://store.steampowered.com/app/240300/DCS_Combined_Arms/
        ModuleNAME = "DCS: Combined Arms"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/240300/DCS_Combined_Arms/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_WWIIASSETS_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_WWII_ASSETS.Click
        ' IDs may mix hyphens and uppercase letters, as in " WWII-ARMOUR". The string is passed as
        ' written, and it differs from the manual folder name "WWII Units" used below.
        ModuleID = " WWII-ARMOUR"
        ModuleNAME = "DCS: WWII Assets Pack"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_WWIIASSETS_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_WWII_ASSETS.Click
        ModuleID = " WWII-ARMOUR"
        ModuleNAME = "DCS: WWII Assets Pack"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_WWIIASSETS_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_WWII_ASSETS.Click
        ModuleNAME = "DCS: WWII Assets Pack"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\tech\WWII Units\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_WWIIASSETS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_WWII_ASSETS.Click
        'Open:https://www.digitalcombatsimulator.com/en/shop/modules/wwii_assets_pack/
        ModuleNAME = "DCS: WWII Assets Pack"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/wwii_assets_pack/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_WWIIASSETS_Click(sender As Object, e As EventArgs) Handles Button_STEAM_WWIIASSETS.Click
        'Open:https://store.steampowered.com/app/684851/DCS_World_War_II_Assets_Pack/
        ModuleNAME = "DCS: WWII Assets Pack"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/684851/DCS_World_War_II_Assets_Pack/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_SUPERCARRIER_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SUPERCARRIER.Click
        ModuleID = " SUPERCARRIER"
        ModuleNAME = "DCS: Super Carrier"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_SUPERCARRIER_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SUPERCARRIER.Click
        ModuleID = " SUPERCARRIER"
        ModuleNAME = "DCS: Super Carrier"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_SUPERCARRIER_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SUPERCARRIER.Click
        ModuleNAME = "DCS: Super Carrier"
        ModuleDEV = "Eagle Dynamics"
        ' The folder is "Supercarrier" under \Mods\tech, while the ID is uppercase "
        ' SUPERCARRIER". IDs and folder names are independent strings.
        ModulePDFPATH = "\Mods\tech\Supercarrier\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_SUPERCARRIER_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SUPERCARRIER.Click
        'Open:https://www.digitalcombatsimulator.com/en/shop/modules/supercarrier/
        ModuleNAME = "DCS: Super Carrier"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/supercarrier/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_SUPERCARRIER_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SUPERCARRIER.Click
        'Open: https://store.steampowered.com/app/1120305/DCS_Supercarrier/
        ModuleNAME = "DCS: Super Carrier"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120305/DCS_Supercarrier/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_NS430CORE_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_NS430CORE.Click
        ' The core ID is the prefix of every NS430 variant ID below. Each variant appends an
        ' underscore and an aircraft tag, so " NS430" becomes " NS430_L-39", " NS430_MI-8MTV2" and
        ' so on.
        ModuleID = " NS430"
        ModuleNAME = "DCS: NS430 GPS Core"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_NS430CORE_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_NS430CORE.Click
        ModuleID = " NS430"
        ModuleNAME = "DCS: NS430 GPS Core"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_NS430CORE_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_NS430CORE.Click
        ModuleNAME = "DCS: NS430 GPS Core"
        ModuleDEV = "Eagle Dynamics"
        ' Every NS430 variant below opens this same Doc folder as the core module. Changing it
        ' here does not change theirs, since each handler sets its own copy.
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_NS430CORE_Click(sender As Object, e As EventArgs) Handles Button_SHOP_NS430CORE.Click
        'Open:https://www.digitalcombatsimulator.com/en/shop/modules/ns430/
        ModuleNAME = "DCS: NS430 GPS Core"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_GPSCORE_Click(sender As Object, e As EventArgs) Handles Button_STEAM_GPSCORE.Click
        'Open:https://store.steampowered.com/app/1725570/DCS_NS_430_Navigation_System/
        ModuleNAME = "DCS: NS430 GPS Core"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1725570/DCS_NS_430_Navigation_System/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_NS430_L39_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_NS430_L39.Click
        ' The aircraft tag keeps its hyphen here ("L-39"), although the method and button names
        ' drop it. Only this string is handed to the install routine.
        ModuleID = " NS430_L-39"
        ModuleNAME = "DCS: NS430 GPS For L-39C"
        ModuleDEV = "Belsimtek"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_NS430_L39_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_NS430_L39.Click
        ModuleID = " NS430_L-39"
        ModuleNAME = "DCS: NS430 GPS For L-39C"
        ModuleDEV = "Belsimtek"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_NS430_L39_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_NS430_L39.Click
        ModuleNAME = "DCS: NS430 GPS For L-39C"
        ModuleDEV = "Belsimtek"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_NS430_L39_Click(sender As Object, e As EventArgs) Handles Button_SHOP_NS430_L39.Click
        'Open:https://www.digitalcombatsimulator.com/en/shop/modules/ns430_l39/
        ModuleNAME = "DCS: NS430 GPS For L-39C"
        ModuleDEV = "Belsimtek"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_l39/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_GPS_L39C_Click(sender As Object, e As EventArgs) Handles Button_STEAM_GPS_L39C.Click
        'Open:https://store.steampowered.com/app/1690512/DCS_NS_430_Navigation_System_for_L39/
        ModuleNAME = "DCS: NS430 GPS For L-39C"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1690512/DCS_NS_430_Navigation_System_for_L39/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_NS430_MI8MTV2_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_NS430_MI8MTV2.Click
        ' The tag is uppercase here, "MI-8MTV2", while the display name below writes "Mi-8MTV2".
        ' The ID and the name are separate strings and need not agree in case.
        ModuleID = " NS430_MI-8MTV2"
        ModuleNAME = "DCS: NS430 GPS For Mi-8MTV2"
        ModuleDEV = "Belsimtek"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_NS430_MI8MTV2_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_NS430_MI8MTV2.Click
        ModuleID = " NS430_MI-8MTV2"
        ModuleNAME = "DCS: NS430 GPS For Mi-8MTV2"
        ModuleDEV = "Belsimtek"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_NS430_MI8MTV2_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_NS430_MI8MTV2.Click
        ModuleNAME = "DCS: NS430 GPS For Mi-8MTV2"
        ModuleDEV = "Belsimtek"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_NS430_MI8MTV2_Click(sender As Object, e As EventArgs) Handles Button_SHOP_NS430_MI8MTV2.Click
        'Open:"https://www.digitalcombatsimulator.com/en/shop/modules/ns430_mi8mtv2/"
        ModuleNAME = "DCS: NS430 GPS For Mi-8MTV2"
        ModuleDEV = "Belsimtek"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_mi8mtv2/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_GPS_MI8_Click(sender As Object, e As EventArgs) Handles Button_STEAM_GPS_MI8.Click
        'Open:"https://store.steampowered.com/app/1690513/DCS_NS_430_Navigation_System_for_Mi8MTV2/"
        ModuleNAME = "DCS: NS430 GPS For Mi-8MTV2"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1690513/DCS_NS_430_Navigation_System_for_Mi8MTV2/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_NS430_C101CC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_NS430_C101CC.Click
        ' The two C-101 IDs differ only in their last two letters, " NS430_C-101CC" versus "
        ' NS430_C-101EB". Swapping them between handlers would hand the routine the other
        ' variant's ID.
        ModuleID = " NS430_C-101CC"
        ModuleNAME = "DCS: NS430 GPS For C-101CC"
        ModuleDEV = "AERGES"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_NS430_C101CC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_NS430_C101CC.Click
        ModuleID = " NS430_C-101CC"
        ModuleNAME = "DCS: NS430 GPS For C-101CC"
        ModuleDEV = "AERGES"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_NS430_C101CC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_NS430_C101CC.Click
        ModuleNAME = "DCS: NS430 GPS For C-101CC"
        ModuleDEV = "AERGES"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_NS430_C101CC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_NS430_C101CC.Click
        'Open:"https://www.digitalcombatsimulator.com/en/shop/modules/ns430_c-101cc/"
        ModuleNAME = "DCS: NS430 GPS For C-101CC"
        ModuleDEV = "AERGES"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_c-101cc/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_GPS_C101CC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_GPS_C101CC.Click
        'Open:"https://store.steampowered.com/app/1690511/DCS_NS_430_Navigation_System_for_C101/"
        ModuleNAME = "DCS: NS430 GPS For C-101CC"
        ModuleDEV = "AERGES"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1690511/DCS_NS_430_Navigation_System_for_C101/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_NS430_C101EB_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_NS430_C101EB.Click
        ModuleID = " NS430_C-101EB"
        ModuleNAME = "DCS: NS430 GPS For C-101EB"
        ModuleDEV = "AERGES"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_NS430_C101EB_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_NS430_C101EB.Click
        ModuleID = " NS430_C-101EB"
        ModuleNAME = "DCS: NS430 GPS For C-101EB"
        ModuleDEV = "AERGES"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_NS430_C101EB_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_NS430_C101EB.Click
        ModuleNAME = "DCS: NS430 GPS For C-101EB"
        ModuleDEV = "AERGES"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_NS430_C101EB_Click(sender As Object, e As EventArgs) Handles Button_SHOP_NS430_C101EB.Click
        'Open:"https://www.digitalcombatsimulator.com/en/shop/modules/ns430_c-101eb/"
        ModuleNAME = "DCS: NS430 GPS For C-101EB"
        ModuleDEV = "AERGES"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_c-101eb/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_STEAM_GPS_C101EB_Click(sender As Object, e As EventArgs) Handles Button_STEAM_GPS_C101EB.Click
        'Open:"https://store.steampowered.com/app/1690510/DCS_NS_430_Navigation_System_for_C101EB/"
        ModuleNAME = "DCS: NS430 GPS For C-101EB"
        ModuleDEV = "AERGES"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1690510/DCS_NS_430_Navigation_System_for_C101EB/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_NS430_SA342_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_NS430_SA342.Click
        ' Unlike the other variant tags, "SA342" has no hyphen, so no ID can be derived from its
        ' display name or from the other IDs. Copy each ID exactly.
        ModuleID = " NS430_SA342"
        ModuleNAME = "DCS: NS430 GPS For SA342"
        ModuleDEV = "Polychop Simulations"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_NS430_SA342_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_NS430_SA342.Click
        ModuleID = " NS430_SA342"
        ModuleNAME = "DCS: NS430 GPS For SA342"
        ModuleDEV = "Polychop Simulations"
        MODULE_UNINSTALL()
    End Sub

    Private Sub Button_MANUAL_NS430_SA342_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_NS430_SA342.Click
        ModuleNAME = "DCS: NS430 GPS For SA342"
        ModuleDEV = "Polychop Simulations"
        ModulePDFPATH = "\Mods\Aircraft\NS430\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_NS430_SA342_Click(sender As Object, e As EventArgs) Handles Button_SHOP_NS430_SA342.Click
        'Open:"https://www.digitalcombatsimulator.com/en/shop/modules/ns430_sa342/"
        ModuleNAME = "DCS: NS430 GPS For SA342"
        ModuleDEV = "Polychop Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ns430_sa342/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_GPS_SA342_Click(sender As Object, e As EventArgs) Handles Button_STEAM_GPS_SA342.Click
        'Open:"https://store.steampowered.com/app/1882810/DCS_NS_430_Navigation_System_for_SA342_Gazelle/"
        ModuleNAME = "DCS: NS430 GPS For SA342"
        ModuleDEV = "Polychop Simulations"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1882810/DCS_NS_430_Navigation_System_for_SA342_Gazelle/"
        MODULE_STEAM_STORE()
    End Sub
    ''' <summary>
    ''' This community module has no store or Steam page, so MODULE_ED_STORE is handed a forum link
    ''' instead. ModulePROD_PAGE is therefore not limited to the official store.
    ''' </summary>
    Private Sub Button_SHOP_A4EC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_A4EC.Click
        ' Like the other forum-linked entries, this handler sets no ModuleID, so the ID from the
        ' latest install or uninstall click stays in place while this page is shown.
        ModuleNAME = "A-4E-C for DCS"
        ModuleDEV = "DCS Community Members"
        ModulePROD_PAGE = "https://forum.dcs.world/topic/290302-community-a-4e-c-v201-march-2022/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The Handles clause binds this handler to Button_SHOP_MB339A_FREE, so the shorter method name
    ''' does not affect the wiring. The forum link goes through the same store routine as the paid
    ''' modules.
    ''' </summary>
    Private Sub Button_SHOP_MB339_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MB339A_FREE.Click
        ModuleNAME = "MB-339A/PAN for DCS"
        ModuleDEV = "IndiaFoxtEcho"
        ModulePROD_PAGE = "https://forum.dcs.world/topic/209209-mb-339apan-by-frecce-tricolori-virtuali-only-compatible-with-dcs-world-256/"
        MODULE_ED_STORE()
    End Sub

    ''' <summary>
    ''' This manual handler pairs with the shop handler above, and its Handles clause binds it to
    ''' Button_MANUAL_MB339A_FREE.
    ''' </summary>
    Private Sub Button_MANUAL_MB339_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MB339A_FREE.Click
        ModuleNAME = "MB-339A/PAN for DCS"
        ModuleDEV = "IndiaFoxtEcho"
        ' The folder is stored in the shared field and read back by Process.Start below. After
        ' this click the field keeps this folder until another manual handler replaces it.
        ModulePDFPATH = "\Mods\Aircraft\MB-339PAN\Docs"
        ' This manual is opened here directly, not through MODULE_MANUAL. Keep the folder name
        ' exactly as written: it is Docs here but Documentation for the T-45C.
        Try
            ' The path is a plain string join, so SELECTED_SAVEGPATH must not end with a
            ' backslash. For example, "D:\DCS World" & "\Mods\Aircraft\MB-339PAN\Docs" gives
            ' "D:\DCS World\Mods\Aircraft\MB-339PAN\Docs". If SELECTED_SAVEGPATH is still Nothing,
            ' & treats it as an empty string, and the path becomes rooted on the current drive.
            Process.Start(SELECTED_SAVEGPATH & ModulePDFPATH)
        Catch ex As Exception
            ' Any failure to open the folder, such as a missing folder, becomes this one log line
            ' and is not rethrown. The date, time and category fields are joined with no
            ' separator, so any spacing has to be part of their values.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "No Manuals For " & ModuleNAME)
        End Try
    End Sub
    ''' <summary>
    ''' This is another community entry whose page is a forum thread. Name and developer are set
    ''' first so the store routine reports this module and not the previous one.
    ''' </summary>
    Private Sub Button_SHOP_T45C_Click(sender As Object, e As EventArgs) Handles Button_SHOP_T45C.Click
        ModuleNAME = "T-45C GOSHawk for DCS"
        ModuleDEV = "VNAO Simulations"
        ModulePROD_PAGE = "https://forums.eagle.ru/topic/203816-vnao-t-45-goshawk/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_MANUAL_T45C_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_T45C.Click
        ModuleNAME = "T-45C GOSHawk for DCS"
        ModuleDEV = "VNAO Simulations"
        ModulePDFPATH = "\Mods\Aircraft\VNAO_T45\Documentation"
        ' This is the same direct open as the MB-339A manual, with the same path rules.
        Try
            ' The target is a folder, not a PDF. The catch is reached only when Process.Start
            ' throws, for example when the folder does not exist. An empty folder still opens and
            ' nothing is logged.
            Process.Start(SELECTED_SAVEGPATH & ModulePDFPATH)
        Catch ex As Exception
            ' Environment.NewLine is placed before the entry, not after it, so each entry starts
            ' on its own line and the last line in the box has no trailing break.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "No Manuals For " & ModuleNAME)
        End Try
    End Sub
    Private Sub Button_SHOP_UH60L_Click(sender As Object, e As EventArgs) Handles Button_SHOP_UH60L.Click
        ModuleNAME = "UH-60L Blackhawk for DCS"
        ModuleDEV = "DCS Community Members"
        ModulePROD_PAGE = "https://forum.dcs.world/topic/293813-uh-60l-black-hawk-mod-official-thread/"
        MODULE_ED_STORE()
    End Sub

    Private Sub Button_MANUAL_UH60L_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_UH60L.Click
        ModuleNAME = "UH-60L Blackhawk for DCS"
        ModuleDEV = "DCS Community Members"
        ' This folder name has a hyphen ("UH-60L") and ends in Doc, unlike the Docs and
        ' Documentation endings above. The three direct-open paths share no common suffix, so each
        ' must be kept exactly as written.
        ModulePDFPATH = "\Mods\Aircraft\UH-60L\Doc"
        ' This is the same direct open as the MB-339A manual, with the same path rules.
        Try
            Process.Start(SELECTED_SAVEGPATH & ModulePDFPATH)
        Catch ex As Exception
            ' The message names the module but drops the exception, so a missing folder and any
            ' other failure produce the same log line.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "No Manuals For " & ModuleNAME)
        End Try
    End Sub
    ''' <summary>
    ''' Paid third-party tools also go through MODULE_ED_STORE, using the seller's page as
    ''' ModulePROD_PAGE.
    ''' </summary>
    Private Sub Button_SHOP_TACVIEW_Click(sender As Object, e As EventArgs) Handles Button_SHOP_TACVIEW.Click
        ModuleNAME = "Tacview for DCS"
        ModuleDEV = "© Raia Software Inc."
        ' The seller's purchase page is stored in the same field as official store pages, and
        ' nothing passed to MODULE_ED_STORE marks it as different.
        ModulePROD_PAGE = "https://www.tacview.net/purchase/buy/en/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_SHOP_SRS_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SRS.Click
        ModuleNAME = "Tacview for DCS"
        ModuleDEV = "© Raia Software Inc."
        ' This address is a release page on GitHub rather than a shop. It still goes through the
        ' same store routine, which receives it exactly like a product page.
        ModulePROD_PAGE = "https://github.com/ciribob/DCS-SimpleRadioStandalone/releases/tag/2.0.6.0"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The batch routines take the mode and the message text from these shared fields, so both must
    ''' be set before the call. The mode is the lowercase word "install" or "uninstall". The type is
    ''' display text that ends in a space.
    ''' </summary>
    Private Sub Button_INSTALL_MODULES_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MODULES.Click
        Module_INSTALL_MODE = "install"
        Module_INSTALL_TYPE = "Installing "
        ' The batch handlers assign no ModuleID, ModuleNAME or ModuleDEV, so when this routine
        ' starts those fields still hold the last single-module click.
        MODULE_INSTALL_MULTIPLE()

    End Sub
    Private Sub Button_UNINSTALL_MODULES_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MODULES.Click
        Module_INSTALL_MODE = "uninstall"
        ' The message prefix is hyphenated ("Un-Installing ") while the mode word is not
        ' ("uninstall"). They are separate strings, and neither should be built from the other.
        Module_INSTALL_TYPE = "Un-Installing "
        MODULE_INSTALL_MULTIPLE()

    End Sub
    ''' <summary>
    ''' Unlisted modules use the same two fields and the same values as the listed batch; only the
    ''' routine called differs.
    ''' </summary>
    Private Sub Button_INSTALL_UNLISTED_MODULES_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_UNLISTED_MODULES.Click
        Module_INSTALL_MODE = "install"
        Module_INSTALL_TYPE = "Installing "
        MODULE_INSTALL_UNLISTED()

    End Sub

    Private Sub Button_UNINSTALL_UNLISTED_MODULES_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_UNLISTED_MODULES.Click
        ' Both fields are reassigned on every click, even though an earlier click may already have
        ' set them. For example, after a listed install the mode would still read "install" here
        ' if this line were left out.
        Module_INSTALL_MODE = "uninstall"
        Module_INSTALL_TYPE = "Un-Installing "
        MODULE_INSTALL_UNLISTED()

    End Sub
End Class
