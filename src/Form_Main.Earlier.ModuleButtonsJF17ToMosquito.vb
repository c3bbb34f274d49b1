' Maps each aircraft's buttons to five shared actions: install, uninstall, manual, the DCS store
' and the Steam store. Each handler loads form-level fields with that aircraft's identity and then
' calls a routine that takes no arguments. Install and uninstall handlers fill ModuleID,
' ModuleNAME and ModuleDEV. Manual handlers fill ModuleNAME, ModuleDEV and ModulePDFPATH, and
' store handlers fill the name, the developer and their own address field. The fields are shared
' and nothing here clears them, so any field a handler skips keeps whatever the last click that
' set it stored. The SU-25T install and uninstall handlers call no shared routine and write two
' log lines directly instead.
Imports Microsoft.VisualBasic.FileIO
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Media
Imports System.Security.Cryptography
Imports System.Reflection
Imports System.Resources
Imports Newtonsoft.Json

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "DCS Modules"

    ''' <summary>
    ''' Every aircraft follows this pattern. Each handler sets the display name and the developer,
    ''' plus one field for its own action, and then calls the matching routine. Install and
    ''' uninstall for one aircraft must carry the same ModuleID so that both buttons refer to the
    ''' same module.
    ''' </summary>
    Private Sub Button_INSTALL_JF17_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_JF17.Click
        ' Every ModuleID in this region starts with a single space. New entries should keep that
        ' form, because all of them reach MODULE_INSTALL and MODULE_UNINSTALL the same way.
        ModuleID = " DEKA_JF-17"
        ' The same title string is repeated in all five JF-17 handlers. A rename has to be made in
        ' each of them, or different actions for this aircraft will report different titles.
        ModuleNAME = "DCS: JF-17 Thunder"
        ModuleDEV = "Deka Ironwork Simulations"
        ' The routine is called only after all three fields are assigned. Calling it earlier would
        ' hand it whatever the previous click left behind.
        MODULE_INSTALL()
    End Sub
    ''' <summary>
    ''' This must match the install handler's ModuleID character for character, including the
    ''' leading space.
    ''' </summary>
    Private Sub Button_UNINSTALL_JF17_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_JF17.Click
        ' MODULE_UNINSTALL takes no arguments, so these three fields are the only input this click
        ' supplies. Their order among themselves does not matter, because nothing reads them
        ' before the call below.
        ModuleID = " DEKA_JF-17"
        ModuleNAME = "DCS: JF-17 Thunder"
        ModuleDEV = "Deka Ironwork Simulations"
        MODULE_UNINSTALL()
    End Sub
    ''' <summary>
    ''' The manual handler does not set ModuleID. Only the name, developer and path are fresh when
    ''' MODULE_MANUAL runs.
    ''' </summary>
    Private Sub Button_MANUAL_JF17_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_JF17.Click
        ' ModuleID is left untouched here. For example, clicking Install on the L-39 and then this
        ' button leaves ModuleID as " L-39" while ModuleNAME and ModulePDFPATH describe the JF-17.
        ModuleNAME = "DCS: JF-17 Thunder"
        ModuleDEV = "Deka Ironwork Simulations"
        ' Manual paths begin with a backslash and name a Doc folder rather than a single file.
        ' Every manual handler passes its path in this same form.
        ModulePDFPATH = "\Mods\Aircraft\JF-17\Doc"
        MODULE_MANUAL()
    End Sub
    ''' <summary>
    ''' Shop handlers set ModulePROD_PAGE to a complete https address, which MODULE_ED_STORE
    ''' receives exactly as written here.
    ''' </summary>
    Private Sub Button_SHOP_JF17_Click(sender As Object, e As EventArgs) Handles Button_SHOP_JF17.Click
        ' Shop and Steam handlers also skip ModuleID. When they run, the field still holds the
        ' identity from the last install or uninstall click, not necessarily this aircraft's.
        ModuleNAME = "DCS: JF-17 Thunder"
        ModuleDEV = "Deka Ironwork Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/thunder/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' Steam handlers set ModuleSTEAM_PAGE instead, so a shop click and a Steam click never
    ''' overwrite each other's address.
    ''' </summary>
    Private Sub Button_STEAM_JF17_Click(sender As Object, e As EventArgs) Handles Button_STEAM_JF17.Click
        ModuleNAME = "DCS: JF-17 Thunder"
        ModuleDEV = "Deka Ironwork Simulations"
        ' Clicking Shop and then Steam for the JF-17 leaves ModulePROD_PAGE holding the shop
        ' address and ModuleSTEAM_PAGE holding this one. Neither assignment disturbs the other
        ' field.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1199120/DCS_JF17_Thunder/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The L-39 group repeats the five-handler pattern exactly. Install and uninstall share one
    ''' ModuleID, and every handler uses the same name and developer strings.
    ''' </summary>
    Private Sub Button_INSTALL_L39_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_L39.Click
        ' The text after the leading space takes different forms in this region. Some IDs carry a
        ' developer prefix and an underscore, and others hold only the aircraft code. The one rule
        ' an install and uninstall pair keeps is that its two strings are equal.
        ModuleID = " L-39"
        ModuleNAME = "DCS: L-39C/ZA Albatros"
        ModuleDEV = "Belsimtek"

        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_L39_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_L39.Click
        ModuleID = " L-39"
        ModuleNAME = "DCS: L-39C/ZA Albatros"
        ModuleDEV = "Belsimtek"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_L39_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_L39.Click
        ModuleNAME = "DCS: L-39C/ZA Albatros"
        ModuleDEV = "Belsimtek"
        ' The folder here is L-39C, while the ModuleID text is L-39. The manual path therefore
        ' cannot be built from ModuleID and is written out on its own.
        ModulePDFPATH = "\Mods\Aircraft\L-39C\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_L39_Click(sender As Object, e As EventArgs) Handles Button_SHOP_L39.Click
        ModuleNAME = "DCS: L-39C/ZA Albatros"
        ModuleDEV = "Belsimtek"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/albatros/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_L39_Click(sender As Object, e As EventArgs) Handles Button_STEAM_L39.Click
        ModuleNAME = "DCS: L-39C/ZA Albatros"
        ModuleDEV = "Belsimtek"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316965/DCS_L39_Albatros/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, wires this method to Button_INSTALL_MB339APAN. The
    ''' trailing 1 in the name has no effect on which button triggers it.
    ''' </summary>
    Private Sub Button_INSTALL_MB339APAN1_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MB339APAN.Click
        ' This ID joins a developer prefix to the aircraft code with an underscore. The uninstall
        ' handler below repeats it character for character.
        ModuleID = " INDIAFOXTECHO_MB-339"
        ModuleNAME = "DCS: MB-339A/PAN"
        ModuleDEV = "India Foxt Echo"
        MODULE_INSTALL()
    End Sub
    ''' <summary>
    ''' The uninstall button's control name has no trailing 1. Both this Handles clause and the
    ''' install handler's name controls that end in MB339APAN.
    ''' </summary>
    Private Sub Button_UNINSTALL_MB339APAN_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MB339APAN.Click
        ModuleID = " INDIAFOXTECHO_MB-339"
        ModuleNAME = "DCS: MB-339A/PAN"
        ModuleDEV = "India Foxt Echo"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_MB339APAN_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MB339APAN.Click
        ModuleNAME = "DCS: MB-339A/PAN"
        ModuleDEV = "India Foxt Echo"
        ' This folder is named Docs, unlike the Doc folders used by the other aircraft. The exact
        ' spelling is what reaches MODULE_MANUAL.
        ModulePDFPATH = "\Mods\Aircraft\MB-339\Docs"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_MB339APAN_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MB339APAN.Click
        ModuleNAME = "DCS: MB-339A/PAN"
        ModuleDEV = "India Foxt Echo"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mb-339/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This Steam button's control is Button_STEAM_MB339, without the APAN suffix that the other
    ''' four MB-339 buttons use. A search by the common suffix will miss this handler.
    ''' </summary>
    Private Sub Button_STEAM_MB339_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MB339.Click
        ModuleNAME = "DCS: MB-339A/PAN"
        ModuleDEV = "India Foxt Echo"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2147490/DCS_MB339/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The Mirage F1 handlers follow the usual pattern. The Steam button's control,
    ''' Button_STEAM_MIRAGEF1, uses a different short name from the MF1 used by the other four
    ''' buttons.
    ''' </summary>
    Private Sub Button_INSTALL_MF1_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MF1.Click
        ModuleID = " AERGES_MIRAGE-F1"
        ModuleNAME = "DCS: Mirage F.1"
        ModuleDEV = "Aerges"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_MF1_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MF1.Click
        ModuleID = " AERGES_MIRAGE-F1"
        ModuleNAME = "DCS: Mirage F.1"
        ModuleDEV = "Aerges"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_MF1_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MF1.Click
        ModuleNAME = "DCS: Mirage F.1"
        ModuleDEV = "Aerges"
        ModulePDFPATH = "\Mods\Aircraft\JF-17\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_MF1_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MF1.Click
        ModuleNAME = "DCS: Mirage F.1"
        ModuleDEV = "Aerges"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mirage/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_MIRAGEF1_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MIRAGEF1.Click
        ModuleNAME = "DCS: Mirage F.1"
        ModuleDEV = "Aerges"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2071330/DCS_Mirage_F1/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The M2KC install and uninstall handlers share the ModuleID below, while the Steam handler is
    ''' wired to Button_STEAM_M2000C. The short name therefore changes between buttons of the same
    ''' aircraft.
    ''' </summary>
    Private Sub Button_INSTALL_M2KC_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_M2KC.Click
        ModuleID = " RAZBAM_M-2000C"
        ModuleNAME = "DCS: Mirage 2000C"
        ModuleDEV = "RazBAM Sims"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_M2KC_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_M2KC.Click
        ModuleID = " RAZBAM_M-2000C"
        ModuleNAME = "DCS: Mirage 2000C"
        ModuleDEV = "RazBAM Sims"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_M2KC_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_M2KC.Click
        ModuleNAME = "DCS: Mirage 2000C"
        ModuleDEV = "RazBAM Sims"
        ModulePDFPATH = "\Mods\Aircraft\JF-17\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_M2KC_Click(sender As Object, e As EventArgs) Handles Button_SHOP_M2KC.Click
        ModuleNAME = "DCS: Mirage 2000C"
        ModuleDEV = "RazBAM Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/m2000c/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_M2000C_Click(sender As Object, e As EventArgs) Handles Button_STEAM_M2000C.Click
        ModuleNAME = "DCS: Mirage 2000C"
        ModuleDEV = "RazBAM Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411892/DCS_M2000C/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' This ModuleID has no developer prefix and writes BIS in capitals, while the manual folder
    ''' below spells MiG-15bis in mixed case. The two strings are kept separately and neither is
    ''' derived from the other.
    ''' </summary>
    Private Sub Button_INSTALL_MIG15_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MIG15.Click
        ModuleID = " MIG-15BIS"
        ModuleNAME = "DCS: MIG-15Bis Fagot"
        ModuleDEV = "Belsimtek"
        MODULE_INSTALL()

    End Sub
    Private Sub Button_UNINSTALL_MIG15_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MIG15.Click
        ModuleID = " MIG-15BIS"
        ModuleNAME = "DCS: MIG-15Bis Fagot"
        ModuleDEV = "Belsimtek"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_MIG15_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MIG15.Click
        ModuleNAME = "DCS: MIG-15Bis Fagot"
        ModuleDEV = "Belsimtek"
        ModulePDFPATH = "\Mods\Aircraft\MiG-15bis\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_MIG15_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MIG15.Click
        ModuleNAME = "DCS: MIG-15Bis Fagot"
        ModuleDEV = "Belsimtek"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mig15bis/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_MIG15_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MIG15.Click
        ModuleNAME = "DCS: MIG-15Bis Fagot"
        ModuleDEV = "Belsimtek"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316967/DCS_MiG15Bis/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' This ID drops the hyphen that ModuleNAME shows between MIG and 19P. Whatever form the ID
    ''' takes, the install and uninstall handlers must use it identically.
    ''' </summary>
    Private Sub Button_INSTALL_MIG19P_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MIG19P.Click
        ModuleID = " RAZBAM_MIG19P"
        ModuleNAME = "DCS: MIG-19P Farmer"
        ModuleDEV = "RazBAM Sims"
        MODULE_INSTALL()

    End Sub
    Private Sub Button_UNINSTALL_MIG19P_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MIG19P.Click
        ModuleID = " RAZBAM_MIG19P"
        ModuleNAME = "DCS: MIG-19P Farmer"
        ModuleDEV = "RazBAM Sims"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_MIG19P_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MIG19P.Click
        ModuleNAME = "DCS: MIG-19P Farmer"
        ModuleDEV = "RazBAM Sims"
        ModulePDFPATH = "\Mods\Aircraft\JF-17\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_MIG19P_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MIG19P.Click
        ModuleNAME = "DCS: MIG-19P Farmer"
        ModuleDEV = "RazBAM Sims"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/farmer/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This Steam control is Button_STEAM_MIG19, which lacks the P that the other four MIG-19P
    ''' buttons carry.
    ''' </summary>
    Private Sub Button_STEAM_MIG19_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MIG19.Click
        ModuleNAME = "DCS: MIG-19P Farmer"
        ModuleDEV = "RazBAM Sims"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024702/DCS_MiG19P_Farmer/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_MIG21_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MIG21.Click
        ModuleID = " MIG-21BIS"
        ModuleNAME = "DCS: MIG-21Bis Fishbed"
        ModuleDEV = "Magnitude III LLC"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_MIG21_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MIG21.Click
        ModuleID = " MIG-21BIS"
        ModuleNAME = "DCS: MIG-21 Fishbed"
        ModuleDEV = "Magnitude III LLC"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_MIG21_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MIG21.Click
        ModuleNAME = "DCS: MIG-21Bis Fishbed"
        ModuleDEV = "Magnitude III LLC"
        ' The folder name is written in mixed case as MiG-21bis, unlike the all-capitals ModuleID.
        ' The two are separate strings, each maintained on its own.
        ModulePDFPATH = "\Mods\Aircraft\MiG-21bis\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_MIG21_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MIG21.Click
        ModuleNAME = "DCS: MIG-21Bis Fishbed"
        ModuleDEV = "Magnitude III LLC"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mig21bis/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_MIG21_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MIG21.Click
        ModuleNAME = "DCS: MIG-21Bis Fishbed"
        ModuleDEV = "Magnitude III LLC"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316964/DCS_MiG21Bis/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The FC3 group starts here. MIG-29, SU-25A, SU-25T, SU-27 and SU-33 all share one developer
    ''' string, and all of them except SU-25T send install and uninstall through the shared
    ''' routines.
    ''' </summary>
    Private Sub Button_INSTALL_MIG29_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MIG29.Click
        ModuleID = " MIG-29"
        ' The FC3 aircraft use an "FC3:" prefix in ModuleNAME instead of "DCS:". Their ModuleID
        ' still follows the same single-space form as every other entry.
        ModuleNAME = "FC3: MIG-29 Fulcrum"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_MIG29_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MIG29.Click
        ModuleID = " MIG-29"
        ModuleNAME = "FC3: MIG-29 Fulcrum"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_MIG29_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_MIG29.Click
        ModuleNAME = "FC3: MIG-29 Fulcrum"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\MiG-29\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_MIG29_Click(sender As Object, e As EventArgs) Handles Button_SHOP_MIG29.Click
        ModuleNAME = "FC3: MIG-29 Fulcrum"
        ModuleDEV = "Eagle Dynamics"
        ' The FC3 shop addresses end in a _dcs_world slug, unlike the shorter slugs of the other
        ' aircraft. Each one is kept exactly as written, because MODULE_ED_STORE receives it
        ' unchanged.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/mig-29_dcs_world/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_MIG29_Click(sender As Object, e As EventArgs) Handles Button_STEAM_MIG29.Click
        ModuleNAME = "FC3: MIG-29 Fulcrum"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/957110/MiG29_for_DCS_World/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' Unlike the SU-25T below, this Frogfoot variant has its own ModuleID and goes through
    ''' MODULE_INSTALL and MODULE_UNINSTALL like the other aircraft.
    ''' </summary>
    Private Sub Button_INSTALL_SU25A_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SU25A.Click
        ModuleID = " SU-25A"
        ModuleNAME = "FC3: SU-25A Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_SU25A_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SU25A.Click
        ModuleID = " SU-25A"
        ModuleNAME = "FC3: SU-25A Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_SU25A_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SU25A.Click
        ModuleNAME = "FC3: SU-25A Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\Su-25A\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_SU25A_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SU25A.Click
        ModuleNAME = "FC3: SU-25A Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/su-25_dcs_world/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_SU25A_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SU25A.Click
        ModuleNAME = "FC3: SU-25A Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/245580/Su25_for_DCS_World/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The SU-25T does not go through MODULE_INSTALL or MODULE_UNINSTALL. The fields are still set,
    ''' so they hold this aircraft's values for any later action that reads them.
    ''' </summary>
    Private Sub Button_INSTALL_SU25T_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SU25T.Click
        ' No shared routine runs, so " WORLD" simply stays in the field. For example, clicking
        ' this and then Manual for the SU-27 runs MODULE_MANUAL while ModuleID still reads "
        ' WORLD".
        ModuleID = " WORLD"
        ModuleNAME = "FC3: SU-25T Frogfoot"
        ModuleDEV = "Eagle Dynamics"

        ' These lines use the same date, time and category prefix as the shared routines' log
        ' lines. They tell the user the module is managed by DCS and point to a repair instead of
        ' installing anything.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "The SU-25T Module is managed by DCS")
        ' NewLine is put before each message rather than after it. Each entry therefore starts on
        ' a fresh line, and the box never ends with an empty trailing line.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Run Repair to re-install/restore Module")
        ' This moves focus off the clicked button and onto the modules tab.
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub
    ''' <summary>
    ''' For this aircraft, uninstall behaves like install. It writes two log lines and removes
    ''' nothing.
    ''' </summary>
    Private Sub Button_UNINSTALL_SU25T_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SU25T.Click
        ' This uses the same " WORLD" ID as the install handler, so either SU-25T button leaves
        ' ModuleID, ModuleNAME and ModuleDEV in an identical state.
        ModuleID = " WORLD"
        ModuleNAME = "FC3: SU-25T Frogfoot"
        ModuleDEV = "Eagle Dynamics"

        ' The wording differs slightly from the install message, so each button's log entry can be
        ' told apart.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "SU-25T Module is managed by DCS")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Run Repair to re-install/restore Module")
        ' Focus moves to the modules tab here as well, so both SU-25T buttons end the same way.
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub
    ''' <summary>
    ''' The SU-25T manual, shop and Steam handlers still go through the shared routines in the usual
    ''' way, unlike its install and uninstall handlers.
    ''' </summary>
    Private Sub Button_MANUAL_SU25T_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SU25T.Click
        ModuleNAME = "FC3: SU-25T Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\Su-25T\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_SU25T_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SU25T.Click
        ModuleNAME = "FC3: SU-25T Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        ' Unlike the other shop links, this address points under /products/ rather than
        ' /shop/modules/. This matches the log messages above saying the module is managed by DCS.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/products/world/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_SU25T_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SU25T.Click
        ModuleNAME = "FC3: SU-25T Frogfoot"
        ModuleDEV = "Eagle Dynamics"
        ' This is the same Steam address that the SU-25A handler sets, so both Frogfoot Steam
        ' buttons open one page.
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/245580/Su25_for_DCS_World/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' This is the standard FC3 pattern. The ID SU-27 and the manual folder Su-27 differ only in
    ''' letter case, and they are typed as separate strings.
    ''' </summary>
    Private Sub Button_INSTALL_SU27_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SU27.Click
        ModuleID = " SU-27"
        ModuleNAME = "FC3: SU-27 Flanker"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_SU27_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SU27.Click
        ModuleID = " SU-27"
        ModuleNAME = "FC3: SU-27 Flanker"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_SU27_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SU27.Click
        ModuleNAME = "FC3: SU-27 Flanker"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\Su-27\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_SU27_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SU27.Click
        ModuleNAME = "FC3: SU-27 Flanker"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/su-27_dcs_world/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_SU27_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SU27.Click
        ModuleNAME = "FC3: SU-27 Flanker"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/250310/Su27_for_DCS_World/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The ModuleID leaves out the Flanker D part of the display name. As elsewhere, only the
    ''' install and uninstall handlers assign it, and both must use this exact text.
    ''' </summary>
    Private Sub Button_INSTALL_SU33_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_SU33.Click
        ModuleID = " SU-33"
        ModuleNAME = "FC3: SU-33 Flanker D"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_SU33_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_SU33.Click
        ModuleID = " SU-33"
        ModuleNAME = "FC3: SU-33 Flanker D"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_SU33_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_SU33.Click
        ModuleNAME = "FC3: SU-33 Flanker D"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\Su-33\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_SU33_Click(sender As Object, e As EventArgs) Handles Button_SHOP_SU33.Click
        ModuleNAME = "FC3: SU-33 Flanker D"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/su-33_dcs_world/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_SU33_Click(sender As Object, e As EventArgs) Handles Button_STEAM_SU33.Click
        ModuleNAME = "FC3: SU-33 Flanker D"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/726690/Su33_for_DCS_World/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The ID writes BF-109K4 with no hyphen before the 4, while the manual folder is Bf-109K-4.
    ''' Each string is kept separately, and changing one does not change the other.
    ''' </summary>
    Private Sub Button_INSTALL_BF109K4_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_BF109K4.Click
        ModuleID = " BF-109K4"
        ' ModuleNAME contains a non-ASCII character. The source file must stay in an encoding that
        ' preserves it, or the name written to the log changes.
        ModuleNAME = "DCS: BF-109K4 Kurfürst"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_BF109K4_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_BF109K4.Click
        ModuleID = " BF-109K4"
        ModuleNAME = "DCS: BF-109K4 Kurfürst"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_BF109K4_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_BF109K4.Click
        ModuleNAME = "DCS: BF-109K4 Kurfürst"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\Bf-109K-4\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_BF109K4_Click(sender As Object, e As EventArgs) Handles Button_SHOP_BF109K4.Click
        ModuleNAME = "DCS: BF-109K4 Kurfürst"
        ModuleDEV = "Eagle Dynamics"
        ' The shop slug spells the name without the umlaut. This plain ASCII address does not
        ' depend on the file encoding the way ModuleNAME does.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/kurfurst/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_BF109K4_Click(sender As Object, e As EventArgs) Handles Button_STEAM_BF109K4.Click
        ModuleNAME = "DCS: BF-109K4 Kurfürst"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316960/DCS_Bf_109_K4_Kurfrst/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_CE2_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_CE2.Click
        ModuleID = " MAGNITUDE3_CHRISTEN_EAGLE-II"
        ModuleNAME = "DCS: Christen Eagle II"
        ModuleDEV = "Magnitude 3 LLC"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_CE2_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_CE2.Click
        ModuleID = " MAGNITUDE3_CHRISTEN_EAGLE-II"
        ModuleNAME = "DCS: Christen Eagle II"
        ModuleDEV = "Magnitude 3 LLC"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_CE2_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_CE2.Click
        ModuleNAME = "DCS: Christen Eagle II"
        ModuleDEV = "Magnitude 3 LLC"
        ' This is the only manual path in this region with spaces in a folder name. It is still
        ' passed as one string through ModulePDFPATH, like the others.
        ModulePDFPATH = "\Mods\Aircraft\Christen Eagle II\Doc"
        MODULE_MANUAL()
    End Sub
    ''' <summary>
    ''' The method is named Button_SHOP_CE_Click but handles Button_SHOP_CE2, and the Steam handler
    ''' below is wired to Button_STEAM_CEII. Search by the Handles target, not the method name, to
    ''' find a button's code.
    ''' </summary>
    Private Sub Button_SHOP_CE_Click(sender As Object, e As EventArgs) Handles Button_SHOP_CE2.Click
        ModuleNAME = "DCS: Christen Eagle II"
        ModuleDEV = "Magnitude 3 LLC"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/christen_eagle/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_CEII_Click(sender As Object, e As EventArgs) Handles Button_STEAM_CEII.Click
        ModuleNAME = "DCS: Christen Eagle II"
        ModuleDEV = "Magnitude 3 LLC"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024703/DCS_Christen_Eagle_II/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' The two FW-190 groups differ only in their variant letters, A8 and D9, across the ID, name,
    ''' manual folder and both addresses. Deriving one group from the other means changing every one
    ''' of those strings.
    ''' </summary>
    Private Sub Button_INSTALL_FW190A8_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_FW190A8.Click
        ModuleID = " FW-190A8"
        ModuleNAME = "DCS: FW-190A8 Anton"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_FW190A8_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_FW190A8.Click
        ModuleID = " FW-190A8"
        ModuleNAME = "DCS: FW-190A8 Anton"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_FW190A8_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_FW190A8.Click
        ModuleNAME = "DCS: FW-190A8 Anton"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\FW-190A8\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_FW190A8_Click(sender As Object, e As EventArgs) Handles Button_SHOP_FW190A8.Click
        ModuleNAME = "DCS: FW-190A8 Anton"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/anton/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_FW190A8_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FW190A8.Click
        ModuleNAME = "DCS: FW-190A8 Anton"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1101970/DCS_Fw_190_A8/"
        MODULE_STEAM_STORE()
    End Sub

    Private Sub Button_INSTALL_FW190D9_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_FW190D9.Click
        ModuleID = " FW-190D9"
        ModuleNAME = "DCS: FW-190D9 Dora"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_FW190D9_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_FW190D9.Click
        ModuleID = " FW-190D9"
        ModuleNAME = "DCS: FW-190D9 Dora"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_FW190D9_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_FW190D9.Click
        ModuleNAME = "DCS: FW-190D9 Dora"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\FW-190D9\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_FW190D9_Click(sender As Object, e As EventArgs) Handles Button_SHOP_FW190D9.Click
        ModuleNAME = "DCS: FW-190D9 Dora"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dora/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_FW190D9_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FW190D9.Click
        ModuleNAME = "DCS: FW-190D9 Dora"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/250990/DCS_Fw_190_D9_Dora/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' This ID puts a developer prefix before the aircraft code, while the manual folder below is
    ''' only I-16. Neither string can be built from the other.
    ''' </summary>
    Private Sub Button_INSTALL_I16_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_I16.Click
        ModuleID = " OCTOPUSG_I-16"
        ModuleNAME = "DCS: I-16 Ishachok"
        ModuleDEV = "OctopusG"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_I16_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_I16.Click
        ModuleID = " OCTOPUSG_I-16"
        ModuleNAME = "DCS: I-16 Ishachok"
        ModuleDEV = "OctopusG"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_I16_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_I16.Click
        ModuleNAME = "DCS: I-16 Ishachok"
        ModuleDEV = "OctopusG"
        ModulePDFPATH = "\Mods\Aircraft\I-16\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_I16_Click(sender As Object, e As EventArgs) Handles Button_SHOP_I16.Click
        ModuleNAME = "DCS: I-16 Ishachok"
        ModuleDEV = "OctopusG"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/i-16/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_I16_Click(sender As Object, e As EventArgs) Handles Button_STEAM_I16.Click
        ModuleNAME = "DCS: I-16 Ishachok"
        ModuleDEV = "OctopusG"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1084210/DCS_I16/"
        MODULE_STEAM_STORE()
    End Sub

    ''' <summary>
    ''' Like every other install handler, this one sets all three fields before calling the shared
    ''' routine. The uninstall handler below must use the identical ModuleID.
    ''' </summary>
    Private Sub Button_INSTALL_MOSQUITO_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_MOSQUITO.Click
        ModuleID = " MOSQUITO-FBMKVI"
        ' ModuleNAME keeps the period and spaces in FB Mk. VI, while the ID packs them into
        ' FBMKVI. Only the ID has to match between the two handlers.
        ModuleNAME = "DCS: Mosquito FB Mk. VI"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    ''' <summary>
    ''' The three strings from the install handler are reused unchanged, so either button leaves
    ''' ModuleID, ModuleNAME and ModuleDEV in the same state. ModulePDFPATH and both address fields
    ''' keep whatever an earlier click stored.
    ''' </summary>
    Private Sub Button_UNINSTALL_MOSQUITO_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_MOSQUITO.Click
        ModuleID = " MOSQUITO-FBMKVI"
        ModuleNAME = "DCS: Mosquito FB Mk. VI"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub

#End Region

End Class
