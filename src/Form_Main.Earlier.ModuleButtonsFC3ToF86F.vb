' Click handlers for the module buttons, five per module (install, uninstall, manual folder, store
' page and Steam page), plus the three routines that open the manual folder, the store page and
' the Steam page. Each handler passes its data only through form-level fields. It assigns
' ModuleNAME and ModuleDEV together with one of ModuleID, ModulePDFPATH, ModulePROD_PAGE or
' ModuleSTEAM_PAGE, then calls a routine that reads them back, so every assignment must come
' before the call. The handlers and the opening routines leave the fields set, so a field a
' handler does not assign still holds whatever an earlier click put there. The opening routines
' log the request to TextBox_LOG_NEWUI, launch the path or URL through Process.Start, log a
' warning if the launch throws, and return focus to TAB_CONTROL_MAIN_MODULES.
Imports System.Security.Cryptography
Imports System.Security.Permissions
Imports System.Management
Imports MetroSet_UI.Forms
Imports MetroSet_UI
Imports MetroSet_UI.Controls
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32
Imports System.Net.Mail
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Reflection
Partial Public Class Form_Main
    Inherits MetroSetForm
#Region "MODULE UI"

#Region "MODULE SYSTEM FUNCTIONS"
    ''' <summary>
    ''' Opens the module's manual folder under the selected build. Callers must set ModuleNAME,
    ''' ModuleDEV and ModulePDFPATH first, and SELECTED_BUILDPATH is read as it stands.
    ''' </summary>
    Private Sub MODULE_MANUAL() 'Manuals = CLick To Open Manual Folder
        ' Each entry begins with a line break, and CUR_DATE, TIME and the category are joined with
        ' no separator, so those values must carry their own spacing. A Nothing value joins as an
        ' empty string.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening " & ModuleNAME & " Manuals")
        ' The developer line is written before the launch is attempted, so it appears even when
        ' the launch then fails, and any warning follows it.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
        ' Only the launch is inside the Try, so a failure there skips nothing else: the focus
        ' change after End Try still runs.
        Try
            ' The two parts are joined as they stand, and every PDF path starts with a backslash,
            ' so the build path is expected without a trailing one. For example, "C:\DCS" &
            ' "\Mods\Aircraft\F-16C\Doc" gives "C:\DCS\Mods\Aircraft\F-16C\Doc". Starting a folder
            ' path through the shell opens it in Explorer.
            Process.Start(SELECTED_BUILDPATH & ModulePDFPATH)
        Catch ex As Exception
            ' Any failure to start, such as a Doc folder that does not exist for this module, is
            ' logged as a warning instead of being thrown. The user sees the same message whatever
            ' the cause.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "No Manuals For " & ModuleNAME)
        End Try
        ' Focus returns to the modules tab page whether or not the folder opened.
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub
    ''' <summary>
    ''' Opens ModulePROD_PAGE and logs the module name and developer. Callers set ModuleNAME,
    ''' ModuleDEV and ModulePROD_PAGE first.
    ''' </summary>
    Private Sub MODULE_ED_STORE() 'Eagle Dynamic Store
        ' The log lines name the module and developer but not the URL, so a wrong ModulePROD_PAGE
        ' cannot be seen in the log; look at the handler that set it.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening " & ModuleNAME & " E-Shop")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
        ' Any exception from the launch gives the same network or browser warning, so the message
        ' does not tell an unset or malformed URL apart from a missing browser.
        Try
            ' Process.Start hands the URL to the shell, which opens it with the default browser.
            ' It does not wait for the page to load, so the catch sees only a failure to launch.
            System.Diagnostics.Process.Start(ModulePROD_PAGE)
        Catch ex As Exception
            ' Unlike MODULE_MANUAL's warning, this text does not include ModuleNAME, but the
            ' CAT_APP line logged just before it names the module.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Error Check Network/Browser")
        End Try
        ' The tab control is switched back to the modules tab before focus is set. MODULE_MANUAL
        ' only sets focus and leaves the selected tab as it is.
        MetroSetTabControl_MAIN.SelectedTab = TAB_CONTROL_MAIN_MODULES
        ' Setting ActiveControl to the tab page moves keyboard focus onto the page itself, so
        ' after the click focus no longer sits on the module button that was pressed.
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub
    ''' <summary>
    ''' Steam counterpart of MODULE_ED_STORE. Callers set ModuleSTEAM_PAGE along with the name and
    ''' developer.
    ''' </summary>
    Private Sub MODULE_STEAM_STORE() 'Steam Store
        ' Before the launch, this routine differs from MODULE_ED_STORE only in the log wording,
        ' "Steam Page" in place of "E-Shop", and it reads the same name and developer fields.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening " & ModuleNAME & " Steam Page")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
        Try
            ' Same launch and failure handling as MODULE_ED_STORE, using the Steam page URL.
            System.Diagnostics.Process.Start(ModuleSTEAM_PAGE)
        Catch ex As Exception
            ' The warning text is the same as MODULE_ED_STORE's, so the "Steam Page" line logged
            ' before it is what tells the two failures apart.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Error Check Network/Browser")
        End Try
        ' The modules tab is reselected even after a failed launch, in the same order as
        ' MODULE_ED_STORE: tab first, then focus.
        MetroSetTabControl_MAIN.SelectedTab = TAB_CONTROL_MAIN_MODULES
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub
#End Region

#Region "DCS MODULE/SCANNING CODES"
    ''' <summary>
    ''' Each module has five handlers. Install and uninstall set ModuleID, the manual handler sets
    ''' ModulePDFPATH, and the shop and Steam handlers set their URL. All five set the name and
    ''' developer shown in the log.
    ''' </summary>
    Private Sub Button_INSTALL_FC3_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_FC3.Click
        ' Every ID starts with a space, and a module's install and uninstall handlers pass the
        ' identical string. Keep that form when adding a module.
        ModuleID = " FC3"
        ' The opening routines log ModuleNAME and ModuleDEV but never ModuleID, so the name is the
        ' only module text those routines put in the log.
        ModuleNAME = "Flaming Cliffs 3 For DCS World"
        ModuleDEV = "Eagle Dynamics"
        ' MODULE_INSTALL takes no arguments, so anything it uses about the module has to be in the
        ' shared fields when it is called. Moving the call above an assignment would run it with
        ' the previous click's value for that field.
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_FC3_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_FC3.Click
        ' Install and uninstall assign identical values, so MODULE_UNINSTALL is handed the same ID
        ' that MODULE_INSTALL received for this module.
        ModuleID = " FC3"
        ModuleNAME = "Flaming Cliffs 3 For DCS World"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    ''' <summary>
    ''' The manual handler leaves ModuleID alone, so after this click it still holds the ID from the
    ''' last install or uninstall click, possibly for another module. MODULE_MANUAL does not read
    ''' it.
    ''' </summary>
    Private Sub Button_MANUAL_FC3_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_FC3.Click
        ModuleNAME = "Flaming Cliffs 3 For DCS World"
        ModuleDEV = "Eagle Dynamics"
        ' Folder names may contain spaces and are passed unquoted. For example, with
        ' SELECTED_BUILDPATH "D:\Games\Sim" this opens "D:\Games\Sim\Mods\Aircraft\Flaming
        ' Cliffs\Doc", because Process.Start takes the whole string as one file name.
        ModulePDFPATH = "\Mods\Aircraft\Flaming Cliffs\Doc"
        MODULE_MANUAL()
    End Sub
    ''' <summary>
    ''' In the manual, shop and Steam handlers, ModuleNAME and ModuleDEV are used only for the log
    ''' text. The path or URL alone decides what opens.
    ''' </summary>
    Private Sub Button_SHOP_FC3_Click(sender As Object, e As EventArgs) Handles Button_SHOP_FC3.Click
        ModuleNAME = "Flaming Cliffs 3 For DCS World"
        ModuleDEV = "Eagle Dynamics"
        ' Of the path and URL fields, each shop handler sets only ModulePROD_PAGE. ModulePDFPATH
        ' and ModuleSTEAM_PAGE keep older values, which MODULE_ED_STORE does not read.
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_flaming_cliffs_3/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This module's Steam button is Button_STEAM_FCMAC, while its other four buttons end in FC3,
    ''' so a search for FC3 buttons misses this one.
    ''' </summary>
    Private Sub Button_STEAM_FCMAC_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FCMAC.Click
        ' This name is spelled with a capital L in CLiffs, so its log lines differ in letter case
        ' from those of the other four handlers for this module. Exact-text searches of the log
        ' should allow for that.
        ModuleNAME = "Flaming CLiffs 3 For DCS World"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/249320/DCS_Flaming_Cliffs_3/"
        MODULE_STEAM_STORE()
    End Sub 'STEAM LINK
    Private Sub Button_INSTALL_A10A_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_A10A.Click
        ' The ID, the manual folder and the button suffix are separate literals that need not
        ' agree. Here the ID and folder read A-10A and the button names read A10A.
        ModuleID = " A-10A"
        ModuleNAME = "FC3: A-10A Warthog"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_A10A_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_A10A.Click
        ModuleID = " A-10A"
        ModuleNAME = "FC3: A-10A Warthog"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_A10A_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_A10A.Click
        ModuleNAME = "FC3: A-10A Warthog"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\A-10A\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_A10A_Click(sender As Object, e As EventArgs) Handles Button_SHOP_A10A.Click
        ModuleNAME = "FC3: A-10A Warthog"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/a-10a_dcs_world/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_A10A_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10A.Click
        ModuleNAME = "FC3: A-10A Warthog"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/245570/DCS_A10A_Warthog/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_A10C_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_A10C.Click
        ' Unlike every other module, the ID comes from the A10C_LICENSE field rather than a
        ' literal, so this button depends on that field holding a value at the moment of the
        ' click.
        ModuleID = A10C_LICENSE
        ModuleNAME = "DCS: A-10C Warthog (2010)"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_A10C_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_A10C.Click
        ' A10C_LICENSE is read again at this click rather than kept from the install click. If the
        ' field changed between the two clicks, install and uninstall pass different IDs.
        ModuleID = A10C_LICENSE
        ModuleNAME = "DCS: A-10C Warthog (2010)"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    ''' <summary>
    ''' The manual folder for this module is a literal even though its ID is not, so this button
    ''' opens the same folder whatever A10C_LICENSE holds.
    ''' </summary>
    Private Sub Button_MANUAL_A10C_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_A10C.Click
        ModuleNAME = "DCS: A-10C Warthog (2010)"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\A-10C\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_A10C_Click(sender As Object, e As EventArgs) Handles Button_SHOP_A10C.Click
        ModuleNAME = "DCS: A-10C Warthog (2010)"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_a10c_warthog/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_A10C_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C.Click
        ModuleNAME = "DCS: A-10C Warthog (2010)"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/245810/DCS_A10C_Warthog/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_A10Cv2_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_A10Cv2.Click
        ' Unlike the 2010 module, this ID is a literal. It differs from the other A-10C by the _2
        ' suffix, which the manual folder below also carries.
        ModuleID = " A-10C_2"
        ModuleNAME = "DCS: A-10C Warthog (2020)"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_A10Cv2_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_A10Cv2.Click
        ModuleID = " A-10C_2"
        ModuleNAME = "DCS: A-10C Warthog (2020)"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_A10Cv2_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_A10Cv2.Click
        ModuleNAME = "DCS: A-10C Warthog (2020)"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\A-10C_2\Doc"
        MODULE_MANUAL()
    End Sub
    ''' <summary>
    ''' Both A-10C modules share the developer and the start of the name, so only the year in
    ''' brackets tells their log lines apart.
    ''' </summary>
    Private Sub Button_SHOP_A10Cv2_Click(sender As Object, e As EventArgs) Handles Button_SHOP_A10Cv2.Click
        ModuleNAME = "DCS: A-10C Warthog (2020)"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/tank_killer/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This method name has an underscore before v2, unlike the A10Cv2 of the other four handlers,
    ''' and its Handles clause ties it to Button_STEAM_A10C_v2.
    ''' </summary>
    Private Sub Button_STEAM_A10C_v2_Click(sender As Object, e As EventArgs) Handles Button_STEAM_A10C_v2.Click
        ModuleNAME = "DCS: A-10C Warthog (2020)"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1417260/DCS_A10C_II_Tank_Killer/"
        MODULE_STEAM_STORE()
    End Sub
    ''' <summary>
    ''' The ID, the manual folder and the button suffix all read AJS37 here; only the Steam
    ''' handler's method name differs, as its summary notes.
    ''' </summary>
    Private Sub Button_INSTALL_AJS37_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_AJS37.Click
        ModuleID = " AJS37"
        ModuleNAME = "DCS: AJS-37 Viggen"
        ModuleDEV = "Heat Blur Simulations"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_AJS37_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_AJS37.Click
        ModuleID = " AJS37"
        ModuleNAME = "DCS: AJS-37 Viggen"
        ModuleDEV = "Heat Blur Simulations"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_AJS37_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_AJS37.Click
        ModuleNAME = "DCS: AJS-37 Viggen"
        ModuleDEV = "Heat Blur Simulations"
        ModulePDFPATH = "\Mods\Aircraft\AJS37\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_AJS37_Click(sender As Object, e As EventArgs) Handles Button_SHOP_AJS37.Click
        ModuleNAME = "DCS: AJS-37 Viggen"
        ModuleDEV = "Heat Blur Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/viggen/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, binds this handler to Button_STEAM_AJS37.
    ''' </summary>
    Private Sub Button_STEAM_AJS27_Click(sender As Object, e As EventArgs) Handles Button_STEAM_AJS37.Click
        ModuleNAME = "DCS: AJS-37 Viggen"
        ModuleDEV = "Heat Blur Simulations"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411930/DCS_AJS37_Viggen/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_AV8BNA_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_AV8BNA.Click
        ' The ID carries a prefix that the manual folder lacks: the ID is " RAZBAM_AV8BNA" while
        ' the folder below is AV8BNA. Neither can be derived from the other, so set both by hand.
        ModuleID = " RAZBAM_AV8BNA"
        ModuleNAME = "DCS: AV-8BNA Harrier II"
        ModuleDEV = "RazBAM Simulations"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_AV8BNA_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_AV8BNA.Click
        ModuleID = " RAZBAM_AV8BNA"
        ModuleNAME = "DCS: AV-8BNA Harrier II"
        ModuleDEV = "RazBAM Simulations"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_AV8BNA_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_AV8BNA.Click
        ModuleNAME = "DCS: AV-8BNA Harrier II"
        ModuleDEV = "RazBAM Simulations"
        ModulePDFPATH = "\Mods\Aircraft\AV8BNA\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_AV8BNA_Click(sender As Object, e As EventArgs) Handles Button_SHOP_AV8BNA.Click
        ModuleNAME = "DCS: AV-8BNA Harrier II"
        ModuleDEV = "RazBAM Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/av8bna/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This module's Steam button ends in AV8B, while its other four buttons end in AV8BNA.
    ''' </summary>
    Private Sub Button_STEAM_AV8B_Click(sender As Object, e As EventArgs) Handles Button_STEAM_AV8B.Click
        ModuleNAME = "DCS: AV-8BNA Harrier II"
        ModuleDEV = "RazBAM Simulations"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/759130/DCS_AV8B_Night_Attack_VSTOL/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_C101CCEB_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_C101CCEB.Click
        ' Same pattern as the AV-8BNA: the ID " AVIODEV_C-101" has a prefix, while the manual
        ' folder below is plain C-101.
        ModuleID = " AVIODEV_C-101"
        ModuleNAME = "DCS: C-101CC/EB Avio Jet"
        ModuleDEV = "Avio Dev"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_C101CCEB_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_C101CCEB.Click
        ModuleID = " AVIODEV_C-101"
        ModuleNAME = "DCS: C-101CC/EB Avio Jet"
        ModuleDEV = "Avio Dev"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_C101CCEB_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_C101CCEB.Click
        ModuleNAME = "DCS: C-101CC/EB Avio Jet"
        ModuleDEV = "Avio Dev"
        ModulePDFPATH = "\Mods\Aircraft\C-101\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_C101CCEB_Click(sender As Object, e As EventArgs) Handles Button_SHOP_C101CCEB.Click
        ModuleNAME = "DCS: C-101CC/EB Avio Jet"
        ModuleDEV = "Avio Dev"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/aviojet/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The Steam button ends in C101, while this module's other four buttons end in C101CCEB.
    ''' </summary>
    Private Sub Button_STEAM_C101_Click(sender As Object, e As EventArgs) Handles Button_STEAM_C101.Click
        ModuleNAME = "DCS: C-101CC/EB Avio Jet"
        ModuleDEV = "Avio Dev"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/316966/DCS_C101_Aviojet/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_F14AB_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_F14AB.Click
        ' The ID writes F-14 with a hyphen, and the manual folder below writes F14 without one;
        ' copy each exactly when editing.
        ModuleID = " HEATBLUR_F-14"
        ModuleNAME = "DCS: F-14A/B Tomcat"
        ModuleDEV = "Heat Blur Simulations"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_F14AB_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_F14AB.Click
        ModuleID = " HEATBLUR_F-14"
        ModuleNAME = "DCS: F-14A/B Tomcat"
        ModuleDEV = "Heat Blur Simulations"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_F14AB_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_F14AB.Click
        ModuleNAME = "DCS: F-14A/B Tomcat"
        ModuleDEV = "Heat Blur Simulations"
        ' This module's folder ends in Docs, not Doc as for the others. Changing it to match would
        ' point the manual button at a different folder.
        ModulePDFPATH = "\Mods\Aircraft\F14\Docs"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_F14AB_Click(sender As Object, e As EventArgs) Handles Button_SHOP_F14AB.Click
        ModuleNAME = "DCS: F-14A/B Tomcat"
        ModuleDEV = "Heat Blur Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/tomcat/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' The Steam button ends in F14, while the other four buttons for this module end in F14AB.
    ''' </summary>
    Private Sub Button_STEAM_F14_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F14.Click
        ModuleNAME = "DCS: F-14A/B Tomcat"
        ModuleDEV = "Heat Blur Simulations"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411893/DCS_F14AB_Tomcat/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_F15C_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_F15C.Click
        ' The F-15C and F-15E IDs share the F-15 stem. Only the final letter and the F-15E's
        ' RAZBAM_ prefix tell them apart, so check both when copying either block.
        ModuleID = " F-15C"
        ModuleNAME = "FC3: F-15C Eagle"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_F15C_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_F15C.Click
        ModuleID = " F-15C"
        ModuleNAME = "FC3: F-15C Eagle"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_F15C_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_F15C.Click
        ModuleNAME = "FC3: F-15C Eagle"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\F-15C\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_F15C_Click(sender As Object, e As EventArgs) Handles Button_SHOP_F15C.Click
        ModuleNAME = "FC3: F-15C Eagle"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/f-15c_dcs_world/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_F15C_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F15C.Click
        ModuleNAME = "FC3: F-15C Eagle"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/250300/F15C_for_DCS_World/"
        MODULE_STEAM_STORE()
    End Sub
    ''' <summary>
    ''' All five F-15E buttons end in F15ES4, a suffix found in neither the ID " RAZBAM_F-15E" nor
    ''' the manual folder F-15E.
    ''' </summary>
    Private Sub Button_INSTALL_F15ES4_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_F15ES4.Click
        ModuleID = " RAZBAM_F-15E"
        ModuleNAME = "DCS: F-15E Strike Eagle"
        ModuleDEV = "RazBAM Simulations"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_F15ES4_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_F15ES4.Click
        ModuleID = " RAZBAM_F-15E"
        ModuleNAME = "DCS: F-15E Strike Eagle"
        ModuleDEV = "RazBAM Simulations"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_F15ES4_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_F15ES4.Click
        ModuleNAME = "DCS: F-15E Strike Eagle"
        ModuleDEV = "RazBAM Simulations"
        ModulePDFPATH = "\Mods\Aircraft\F-15E\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_F15ES4_Click(sender As Object, e As EventArgs) Handles Button_SHOP_F15ES4.Click
        ModuleNAME = "DCS: F-15E Strike Eagle"
        ModuleDEV = "RazBAM Simulations"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/f-15e/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_F15ES4_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F15ES4.Click
        ModuleNAME = "DCS: F-15E Strike Eagle"
        ModuleDEV = "RazBAM Simulations"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2316890/DCS_F15E/"
        MODULE_STEAM_STORE()
    End Sub
    ''' <summary>
    ''' The ID and manual folder use F-16C, and four of the button suffixes use F16CM. The Steam
    ''' button below is Button_STEAM_F16C.
    ''' </summary>
    Private Sub Button_INSTALL_F16CM_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_F16CM.Click
        ModuleID = " F-16C"
        ModuleNAME = "DCS: F-16CM Viper"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_F16CM_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_F16CM.Click
        ModuleID = " F-16C"
        ModuleNAME = "DCS: F-16CM Viper"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_F16CM_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_F16CM.Click
        ModuleNAME = "DCS: F-16CM Viper"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\F-16C\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_F16CM_Click(sender As Object, e As EventArgs) Handles Button_SHOP_F16CM.Click
        ModuleNAME = "DCS: F-16CM Viper"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/viper/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_F16C_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F16C.Click
        ModuleNAME = "DCS: F-16CM Viper"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1090850/DCS_F16C_Viper/"
        MODULE_STEAM_STORE()
    End Sub
    ''' <summary>
    ''' FA-18C serves as both the ID and the manual folder name here, while the button names drop
    ''' the hyphen.
    ''' </summary>
    Private Sub Button_INSTALL_FA18C_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_FA18C.Click
        ModuleID = " FA-18C"
        ModuleNAME = "DCS: F/A-18C Hornet"
        ModuleDEV = "Eagle Dynamics"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_FA18C_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_FA18C.Click
        ModuleID = " FA-18C"
        ModuleNAME = "DCS: F/A-18C Hornet"
        ModuleDEV = "Eagle Dynamics"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_FA18C_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_FA18C.Click
        ModuleNAME = "DCS: F/A-18C Hornet"
        ModuleDEV = "Eagle Dynamics"
        ModulePDFPATH = "\Mods\Aircraft\FA-18C\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_FA18C_Click(sender As Object, e As EventArgs) Handles Button_SHOP_FA18C.Click
        ModuleNAME = "DCS: F/A-18C Hornet"
        ModuleDEV = "Eagle Dynamics"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/hornet/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_FA18C_Click(sender As Object, e As EventArgs) Handles Button_STEAM_FA18C.Click
        ModuleNAME = "DCS: F/A-18C Hornet"
        ModuleDEV = "Eagle Dynamics"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411950/DCS_FA18C_Hornet/"
        MODULE_STEAM_STORE()
    End Sub
    ''' <summary>
    ''' For this module the ID and manual folder (F-5E) and the button suffix (F5E) correspond
    ''' directly, with no prefix or extra suffix.
    ''' </summary>
    Private Sub Button_INSTALL_F5E_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_F5E.Click
        ModuleID = " F-5E"
        ModuleNAME = "DCS: F-5E Tiger II"
        ModuleDEV = "Belsimtek"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_F5E_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_F5E.Click
        ModuleID = " F-5E"
        ModuleNAME = "DCS: F-5E Tiger II"
        ModuleDEV = "Belsimtek"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_F5E_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_F5E.Click
        ModuleNAME = "DCS: F-5E Tiger II"
        ModuleDEV = "Belsimtek"
        ModulePDFPATH = "\Mods\Aircraft\F-5E\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_F5E_Click(sender As Object, e As EventArgs) Handles Button_SHOP_F5E.Click
        ModuleNAME = "DCS: F-5E Tiger II"
        ModuleDEV = "Belsimtek"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/tiger/"
        MODULE_ED_STORE()
    End Sub
    Private Sub Button_STEAM_F5E_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F5E.Click
        ModuleNAME = "DCS: F-5E Tiger II"
        ModuleDEV = "Belsimtek"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411894/DCS_F5E_Tiger_II/"
        MODULE_STEAM_STORE()
    End Sub
    Private Sub Button_INSTALL_F86F_Click(sender As Object, e As EventArgs) Handles Button_INSTALL_F86F.Click
        ' The ID keeps the trailing F (" F-86F"), but the manual folder below is F-86 without it.
        ModuleID = " F-86F"
        ModuleNAME = "DCS: F-86F-30 Sabre"
        ModuleDEV = "Belsimtek"
        MODULE_INSTALL()
    End Sub
    Private Sub Button_UNINSTALL_F86F_Click(sender As Object, e As EventArgs) Handles Button_UNINSTALL_F86F.Click
        ModuleID = " F-86F"
        ModuleNAME = "DCS: F-86F-30 Sabre"
        ModuleDEV = "Belsimtek"
        MODULE_UNINSTALL()
    End Sub
    Private Sub Button_MANUAL_F86F_Click(sender As Object, e As EventArgs) Handles Button_MANUAL_F86F.Click
        ModuleNAME = "DCS: F-86F-30 Sabre"
        ModuleDEV = "Belsimtek"
        ModulePDFPATH = "\Mods\Aircraft\F-86\Doc"
        MODULE_MANUAL()
    End Sub
    Private Sub Button_SHOP_F86F_Click(sender As Object, e As EventArgs) Handles Button_SHOP_F86F.Click
        ModuleNAME = "DCS: F-86F-30 Sabre"
        ModuleDEV = "Belsimtek"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/sabre/"
        MODULE_ED_STORE()
    End Sub
    ''' <summary>
    ''' This is the last module in the group. A new module is added as another block of five
    ''' handlers with their own Handles clauses, each setting the fields its routine reads before
    ''' calling it.
    ''' </summary>
    Private Sub Button_STEAM_F86F_Click(sender As Object, e As EventArgs) Handles Button_STEAM_F86F.Click
        ModuleNAME = "DCS: F-86F-30 Sabre"
        ModuleDEV = "Belsimtek"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/306240/DCS_F86F_Sabre/"
        MODULE_STEAM_STORE()
    End Sub
#End Region
#End Region
End Class
