Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region " PRIVATE VARIABLES "

#End Region

#Region " CONTROLS "

    Friend WithEvents MODULES_JETS_F5E_BUTTON_SHOP As Button
    Friend WithEvents MODULES_JETS_F5E_BUTTON_MANUALS As Button
    Friend WithEvents MODULES_JETS_F5E_BUTTON_UNINSTALL As Button
    Friend WithEvents MODULES_JETS_F5E_BUTTON_INSTALL As Button

#End Region

#Region " MODULES JETS "

#Region " MODULE: DCS: F-4E PHANTOM II "

    ''' <summary>
    ''' Runs for a click on any F-4E action button, or a mouse press on its title label or main
    ''' button. It first fills every shared Module field, then acts on whichever of its controls
    ''' holds focus. BUILD and the chart version must parse as System.Version. A null, empty or
    ''' malformed string throws before any field is set, and nothing in this handler catches it.
    ''' </summary>
    Private Sub MODULES_JETS_F4E_MODULE_INFO(ByVal sender As System.Object, ByVal e As EventArgs) Handles MODULES_JETS_F4E_LABEL_TITLE.MouseDown, MODULES_JETS_F4E_BUTTON_INSTALL.Click, MODULES_JETS_F4E_BUTTON_UNINSTALL.Click, MODULES_JETS_F4E_BUTTON_MANUALS.Click, MODULES_JETS_F4E_BUTTON_SHOP.Click, MODULES_JETS_F4E_BUTTON_STEAM.Click, MODULES_JETS_F4E_BUTTON_MAIN.MouseDown

        '// DETERMINE WHAT VERSION OF DCS WORLD BUILD IS CURRENTLY INSTALLED ON THE SYSTEM

        Dim DCS_BUILD_CURRENT As New System.Version(BUILD)

        '// DETERMINE THE RELEASED VERSION AND PERFORM A COMPARISON


        Dim MODULES_JETS_DCS_F4E_VERS As New System.Version(VERSIONS_CHART_JETS_DCS_F4E_VERS)
        Dim DCS_BUILD_RELEASED As Integer = MODULES_JETS_DCS_F4E_VERS.CompareTo(DCS_BUILD_CURRENT)

        '// SET MODULE VARIABLES

        ModuleNAME = "F-4E Phantom II"
        ModuleDEV = "Heatblur Simulations"
        ModuleID = " HEATBLUR_F-4E"
        ' A relative path with a leading backslash, in the same form as the icon paths joined to
        ' SELECTED_BUILDPATH below.
        ModulePDFPATH = "\Mods\aircraft\F-4E\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/phantom/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2518950/DCS_F4E_Phantom_II_by_Heatblur_Simulations/"
        ModuleVID = "https://www.youtube.com/watch?v=O8W5dLtdikc"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_F4E_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_F4E_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "The Legendary F-4E Phantom II is a 3rd generation interceptor and ground attack aircraft, fleet defender with unmatched air to air capability. Incorporating a pilot and WSO 2-man crew, the Phantom leverages it's powerful J-79 Engines and broad arsenal to reach out and destroy enemy aircraft and ground targets. The Phantom can employ a large assortment of unguided and guided weaponry in the ground attack role, while maintaining excellent range and air to air capability. Serving in the United States, Great Britain, Spain, Greece, Turkey, Japan and many other countries around the world, the F-4 Phantom still remains today, the most built fighter jet of all time."
        ModuleMFG = "McDonnell Douglas"
        ModuleRLE = "Interceptor / Fighter Bomber"
        ModulePRO = "5,000+ Unit"
        ModuleSRV = "Active"
        ModuleOPER = "United States Navy, Retired" & Environment.NewLine _
                   & "United States Marines, Retired" & Environment.NewLine _
                   & "United States Air Force, Retired" & Environment.NewLine _
                   & "Israeli Air Force, Retired" & Environment.NewLine _
                   & "Imperial Iranian Air Force, 1976 - 1979" & Environment.NewLine _
                   & "Islamic Republic of Iran Air Force, 1979 - Present" & Environment.NewLine _
                   & "Multiple Allied / Export Operators"
        ' Stores the checkbox control itself, so this module's selection state can be reached
        ' through the shared field.
        ModuleCHECKBOX = MODULES_JETS_F4E_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/dd5/skkdbz9xplmp5as23j535wqwe5nig5wv/dcs-world-f-4e-phantom-ii.jpg"

        '// MODULE ICON COMPARE / CHECK EXECUTION

        Try
            If DCS_BUILD_RELEASED <= 0 Then
                ' A disk icon is only tried when the build is new enough. A missing or unreadable
                ' file falls into the catch and leaves the default icon.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\Mods\aircraft\F-4E\Theme\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE) 'GRABS ICON FROM DIRECTORY
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON 'USES DEFAULT DCS ICON
            End If
        Catch ex As Exception ' ERROR CATCH: SETS ICON AS DEFAULT
            ModuleICN = My.Resources.ED_DEFAULT_ICON 'USES DEFAULT DCS ICON
        End Try

        '// MODULE INSTALL STATUS CHECK EXECUTION

        If MODULES_JETS_F4E_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        Else
            ' Any text without "• INSTALLED" lands here, so this handler always sets a status.
            If DCS_BUILD_RELEASED <= 0 Then
                '// SHARES THAT AN UPDATE IS AVAILABLE
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                '// TELLS THE USER THEY NEED TO UPDATE IF THEY HAVE AN ACTIVATED CODE
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '// IF EXECUTED WITH MOUSE RIGHT CLICK

        If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Right Then

            '// SETS YOUTUBE VIDEO MENU ITEMS

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            '// MODULE ADMIN / USER INSTALL / UNSINSTALL MENU OPTION CHECKS

            If DCS_BUILD_RELEASED <= 0 Then
                ' Install and uninstall are switched together, on the version check alone. The
                ' installed status above plays no part in it.
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            '// LOGS THAT THE USER OPENED THE MENU OF THE SPECIFIC MODULE

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            '// OPEN THE MODULE CONTEXT MENU

            MODULE_MAIN_MENU.Show(MODULES_JETS_F4E_BUTTON_MAIN, New Point(10, 20))

        End If

        '// UPON Left CLICKING THE LETTERING GRID AREA OF THE BUTTON CONTROL, OPEN THE INFO MENU

        If MODULES_JETS_F4E_BUTTON_MAIN.Focused Then
            ' A left press on the main button opens the info panel. A right press was already
            ' handled by the menu branch above.
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        '// RUN_MODULE_INSTALL
        If MODULES_JETS_F4E_BUTTON_INSTALL.Focused Then
            ' Dispatch goes by focus, not by sender, so it relies on the pressed button having
            ' taken focus by the time this runs. The routines are called with no arguments, which
            ' is why every Module field above has to be assigned before this point.
            MODULE_INSTALL()

            '// RUN_MODULE_UNINSTALL
        ElseIf MODULES_JETS_F4E_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()

            '// RUN_MODULE_MANUAL
        ElseIf MODULES_JETS_F4E_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()

            '// RUN_MODULE_ED_STORE
        ElseIf MODULES_JETS_F4E_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()

            '// RUN_MODULE_STEAM_STORE
        ElseIf MODULES_JETS_F4E_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If


    End Sub

#End Region

#Region " DCS: F-5E TIGER II "

    ''' <summary>
    ''' Keeps the main button border in step with the checkbox: the highlight color when checked,
    ''' the normal text color when cleared.
    ''' </summary>
    Private Sub MODULES_JETS_F5E_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F5E_CHECKBOX.CheckedChanged
        If MODULES_JETS_F5E_CHECKBOX.Checked = True Then
            MODULES_JETS_F5E_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F5E_CHECKBOX.Checked = False Then
            MODULES_JETS_F5E_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the F-4E handler, but the release version depends on DCS_WORLD_EDGE4_VERSION,
    ''' and the title label does not raise it.
    ''' </summary>
    Private Sub MODULES_JETS_F5E_MODULE_INFO(ByVal sender As System.Object, ByVal e As EventArgs) Handles MODULES_JETS_F5E_BUTTON_SHOP.Click, MODULES_JETS_F5E_BUTTON_MANUALS.Click, MODULES_JETS_F5E_BUTTON_UNINSTALL.Click, MODULES_JETS_F5E_BUTTON_INSTALL.Click, MODULES_JETS_F5E_BUTTON_STEAM.Click, MODULES_JETS_F5E_BUTTON_MAIN.MouseDown

        '// DETERMINE WHAT VERSION OF DCS WORLD BUILD IS CURRENTLY INSTALLED ON THE SYSTEM

        Dim DCS_BUILD_CURRENT As New System.Version(BUILD)

        '// DETERMINE THE RELEASED VERSION AND PERFORM A COMPARISON

        Dim MODULES_JETS_DCS_F5E_VERS As New System.Version(VERSIONS_CHART_JETS_DCS_F5E_20_VERS)
        ' When the flag is False, the check uses the 1.5 release version in place of the 2.0 one.
        ' Only the comparison changes, because ModuleREL below lists both releases either way.
        If DCS_WORLD_EDGE4_VERSION = False Then MODULES_JETS_DCS_F5E_VERS = New System.Version(VERSIONS_CHART_JETS_DCS_F5E_15_VERS)
        Dim DCS_BUILD_RELEASED As Integer = MODULES_JETS_DCS_F5E_VERS.CompareTo(DCS_BUILD_CURRENT)

        '// SET MODULE VARIABLES

        ModuleNAME = "DCS: F-5E Tiger II"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " F-5E"
        ModulePDFPATH = "\Mods\Aircraft\F-5E\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/tiger/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/411894/DCS_F5E_Tiger_II/"
        ModuleVID = "https://www.youtube.com/watch?v=l25f36QDeaU"
        ' Shows both release dates and both versions, whichever one the flag above selected.
        ModuleREL = "Release Date(s): " _
                   & "Version 1.5: " & VERSIONS_CHART_JETS_DCS_F5E_15_DATE & " / " _
                   & "Version 2.0+: " & VERSIONS_CHART_JETS_DCS_F5E_20_DATE _
                   & " | Version: " & VERSIONS_CHART_JETS_DCS_F5E_15_VERS & " / " & VERSIONS_CHART_JETS_DCS_F5E_20_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "F-5E Tiger II is a supersonic light fighter designed in the 1970s by Northrop Corporation. Air-to-air missiles and two 20-mm guns combined with excellent aircraft manoeuvrability reveal its air superiority potential while a wide range of armament makes F-5E a capable ground-attack platform. Considering its great military characteristics and relatively low cost, the aircraft became very popular in the global military market."
        ModuleMFG = "Northrop Corporation"
        ModuleRLE = "Light Fighter"
        ModulePRO = "1,399 Units"
        ModuleSRV = "Active"
        ModuleOPER = "United States Air Force, 1975 - 1989 (Retired)" & Environment.NewLine _
                                & "United States Navy (As F-5N Aggressor)" & Environment.NewLine _
                                & "United States RAVN (Civilian Denfense Contractor)" & Environment.NewLine _
                                & "Multiple Allied Operators, 1975 - Present" & Environment.NewLine _
                                & "Multiple Export Operators, 1975 - Present"
        ModuleCHECKBOX = MODULES_JETS_F5E_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/87c/e1ncars9zvvnlp77um72h7g58igjkefw/dcs-f-5e.jpg"

        '// MODULE ICON COMPARE / CHECK EXECUTION

        Try
            If DCS_BUILD_RELEASED <= 0 Then
                ' This icon comes from the DemoMods tree rather than Mods.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-5E\Theme\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE) 'GRABS ICON FROM DIRECTORY
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON 'USES DEFAULT DCS ICON
            End If
        Catch ex As Exception ' ERROR CATCH: SETS ICON AS DEFAULT
            ModuleICN = My.Resources.ED_DEFAULT_ICON 'USES DEFAULT DCS ICON
        End Try

        ' The bullet stops "• NOT INSTALLED" from matching this test, so the two checks cannot
        ' both succeed. If the text has neither marker, ModuleINT keeps the value left by the last
        ' module handled.
        If MODULES_JETS_F5E_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_F5E_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If DCS_BUILD_RELEASED <= 0 Then
                '// SHARES THAT AN UPDATE IS AVAILABLE
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                '// TELLS THE USER THEY NEED TO UPDATE IF THEY HAVE AN ACTIVATED CODE
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '// IF EXECUTED WITH MOUSE RIGHT CLICK

        If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Right Then

            '// SETS YOUTUBE VIDEO MENU ITEMS

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            '// MODULE ADMIN / USER INSTALL / UNSINSTALL MENU OPTION CHECKS

            If DCS_BUILD_RELEASED <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            '// LOGS THAT THE USER OPENED THE MENU OF THE SPECIFIC MODULE

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            '// OPEN THE MODULE CONTEXT MENU

            MODULE_MAIN_MENU.Show(MODULES_JETS_F5E_BUTTON_MAIN, New Point(10, 20))

        End If

        '// UPON Left CLICKING THE LETTERING GRID AREA OF THE BUTTON CONTROL, OPEN THE INFO MENU

        If MODULES_JETS_F5E_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        '// RUN_MODULE_INSTALL
        If MODULES_JETS_F5E_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()

            '// RUN_MODULE_UNINSTALL
        ElseIf MODULES_JETS_F5E_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()

            '// RUN_MODULE_MANUAL
        ElseIf MODULES_JETS_F5E_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()

            '// RUN_MODULE_ED_STORE
        ElseIf MODULES_JETS_F5E_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()

            '// RUN_MODULE_STEAM_STORE
        ElseIf MODULES_JETS_F5E_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Same border rule for the remastered F-5E.
    ''' </summary>
    Private Sub MODULES_JETS_F5ERM_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_F5ERM_CHECKBOX.CheckedChanged
        If MODULES_JETS_F5ERM_CHECKBOX.Checked = True Then
            MODULES_JETS_F5ERM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_F5ERM_CHECKBOX.Checked = False Then
            MODULES_JETS_F5ERM_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the F-5E handler, with its own release version and a second icon location to
    ''' fall back on.
    ''' </summary>
    Private Sub MODULES_JETS_F5ERM_MODULE_INFO(ByVal sender As System.Object, ByVal e As EventArgs) Handles MODULES_JETS_F5ERM_BUTTON_INSTALL.Click, MODULES_JETS_F5ERM_BUTTON_UNINSTALL.Click, MODULES_JETS_F5ERM_BUTTON_MANUALS.Click, MODULES_JETS_F5ERM_BUTTON_SHOP.Click, MODULES_JETS_F5ERM_BUTTON_STEAM.Click, MODULES_JETS_F5ERM_BUTTON_MAIN.MouseDown

        '// DETERMINE WHAT VERSION OF DCS WORLD BUILD IS CURRENTLY INSTALLED ON THE SYSTEM

        Dim DCS_BUILD_CURRENT As New System.Version(BUILD)

        '// DETERMINE THE RELEASED VERSION AND PERFORM A COMPARISON

        Dim MODULES_JETS_DCS_F5ERM_VERS As New System.Version(VERSIONS_CHART_JETS_DCS_F5E_RM_VERS)
        Dim DCS_BUILD_RELEASED As Integer = MODULES_JETS_DCS_F5ERM_VERS.CompareTo(DCS_BUILD_CURRENT)

        '// SET MODULE VARIABLES

        ModuleNAME = "DCS: F-5E Tiger II Remastered"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " F-5E_2024"
        ModulePDFPATH = "\Mods\Aircraft\F-5E_2024\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/tiger_remastered/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/3352080/DCS_F5E_Remastered/"
        ModuleVID = "https://www.youtube.com/watch?v=LGmNejAUvjM"
        ModuleREL = "Release Date: " & VERSIONS_CHART_JETS_DCS_F5E_RM_DATE & " | Version: " & VERSIONS_CHART_JETS_DCS_F5E_RM_VERS
        ModuleCAT = "DCS Series | Jet Aircraft | Post War Era"
        ModuleSUM = "F-5E Tiger II is a supersonic light fighter designed in the 1970s by Northrop Corporation. Air-to-air missiles and two 20-mm guns combined with excellent aircraft manoeuvrability reveal its air superiority potential while a wide range of armament makes F-5E a capable ground-attack platform. Considering its great military characteristics and relatively low cost, the aircraft became very popular in the global military market."
        ModuleMFG = "Northrop Corporation"
        ModuleRLE = "Light Fighter"
        ModulePRO = "1,399 Units"
        ModuleSRV = "Active"
        ModuleOPER = "United States Air Force, 1975 - 1989 (Retired)" & Environment.NewLine _
                   & "United States Navy (As F-5N Aggressor)" & Environment.NewLine _
                   & "United States RAVN (Civilian Denfense Contractor)" & Environment.NewLine _
                   & "Multiple Allied Operators, 1975 - Present" & Environment.NewLine _
                   & "Multiple Export Operators, 1975 - Present"
        ModuleCHECKBOX = MODULES_JETS_F5ERM_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/f5b/s59cngm3fuiiwhks3454xybf2ws5tr4j/dcs-f-5e-remastered.jpg"

        '// MODULE ICON COMPARE / CHECK EXECUTION

        Try
            If DCS_BUILD_RELEASED <= 0 Then
                Try
                    ' Tries the remastered icon first, then the original F-5E demo icon. If both
                    ' fail, the outer catch sets the default icon.
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\Mods\aircraft\F-5E 2024\Theme\1\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE) 'GRABS ICON FROM DIRECTORY
                    End Using
                Catch ex As Exception
                    Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\F-5E\Theme\1\icon.png")
                        ModuleICN = New Bitmap(ICON_FILE) 'GRABS ICON FROM DIRECTORY
                    End Using
                End Try
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON 'USES DEFAULT DCS ICON
            End If
        Catch ex As Exception ' ERROR CATCH: SETS ICON AS DEFAULT
            ModuleICN = My.Resources.ED_DEFAULT_ICON 'USES DEFAULT DCS ICON
        End Try

        '// MODULE INSTALL STATUS CHECK EXECUTION

        If MODULES_JETS_F5ERM_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_JETS_F5ERM_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If DCS_BUILD_RELEASED <= 0 Then
                '// SHARES THAT AN UPDATE IS AVAILABLE
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                '// TELLS THE USER THEY NEED TO UPDATE IF THEY HAVE AN ACTIVATED CODE
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        '// IF EXECUTED WITH MOUSE RIGHT CLICK

        If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Right Then

            '// SETS YOUTUBE VIDEO MENU ITEMS

            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"

            '// MODULE ADMIN / USER INSTALL / UNSINSTALL MENU OPTION CHECKS

            If DCS_BUILD_RELEASED <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If

            '// LOGS THAT THE USER OPENED THE MENU OF THE SPECIFIC MODULE

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)

            '// OPEN THE MODULE CONTEXT MENU

            MODULE_MAIN_MENU.Show(MODULES_JETS_F5ERM_BUTTON_MAIN, New Point(10, 20))

        End If

        '// UPON Left CLICKING THE LETTERING GRID AREA OF THE BUTTON CONTROL, OPEN THE INFO MENU

        If MODULES_JETS_F5ERM_BUTTON_MAIN.Focused Then
            If MOUSE_BUTTON(e) = System.Windows.Forms.MouseButtons.Left Then
                MODULE_INFO_PANEL_OPEN()
            End If
        End If

        '// RUN_MODULE_INSTALL
        If MODULES_JETS_F5ERM_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()

            '// RUN_MODULE_UNINSTALL
        ElseIf MODULES_JETS_F5ERM_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()

            '// RUN_MODULE_MANUAL
        ElseIf MODULES_JETS_F5ERM_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()

            '// RUN_MODULE_ED_STORE
        ElseIf MODULES_JETS_F5ERM_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()

            '// RUN_MODULE_STEAM_STORE
        ElseIf MODULES_JETS_F5ERM_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If

    End Sub

    ''' <summary>
    ''' Same border rule for this F-5E button.
    ''' </summary>
    Private Sub MODULES_JETS_FCS_F5E_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_JETS_FCS_F5E_CHECKBOX.CheckedChanged
        If MODULES_JETS_FCS_F5E_CHECKBOX.Checked = True Then
            MODULES_JETS_FCS_F5E_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_JETS_FCS_F5E_CHECKBOX.Checked = False Then
            MODULES_JETS_FCS_F5E_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

#End Region

#End Region

End Class
