' Handlers for the campaign tiles on the main form. For each campaign, a checkbox handler
' recolours the tile's main button border. An info handler runs on a MouseDown of the main button
' and on a click of the store, manual, install and uninstall buttons. It writes that campaign's
' details into the form-level Module* fields, picks an icon and an install status by comparing
' version strings with BUILD, then shows the context menu, opens the info panel or calls one
' shared routine, chosen by the mouse button and by which control has focus. The A-10 region holds
' only a checkbox handler.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Compression
Imports System.Management
Imports System.Media
Imports System.Net.Mail
Imports System.Net.Security
Imports System.ServiceProcess
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI.StaticChroma
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "DECLARE SERVERS AND WEBSITE LINKS"

    'Module Install Parameters
    '-Combined Arms Technical Campaign
    '-CARM: Frontlines Georgia Campaign
    '-Blue Nosed Bastards Of Bodney Campaign
    '-The Big Show: Spitfire MK-IX Campaign
#End Region

#Region "CONTROLS"

#End Region

#Region "CAMPAIGN MODULES"

    '----------------------------------------------------------------------------------------------------------------------
    '----------------------------------Code from here Controls Module Individual Settings----------------------------------
    '----------------------------------------------------------------------------------------------------------------------


#Region "SPITFIRE MKIX: THE BIG SHOW"

    ''' <summary>
    ''' Highlights the main button's border while the checkbox is ticked and restores the plain text
    ''' colour when it is cleared. Checked is a Boolean, so the two branches cover every state.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

    ''' <summary>
    ''' One handler serves six different events, and sender is never read. The action is chosen
    ''' later by testing which of this campaign's buttons has focus, so the shared fields are always
    ''' filled in first, whichever event fired.
    ''' </summary>
    Private Sub CPN_SPIT_TBS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.Click

        ' Version(String) throws on a string it cannot parse, so malformed chart values stop the
        ' handler here. CompareTo gives a negative number, zero or a positive number. For example,
        ' a campaign at 2.5.6 against BUILD 2.7.0 gives a negative result and counts as available,
        ' while 2.8.0 against 2.7.0 gives a positive result and counts as needing an update.
        Dim VERSION As New Version(BUILD)
        Dim CAMPAIGN_VERSION As New Version(VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_VERS)
        Dim COMPARE As Integer = CAMPAIGN_VERSION.CompareTo(VERSION)

        ' The dependency version decides only which icon is shown. It defaults to the _20 chart
        ' value and is replaced by the _15 value when DCS_WORLD_EDGE4_VERSION is False.
        Dim CAMPAIGN_DEP_UNITS_VERSION As New Version(VERSIONS_CHART_PROPELLER_DCS_SPIT_20_VERS)
        If DCS_WORLD_EDGE4_VERSION = False Then
            CAMPAIGN_DEP_UNITS_VERSION = New Version(VERSIONS_CHART_PROPELLER_DCS_SPIT_15_VERS)
        End If

        ' COMPARE2 is zero or negative when the dependency's version is not newer than BUILD. Only
        ' in that case is the icon file under the build path tried.
        Dim COMPARE2 As Integer = CAMPAIGN_DEP_UNITS_VERSION.CompareTo(VERSION)

        ' These form-level fields are overwritten on every call, so they always describe whichever
        ' campaign handler ran last. The routines called at the end of this method run only after
        ' every field has been set.
        ModuleNAME = "The Big Show"
        ModuleDEV = "Reflected Sims"
        ModuleID = " SPITFIRE-MKIX-THEBIGSHOW_campaign"
        ModulePDFPATH = "\Mods\campaigns\Spitfire IX The Big Show\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/spitfire_the_big_show/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024704/DCS_Spitfire_LF_MkIX_The_Big_Show_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=9DZoLOgWvUE"
        ' Built from the same version string that is parsed into CAMPAIGN_VERSION above, so the
        ' displayed version matches the one used in the comparison.
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_DATE & " | Version: " & VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_VERS
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ModuleSUM = "Put on Pierre Clostermann’s Irvin jacket, climb into his Spitfire Mk.IX and experience the massive air battles in the " &
                    "skies of Western Europe described in his similarly titled book. This campaign follows Clostermann’s career from " &
                    "April 1943 to July 1944 through 12 missions that recreate his memoirs down to the smallest details such as time, " &
                    "weather, squadrons and even radio transmissions. Find out what it feels like to fly with the Biggin Hill Wing in a " &
                    "huge formation of Spitfires, to follow Commandant Mouchotte into gigantic melees against 30+ Focke-Wulfs, to take " &
                    "part in Rodeos, Circuses, and attacks on V-1 launch sites, or to support the ground troops after the D-day landings. " &
                    "All clear? Switches on!"
        ModuleMFG = "Eastern Hemisphere | Europe "
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Normandy 1944 Theater or DCS: Normandy 2.0 Theater" _
        & Environment.NewLine & "DCS: WWII Assets Pack" _
        & Environment.NewLine & "DCS: Spitfire LF Mk. IX"
        ' Keeps a reference to this campaign's own checkbox in the shared field, alongside the
        ' text details.
        ModuleCHECKBOX = MODULES_CAMPAIGNS_SPIT_TBS_CHECKBOX
        ' Set to True by each of the campaign info handlers in this group.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ("https://www.digitalcombatsimulator.com/upload/iblock/39c/TBS_Cover_700x1000.jpg")
        ' Bitmap.FromFile keeps the file locked until the image is disposed. Copying it into a new
        ' Bitmap inside Using releases the file while keeping an independent image. Any failure,
        ' such as a missing file or an unusable path, falls back to the default icon, as does a
        ' dependency newer than BUILD.
        Try
            If COMPARE2 <= 0 Then
                Using ICON_FILE As Image = Bitmap.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\SpitfireLFMkIX\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' A main button whose text contains the installed marker wins over the version check.
        ' Otherwise the status is "available" when COMPARE is zero or negative and "update
        ' required" when it is positive.
        If MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' The right-click branch only prepares and shows the context menu. The checks below still
        ' run afterwards in the same call.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' Install and uninstall in the menu follow the same rule as the status text. They are
            ' enabled only when the campaign version is not newer than BUILD, even if the campaign
            ' is already marked installed.
            If COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' Writes a line to the home log before the menu opens, using the shared date, time and
            ' category prefixes.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens 10 pixels right of and 20 pixels below the main button's top-left
            ' corner.
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The info panel opens only for a left click while the main button itself has focus. It
        ' reads the fields set above.
        If MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then 'checks Button Focus
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Only one control can have focus at a time, so at most one of these shared routines runs.
        ' When a click lands on the main button, none of them match and nothing more happens here.
        If MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_INSTALL.Focused = True Then 'checks Button Focus
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_UNINSTALL.Focused = True Then 'checks Button Focus
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_MANUALS.Focused = True Then 'checks Button Focus
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_SHOP.Focused = True Then 'checks Button Focus
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_SPIT_TBS_BUTTON_STEAM.Focused = True Then 'checks Button Focus
            MODULE_STEAM_STORE()
        End If

    End Sub

#End Region

#Region "COMBINED ARMS: FRONTLINES GEORGIA"

    ''' <summary>
    ''' Same border toggle as the other campaigns, bound to the Frontlines checkbox and its main
    ''' button.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the Spitfire handler. The difference is that the icon dependency is the
    ''' Combined Arms technology version, with no alternative chosen by a flag.
    ''' </summary>
    Private Sub CPN_COMBINEDARMS_FLG_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.Click

        Dim VERSION As New Version(BUILD)
        Dim CAMPAIGN_VERSION As New Version(VERSIONS_CHART_CPN_CARM_FRONTLINES_VERS)
        Dim CARM_VERSION As New Version(VERSIONS_CHART_TECH_COMBINEDARMS_VERS)

        Dim COMPARE As Integer = CAMPAIGN_VERSION.CompareTo(VERSION)
        ' COMPARE2 here drives only the icon choice. The install status and menu state still
        ' depend on COMPARE alone.
        Dim COMPARE2 As Integer = CARM_VERSION.CompareTo(VERSION)

        ModuleNAME = "Frontlines Georgia"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " CA_FRONTLINES_GEORGIA_campaign"
        ModulePDFPATH = "\Mods\campaigns\CA Frontlines - Georgia\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/ca_frontlines_georgia/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024700/DCS_Combined_Arms_Frontlines_Georgia_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=KCI3gf7_OJw"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_CARM_FRONTLINES_DATE & " | Version: " & VERSIONS_CHART_CPN_CARM_FRONTLINES_VERS
        ModuleCAT = "DCS Series | Campaign | Digital Era"
        ModuleSUM = "The Combined Arms: Frontlines Georgia campaign is the first all Combined Arms single player campaign. In this campaign you will experience many different aspects of Combined Arms combat in DCS World, from commanding a large number of units over a number of different objectives to sitting in a tank and commanding a platoon of tanks from the driver's seat."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Caucasus 2.5 Theater" _
        & Environment.NewLine & "DCS: Combined Arms"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_COMBINEDARMS_FLG_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ("https://www.digitalcombatsimulator.com/upload/iblock/7c2/DCS_CA-FC_700x1000_v1.jpg")
        Try
            If COMPARE2 <= 0 Then
                ' The icon comes from the technology folder instead of an aircraft folder. Any
                ' load failure falls back to the default icon.
                Using ICON_FILE As Image = Bitmap.FromFile(SELECTED_BUILDPATH & "\DemoMods\tech\CombinedArms\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Same precedence as the other campaigns: the installed marker in the button text first,
        ' then the campaign version check.
        If MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' The trailer menu entry text ends with this campaign's own trailer label instead of
            ' "Launch Trailer". The video link itself is in ModuleVID.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Echo19 Trailer"

            If COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN, New Point(10, 20))

        End If

        ' As with the other campaigns, the info panel needs both focus on the main button and a
        ' left click.
        If MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then 'checks Button Focus
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The focus test picks which shared routine runs for the clicked button, using the fields
        ' filled in above.
        If MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_INSTALL.Focused = True Then 'checks Button Focus
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_UNINSTALL.Focused = True Then 'checks Button Focus
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_MANUALS.Focused = True Then 'checks Button Focus
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_SHOP.Focused = True Then 'checks Button Focus
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_COMBINEDARMS_FLG_BUTTON_STEAM.Focused = True Then 'checks Button Focus
            MODULE_STEAM_STORE()
        End If

    End Sub

#End Region

#Region "P51D - THE BLUE NOSED BASTARDS OF BODNEY"

    ''' <summary>
    ''' Border toggle for the Bodney campaign tile. It has the same two states as the other checkbox
    ''' handlers.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the other campaign handlers, with the events listed in a different order, which
    ''' does not change behaviour. The icon dependency is a single chart value with no flag-based
    ''' alternative.
    ''' </summary>
    Private Sub CPN_P51D_BNB_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.Click, MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.Click, MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.Click, MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.MouseDown, MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.Click, MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.Click

        Dim VERSION As New Version(BUILD)
        Dim CAMPAIGN_VERSION As New Version(VERSIONS_CHART_CPN_P51D_BLUENOSED_VERS)
        Dim CAMPAIGN_DEP_UNITS_VERSION As New Version(VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS)
        Dim COMPARE As Integer = CAMPAIGN_VERSION.CompareTo(VERSION)
        ' When the dependency is newer than BUILD, the default icon is used without touching the
        ' file system.
        Dim COMPARE2 As Integer = CAMPAIGN_DEP_UNITS_VERSION.CompareTo(VERSION)

        ModuleNAME = "Blue Nosed Bastards of Bodney"
        ModuleDEV = "Reflected Sims"
        ModuleID = " P51D-BLUENOSEDBASTARDS_campaign"
        ModulePDFPATH = "\Mods\campaigns\P-51D The Blue Nosed Bastards of Bodney\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/campaigns/p-51d_tbnob/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1024701/DCS_P51D_Mustang_Blue_Nosed_Bastards_of_Bodney_Campaign/"
        ModuleVID = "https://www.youtube.com/watch?v=0HbBvdoyScE"
        ModuleREL = "Release Date: " & VERSIONS_CHART_CPN_P51D_BLUENOSED_DATE & " | Version: " & VERSIONS_CHART_CPN_P51D_BLUENOSED_VERS
        ModuleCAT = "DCS Series | Campaign | WWII Era"
        ModuleSUM = "The Blue Nosed Bastards of Bodney is a WWII campaign by Reflected Sims for the DCS: P-51D Mustang, " &
                    "flown over the Normandy theater in the skies of Western Europe."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII COnflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "DCS: Normandy 1944 Theater or DCS: Normandy 2 Theater" _
        & Environment.NewLine & "DCS: WWII Assets Pack" _
        & Environment.NewLine & "DCS: P-51D Mustang"
        ModuleCHECKBOX = MODULES_CAMPAIGNS_P51D_BNB_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = ("https://www.digitalcombatsimulator.com/upload/iblock/d88/BNBOB_Cover_700x1000.jpg")
        Try
            If COMPARE2 <= 0 Then
                ' Loaded and copied the same way as the other icons, so the file is not left
                ' locked.
                Using ICON_FILE As Image = Bitmap.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\P-51D\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed marker in the main button text takes precedence over the version
        ' comparison.
        If MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf COMPARE <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then

            ' The menu label uses the campaign name just assigned to ModuleNAME.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' The menu's install and uninstall items are enabled together or disabled together,
            ' depending only on COMPARE.
            If COMPARE <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN, New Point(10, 20))

        End If

        ' The left-click test is repeated here because a right click skips only the menu branch,
        ' not this check.
        If MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MAIN.Focused = True AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then 'checks Button Focus
            MODULE_INFO_PANEL_OPEN()
        End If

        ' This focus-based dispatch ends the handler. Each branch calls a routine shared by all
        ' campaigns.
        If MODULES_CAMPAIGNS_P51D_BNB_BUTTON_INSTALL.Focused = True Then 'checks Button Focus
            MODULE_INSTALL()
        ElseIf MODULES_CAMPAIGNS_P51D_BNB_BUTTON_UNINSTALL.Focused = True Then 'checks Button Focus
            MODULE_UNINSTALL()
        ElseIf MODULES_CAMPAIGNS_P51D_BNB_BUTTON_MANUALS.Focused = True Then 'checks Button Focus
            MODULE_MANUAL()
        ElseIf MODULES_CAMPAIGNS_P51D_BNB_BUTTON_SHOP.Focused = True Then 'checks Button Focus
            MODULE_ED_STORE()
        ElseIf MODULES_CAMPAIGNS_P51D_BNB_BUTTON_STEAM.Focused = True Then 'checks Button Focus
            MODULE_STEAM_STORE()
        End If

    End Sub

#End Region

#Region "A-10A - TEAM WARTHOG VERSION 3 EDITION"

    ''' <summary>
    ''' This campaign region contains only the checkbox border toggle and no info handler.
    ''' </summary>
    Private Sub MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.CheckedChanged

        If MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Checked = True Then
            MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_CAMPAIGNS_A10C_TEWV3_CHECKBOX.Checked = False Then
            MODULES_CAMPAIGNS_A10C_TEWV3_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If

    End Sub

#End Region

#End Region

End Class
