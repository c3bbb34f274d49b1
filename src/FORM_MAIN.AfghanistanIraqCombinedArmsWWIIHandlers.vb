' These handlers drive the module list rows for two terrain theaters and two asset packs, using
' one pattern per row. A checkbox handler recolours the row's main button border to show
' selection. An info handler parses version strings, fills the form-wide Module fields with the
' row's name, links, text, checkbox and icon, and derives an install status. It then either shows
' the context menu, opens the info panel, or runs the action of whichever row button has focus.
' Every shared field is written before any of those calls.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Security
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO.File
Imports System.IO.Path
Imports System.IO.Directory
Imports System.Security.AccessControl
Imports System.Xml.Serialization
Imports System.Net.WebRequestMethods
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports IWshRuntimeLibrary
Imports System.Reflection
Imports System.ServiceProcess
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports Microsoft.SqlServer.Server
Imports System.Math
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Web.UI.WebControls

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' One handler serves the main button's MouseDown and the Click of five action buttons. Each
    ''' event first refills the shared Module fields, so whatever runs at the end sees this
    ''' theater's values, never those of a row clicked earlier.
    ''' </summary>
    Private Sub MODULES_THEATER_AFGHANISTAN_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.MouseDown, MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.Click, MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.Click, MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.Click, MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.Click, MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.Click

        'set versions and then compare them using versions class
        Dim DCS_VERSION = New Version(BUILD)
        ' Version parsing happens before any Try block. A build or chart string that
        ' System.Version cannot parse throws here, before any shared field is assigned, so the
        ' values from the previous row stay in place.
        Dim PROD_VERSION = New Version(VERSIONS_CHART_TERRAIN_AFGHANISTAN_ALL_VERS)
        ' CompareTo gives zero or below when the chart version is at or under the running build.
        ' For example, chart 2.9.3 against build 2.9.5 gives -1, so the module counts as
        ' available. Chart 2.9.6 against the same build gives 1, which marks an update as
        ' required.
        Dim y As Integer = PROD_VERSION.CompareTo(DCS_VERSION)

        ' These plain field assignments are the only per-module data. The display and action
        ' routines called below take no arguments, so this block must stay complete and come
        ' before them.
        ModuleNAME = "DCS: Afghanistan Theater"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " AFGHANISTAN_terrain"
        ModulePDFPATH = "\Mods\terrains\Afghanistan\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/afghanistan_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2909950/DCS_Afghanistan/"
        ModuleVID = "https://www.youtube.com/watch?v=QxIzVEKMZdo"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_AFGHANISTAN_ALL_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_AFGHANISTAN_ALL_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ModuleSUM = "The DCS: Afghanistan full area:  1 449 216 km2" & Environment.NewLine &
           "28 highly detailed airfields" & Environment.NewLine &
           "20 years of the War on Terror And the Soviet operations of the 1980s place Afghanistan as one of the most important combat theatres of the past half century. Few war zones have ever seen more A-10C, AH-64D, F-16C, F/A-18C, CH-47F, Mi-24P, Mi-8MTV2, And Su-25 sorties than this. The entirety Of Afghanistan And small portions Of neighbouring countries will be available, showcasing our latest map technologies." & Environment.NewLine &
           "DCS: Afghanistan Is offered with a special 30% discount at $48.99 during the pre-purchase phase. The early access release price will be set at 20% off Or $55.99 until the final release date."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "Central Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ' Storing the checkbox lets shared code reach this row's selection state through the same
        ' field for every module.
        ModuleCHECKBOX = MODULES_THEATER_AFGHANISTAN_CHECKBOX
        ' Set True for the terrain rows and False for the asset-pack rows, so shared code can tell
        ' the two kinds apart.
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/616/y3won9j1ez3k7697p93fi6givdldqb7h/dcs-world-afghanistan-terrain.jpg"
        ' The Try covers only icon loading. Any failure, such as a missing file or an unreadable
        ' image, falls back to the built-in default icon instead of stopping the handler.
        Try
            If MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                ' The icon is read from the selected install only when the main button text
                ' carries the installed marker. A missing file then throws inside the Try and
                ' reaches the Catch.
                Using ICON_FILE = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\Afghanistan\Theme\icon.png")
                    ' The image is copied into a new Bitmap before the Using block disposes the
                    ' loaded one. This releases the file handle that Image.FromFile holds while
                    ' keeping a usable image in ModuleICN.
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ' The fallback matches the not-installed branch, so the panel always has an icon to
            ' show.
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed marker takes priority over the version check. A row labelled installed
        ' reports INSTALLED even when its chart version is above the build.
        If MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf y <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' A right click builds and shows the context menu. A left click on a focused main button
        ' opens the info panel below, and Click events from the action buttons fall through to the
        ' focus checks.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Pre-Order Trailer"

            ' Install and uninstall menu entries depend only on the version comparison, not on
            ' whether the module is installed. With y of 1, both are disabled even for an
            ' installed module.
            If y <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            ' The log line is written before the menu opens, so the entry appears even if the menu
            ' is dismissed straight away.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu is anchored to the main button, offset 10 pixels right and 20 down from its
            ' top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        ' Both conditions are required. Focus alone would also match after an earlier right click,
        ' and left button alone would not show which control raised the event.
        If MODULES_THEATER_AFGHANISTAN_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' These actions do not check the mouse button. They run for whichever of this row's buttons has
        ' focus when the event fires.
        If MODULES_THEATER_AFGHANISTAN_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_THEATER_AFGHANISTAN_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_AFGHANISTAN_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_THEATER_AFGHANISTAN_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_THEATER_AFGHANISTAN_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub


    ''' <summary>
    ''' The handler takes only a sender argument, as the checkbox control's CheckedChanged event
    ''' requires. A checked box gives the main button the highlight border, and an unchecked one
    ''' restores the normal text colour.
    ''' </summary>
    Private Sub MODULES_THEATER_IRAQ_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_IRAQ_CHECKBOX.CheckedChanged
        If MODULES_THEATER_IRAQ_CHECKBOX.Checked = True Then
            MODULES_THEATER_IRAQ_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_IRAQ_CHECKBOX.Checked = False Then
            MODULES_THEATER_IRAQ_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as the Afghanistan handler, with the Iraq version chart entries and
    ''' links. Only the data block and the icon path differ.
    ''' </summary>
    Private Sub MODULES_THEATER_IRAQ_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_IRAQ_BUTTON_MAIN.MouseDown, MODULES_THEATER_IRAQ_BUTTON_STEAM.Click, MODULES_THEATER_IRAQ_BUTTON_SHOP.Click, MODULES_THEATER_IRAQ_BUTTON_MANUALS.Click, MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.Click, MODULES_THEATER_IRAQ_BUTTON_INSTALL.Click

        'set versions and then compare them using versions class
        Dim DCS_VERSION = New Version(BUILD)
        Dim PROD_VERSION = New Version(VERSIONS_CHART_TERRAIN_IRAQ_ALL_VERS)
        ' Chart 3.0.0 against build 2.9.8 gives 1, so the row reports update required and the
        ' install menu entries are disabled.
        Dim y As Integer = PROD_VERSION.CompareTo(DCS_VERSION)

        ModuleNAME = "DCS: Iraq Theater"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " IRAQ_terrain"
        ModulePDFPATH = "\Mods\terrains\Iraq\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/iraq_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3248960/DCS_Iraq/"
        ModuleVID = "https://www.youtube.com/watch?v=3GZwZCEmfhg"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_IRAQ_ALL_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_IRAQ_ALL_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ModuleSUM = "The DCS: Iraq area: 1,820,000 km2" & Environment.NewLine &
           "28 highly detailed airfields" & Environment.NewLine &
           "Experience the full scope of Iraq's diverse and historically rich environment with DCS: Iraq. Fly over the entire country, from the deserts of the south to the mountains of the north, and immerse yourself in a landscape that has been the backdrop for some of the most significant air campaigns in history." & Environment.NewLine &
           "With exclusive high-quality ground objects and textures, DCS: Iraq offers unparalleled realism and detail. Engage in extensive missions and campaigns that cover various historical periods, and take advantage of the enhanced environmental effects that bring the region to life like never before."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "Central Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ' Assigning the Iraq checkbox here ties any later shared code to this row's selection
        ' rather than the previous row's.
        ModuleCHECKBOX = MODULES_THEATER_IRAQ_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/e6f/k7hyx955w03wy09jlsw2rthah6euibhz/dcs-world-iraq-terrain.jpg"
        Try
            If MODULES_THEATER_IRAQ_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                ' The icon path is built from the selected install folder. On failure, the Catch
                ' below substitutes the default icon.
                Using ICON_FILE = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\IRAQ\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Status is worked out separately from the icon, so a default icon can appear next to an
        ' INSTALLED status when the theme file could not be read.
        If MODULES_THEATER_IRAQ_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf y <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Pre-Order Trailer"

            If y <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_THEATER_IRAQ_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        ' The info panel opens only for a left press on the focused main button. Clicks on the
        ' action buttons are handled by the focus chain below.
        If MODULES_THEATER_IRAQ_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The chain picks at most one action, checking install, uninstall, manuals, shop and store
        ' in that order. A focused main button matches none of them.
        If MODULES_THEATER_IRAQ_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_THEATER_IRAQ_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_IRAQ_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_THEATER_IRAQ_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_THEATER_IRAQ_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the theater checkbox handlers. The border colour alone shows whether the Combined
    ''' Arms row is selected.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.CheckedChanged
        If MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Checked = True Then
            MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX.Checked = False Then
            MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Uses the same flow as the theater handlers, but with one chart version and asset-pack data.
    ''' THEATER_CAMPAIGN_MODULE is set to False here.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_COMBINED_ARMS_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.MouseDown, MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.Click, MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.Click, MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.Click, MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.Click, MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.Click

        'set versions and then compare them using versions class
        Dim DCS_VERSION = New Version(BUILD)
        Dim PROD_VERSION = New Version(VERSIONS_CHART_TECH_COMBINEDARMS_VERS)
        ' With an equal chart and build version, CompareTo returns 0, which still counts as
        ' available.
        Dim y As Integer = PROD_VERSION.CompareTo(DCS_VERSION)

        ModuleNAME = "DCS: Combined Arms"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " CA"
        ModulePDFPATH = "\Mods\tech\CombinedArms\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_combined_arms/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/240300/DCS_Combined_Arms/"
        ModuleVID = "https://www.youtube.com/watch?v=yFN1iFfvVG8"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TECH_COMBINEDARMS_DATE & " | Version: " & VERSIONS_CHART_TECH_COMBINEDARMS_VERS
        ModuleCAT = "DCS Series | Asset Pack | Digital Era"
        ModuleSUM = "In addition to flying the aircraft of DCS, Combined Arms allows the control of ground forces during the battle. Use the strategic map to move ground forces, set artillery fire missions, and control the ground battle. Jump into the role of a Joint Terminal Attack Controller (JTAC) and designate targets for close air support, or directly control an armored vehicle or air defense weapon and engage enemy forces."
        ModuleMFG = "Multiple"
        ModuleRLE = "Multiple"
        ModulePRO = "50,000+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = MODULES_ASSETPACK_COMBINED_ARMS_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/584/CA-DVD-cover-international_700x1000px.jpg"
        Try
            ' In this row, the icon is loaded when the version check passes, not when the
            ' installed marker is shown. So the file is read whenever y is zero or below, and a
            ' missing file falls back to the default icon.
            If y <= 0 Then
                ' The icon is read from the demo mods tree of the selected install rather than the
                ' terrain Theme folder used by the theaters.
                Using ICON_FILE = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\tech\CombinedArms\Skins\1\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The status text still uses the installed marker first, then the version result, exactly
        ' as in the theater rows.
        If MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf y <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            ' The menu caption uses the Launch Trailer wording for this row. It is set on every
            ' right click because the same menu item is shared by all rows.
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            ' As in the other rows, a positive comparison disables both install and uninstall
            ' entries before the menu is shown.
            If y <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        If MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' Install, uninstall, manual and store actions run only when their own button has focus. A
        ' Click event from a button that did not take focus falls through without calling any of
        ' them.
        If MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_ASSETPACK_COMBINED_ARMS_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Same selection highlight rule as the other checkbox handlers, applied to the World War II
    ''' assets row.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_WWII_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ASSETPACK_WWII_CHECKBOX.CheckedChanged
        If MODULES_ASSETPACK_WWII_CHECKBOX.Checked = True Then
            MODULES_ASSETPACK_WWII_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ASSETPACK_WWII_CHECKBOX.Checked = False Then
            MODULES_ASSETPACK_WWII_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the shared row pattern, except that the chart version depends on which build line is
    ''' active, as chosen just below.
    ''' </summary>
    Private Sub MODULES_ASSETPACK_WWII_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ASSETPACK_WWII_BUTTON_MAIN.MouseDown, MODULES_ASSETPACK_WWII_BUTTON_STEAM.Click, MODULES_ASSETPACK_WWII_BUTTON_SHOP.Click, MODULES_ASSETPACK_WWII_BUTTON_MANUALS.Click, MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.Click, MODULES_ASSETPACK_WWII_BUTTON_INSTALL.Click

        'set versions and then compare them using versions class
        Dim DCS_VERSION = New Version(BUILD)
        Dim PROD_VERSION = New Version(VERSIONS_CHART_TECH_WWIIASSETS_20_VERS)
        ' When the edge flag is False, the 1.5 chart entry replaces the 2.0 one before the
        ' comparison. So y always reflects the version line matching the current build flag.
        If DCS_WORLD_EDGE4_VERSION = False Then
            PROD_VERSION = New Version(VERSIONS_CHART_TECH_WWIIASSETS_15_VERS)
        End If
        ' For example, if the flag is False with chart 1.5.8 against build 1.5.9, the result is -1
        ' and the module is available. With the flag True and a 2.x chart entry above the build,
        ' the result is 1.
        Dim y As Integer = PROD_VERSION.CompareTo(DCS_VERSION)

        ModuleNAME = "DCS: WORLD WAR II ASSETS"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " WWII-ARMOUR"
        ModulePDFPATH = "\Mods\tech\WWII Units\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/wwii_assets_pack/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/684851/DCS_World_War_II_Assets_Pack/"
        ModuleVID = "https://www.youtube.com/watch?v=jxbK2fYwptA"
        ' The release text lists both version lines side by side, whichever one was used for the
        ' comparison above.
        ModuleREL = "Release Date(s): " & "Version 1.5:" & VERSIONS_CHART_TECH_WWIIASSETS_15_DATE & " / " & "Version 2.0+: " & VERSIONS_CHART_TECH_WWIIASSETS_20_DATE & " | Version(s): " & VERSIONS_CHART_TECH_WWIIASSETS_15_VERS & " / " & VERSIONS_CHART_TECH_WWIIASSETS_20_VERS
        ModuleCAT = "DCS Series | Asset Pack | WWII Era"
        ModuleSUM = "The DCS: World War II Assets Pack provides numerous World War II air, land and sea assets to populate the Normandy and other DCS World maps with. Eagle Dynamics has spent several years creating an entirely new set of combat vehicles to support DCS: World War II, and each unit is created with an exceptional level of detail and accuracy.In addition to populating World War II era maps, this asset pack can be used with all other DCS World map modules."
        ModuleMFG = "Multiple"
        ModuleRLE = "Multiple"
        ModulePRO = "50,000+ Units"
        ModuleSRV = "Retired"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = MODULES_ASSETPACK_WWII_CHECKBOX
        ' The asset pack is flagged False, like Combined Arms, to keep it apart from the theater
        ' rows.
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/574/DCS_DCS_WWII_Assets_pack_700x1000.jpg"
        Try
            ' As with Combined Arms, the icon load is gated by the version check, not by the
            ' installed marker.
            If y <= 0 Then
                ' The icon is read from the core mods tree. Copying it into a Bitmap inside Using
                ' releases the file as soon as the copy exists.
                Using ICON_FILE = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\CoreMods\WWII Units\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The installed marker in the button text wins first, then the version result decides
        ' between available and update required.
        If MODULES_ASSETPACK_WWII_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf y <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        ' The right-click branch repeats the shared menu setup. Trailer caption, menu entry states
        ' and the log line are all refreshed before the menu is shown at the main button.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            If y <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_ASSETPACK_WWII_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If

        If MODULES_ASSETPACK_WWII_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
            MODULE_INFO_PANEL_OPEN()
        End If
        ' The final dispatch matches the other rows. Exactly one focused action button triggers
        ' its shared routine, which runs after every Module field for this asset pack has been
        ' set.
        If MODULES_ASSETPACK_WWII_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_ASSETPACK_WWII_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_ASSETPACK_WWII_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_ASSETPACK_WWII_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_ASSETPACK_WWII_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

End Class
