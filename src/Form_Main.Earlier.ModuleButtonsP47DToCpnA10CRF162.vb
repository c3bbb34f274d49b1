' Holds the click handlers for the P-47D through the A-10C Red Flag rows, plus the manual, shop
' and Steam buttons of the Mosquito row. Each row has buttons for install, uninstall, manual, ED
' shop and Steam, though not every row has all five here. Each handler writes ModuleNAME,
' ModuleDEV and one action field into form fields shared by every handler, then calls one of five
' shared routines that get their input only from those fields. No handler clears a field it does
' not set, so a field keeps whatever the last click wrote. For example, after Install on the P-47D
' and then Shop on the Yak-52, ModuleID still reads " P47D30". The TF-51D install and uninstall
' handlers write two log lines instead of calling a routine.
Imports System.IO.Compression
Imports System.Net.Mail
Imports System.Net.WebRequestMethods
Imports Microsoft.Win32

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Every handler has the same shape. It sets ModuleNAME and ModuleDEV, then the one field that
    ''' varies by action (ModuleID, ModulePDFPATH, ModulePROD_PAGE or ModuleSTEAM_PAGE), then calls
    ''' the routine. The assignments must come before the call, because the fields are the only
    ''' input handed over.
    ''' </summary>
    Private Sub Button_MANUAL_MOSQUITO_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MOSQUITO.Click
        ' Every handler sets ModuleNAME and ModuleDEV, including those that leave ModuleID alone.
        ' So whichever routine runs sees the name and developer of the row just clicked, never
        ' those left over from an earlier click.
        ModuleNAME = "DCS: Mosquito FB Mk. VI"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\MosquitoFBMkVI\Doc"
        MODULE_MANUAL()
    End Sub
    ''' <summary>
    ''' The shop handlers put a complete https URL into ModulePROD_PAGE, whereas ModulePDFPATH holds
    ''' only a path tail. MODULE_ED_STORE takes no argument, so this field is the only way the page
    ''' reaches it.
    ''' </summary>
    Private Sub Button_SHOP_MOSQUITO_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MOSQUITO.Click
        ModuleNAME = "DCS: Mosquito FB Mk. VI"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mosquito/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' Setting ModuleSTEAM_PAGE leaves ModulePROD_PAGE untouched, so the two store fields can hold
    ''' pages of different modules at once. After Shop on the Mosquito and then Steam on the P-51D,
    ''' ModulePROD_PAGE still holds the Mosquito page and ModuleSTEAM_PAGE holds the P-51D page.
    ''' </summary>
    Private Sub Button_STEAM_MOSQUITO_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MOSQUITO.Click
        ModuleNAME = "DCS: Mosquito FB Mk. VI"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1724230/DCS_Mosquito_FB_VI/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_P47D_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_P47D.Click
        ' Every ModuleID here starts with a single space, and install and uninstall of one module
        ' use the identical string. Keep that form when adding a module; trimming or dropping the
        ' space changes the value the routine receives.
        ModuleID = " P47D30"
        ' Each row repeats its ModuleNAME as a separate literal in every handler, five copies for
        ' the P-47D. Renaming a module means editing every copy, or different buttons of one row
        ' will pass different names.
        ModuleNAME = "DCS: P-47D Thunderbolt"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()

    End Sub
    ''' <summary>
    ''' Uninstall assigns the same three fields, with the same values, as install. The only
    ''' difference between the two buttons is which routine is called.
    ''' </summary>
    Private Sub Button_UNINSTALL_P47D_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_P47D.Click
        ModuleID = " P47D30"
        ModuleNAME = "DCS: P-47D Thunderbolt"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_P47D_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_P47D.Click
        ModuleNAME = "DCS: P-47D Thunderbolt"
        ModuleDEV = "Eagle Dynamics"
        ' Manual paths start with a backslash and name no drive, so none is a complete path on its
        ' own. Each sits under Mods\Aircraft or Mods\campaigns and ends in the module's Doc
        ' folder. Keep that form for new modules.
        ModulePDFPATH = "\Mods\Aircraft\P-47D-30\Doc"
        ' The manual folder is written P-47D-30 while the ID is P47D30. Neither string is built
        ' from the other, so each has to be kept right on its own.
        MODULE_MANUAL()

    End Sub
    Private Sub Button_SHOP_P47D_Click(sender As Object, e As EventArgs) Handles Button_SHOP_P47D.Click
        ModuleNAME = "DCS: P-47D Thunderbolt"
        ModuleDEV = "Eagle Dynamics"
        ' The shop slug "thunderbolt" shares no text with the ID or the manual folder. Every store
        ' URL in this file is written out in full for its module rather than assembled from other
        ' fields.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/thunderbolt/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_P47D_Click(sender As Object, e As EventArgs) Handles Button_STEAM_P47D.Click
        ModuleNAME = "DCS: P-47D Thunderbolt"
        ModuleDEV = "Eagle Dynamics"
        ' Steam pages use a different host and path scheme from the ED shop pages. Like them, each
        ' one is stored as a complete URL with scheme and host.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120304/DCS_P47D_Thunderbolt/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_P51D_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_P51D.Click
        ' IDs follow no single spelling rule: " P-51D" keeps its hyphen while " P47D30" has none.
        ' Copy each ID exactly as written rather than deriving it from the module name.
        ModuleID = " P-51D"
        ModuleNAME = "DCS: P-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_P51D_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_P51D.Click
        ModuleID = " P-51D"
        ModuleNAME = "DCS: P-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_P51D_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_P51D.Click
        ModuleNAME = "DCS: P-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ' Here the folder name after \Mods\Aircraft\ matches the ID text after its leading space.
        ' That does not hold for every row; the P-47D's P-47D-30 against P47D30 is one case.
        ModulePDFPATH = "\Mods\Aircraft\P-51D\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_P51D_Click(sender As Object, e As EventArgs) Handles Button_SHOP_P51D.Click
        ModuleNAME = "DCS: P-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ' This slug carries a dcs_ prefix that the P-47D and Mosquito slugs do not have. Store
        ' slugs vary per page and are not derived from any other value.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_p51d_mustang/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_P51D_Click(sender As Object, e As EventArgs) Handles Button_STEAM_P51D.Click
        ModuleNAME = "DCS: P-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/223770/DCS_P51D_Mustang/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_SPITFIRE_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SPITFIRE.Click
        ' The ID is " SPITFIRE-MKIX" but the manual folder below is SpitfireLFMkIX. The two differ
        ' in both case and the inserted LF.
        ModuleID = " SPITFIRE-MKIX"
        ModuleNAME = "DCS: Spitfire LF Mk. IX"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_SPITFIRE_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SPITFIRE.Click
        ModuleID = " SPITFIRE-MKIX"
        ModuleNAME = "DCS: Spitfire LF Mk. IX"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()

    End Sub
    Private Sub Button_MANUAL_SPITFIRE_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SPITFIRE.Click
        ModuleNAME = "DCS: Spitfire LF Mk. IX"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\SpitfireLFMkIX\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_SPITFIRE_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SPITFIRE.Click
        ModuleNAME = "DCS: Spitfire LF Mk. IX"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/spitfire/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This control is named Button_STEAM_SPIT, unlike the row's other SPITFIRE buttons. A search
    ''' for SPITFIRE in the designer will not find it; the Handles clause is what binds it.
    ''' </summary>
    Private Sub Button_STEAM_SPIT_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SPIT.Click
        ModuleNAME = "DCS: Spitfire LF Mk. IX"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411920/DCS_Spitfire_LF_Mk_IX/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_TF51D_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_TF51D.Click
        ModuleID = " TF-51D"
        ModuleNAME = "DCS: TF-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ' The TF-51D install and uninstall buttons only write these two log lines. They never call
        ' MODULE_INSTALL or MODULE_UNINSTALL.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "TF-51D Module is managed by DCS")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Run Repair to re-install/restore Module")
        ' Moves keyboard focus from the clicked button to the modules tab page.
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub
    ''' <summary>
    ''' The uninstall button writes exactly the same two lines as install. The log therefore cannot
    ''' show which of the two TF-51D buttons was pressed.
    ''' </summary>
    Private Sub Button_UNINSTALL_TF51D_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_TF51D.Click
        ModuleID = " TF-51D"
        ModuleNAME = "DCS: TF-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "TF-51D Module is managed by DCS")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Run Repair to re-install/restore Module")
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub
    ''' <summary>
    ''' Only install and uninstall are diverted to the log for the TF-51D. Its manual, shop and
    ''' Steam buttons call their routines like every other row.
    ''' </summary>
    Private Sub Button_MANUAL_TF51D_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_TF51D.Click
        ModuleNAME = "DCS: TF-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\TF-51D\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_TF51D_Click(sender As Object, e As EventArgs) Handles Button_SHOP_TF51D.Click
        ModuleNAME = "DCS: TF-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ' Both TF-51D shop links point at the base simulator's pages, the World product page here
        ' and DCS World Steam Edition below. This matches the install buttons, which log that the
        ' module is managed by DCS.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/products/world/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, ties this method to its button. The control is
    ''' named Button_STEAM_T51D, so a rename on either side must keep the Handles clause in step.
    ''' </summary>
    Private Sub Button_STEAM_TF51D_Click(sender As Object, e As EventArgs) Handles Button_STEAM_T51D.Click
        ModuleNAME = "DCS: TF-51D Mustang"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/223750/DCS_World_Steam_Edition/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_YAK52_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_YAK52.Click
        ' ModuleNAME adds "1979" after the type, while the ID is just " YAK-52". The manual folder
        ' below writes it Yak-52, and that case difference only matches because Windows paths
        ' ignore case.
        ModuleID = " YAK-52"
        ModuleNAME = "DCS: YAK-52 1979"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_YAK52_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_YAK52.Click
        ModuleID = " YAK-52"
        ModuleNAME = "DCS: YAK-52 1979"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_YAK52_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_YAK52.Click
        ModuleNAME = "DCS: YAK-52 1979"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\Yak-52\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_YAK52_Click(sender As Object, e As EventArgs) Handles Button_SHOP_YAK52.Click
        ModuleNAME = "DCS: YAK-52 1979"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/yak52/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_YAK52_Click(sender As Object, e As EventArgs) Handles Button_STEAM_YAK52.Click
        ModuleNAME = "DCS: YAK-52 1979"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/917390/DCS_Yak52/"
        MODULE_STEAM_STORE()
    End Sub
    ''' <summary>
    ''' The order of methods in this file has no effect on behaviour. Each method runs only through
    ''' its Handles clause, so moving a handler changes nothing.
    ''' </summary>
    Private Sub Button_INSTALL_AH64D_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_AH64D.Click
        ModuleID = " AH-64D"
        ModuleNAME = "DCS: AH-64D Apache Blk. II"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_AH64D_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_AH64D.Click
        ModuleID = " AH-64D"
        ModuleNAME = "DCS: AH-64D Apache Blk. II"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_AH64D_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_AH64D.Click
        ModuleNAME = "DCS: AH-64D Apache Blk. II"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\AH-64D\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_AH64D_Click(sender As Object, e As EventArgs) Handles Button_SHOP_AH64D.Click
        ModuleNAME = "DCS: AH-64D Apache Blk. II"
        ModuleDEV = "Eagle Dynamics"
        ' This slug is all lower case, "ah-64d", while the ID is " AH-64D". URL paths, unlike
        ' Windows file paths, are not guaranteed to ignore case, so keep the slug as written.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ah-64d/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_AH64D_Click(sender As Object, e As EventArgs) Handles Button_STEAM_AH64D.Click
        ModuleNAME = "DCS: AH-64D Apache Blk. II"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1770580/DCS_AH64D/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_KA50_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_KA50.Click
        ' The ID is read from a field rather than written as a literal. The v3.0 handlers below
        ' use their own literal ID, " KA-50_3".
        ModuleID = KA50_LICENSE
        ' The two Ka-50 rows differ in ModuleNAME only by the v2.0 or v3.0 suffix. That suffix is
        ' the only part of the name that tells them apart.
        ModuleNAME = "DCS: Ka-50 Hokum A v2.0"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_KA50_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_KA50.Click
        ' ModuleID is copied from KA50_LICENSE at the moment of the click. Whatever that field
        ' holds then is what the routine receives. Install and uninstall both read the same field,
        ' so they always pass the same ID as each other.
        ModuleID = KA50_LICENSE
        ModuleNAME = "DCS: Ka-50 Hokum A v2.0"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_KA50_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_KA50.Click
        ModuleNAME = "DCS: Ka-50 Hokum A v2.0"
        ModuleDEV = "Eagle Dynamics"
        ' The v2.0 manual lives in Ka-50 and the v3.0 manual in Ka-50_3. Swapping these two
        ' strings would open the other version's Doc folder.
        ModulePDFPATH = "\Mods\Aircraft\Ka-50\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_KA50_Click(sender As Object, e As EventArgs) Handles Button_SHOP_KA50.Click
        ModuleNAME = "DCS: Ka-50 Hokum A v2.0"
        ModuleDEV = "Eagle Dynamics"
        ' The v2.0 and v3.0 rows point at separate shop pages, dcs_black_shark_2 and
        ' black_shark_3. Each version is sold as its own product page.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_black_shark_2/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The Steam controls are named KA502 and KA503, not KA50 and KA50v3 like the row's other
    ''' buttons, so the Handles clause is the place to look.
    ''' </summary>
    Private Sub Button_STEAM_KA502_Click(sender As Object, e As EventArgs) Handles Button_STEAM_KA502.Click
        ModuleNAME = "DCS: Ka-50 Hokum A v2.0"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/240280/DCS_Black_Shark_2/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_KA50v3_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_KA50v3.Click
        ' The v3.0 install and uninstall handlers must carry the identical literal " KA-50_3". A
        ' typo in one of them would hand the two routines different IDs for the same module.
        ModuleID = " KA-50_3"
        ModuleNAME = "DCS: Ka-50 Hokum A v3.0"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_KA50v3_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_KA50v3.Click
        ModuleID = " KA-50_3"
        ModuleNAME = "DCS: Ka-50 Hokum A v3.0"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_KA50v3_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_KA50v3.Click
        ModuleNAME = "DCS: Ka-50 Hokum A v3.0"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\Ka-50_3\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_KA50v3_Click(sender As Object, e As EventArgs) Handles Button_SHOP_KA50v3.Click
        ModuleNAME = "DCS: Ka-50 Hokum A v3.0"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/black_shark_3/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_KA503_Click(sender As Object, e As EventArgs) Handles Button_STEAM_KA503.Click
        ModuleNAME = "DCS: Ka-50 Hokum A v3.0"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2214600/DCS_Black_Shark_3/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_MI24P_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MI24P.Click
        ' The ID is upper case, " MI-24P", while the manual folder below is Mi-24P. This is
        ' another row where the ID and the folder differ only in case.
        ModuleID = " MI-24P"
        ModuleNAME = "DCS: Mi-24P Hind"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_MI24P_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MI24P.Click
        ModuleID = " MI-24P"
        ModuleNAME = "DCS: Mi-24P Hind"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_MI24P_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MI24P.Click
        ModuleNAME = "DCS: Mi-24P Hind"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\Mi-24P\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_MI24P_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MI24P.Click
        ModuleNAME = "DCS: Mi-24P Hind"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/hind/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_MI24P_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MI24P.Click
        ModuleNAME = "DCS: Mi-24P Hind"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1593360/DCS_Mi24P_HIND/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_MI8MTV2_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MI8MTV2.Click
        ModuleID = " MI-8MTV2"
        ModuleNAME = "DCS: Mi-8MTV2 Hip"
        ' ModuleDEV varies by row; this module's install and manual handlers use "Belsimtek". When
        ' adding a row, copy the developer from that row's own handlers rather than assuming Eagle
        ' Dynamics.
        ModuleDEV = "Belsimtek"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_MI8MTV2_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MI8MTV2.Click
        ModuleID = " MI-8MTV2"
        ModuleNAME = "DCS: Mi-8MTV2 Hip"
        ModuleDEV = "Belsimtek"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_MI8MTV2_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MI8MTV2.Click
        ModuleNAME = "DCS: Mi-8MTV2 Hip"
        ModuleDEV = "Belsimtek"
        ModulePDFPATH = "\Mods\Aircraft\Mi-8MTV2\Doc"
        MODULE_MANUAL()
    End Sub
    ''' <summary>
    ''' The method name differs from the control it handles, Button_SHOP_MI8MTV2. The Handles clause
    ''' is what binds them, as with the TF-51D Steam button.
    ''' </summary>
    Private Sub Button_SHOP_MI8MITV2_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MI8MTV2.Click
        ModuleNAME = "DCS: Mi-8MTV2 Hip"
        ModuleDEV = "Belsimtek"
        ' This is one of the longest slugs in the file. It shares no text with the ID " MI-8MTV2",
        ' so it cannot be rebuilt from the ID.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_mi8mtv2_magnificent_eight/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_MI8MTV2_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MI8MTV2.Click
        ModuleNAME = "DCS: Mi-8MTV2 Hip"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/249310/DCS_Mi8_MTV2_Magnificent_Eight/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_SA342_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SA342.Click
        ' This ID begins with a developer prefix, POLYCHOPSIM_, while the manual folder below is
        ' plain SA342. ID and folder differ by more than case here.
        ModuleID = " POLYCHOPSIM_SA342"
        ModuleNAME = "DCS: SA342 Gazelle"
        ModuleDEV = "Polychop Sims"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_SA342_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SA342.Click
        ModuleID = " POLYCHOPSIM_SA342"
        ModuleNAME = "DCS: SA342 Gazelle"
        ModuleDEV = "Polychop Sims"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_SA342_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SA342.Click
        ModuleNAME = "DCS: SA342 Gazelle"
        ModuleDEV = "Polychop Sims"
        ModulePDFPATH = "\Mods\Aircraft\SA342\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_SA342_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SA342.Click
        ModuleNAME = "DCS: SA342 Gazelle"
        ModuleDEV = "Polychop Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/gazelle/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' All five SA342 handlers set ModuleDEV to "Polychop Sims", so every routine called for this
    ''' row gets the same developer.
    ''' </summary>
    Private Sub Button_STEAM_SA342_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SA342.Click
        ModuleNAME = "DCS: SA342 Gazelle"
        ModuleDEV = "Polychop Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411910/DCS_SA342_Gazelle/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_UH1H_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_UH1H.Click
        ' The UH-1H row follows the usual leading-space ID form. Its developer field is
        ' "Belsimtek", the same as the Mi-8MTV2 row's install and manual handlers.
        ModuleID = " UH-1H"
        ModuleNAME = "DCS: UH-1H Huey"
        ModuleDEV = "Belsimtek"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_UH1H_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_UH1H.Click
        ModuleID = " UH-1H"
        ModuleNAME = "DCS: UH-1H Huey"
        ModuleDEV = "Belsimtek"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_UH1H_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_UH1H.Click
        ModuleNAME = "DCS: UH-1H Huey"
        ModuleDEV = "Belsimtek"
        ' The folder is written "Uh-1H" while the other paths use upper case. Windows file paths
        ' are case-insensitive by default, so this still matches a folder named UH-1H.
        ModulePDFPATH = "\Mods\Aircraft\Uh-1H\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_UH1H_Click(sender As Object, e As EventArgs) Handles Button_SHOP_UH1H.Click
        ModuleNAME = "DCS: UH-1H Huey"
        ModuleDEV = "Belsimtek"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_uh1h_huey/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_UH1H_Click(sender As Object, e As EventArgs) Handles Button_STEAM_UH1H.Click
        ModuleNAME = "DCS: UH-1H Huey"
        ModuleDEV = "Belsimtek"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/240500/DCS_UH1H_Huey/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_SU27_TUA_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_SU27_TUA.Click
        ' Campaign IDs use the same leading-space form as aircraft IDs and end in _campaign. They
        ' go through the same MODULE_INSTALL and MODULE_UNINSTALL calls.
        ModuleID = " SU27-ULTIMATE_campaign"
        ' Campaign rows set ModuleNAME without the "DCS: " prefix that the aircraft rows carry.
        ' The name is passed exactly as written, with no prefix added.
        ModuleNAME = "The Ultimate Argument Campaign"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_SU27_TUA_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_SU27_TUA.Click
        ModuleID = " SU27-ULTIMATE_campaign"
        ModuleNAME = "The Ultimate Argument Campaign"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_SU27_TUA_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_SU27_TUA.Click
        ModuleNAME = "The Ultimate Argument Campaign"
        ModuleDEV = "Eagle Dynamics"
        ' Campaign manuals sit under Mods\campaigns rather than Mods\Aircraft. These folder names
        ' contain spaces, so any command line built from ModulePDFPATH has to quote it.
        ModulePDFPATH = "\Mods\campaigns\Su-27 - The Ultimate Argument\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_SU27_TUA_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_SU27_TUA.Click
        ModuleNAME = "The Ultimate Argument Campaign"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/su-27_the_ultimate_argument_campaign/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This Steam control drops the CPN_ part that the row's other buttons carry,
    ''' Button_STEAM_SU27_TUA against Button_INSTALL_CPN_SU27_TUA.
    ''' </summary>
    Private Sub Button_STEAM_SU27_TUA_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SU27_TUA.Click
        ModuleNAME = "The Ultimate Argument Campaign"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316963/Su27_The_Ultimate_Argument_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_KA50_TR_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_KA50_TR.Click
        ' The ID " KA50-REPUBLIC_campaign" shares no text with the manual folder "DCS BS2 Republic
        ' Campaign". As with the aircraft rows, the two are kept separately.
        ModuleID = " KA50-REPUBLIC_campaign"
        ModuleNAME = "The Republic Campaign"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_KA50_TR_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_KA50_TR.Click
        ModuleID = " KA50-REPUBLIC_campaign"
        ModuleNAME = "The Republic Campaign"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_KA50_TR_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_KA50_TR.Click
        ModuleNAME = "The Republic Campaign"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\campaigns\DCS BS2 Republic Campaign\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_KA50_TR_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_KA50_TR.Click
        ModuleNAME = "The Republic Campaign"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/bs2_republic_campaign/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The control name ends in TRC while the row's other buttons end in TR. The Handles clause
    ''' binds it regardless of the method name.
    ''' </summary>
    Private Sub Button_STEAM_KA50_TRC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_KA50_TRC.Click
        ModuleNAME = "The Republic Campaign"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316961/Black_Shark_2_Republic_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_A10C_TEW_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_TEW.Click
        ' Campaigns from other developers put the developer name in front of the ID, like the
        ' SA342 row. ModuleDEV is set to "Baltic Dragon" to match it.
        ModuleID = " BALTICDRAGON_A10C_ENEMY_WITHIN_campaign"
        ModuleNAME = "The Enemy Within Campaign"
        ModuleDEV = "Baltic Dragon"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_A10C_TEW_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_TEW.Click
        ModuleID = " BALTICDRAGON_A10C_ENEMY_WITHIN_campaign"
        ModuleNAME = "The Enemy Within Campaign"
        ModuleDEV = "Baltic Dragon"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_A10C_TEW_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_TEW.Click
        ModuleNAME = "The Enemy Within Campaign"
        ModuleDEV = "Baltic Dragon"
        ModulePDFPATH = "\Mods\campaigns\A-10C The Enemy Within Campaign\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_A10C_TEW_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_TEW.Click
        ModuleNAME = "The Enemy Within Campaign"
        ModuleDEV = "Baltic Dragon"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_enemy_within_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_A10C_TEW_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_TEW.Click
        ModuleNAME = "The Enemy Within Campaign"
        ModuleDEV = "Baltic Dragon"
        ' This Steam URL contains a double underscore in its slug. Copy it exactly rather than
        ' retyping it.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1061310/DCS_A10C_Warthog__The_Enemy_Within_30_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_F15C_RF162_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_F15C_RF162.Click
        ModuleID = " F15C-REDFLAG_campaign"
        ' The two Red Flag 16-2 rows share everything in their names except the aircraft in
        ' parentheses. That part is what separates F-15C from A-10C in ModuleNAME.
        ModuleNAME = "Red Flag 16-2 (F-15C)"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_F15C_RF162_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_F15C_RF162.Click
        ModuleID = " F15C-REDFLAG_campaign"
        ModuleNAME = "Red Flag 16-2 (F-15C)"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_F15C_RF162_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_F15C_RF162.Click
        ModuleNAME = "Red Flag 16-2 (F-15C)"
        ModuleDEV = "Eagle Dynamics"
        ' Both Red Flag manual folders start with "DCS NTTR" and differ only in the aircraft name.
        ' Keep each row's path aligned with its own ID.
        ModulePDFPATH = "\Mods\campaigns\DCS NTTR F-15C Red Flag Campaign\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_F15C_RF162_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_F15C_RF162.Click
        ModuleNAME = "Red Flag 16-2 (F-15C)"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/f-15c_16-2_red_flag_campaign/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_F15C_RF162_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F15C_RF162.Click
        ModuleNAME = "Red Flag 16-2 (F-15C)"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411900/F15C_Red_Flag_Campaign/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CPN_A10C_RF162_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CPN_A10C_RF162.Click
        ' The ID differs from the F-15C row's " F15C-REDFLAG_campaign" only in its aircraft
        ' prefix. Pasting the wrong one would hand the routine the other campaign's ID.
        ModuleID = " A10C-REDFLAG_campaign"
        ModuleNAME = "Red Flag 16-2 (A-10C)"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CPN_A10C_RF162_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CPN_A10C_RF162.Click
        ModuleID = " A10C-REDFLAG_campaign"
        ModuleNAME = "Red Flag 16-2 (A-10C)"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CPN_A10C_RF162_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CPN_A10C_RF162.Click
        ModuleNAME = "Red Flag 16-2 (A-10C)"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\campaigns\DCS NTTR A-10C Red Flag Campaign\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_CPN_A10C_RF162_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CPN_A10C_RF162.Click
        ModuleNAME = "Red Flag 16-2 (A-10C)"
        ModuleDEV = "Eagle Dynamics"
        ' Campaign shop pages sit under /shop/campaigns/, while aircraft pages sit under
        ' /shop/modules/. Keep that split when adding a row.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/a-10c_16-2_red_flag_campaign/"
        MODULE_ED_STORE()
    End Sub


End Class
