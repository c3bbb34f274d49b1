' Click and mouse-down handlers for four terrain tiles fill one shared set of form fields
' describing a single terrain: its name, developer, pages, summary, icon and install status. After
' filling them, each handler routes the user action that raised the event. Each info handler first
' compares the terrain's charted version with BUILD using System.Version, and that result decides
' both the status text and whether the menu's install and uninstall items are enabled. One handler
' serves every button on a tile, so the button that has focus, not sender, picks which routine
' runs: the info panel, install, uninstall, manual or store. That routine always runs after every
' field is assigned. Separate checkbox handlers switch a tile's main button border between two
' theme colours.
Imports System.Data.SqlTypes
Imports System.Drawing.Text
Imports System.IO.Compression
Imports System.Reflection
Imports System.Reflection.Emit
Imports System.Runtime.CompilerServices
Imports MetroSet_UI
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Serialization
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Finalize Theater Module INFO"


#Region "MODULES_THEATER_NORMANDY"

    ''' <summary>
    ''' One handler covers all six Normandy buttons: MouseDown on the main button, plus Click on the
    ''' install, uninstall, manuals, shop and store buttons. sender is never read, so the action
    ''' chosen at the end depends only on which control has focus when the event fires.
    ''' </summary>
    Private Sub MODULES_THEATER_NORMANDY_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_NORMANDY_BUTTON_STEAM.Click,
        MODULES_THEATER_NORMANDY_BUTTON_SHOP.Click, MODULES_THEATER_NORMANDY_BUTTON_MANUALS.Click, MODULES_THEATER_NORMANDY_BUTTON_MAIN.MouseDown,
        MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.Click, MODULES_THEATER_NORMANDY_BUTTON_INSTALL.Click
        '------------------------'------------------------'------------------------ZERO INDEX VARIABLEs
        Dim CUR_BUILD = New Version(BUILD)
        ' New Version throws on a string that is not a dotted number, so a malformed chart or
        ' BUILD value ends the handler here before any shared field is written.
        Dim CHART_CHECK1 = New Version(VERSIONS_CHART_TERRAIN_NORMANDY_VERS)
        ' CompareTo is negative when the chart version is older than the build, zero when they are
        ' equal and positive when the chart is newer. For example, chart 2.5.6 against build 2.7.0
        ' gives -1, so TEST1 <= 0 means the running build already reaches the terrain's version.
        ' Missing components count as lower, so 2.7 compares below 2.7.0.
        Dim TEST1 = CHART_CHECK1.CompareTo(CUR_BUILD)
        '------------------------'------------------------'------------------------MODULE INFO SETUP
        Dim CK2 As Version = New Version(VERSIONS_CHART_TERRAIN_NORMANDY2_VERS)
        ' This second chart entry decides which edition's name, release line, product page, box
        ' art and video are shown. If the build is at or past it (chart 2.9.0, build 2.9.1,
        ' CompareTo -1), the newer edition is described; otherwise the older one is. Availability
        ' further down still rests on TEST1, which uses the first chart entry.
        If CK2.CompareTo(CUR_BUILD) <= 0 Then
            '------------------------'------------------------'------------------------MODULE INFO NEW NORMANDY 2.0 Theater
            ModuleNAME = "DCS: Normandy 2.0 Theater"
            ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_NORMANDY2_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_NORMANDY2_VERS
            ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/normandy_2.0_terrain/"
            ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/b7a/3w5c9xzpvxwa373mjc2m2zyzug01way1/dcs-world-normandy-2.0-terrain.jpg"
            ModuleVID = "https://www.youtube.com/watch?v=HfVANTmmsGE"
        Else
            '------------------------'------------------------'------------------------MODULE INFO OLD NORMANDY 1944 Theater
            ModuleNAME = "DCS: Normandy 1944 Theater"
            ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_NORMANDY_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_NORMANDY_VERS
            ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/normandy_terrain/"
            ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/00d/DCS-Normandy-1944_700x1000-2.jpg"
            ModuleVID = "https://www.youtube.com/watch?v=O2iXhl1lIU0"
        End If

        ' From here on the values do not depend on the edition picked above, so the developer, ID,
        ' manual folder, store link and summary are the same whichever branch ran.
        ModuleDEV = "UGRA Media"
        ModuleID = " NORMANDY_terrain"
        ModulePDFPATH = "\Mods\terrains\Normandy\Doc"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/684850/DCS_Normandy_1944_Map/"
        ModuleCAT = "DCS Series | Terrain Theater | Historical / WWII Era"
        ' In a VB string each doubled quote stands for one quote character, so the four quotes on
        ' each side of Atlantic Wall put two quote marks into the text.
        ModuleSUM = "The DCS: Normandy 1944 Map is centered on the World War II battlefield in France and England, and is specifically created to depict the period after the D-Day landings and the establishment of several allied airfields in Normandy to support the beachhead breakout in late June 1944. The map measures 410 x 510 kilometers and includes airfields in both France and England. The map includes the famous D-Day landing beaches and the """"Atlantic Wall"""", cliffs of Normandy and southern England, large cities like Paris and London, ports of Cherbourg, Le Havre and Dover, and 70 airfields, including grass airfields."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions, 1939 - 1945"
        ' Stores a reference to this tile's checkbox next to the other Module* values, so later
        ' code working from the shared fields can reach the checkbox of the tile that raised the
        ' event.
        ModuleCHECKBOX = Me.MODULES_THEATER_NORMANDY_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True
        ' The icon is read from the build folder only when the main button's text marks the
        ' terrain as installed. If that read throws for any reason, such as a missing or
        ' unreadable file, the default resource is used, so ModuleICN is assigned on every path.
        Try
            If MODULES_THEATER_NORMANDY_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                ' Copying into a new Bitmap and disposing the loaded image at End Using releases
                ' the file that Image.FromFile holds open, so the copy no longer depends on the
                ' file. The path is SELECTED_BUILDPATH plus a fixed relative path.
                Using ICN = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\Normandy\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICN)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The status has three outcomes, checked in order. Installed button text wins regardless
        ' of version; otherwise the terrain is available when TEST1 <= 0; otherwise an update is
        ' required, e.g. chart 2.8.0 with build 2.7.5 gives CompareTo 1.
        If MODULES_THEATER_NORMANDY_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf TEST1 <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If

        '------------------------'------------------------'------------------------VIDEO LINK MENU PROMPT AREA
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            If TEST1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log line is written before the menu appears and is prefixed with the date, time
            ' and category strings.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_THEATER_NORMANDY_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If


        ' A left press opens the info panel only while the main button has focus, and by then
        ' every Module* field above holds this terrain's values.
        If MODULES_THEATER_NORMANDY_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' At most one of these routines runs per event: the first focused button in the chain
        ' wins. If none of the five action buttons has focus, nothing more happens.
        If MODULES_THEATER_NORMANDY_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_THEATER_NORMANDY_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_NORMANDY_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_THEATER_NORMANDY_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_THEATER_NORMANDY_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "MODULES_THEATER_PERSIAN_GULF"
    ''' <summary>
    ''' Toggles the main button's border: the highlight colour while the checkbox is checked, the
    ''' normal button text colour once cleared. The ElseIf matches whenever the first test fails,
    ''' because Checked has only two values.
    ''' </summary>
    Private Sub MODULES_THEATER_PERSIAN_GULF_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_PERSIAN_GULF_CHECKBOX.CheckedChanged
        If MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Checked = True Then
            MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_PERSIAN_GULF_CHECKBOX.Checked = False Then
            MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the Normandy handler but with one edition: version test, shared fields, icon,
    ''' status, right-click menu, then focus-based dispatch.
    ''' </summary>
    Private Sub MODULES_THEATER_PERSIAN_GULF_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.Click,
        MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.Click, MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.Click, MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.MouseDown,
        MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.Click, MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.Click
        '------------------------'------------------------'------------------------MODULE INFO SETUP
        Dim CUR_BUILD = New Version(BUILD)
        Dim CHART_CHECK1 = New Version(VERSIONS_CHART_TERRAIN_PERSIANGULF_VERS)
        ' TEST1 drives both the status string and the menu items' enabled state. Equal versions
        ' give 0, which counts as available.
        Dim TEST1 = CHART_CHECK1.CompareTo(CUR_BUILD)
        ModuleNAME = "DCS: Persian Gulf Theater"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " PERSIANGULF_terrain"
        ModulePDFPATH = "\Mods\terrains\PersianGulf\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/persiangulf_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411890/DCS_Persian_Gulf/"
        ModuleVID = "https://www.youtube.com/watch?v=e8WJRBRp2EU"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_PERSIANGULF_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_PERSIANGULF_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ' VB strings have no backslash escapes, so \' stays in the summary as two characters.
        ModuleSUM = "The Persian Gulf Map for DCS World focuses on the Strait of Hormuz, which is the strategic choke point between the oil-rich Persian Gulf and the rest of the world. Flanked by Iran to the North and western-supported UAE and Oman to the south, this has been one of the world\'s most dangerous flash points for decades. It was the location of Operation Praying Mantis in 1988 in which the US Navy sank several Iranian naval vessels."
        ModuleMFG = "Eastern Hemisphere | Asia"
        ModuleRLE = "West Asia Industrial Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = Me.MODULES_THEATER_PERSIAN_GULF_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ' Box art is assigned after the checkbox and campaign flag. The order inside the setup
        ' block does not matter as long as every field is set before the calls at the end.
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/922/DCS_Persian-Gulf_700x1000_v1b.jpg"
        ' Same icon rule as Normandy: the build-folder icon only when the button shows installed,
        ' and the default resource on any exception.
        Try
            If MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                Using ICN = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\PersianGulf\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICN)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Installed text takes priority even when TEST1 is positive, so a terrain newer than the
        ' build can still read INSTALLED.
        If MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf TEST1 <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        '------------------------'------------------------'------------------------VIDEO LINK MENU PROMPT AREA
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            If TEST1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If


        ' The info panel opens only for a left press with the main button focused. Clicks on the
        ' action buttons fall through to the dispatch below.
        If MODULES_THEATER_PERSIAN_GULF_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' Focus, not sender, chooses the routine, so a button that has not taken focus when the
        ' event arrives triggers none of these.
        If MODULES_THEATER_PERSIAN_GULF_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_THEATER_PERSIAN_GULF_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_PERSIAN_GULF_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_THEATER_PERSIAN_GULF_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_THEATER_PERSIAN_GULF_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "MODULES_THEATER_THE_CHANNEL"
    ''' <summary>
    ''' Same border toggle for The Channel tile: the highlight colour while checked, the theme
    ''' button text colour otherwise.
    ''' </summary>
    Private Sub MODULES_THEATER_THE_CHANNEL_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_THE_CHANNEL_CHECKBOX.CheckedChanged
        If MODULES_THEATER_THE_CHANNEL_CHECKBOX.Checked = True Then
            MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_THE_CHANNEL_CHECKBOX.Checked = False Then
            MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Follows the Persian Gulf handler step for step, with The Channel's chart entry, folders and
    ''' texts.
    ''' </summary>
    Private Sub MODULES_THEATER_THE_CHANNEL_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.Click,
        MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.Click, MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.Click, MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.MouseDown,
        MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.Click, MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.Click
        '------------------------'------------------------'------------------------MODULE INFO SETUP
        Dim CUR_BUILD = New Version(BUILD)
        Dim CHART_CHECK1 = New Version(VERSIONS_CHART_TERRAIN_THECHANNEL_VERS)
        ' Example: chart 2.7.0 against build 2.7.0 gives 0, so the terrain is listed as available
        ' and the menu's install items are enabled.
        Dim TEST1 = CHART_CHECK1.CompareTo(CUR_BUILD)
        ModuleNAME = "DCS: The Channel Theater"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " THECHANNEL_terrain"
        ModulePDFPATH = "\Mods\terrains\TheChannel\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/the_channel_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120301/DCS_The_Channel/"
        ModuleVID = "https://www.youtube.com/watch?v=zGFwlbKdqkY"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_THECHANNEL_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_THECHANNEL_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Historical / WWII Era"
        ModuleSUM = "Separating England from the Third Reich in World War II, the English Channel provided a barrier that the axis could not breach. The Channel map provides a detailed and accurate representation of southeastern England and the adjacent region across the Channel in mainland Europe. It encompasses all of the historical airfields, urban areas, roads and rails, ports and other features that make it the perfect setting for the World War II air war in Europe between the late 1930s and 1944."
        ModuleMFG = "Eastern Hemisphere | Europe"
        ModuleRLE = "Historical WWII Conflict Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions, 1939 - 1945"
        ModuleCHECKBOX = Me.MODULES_THEATER_THE_CHANNEL_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ' Like the other fixed values, the box art is set before the icon and status steps and
        ' before any routine at the end runs.
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/046/DCS_The-Channel_700x1000_v2.jpg"
        Try
            If MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                ' The icon path uses TheChannel's theme folder under the selected build, matching
                ' the folder used in ModulePDFPATH.
                Using ICN = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\TheChannel\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICN)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Button text is checked again here rather than reusing the icon branch, so the status
        ' comes out right even when the icon read threw and fell back.
        If MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf TEST1 <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        '------------------------'------------------------'------------------------VIDEO LINK MENU PROMPT AREA
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            If TEST1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If


        ' The left-press check sits after the menu code, so a right press never opens the info
        ' panel.
        If MODULES_THEATER_THE_CHANNEL_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' As on the other tiles, the first focused action button decides the single routine that
        ' runs.
        If MODULES_THEATER_THE_CHANNEL_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_THEATER_THE_CHANNEL_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_THE_CHANNEL_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_THEATER_THE_CHANNEL_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_THEATER_THE_CHANNEL_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "MODULES_THEATER_SYRIA"
    ''' <summary>
    ''' Border toggle for the Syria tile, using the same two theme colours as the other checkbox
    ''' handlers.
    ''' </summary>
    Private Sub MODULES_THEATER_SYRIA_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_SYRIA_CHECKBOX.CheckedChanged
        If MODULES_THEATER_SYRIA_CHECKBOX.Checked = True Then
            MODULES_THEATER_SYRIA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_SYRIA_CHECKBOX.Checked = False Then
            MODULES_THEATER_SYRIA_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same handler shape as The Channel, built from Syria's chart entry, folder names and
    ''' descriptive strings.
    ''' </summary>
    Private Sub MODULES_THEATER_SYRIA_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_THEATER_SYRIA_BUTTON_STEAM.Click,
        MODULES_THEATER_SYRIA_BUTTON_SHOP.Click, MODULES_THEATER_SYRIA_BUTTON_MANUALS.Click, MODULES_THEATER_SYRIA_BUTTON_MAIN.MouseDown,
        MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.Click, MODULES_THEATER_SYRIA_BUTTON_INSTALL.Click
        '------------------------'------------------------'------------------------MODULE INFO SETUP
        Dim CUR_BUILD = New Version(BUILD)
        Dim CHART_CHECK1 = New Version(VERSIONS_CHART_TERRAIN_SYRIA_VERS)
        ' A build older than Syria's chart version gives a positive TEST1. That marks the terrain
        ' as needing an update and disables install and uninstall in the menu.
        Dim TEST1 = CHART_CHECK1.CompareTo(CUR_BUILD)
        ModuleNAME = "DCS: Syria Theater"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " SYRIA_terrain"
        ModulePDFPATH = "\Mods\terrains\Syria\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/terrains/syria_terrain/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1120300/DCS_Syria/"
        ModuleVID = "https://www.youtube.com/watch?v=0sQYegKG3hM"
        ModuleREL = "Release Date: " & VERSIONS_CHART_TERRAIN_SYRIA_DATE & " | Version: " & VERSIONS_CHART_TERRAIN_SYRIA_VERS
        ModuleCAT = "DCS Series | Terrain Theater | Post War / Digital Era"
        ' The four quotes on each side of what If become two quote marks each in the summary,
        ' since every doubled quote is one character.
        ModuleSUM = "The Syria map is 650 km north to south and 1000 km east to west, giving a total map area of 676,000 sq km. The map includes the island of Cyprus, Lebanon, Syria, parts of Israel, Turkey, Jordan and Iraq. The map is divided between the coastal areas of the eastern Mediterranean, coastal mountain ranges and the interior of the desert. The map of Syria is a diverse map that provides many historical scenarios and """"what If"""" scenarios. The map shows more than 60 airfields and heliports."
        ModuleMFG = "Eastern Hemisphere | Europe / Asia"
        ModuleRLE = "Transcontinental Region"
        ModulePRO = "1 Unit"
        ModuleSRV = "Active"
        ModuleOPER = "Multiple Coalitions"
        ModuleCHECKBOX = Me.MODULES_THEATER_SYRIA_CHECKBOX
        THEATER_CAMPAIGN_MODULE = True

        ' Like the other fixed values, the box art is assigned before the icon and status steps.
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/7e3/DCS_Syria_700x1000_v1.jpg"
        Try
            If MODULES_THEATER_SYRIA_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
                ' If the Syria icon file is missing while the button reads installed, the
                ' exception is caught below and the default icon is used.
                Using ICN = System.Drawing.Image.FromFile(SELECTED_BUILDPATH & "\Mods\terrains\Syria\Theme\icon.png")
                    ModuleICN = New System.Drawing.Bitmap(ICN)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Status strings are plain text with a pipe separator. An installed terrain never shows
        ' the availability part.
        If MODULES_THEATER_SYRIA_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf TEST1 <= 0 Then
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        Else
            ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
        End If
        '------------------------'------------------------'------------------------VIDEO LINK MENU PROMPT AREA
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            MODULE_MENU_TRAILER01.Text = ("Youtube Video: " & ModuleNAME & " Launch Trailer")
            If TEST1 <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_THEATER_SYRIA_BUTTON_MAIN, New System.Drawing.Point(10, 20))
        End If


        If MODULES_THEATER_SYRIA_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = MouseButtons.Left Then
                Call MODULE_INFO_PANEL_OPEN()
            End If
        End If

        ' Exactly the same five-way focus dispatch as the other theaters, run after all Syria
        ' fields are set.
        If MODULES_THEATER_SYRIA_BUTTON_INSTALL.Focused Then
            Call MODULE_INSTALL()
        ElseIf MODULES_THEATER_SYRIA_BUTTON_UNINSTALL.Focused Then
            Call MODULE_UNINSTALL()
        ElseIf MODULES_THEATER_SYRIA_BUTTON_MANUALS.Focused Then
            Call MODULE_MANUAL()
        ElseIf MODULES_THEATER_SYRIA_BUTTON_SHOP.Focused Then
            Call MODULE_ED_STORE()
        ElseIf MODULES_THEATER_SYRIA_BUTTON_STEAM.Focused Then
            Call MODULE_STEAM_STORE()
        End If
    End Sub
#End Region

#Region "MODULES_THEATER_MARIANAS_MODERN"
    ''' <summary>
    ''' Border toggle for the modern Marianas tile: the highlight colour while checked, the theme
    ''' button text colour when cleared.
    ''' </summary>
    Private Sub MODULES_THEATER_MARIANAS_MODERN_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.CheckedChanged
        If MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Checked = True Then
            MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_THEATER_MARIANAS_MODERN_CHECKBOX.Checked = False Then
            MODULES_THEATER_MARIANAS_MODERN_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

#End Region

#End Region

End Class
