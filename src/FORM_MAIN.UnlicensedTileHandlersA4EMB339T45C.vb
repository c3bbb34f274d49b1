' Fills the form's shared module fields (name, developer, links, release text, summary, icon and
' install state) for three community aircraft add-ons, then acts on whichever control raised the
' event. Each handler serves its main tile's MouseDown and its shop button's Click. Two of them
' also serve a manuals button's Click. So each routine decides what to do from the mouse button
' and from which control has focus. A right press builds and shows the shared module context menu,
' a left press on the focused tile opens the info panel, and a focused shop or manuals button
' opens the store routine or the manual folder. The fields are always written first, so every
' later step in the same call works from this module's values.
Imports System.Diagnostics.Eventing
Imports System.Diagnostics
Imports System.Management
Imports System.Runtime.CompilerServices
Imports System.Security.Principal
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The fields below are overwritten on every call, so the last tile or button touched decides
    ''' what the shared menu and info panel are given.
    ''' </summary>
    Private Sub A4E_UNLICENSED_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_UNLICENSED_A4EC_BUTTON_SHOP.Click, MODULES_UNLICENSED_A4EC_BUTTON_MAIN.MouseDown
        ModuleNAME = "A-4E-C for DCS"
        ModuleDEV = "DCS Community Members"
        ModuleID = " A-4E-C"
        ' The manual path is empty because this handler has no manuals button, so nothing here
        ' joins it onto the game folder.
        ModulePDFPATH = ""
        ModulePROD_PAGE = "https://forum.dcs.world/topic/290302-community-a-4e-c-v22-october-2023/"
        ' The Steam page is empty; this add-on is offered only as a forum download, which is also
        ' why both store captions below point at the forums.
        ModuleSTEAM_PAGE = ""
        ModuleVID = "https://www.youtube.com/watch?v=jlE2nPgP6WU"
        ModuleREL = "Release Date: 01/03/2022 | Version: 2.2"
        ModuleCAT = "DCS Series | Unlicensed Module | Post War Era"
        ModuleSUM = "The A-4 was a cold war workhorse which proved to be a capable, reliable light attack aircraft to dozens of nations around the world. From the jungles of southeast Asia, to the desert of Sinai, to the coasts of South America, the scooter was a common sight above battlefields around the world for decades." + System.Environment.NewLine + System.Environment.NewLine + "The A-4E-C represents more than five years of work on behalf of the development team. We’re thrilled to share our most comprehensive DCS World module to date in this 2.0 ""Forever Free"" update, featuring a realistic flight model, improved systems simulations, increased functionality across all DCS World’s available maps, full carrier compatibility, radios, air refueling, and improvements to the ground radar, sound feedback, textures, controls and inputs. This update also adds a user manual in PDF format as well as in the DCS kneeboard, packed with useful checklists and procedures that cover everything from start-up to weapons deployment."
        ModuleMFG = "Douglas Aircraft Company / McDonnell Douglas"
        ModuleRLE = "Attack / Aggressor"
        ModulePRO = "2900+ Units"
        ModuleSRV = "Limited"
        ModuleOPER = "United States Navy, Retired" + System.Environment.NewLine + "United States Marine Corps, Retired" + System.Environment.NewLine + "Israeli Air Force, Retired" + System.Environment.NewLine + "Mulltiple Export Operators"
        ' All three handlers assign the same utilities master checkbox as ModuleCHECKBOX.
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        ' The icon is read from the selected saved-games folder. Any failure, such as a missing
        ' folder, a missing file or an unreadable image, falls back to the built-in default icon,
        ' so ModuleICN is set on both paths and never keeps the previous module's picture.
        Try
            Using loadedIcon As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_SAVEGPATH & "\Mods\aircraft\A-4E-C\Skins\1\icon.png")
                ' Copying into a new Bitmap lets the Using block dispose the image returned by
                ' FromFile. That releases the lock GDI+ holds on a file-backed image, while
                ' ModuleICN keeps its own copy.
                ModuleICN = New System.Drawing.Bitmap(loadedIcon)
            End Using
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' Install state comes from the tile caption, not the disk. A caption such as "A-4E-C •
        ' INSTALLED" yields "INSTALLED", and any caption without that marker yields the download
        ' text.
        If MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        End If

        MODULE_INFO_SHOP.Text = "DOWNLOAD MODULE" + System.Environment.NewLine + "THROUGH ED FORUMS"
        MODULE_INFO_STEAM.Text = "DOWNLOAD MODULE" + System.Environment.NewLine + "THROUGH ED FORUMS"
        ' The menu branch runs only when MOUSE_BUTTON reports the right button for this event.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_NAME.Text = ModuleNAME & " By " & ModuleDEV
            MODULE_MENU_NAME.Image = ModuleICN
            MODULE_MENU_INSTALL.Text = "Install " & ModuleNAME
            MODULE_MENU_UNINSTALL.Text = "Uninstall " & ModuleNAME
            MODULE_MENU_MANUALS.Text = ModuleNAME & " Manuals"
            MODULE_MENU_EDSTORE.Text = "ED E-Shop: " & ModuleNAME
            MODULE_MENU_STEAM.Text = "Steam Store: " & ModuleNAME
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Forever Free Launch Trailer"
            ' The trailer entry is enabled only when a video link is set. All three modules here
            ' set one, so this check matters only if ModuleVID is cleared.
            If ModuleVID = "" Then
                MODULE_MENU_TRAILER01.Enabled = False
            Else
                MODULE_MENU_TRAILER01.Enabled = True
            End If

            'DISABLE AS WE ARE NOT UPDATING GUI YET'S
            MODULE_MENU_INSTALL.Enabled = False
            MODULE_MENU_UNINSTALL.Enabled = False
            ' The log line is the date, time and category prefixes followed by the module name,
            ' written just before the menu appears.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' Show with a control and a point uses that control's client coordinates, so the menu
            ' opens 10 pixels right and 20 down from the tile's top-left corner.
            MODULE_MAIN_MENU.Show(MODULES_UNLICENSED_A4EC_BUTTON_MAIN, New Point(10, 20))
        End If
        ' Both tests are needed: the focus test ties the press to this tile, and the button test
        ' keeps a right press from opening the panel behind the menu.
        If MODULES_UNLICENSED_A4EC_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        ' Clicking the shop button normally leaves it focused, so this branch hands control to the
        ' store routine after all fields for this module are set.
        If MODULES_UNLICENSED_A4EC_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        End If
    End Sub
    ''' <summary>
    ''' Runs the same flow as the A-4E-C handler, plus a manuals button whose Click opens the manual
    ''' folder under the saved-games path.
    ''' </summary>
    Private Sub MB339FREE_UNLICENSED_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_UNLICENSED_MB339A_BUTTON_SHOP.Click, MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.Click, MODULES_UNLICENSED_MB339A_BUTTON_MAIN.MouseDown
        ModuleNAME = "MB-339A/PAN for DCS"
        ModuleDEV = "IndiaFoxtEcho"
        ModuleID = " MB339_FREE"
        ' This path is appended directly to SELECTED_SAVEGPATH, so it must start with a backslash
        ' and the base must not end with one. For example, a base of "C:\Saved Games\DCS" gives
        ' "C:\Saved Games\DCS\Mods\Aircraft\MB-339PAN\Docs".
        ModulePDFPATH = "\Mods\Aircraft\MB-339PAN\Docs"
        ModulePROD_PAGE = "https://forum.dcs.world/topic/209209-mb-339apan-by-frecce-tricolori-virtuali-only-compatible-with-dcs-world-256/"
        ModuleSTEAM_PAGE = ""
        ModuleVID = "https://www.youtube.com/watch?v=EOPch65me7E"
        ModuleREL = "Release Date: 06/30/2019 | Version: 2.0.1"
        ModuleCAT = "DCS Series | Unlicensed Module | Post War Era"
        ModuleSUM = "The Aermacchi MB-339 is a military jet trainer and light attack aircraft designed and manufactured by Italian aviation company Aermacchi." + System.Environment.NewLine + System.Environment.NewLine + "The Aermacchi MB-339 is a military jet trainer and light attack aircraft designed and manufactured by Italian aviation company Aermacchi."
        ModuleMFG = "Aermacchi"
        ModuleRLE = "Advanced Trainer / Light Attack"
        ModulePRO = "230 Units"
        ModuleSRV = "Active"
        ModuleOPER = "Italian Air Force" + System.Environment.NewLine + "Eritrean Air Force" + System.Environment.NewLine + "United Arab Emirates Air Force" + System.Environment.NewLine + "Multiple Operators, 1979 - Present"
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        Try
            ' Icon locations differ per module: this one is under the first skin folder, while the
            ' T-45C icon is under a Theme folder.
            Using loadedIcon As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_SAVEGPATH & "\Mods\aircraft\MB-339PAN\Skins\1\icon.png")
                ModuleICN = New System.Drawing.Bitmap(loadedIcon)
            End Using
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        If MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        End If

        MODULE_INFO_SHOP.Text = "DOWNLOAD MODULE" + System.Environment.NewLine + "THROUGH ED FORUMS"
        MODULE_INFO_STEAM.Text = "DOWNLOAD MODULE" + System.Environment.NewLine + "THROUGH ED FORUMS"
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_NAME.Text = ModuleNAME & " By " & ModuleDEV
            MODULE_MENU_NAME.Image = ModuleICN
            MODULE_MENU_INSTALL.Text = "Install " & ModuleNAME
            MODULE_MENU_UNINSTALL.Text = "Uninstall " & ModuleNAME
            MODULE_MENU_MANUALS.Text = ModuleNAME & " Manuals"
            MODULE_MENU_EDSTORE.Text = "ED E-Shop: " & ModuleNAME
            MODULE_MENU_STEAM.Text = "Steam Store: " & ModuleNAME
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Unlicenced Launch Trailer"
            If ModuleVID = "" Then
                MODULE_MENU_TRAILER01.Enabled = False
            Else
                MODULE_MENU_TRAILER01.Enabled = True
            End If


            'DISABLE AS WE ARE NOT UPDATING GUI YET'S
            MODULE_MENU_INSTALL.Enabled = False
            MODULE_MENU_UNINSTALL.Enabled = False
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_UNLICENSED_MB339A_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_UNLICENSED_MB339A_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        If MODULES_UNLICENSED_MB339A_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_UNLICENSED_MB339A_BUTTON_MANUALS.Focused Then
            Try
                ' Process.Start on a folder path hands it to the shell, which opens it in the file
                ' browser. A missing folder throws, and the error is caught and logged with the
                ' CAT_SCN prefix instead of being shown to the user.
                Process.Start(SELECTED_SAVEGPATH & ModulePDFPATH)
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "No Manuals For " & ModuleNAME)
            End Try
            ' Focus moves to the module tab control after the attempt, so the manuals button no
            ' longer reports Focused. This keeps a later event routed here from taking this branch
            ' because of leftover focus.
            ActiveControl = TAB_CONTROL_MAIN_MODULES
        End If
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the other two handlers; only the module values, the icon
    ''' location and the trailer caption differ.
    ''' </summary>
    Private Sub T45C_UNLICENSED_MODULE_INFO(ByVal sender As Object, ByVal e As EventArgs) Handles MODULES_UNLICENSED_T45C_BUTTON_SHOP.Click, MODULES_UNLICENSED_T45C_BUTTON_MANUALS.Click, MODULES_UNLICENSED_T45C_BUTTON_MAIN.MouseDown
        ModuleNAME = "T-45C GOSHawk for DCS"
        ModuleDEV = "VNAO Simulations"
        ModuleID = " T45C_FREE"
        ' The manual folder is joined onto the saved-games path in the same way as the MB-339 one,
        ' with the same leading-backslash rule.
        ModulePDFPATH = "\Mods\Aircraft\VNAO_T45\Documentation"
        ModulePROD_PAGE = "https://forum.dcs.world/topic/203816-vnao-t-45-goshawk/"
        ModuleSTEAM_PAGE = ""
        ModuleVID = "https://www.youtube.com/watch?v=2NYpy2S4q18"
        ModuleREL = "Release Date: 04/06/2019 | Version: 1.0.0"
        ModuleCAT = "DCS Series | Unlicensed Module | Digital Era"
        ModuleSUM = "What started as the T-45A and has since been changed to the C is the first iteration of the goshawk trainer that is currently in use by the US Navy. The McDonnell Douglas (now Boeing) T-45 Goshawk is a highly modified version of the British BAE Systems Hawk land-based training jet aircraft. Manufactured by McDonnell Douglas (now Boeing) and British Aerospace (now BAE Systems), the T-45 is used by the United States Navy as an aircraft carrier-capable trainer."
        ModuleMFG = "McDonnell Douglas / British Aerospace (Now Boeing / BAE Systems)"
        ModuleRLE = "Naval Trainer"
        ModulePRO = "221 Units"
        ModuleSRV = "Active"
        ModuleOPER = "United States Navy"
        ModuleCHECKBOX = MODULES_UTILITIES_MASTER_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = My.Resources.ED_DEFAULT_BOX_ART
        Try
            ' Here the icon sits in the add-on's Theme folder rather than under a skin folder; if
            ' it is missing, the default icon is used, as in the other handlers.
            Using loadedIcon As System.Drawing.Image = System.Drawing.Image.FromFile(SELECTED_SAVEGPATH & "\Mods\aircraft\VNAO_T45\Theme\icon.png")
                ModuleICN = New System.Drawing.Bitmap(loadedIcon)
            End Using
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try
        ' The same caption test applies: a tile without the "• INSTALLED" marker gets the download
        ' text.
        If MODULES_UNLICENSED_T45C_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
        End If

        MODULE_INFO_SHOP.Text = "DOWNLOAD MODULE" + System.Environment.NewLine + "THROUGH ED FORUMS"
        MODULE_INFO_STEAM.Text = "DOWNLOAD MODULE" + System.Environment.NewLine + "THROUGH ED FORUMS"
        ' The right-click branch fills the same shared menu the other handlers fill, so whichever
        ' tile was right-clicked last owns its captions and image.
        If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Right Then
            MODULE_MENU_NAME.Text = ModuleNAME & " By " & ModuleDEV
            MODULE_MENU_NAME.Image = ModuleICN
            MODULE_MENU_INSTALL.Text = "Install " & ModuleNAME
            MODULE_MENU_UNINSTALL.Text = "Uninstall " & ModuleNAME
            MODULE_MENU_MANUALS.Text = ModuleNAME & " Manuals"
            MODULE_MENU_EDSTORE.Text = "ED E-Shop: " & ModuleNAME
            MODULE_MENU_STEAM.Text = "Steam Store: " & ModuleNAME
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If ModuleVID = "" Then
                MODULE_MENU_TRAILER01.Enabled = False
            Else
                MODULE_MENU_TRAILER01.Enabled = True
            End If


            'DISABLE AS WE ARE NOT UPDATING GUI YET'S
            MODULE_MENU_INSTALL.Enabled = False
            MODULE_MENU_UNINSTALL.Enabled = False
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_UNLICENSED_T45C_BUTTON_MAIN, New Point(10, 20))
        End If
        If MODULES_UNLICENSED_T45C_BUTTON_MAIN.Focused = True Then
            If MOUSE_BUTTON(e) = Windows.Forms.MouseButtons.Left Then
                ' The info panel opens only after every field above has been assigned for this
                ' module.
                MODULE_INFO_PANEL_OPEN()
            End If
        End If
        If MODULES_UNLICENSED_T45C_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_UNLICENSED_T45C_BUTTON_MANUALS.Focused Then
            Try
                Process.Start(SELECTED_SAVEGPATH & ModulePDFPATH)
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "No Manuals For " & ModuleNAME)
            End Try
            ' As in the MB-339 handler, focus returns to the module tabs whether or not the folder
            ' opened.
            ActiveControl = TAB_CONTROL_MAIN_MODULES
        End If
    End Sub
End Class
