' Drives the rotary-wing entries of the module list: the AH-64D, CH-47F, Ka-50 v2.0 and Ka-50
' v3.0, plus the Mi-24P checkbox. Each aircraft has a checkbox handler that recolours its main
' button's border, and an info handler wired to the main button's MouseDown and to the Click of
' its five sub-buttons. The info handler compares the module's charted version with BUILD and
' fills the form-level Module* fields for that aircraft. It then picks an icon and an install
' status, and ends by opening the context menu, opening the info panel, or running the action of
' the focused sub-button. The shared routines it calls come after every field is assigned, so they
' see this aircraft's data rather than whichever module was clicked before.
Imports System.IO.Compression
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' One handler serves six events for the AH-64D entry and does not read sender. Which action
    ''' runs is decided later from the mouse button and from which control has focus, so the same
    ''' shared fields are refreshed on every entry path.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_AH64D_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_AH64D_BUTTON_MAIN.MouseDown, MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.Click, MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.Click, MODULES_ROTARYWING_AH64D_BUTTON_SHOP.Click, MODULES_ROTARYWING_AH64D_BUTTON_STEAM.Click
        ' NEW_VER is the running build and OLD_VER is the module's release version from the
        ' version chart. New Version throws on a string it cannot parse, and these lines sit
        ' outside the Try, so a malformed chart entry aborts the whole handler.
        Dim NEW_VER As New Version(BUILD)
        Dim OLD_VER As New Version(VERSIONS_CHART_ROTARYWING_DCS_AH64D_VERS)
        ' CompareTo gives a negative, zero or positive result. For example, a module at 2.7.9
        ' against a build at 2.9.0 gives -1, so the module counts as available. A module at 2.9.5
        ' against 2.9.0 gives 1, which is the "update required" case used below.
        Dim VER_RES_RAW = OLD_VER.CompareTo(NEW_VER)
        ' These Module* assignments overwrite form-wide state, so every field that any shared
        ' routine might read must be set here, even when it is unchanged from the previous
        ' aircraft.
        ModuleNAME = "DCS: AH-64D Apache Blk. II"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " AH-64D"
        ModulePDFPATH = "\Mods\Aircraft\AH-64D\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ah-64d/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/1770580/DCS_AH64D/"
        ModuleVID = "https://www.youtube.com/watch?v=ZgBNp5p2MpM"
        ' The release line joins the charted date and version into one display string, so it
        ' follows the version chart rather than a literal.
        ModuleREL = "Release Date: " & VERSIONS_CHART_ROTARYWING_DCS_AH64D_DATE & " | Version: " & VERSIONS_CHART_ROTARYWING_DCS_AH64D_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Digital Era"
        ModuleSUM = "The AH-64D has served as the backbone of the U.S. Army attack helicopter force since 2003. Based on the AH-64A, the """"Delta"""" version is a tandem-crewed helicopter with the pilot in the back seat and the co-pilot/gunner (CP/G) in the front. Armed with a 30mm Chain Gun under the nose, Hellfire missiles and 2.75' rockets on the stub wings, the AH-64D proved its mettle in Iraq and Afghanistan against a wide array of threats."
        ModuleMFG = "Boeing Defense, Space & Security (Formerly Hughes Helicopters & McDonnell Douglas)"
        ModuleRLE = "Attack Helicopter"
        ModulePRO = "2,400+ Units"
        ModuleSRV = "Active"
        ' Operators are joined with Environment.NewLine into one multi-line string, not a list, so
        ' a consumer gets one line per operator.
        ModuleOPER = "United States Army (Primary)" & Environment.NewLine &
                     "Israeli Air Force" & Environment.NewLine &
                     "Egyptian Air Force" & Environment.NewLine &
                     "Royal Netherlands Air Force" & Environment.NewLine &
                     "Multiple Allied Operators"
        ' Stores a reference to this entry's checkbox so that code working through ModuleCHECKBOX
        ' acts on the AH-64D box.
        ModuleCHECKBOX = MODULES_ROTARYWING_AH64D_CHECKBOX
        ' The flag is form-level, so it is reset explicitly here; otherwise it would keep whatever
        ' value the previously clicked module left in it.
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/cde/uarw66m96r2oyxv7to14hzchb266l54c/ah64d-helicopter-flight-simulator.jpg"

        ' Any exception while loading the icon, such as a missing file or an unreadable image,
        ' falls back to the bundled default icon instead of failing the handler.
        Try
            If VER_RES_RAW <= 0 Then
                ' Image.FromFile keeps the file locked until the image is disposed. Copying it
                ' into a new Bitmap lets the Using block release the file while ModuleICN keeps
                ' its own pixels.
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\AH-64D\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ' When the module is newer than the build, the icon path under the build folder is
                ' not tried at all.
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The install state is read back from the main button's caption. "• NOT INSTALLED" does
        ' not contain "• INSTALLED", because "NOT " sits between the bullet and the word, so the
        ' order of these tests does not matter. If the caption has neither marker, ModuleINT keeps
        ' its previous value.
        If MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            ' The same version test splits "not installed" into downloadable, when the module is
            ' at or below the build, or unavailable until the build is updated.
            If VER_RES_RAW <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The right-click path only prepares and shows the context menu. It runs before the
        ' left-click and focus checks, which still run afterwards in the same call.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            'Right Click Method
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            ' Install and uninstall in the menu are enabled only when the module's version is not
            ' above the build. This mirrors the ModuleINT split so the menu cannot offer an action
            ' the status calls unavailable.
            If VER_RES_RAW <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            ' The log entry is built from the current date, time and category prefixes followed by
            ' the module name, and is appended on a new line.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            ' The menu opens anchored to the main button, offset 10 by 20 from it, rather than at
            ' the cursor.
            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_AH64D_BUTTON_MAIN, New Point(10, 20))
        End If

        ' A left MouseDown opens the info panel only while the main button has focus, which is the
        ' guard the handler uses to tell the main button apart from the sub-buttons sharing this
        ' method.
        If MODULES_ROTARYWING_AH64D_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            'Left-Click method
            MODULE_INFO_PANEL_OPEN()
        End If

        ' The sub-button action is chosen by focus, not by sender. The ElseIf chain runs at most
        ' one of the five actions, in the order install, uninstall, manuals, ED store, Steam.
        If MODULES_ROTARYWING_AH64D_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_ROTARYWING_AH64D_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_ROTARYWING_AH64D_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_ROTARYWING_AH64D_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_ROTARYWING_AH64D_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the CH-47F main button's border in step with its checkbox: highlight colour when
    ''' checked, the normal button text colour when cleared.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_CH47F_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ROTARYWING_CH47F_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_CH47F_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_CH47F_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ROTARYWING_CH47F_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_CH47F_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' The CH-47F handler follows the same sequence as the AH-64D one: version test, shared fields,
    ''' icon, status, then menu, panel or focused action. Only the literals and control names
    ''' differ.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_CH47F_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_CH47F_BUTTON_MAIN.MouseDown, MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.Click, MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.Click, MODULES_ROTARYWING_CH47F_BUTTON_SHOP.Click, MODULES_ROTARYWING_CH47F_BUTTON_STEAM.Click
        Dim NEW_VER As New Version(BUILD)
        Dim OLD_VER As New Version(VERSIONS_CHART_ROTARYWING_DCS_CH47F_VERS)
        ' The result is negative or zero when the CH-47F's charted version is at or below BUILD,
        ' and that enables the icon load, the download status and the menu actions below.
        Dim VER_RES_RAW = OLD_VER.CompareTo(NEW_VER)
        ModuleNAME = "DCS: CH-47F Chinoook"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " CH-47F"
        ModulePDFPATH = "\Mods\Aircraft\CH-47F\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/ch-47f/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2943690/DCS_CH47F/"
        ModuleVID = "https://www.youtube.com/watch?v=FZsDevwSGAk"
        ModuleREL = "Release Date: " & VERSIONS_CHART_ROTARYWING_DCS_CH47F_DATE & " | Version: " & VERSIONS_CHART_ROTARYWING_DCS_CH47F_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Digital Era"
        ModuleSUM = "The Boeing CH-47F Chinook fondly referred to as 'The Hook' by US military personnel, stands today as the premier multi-mission rotary wing aircraft in use with the US Army, US Army Reserve, National Guard and 20 other nations including Canada, the United Kingdom, Netherlands, Japan, Italy, Greece, Spain, South Korea, Australia, Türkiye, India and the United Arab Emirates. Embodying a unique tandem rotor design this massive helicopter excels in all its roles, including cargo and troop transportation, sling load operations, search and rescue, casualty evacuation, special operations, and humanitarian assistance in disaster scenarios."
        ModuleMFG = "Boeing Defense, Space & Security"
        ModuleRLE = "Transport Helicopter"
        ModulePRO = "1,200+ Units"
        ModuleSRV = "Active"
        ModuleOPER = "United States Army (Primary)" & Environment.NewLine &
                     "Japan Ground Self-Defense Force" & Environment.NewLine &
                     "Royal Suadi Air Force" & Environment.NewLine &
                     "Multiple Allied Operators"
        ' Points the shared checkbox reference at the CH-47F box before any shared routine runs.
        ModuleCHECKBOX = MODULES_ROTARYWING_CH47F_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/c2e/dsiwg8a6m6w3wc2b1msc77ly2bexyboy/dcs-world-ch-47f.jpg"

        ' A failed icon load falls back to the default icon here too. The path uses the CH-47F
        ' skin folder under the selected build.
        Try
            If VER_RES_RAW <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\CH-47F\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' The status comes from the CH-47F caption. When the caption has no marker, the previous
        ' module's ModuleINT stays in place.
        If MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VER_RES_RAW <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            'Right Click Method
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Pre-Order Trailer"
            If VER_RES_RAW <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_CH47F_BUTTON_MAIN, New Point(10, 20))
        End If

        ' Opens the info panel only for a left press while the CH-47F main button holds focus.
        If MODULES_ROTARYWING_CH47F_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            'Left-Click method
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Dispatches to the shared action of whichever CH-47F sub-button is focused. The method
        ' does not read sender.
        If MODULES_ROTARYWING_CH47F_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_ROTARYWING_CH47F_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_ROTARYWING_CH47F_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_ROTARYWING_CH47F_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_ROTARYWING_CH47F_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Ka-50 v2.0 checkbox: checked sets the highlight border, cleared restores the text colour.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_KA50V2_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ROTARYWING_KA50V2_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_KA50V2_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ROTARYWING_KA50V2_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' The Ka-50 v2.0 handler uses the same sequence and version rule as the other info handlers in
    ''' this class.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_KA50V2_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.MouseDown, MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.Click, MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.Click, MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.Click, MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.Click
        Dim NEW_VER As New Version(BUILD)
        Dim OLD_VER As New Version(VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS)
        ' For example, a charted version of 2.5.0 against a build of 2.9.0 gives -1, so the module
        ' is treated as available.
        Dim VER_RES_RAW = OLD_VER.CompareTo(NEW_VER)
        ModuleNAME = "DCS: Ka-50 Hokum A v2.0"
        ModuleDEV = "Eagle Dynamics"
        ' ModuleID comes from KA50_LICENSE instead of a literal; every other handler in this class
        ' assigns a literal here.
        ModuleID = KA50_LICENSE
        ModulePDFPATH = "\Mods\Aircraft\Ka-50\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/dcs_black_shark_2/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/240280/DCS_Black_Shark_2/"
        ModuleVID = "https://www.youtube.com/watch?v=FZ9RZeD9pUE"
        ModuleREL = "Release Date: " & VERSIONS_CHART_ROTARYWING_DCS_KA50V2_DATE & " | Version: " & VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Digital Era"
        ModuleSUM = "The Ka-50 is a Russian attack helicopter of exceptional design and capability. Featuring its unique counter-rotating rotors, the Black Shark also employs a variety of guided missiles, rockets, and bombs. As the only operational single seat attack helicopter, the Black Shark has features such as an ejection seat and avionics that assist the single pilot workload."
        ModuleMFG = "Kamov"
        ModuleRLE = "Attack / Scout Helicopter"
        ModulePRO = "18 Units"
        ModuleSRV = "Active"
        ModuleOPER = "Russian Aerospace Forces"
        ModuleCHECKBOX = MODULES_ROTARYWING_KA50V2_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/009/12.jpg"

        ' The icon is read from the Ka-50 skin folder. Any exception, or a version above the
        ' build, leaves the default icon.
        Try
            If VER_RES_RAW <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Ka-50\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' Derives the install status from the Ka-50 v2.0 main button caption, with the same
        ' download or update split.
        If MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VER_RES_RAW <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' Right-click fills the trailer caption, gates install and uninstall on the version
        ' result, logs, and shows the menu at the Ka-50 v2.0 button.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            'Right Click Method
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VER_RES_RAW <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_KA50V2_BUTTON_MAIN, New Point(10, 20))
        End If

        ' Left press plus focus on the main button opens the shared info panel.
        If MODULES_ROTARYWING_KA50V2_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            'Left-Click method
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Only one focused sub-button action runs, chosen by the ElseIf order.
        If MODULES_ROTARYWING_KA50V2_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_ROTARYWING_KA50V2_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_ROTARYWING_KA50V2_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_ROTARYWING_KA50V2_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_ROTARYWING_KA50V2_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Ka-50 v3.0 checkbox: same border toggle as the other checkbox handlers, applied to its own
    ''' main button.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_KA50V3_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ROTARYWING_KA50V3_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_KA50V3_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ROTARYWING_KA50V3_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

    ''' <summary>
    ''' The Ka-50 v3.0 handler uses the same flow. The version result drives the icon, the status
    ''' text and whether the menu's install actions are enabled.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_KA50V3_MODULE_INFO(sender As Object, e As EventArgs) Handles MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.MouseDown, MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.Click, MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.Click, MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.Click, MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.Click, MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.Click
        Dim NEW_VER As New Version(BUILD)
        Dim OLD_VER As New Version(VERSIONS_CHART_ROTARYWING_DCS_KA50V3_VERS)
        Dim VER_RES_RAW = OLD_VER.CompareTo(NEW_VER)
        ModuleNAME = "DCS: Ka-50 Hokum A v3.0"
        ModuleDEV = "Eagle Dynamics"
        ModuleID = " KA-50_3"
        ' This entry uses the Ka-50_3 folder both for the manual path here and for the icon path
        ' below, keeping it apart from the v2.0 Ka-50 folder.
        ModulePDFPATH = "\Mods\Aircraft\Ka-50_3\Doc"
        ModulePROD_PAGE = "https://www.digitalcombatsimulator.com/en/shop/modules/black_shark_3/"
        ModuleSTEAM_PAGE = "https://store.steampowered.com/app/2214600/DCS_Black_Shark_3/"
        ModuleVID = "https://www.youtube.com/watch?v=ycErswIvwgM"
        ModuleREL = "Release Date: " & VERSIONS_CHART_ROTARYWING_DCS_KA50V3_DATE & " | Version: " & VERSIONS_CHART_ROTARYWING_DCS_KA50V3_VERS
        ModuleCAT = "DCS Series | Rotary Wing Aircraft | Digital Era"
        ModuleSUM = "The Ka-50 is a Russian single seat attack helicopter with unique counter-rotating rotors. The Black Shark 3 has added a Missile Warning System and an Air-to-Air """"Igla"""" missiles, which will make it possible to combat with subsonic aircraft. In addition, a physical model of the Inertial Navigation System has been added, with its inherent features."
        ModuleMFG = "Kamov"
        ModuleRLE = "Attack / Scout Helicopter"
        ModulePRO = "18 Units"
        ModuleSRV = "Active"
        ModuleOPER = "Russian Aerospace Forces"
        ModuleCHECKBOX = MODULES_ROTARYWING_KA50V3_CHECKBOX
        THEATER_CAMPAIGN_MODULE = False
        ModuleBOXART = "https://www.digitalcombatsimulator.com/upload/iblock/6de/cdd4dqomnbsskopsdkjozvszf0he8jg6/dcs-world-black-shark-3.jpg"

        ' A missing Ka-50_3 icon, or any other load error, falls back to the default icon.
        Try
            If VER_RES_RAW <= 0 Then
                Using ICON_FILE As Image = Image.FromFile(SELECTED_BUILDPATH & "\DemoMods\aircraft\Ka-50_3\Skins\1\icon.png")
                    ModuleICN = New Bitmap(ICON_FILE)
                End Using
            Else
                ModuleICN = My.Resources.ED_DEFAULT_ICON
            End If
        Catch ex As Exception
            ModuleICN = My.Resources.ED_DEFAULT_ICON
        End Try

        ' When the caption carries neither marker, ModuleINT keeps the prior value.
        If MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Text.Contains("• INSTALLED") Then
            ModuleINT = "INSTALLED"
        ElseIf MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Text.Contains("• NOT INSTALLED") Then
            If VER_RES_RAW <= 0 Then
                ModuleINT = "NOT INSTALLED | AVAILABLE FOR DOWNLOAD"
            Else
                ModuleINT = "NOT INSTALLED | UN-AVAILABLE, UPDATE REQUIRED"
            End If
        End If

        ' The right-click menu is enabled or disabled per the version result before it is shown at
        ' the Ka-50 v3.0 button.
        If MOUSE_BUTTON(e) = MouseButtons.Right Then
            'Right Click Method
            MODULE_MENU_TRAILER01.Text = "Youtube Video: " & ModuleNAME & " Launch Trailer"
            If VER_RES_RAW <= 0 Then
                MODULE_MENU_INSTALL.Enabled = True
                MODULE_MENU_UNINSTALL.Enabled = True
            Else
                MODULE_MENU_INSTALL.Enabled = False
                MODULE_MENU_UNINSTALL.Enabled = False
            End If
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Module Menu for " & ModuleNAME)
            MODULE_MAIN_MENU.Show(MODULES_ROTARYWING_KA50V3_BUTTON_MAIN, New Point(10, 20))
        End If

        If MODULES_ROTARYWING_KA50V3_BUTTON_MAIN.Focused AndAlso MOUSE_BUTTON(e) = MouseButtons.Left Then
            'Left-Click method
            MODULE_INFO_PANEL_OPEN()
        End If

        ' Runs the action of the focused Ka-50 v3.0 sub-button. If none is focused, nothing runs.
        If MODULES_ROTARYWING_KA50V3_BUTTON_INSTALL.Focused Then
            MODULE_INSTALL()
        ElseIf MODULES_ROTARYWING_KA50V3_BUTTON_UNINSTALL.Focused Then
            MODULE_UNINSTALL()
        ElseIf MODULES_ROTARYWING_KA50V3_BUTTON_MANUALS.Focused Then
            MODULE_MANUAL()
        ElseIf MODULES_ROTARYWING_KA50V3_BUTTON_SHOP.Focused Then
            MODULE_ED_STORE()
        ElseIf MODULES_ROTARYWING_KA50V3_BUTTON_STEAM.Focused Then
            MODULE_STEAM_STORE()
        End If
    End Sub

    ''' <summary>
    ''' Mi-24P checkbox: the border follows the checked state with the same two theme colours.
    ''' </summary>
    Private Sub MODULES_ROTARYWING_MI24P_CHECKBOX_CheckedChanged(sender As Object) Handles MODULES_ROTARYWING_MI24P_CHECKBOX.CheckedChanged
        If MODULES_ROTARYWING_MI24P_CHECKBOX.Checked = True Then
            MODULES_ROTARYWING_MI24P_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_HIGHLIGHTED_CONTROL
        ElseIf MODULES_ROTARYWING_MI24P_CHECKBOX.Checked = False Then
            MODULES_ROTARYWING_MI24P_BUTTON_MAIN.FlatAppearance.BorderColor = THEME_BUTTON_TEXT_COLOR
        End If
    End Sub

End Class
