' Handlers on the main form that record advanced update choices and drive the per-module context
' menu. The license and training-language combo boxes each append a log line to HOME_LOG_TEXTBOX,
' built from CUR_DATE, TIME and CAT_SET, and then set untyped string fields. The module menu
' relabels and enables its items from the Module* fields each time it opens. Its clicks, and the
' matching module info panel buttons, are forwarded to shared module actions. A field keeps its
' last value until a matching selection overwrites it.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO.Compression
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography
Imports System.Management
Imports MetroSet_UI

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Module Menu Variables"

#End Region

#Region "Advanced Settings Menu Variables"
    ''' <summary>
    ''' License strings set by the license combo handlers; each value begins with a space, so code
    ''' that concatenates them gets the separator from the value itself.
    ''' </summary>
    Dim A10C_LICENSE
    Dim KA50_LICENSE

    ''' <summary>
    ''' Video language tags, all written together by the training-language handler; like the license
    ''' fields, each begins with a space.
    ''' </summary>
    Dim A10A_VID_LANG
    Dim F15C_VID_LANG
    Dim FC3_VID_LANG
    Dim KA50_VID_LANG
    Dim SU25A_VID_LANG
    Dim SU25T_VID_LANG

    ''' <summary>
    ''' Relative paths to each module's training lessons.lua, each starting with a backslash,
    ''' written by the training-language handler.
    ''' </summary>
    Dim FC3_TRAINING_DIR
    Dim A10A_TRAINING_DIR
    Dim F15C_TRAINING_DIR
    Dim SU25A_TRAINING_DIR
    Dim SU25T_TRAINING_DIR
    Dim KA50_TRAINING_DIR
    Dim UH1H_TRAINING_DIR
#End Region

#Region "Advanced Update Options-KA-50 License Selection"

    ''' <summary>
    ''' Maps the four KA-50 license choices to license strings; for example "Russian Upgrade
    ''' License" logs the Russian Upgrade message and sets " KA-50bs1_ru". The tests are separate
    ''' Ifs rather than ElseIf, but the item texts differ, so at most one branch runs for any
    ''' selection.
    ''' </summary>
    Private Sub ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedIndexChanged

        If ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedItem = "English License" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                        & CUR_DATE _
                                        & TIME _
                                        & CAT_SET _
                                        & "KA-50 License Set to English")

            ' Plain English license; the blank-selection branch below sets the same value.
            KA50_LICENSE = " KA-50"

        End If

        If ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedItem = "Russian License" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                        & CUR_DATE _
                                        & TIME _
                                        & CAT_SET _
                                        & "KA-50 License Set to Russian")

            KA50_LICENSE = " KA-50_ru"

        End If

        If ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedItem = "English Upgrade License" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                        & CUR_DATE _
                                        & TIME _
                                        & CAT_SET _
                                        & "KA-50 License Set to English Upgrade")

            KA50_LICENSE = " KA-50bs1"

        End If

        If ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedItem = "Russian Upgrade License" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                        & CUR_DATE _
                                        & TIME _
                                        & CAT_SET _
                                        & "KA-50 License Set to Russian Upgrade")

            KA50_LICENSE = " KA-50bs1_ru"

        End If

        ' A blank selection falls back to the English license, repeating the first branch's log
        ' text and value; a change to the English value must be made in both places.
        If ADV_UPD_OPTIONS_KA50_LICENSE_COMBOBOX.SelectedItem = "" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                        & CUR_DATE _
                                        & TIME _
                                        & CAT_SET _
                                        & "KA-50 License Set to English")

            KA50_LICENSE = " KA-50"

        End If

    End Sub

#End Region

#Region "Advanced Update Options-A-10C License Selection"

    ''' <summary>
    ''' Only English and Russian exist for the A-10C and there is no blank fallback, so any other
    ''' item leaves A10C_LICENSE unchanged and writes no log line.
    ''' </summary>
    Private Sub ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX.SelectedIndexChanged

        If ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX.SelectedItem = "English License" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                       & CUR_DATE _
                                       & TIME _
                                       & CAT_SET _
                                       & "A-10C License Set to English")

            A10C_LICENSE = " A-10C"

        End If

        If ADV_UPD_OPTIONS_A10C_LICENSE_COMBOBOX.SelectedItem = "Russian License" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                       & CUR_DATE _
                                       & TIME _
                                       & CAT_SET _
                                       & "A-10C License Set to Russian")

            A10C_LICENSE = " A-10C_ru"

        End If

    End Sub

#End Region

#Region "Advanced Update Options-Training Dir Selection"

    ''' <summary>
    ''' The training language combo reuses the "English License" and "Russian License" item texts.
    ''' One selection rewrites all six video tags and all seven lesson paths together, so they
    ''' always refer to one language as a set.
    ''' </summary>
    Private Sub ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX_SelectedIndexCHanged(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX.SelectedIndexChanged

        If ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX.SelectedItem = "English License" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                        & CUR_DATE _
                                        & TIME _
                                        & CAT_SET _
                                        & "Video Language Set to English")

            A10A_VID_LANG = " A-10A_video_EN"
            A10A_TRAINING_DIR = "\Mods\aircraft\A-10A\Missions\EN\Training\lessons.lua"

            F15C_VID_LANG = " F-15C_video_EN"
            F15C_TRAINING_DIR = "\Mods\aircraft\F-15C\Missions\EN\Training\lessons.lua"

            FC3_VID_LANG = " FC3_video_EN"
            FC3_TRAINING_DIR = "\Mods\aircraft\Flaming Cliffs\Missions\EN\Training\lessons.lua"

            KA50_VID_LANG = " KA-50_video_EN"
            KA50_TRAINING_DIR = "\Mods\aircraft\Ka-50\Missions\EN\Training\lessons.lua"

            SU25A_VID_LANG = " SU-25A_video_EN"
            SU25A_TRAINING_DIR = "\Mods\aircraft\Su-25A\Missions\EN\Training\lessons.lua"

            SU25T_VID_LANG = " SU-25T_video_EN"
            SU25T_TRAINING_DIR = "\Mods\aircraft\Su-25T\Missions\EN\Training\lessons.lua"

            ' The UH-1H gets a lesson path but no video tag, unlike the other six modules.
            UH1H_TRAINING_DIR = "\Mods\aircraft\Uh-1H\Missions\EN\Training\lessons.lua"

        End If

        If ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX.SelectedItem = "Russian License" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                        & CUR_DATE _
                                        & TIME _
                                        & CAT_SET _
                                        & "Video Language Set to Russian")

            A10A_VID_LANG = " A-10A_video_RU"
            A10A_TRAINING_DIR = "\Mods\Aircraft\A-10A\Missions\RU\Training\lessons.lua"

            F15C_VID_LANG = " F-15C_video_RU"
            F15C_TRAINING_DIR = "\Mods\aircraft\F-15C\Missions\RU\Training\lessons.lua"

            FC3_VID_LANG = " FC3_video_RU"
            FC3_TRAINING_DIR = "\Mods\aircraft\Flaming Cliffs\Missions\RU\Training\lessons.lua"

            KA50_VID_LANG = " KA-50_video_RU"
            KA50_TRAINING_DIR = "\Mods\aircraft\Ka-50\Missions\RU\Training\lessons.lua"

            SU25A_VID_LANG = " SU-25A_video_RU"
            SU25A_TRAINING_DIR = "\Mods\aircraft\Su-25A\Missions\RU\Training\lessons.lua"

            SU25T_VID_LANG = " SU-25T_video_RU"
            SU25T_TRAINING_DIR = "\Mods\aircraft\Su-25T\Missions\RU\Training\lessons.lua"

            ' In this branch the UH-1H path keeps the EN folder, so the Russian choice changes
            ' every path except this one.
            UH1H_TRAINING_DIR = "\Mods\aircraft\Uh-1H\Missions\EN\Training\lessons.lua"

        End If

        ' A blank selection repeats the English branch value for value, so both blocks must be
        ' kept identical when an English path or tag changes.
        If ADV_UPD_OPTIONS_TRAINING_LANG_COMBOBOX.SelectedItem = "" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine _
                                        & CUR_DATE _
                                        & TIME _
                                        & CAT_SET _
                                        & "Video Language Set to English")

            A10A_VID_LANG = " A-10A_video_EN"
            A10A_TRAINING_DIR = "\Mods\aircraft\A-10A\Missions\EN\Training\lessons.lua"

            F15C_VID_LANG = " F-15C_video_EN"
            F15C_TRAINING_DIR = "\Mods\aircraft\F-15C\Missions\EN\Training\lessons.lua"

            FC3_VID_LANG = " FC3_video_EN"
            FC3_TRAINING_DIR = "\Mods\aircraft\Flaming Cliffs\Missions\EN\Training\lessons.lua"

            KA50_VID_LANG = " KA-50_video_EN"
            KA50_TRAINING_DIR = "\Mods\aircraft\Ka-50\Missions\EN\Training\lessons.lua"

            SU25A_VID_LANG = " SU-25A_video_EN"
            SU25A_TRAINING_DIR = "\Mods\aircraft\Su-25A\Missions\EN\Training\lessons.lua"

            SU25T_VID_LANG = " SU-25T_video_EN"
            SU25T_TRAINING_DIR = "\Mods\aircraft\Su-25T\Missions\EN\Training\lessons.lua"

            UH1H_TRAINING_DIR = "\Mods\aircraft\Uh-1H\Missions\EN\Training\lessons.lua"

        End If

    End Sub

#End Region

#Region "Module Name Menu Settings"

    ''' <summary>
    ''' Runs each time the menu is about to show, so the labels always reflect whatever module the
    ''' Module* fields currently describe. The store items are labelled from their URL prefix first.
    ''' The empty checks that follow then override that text and disable the item. For example, an
    ''' empty ModuleSTEAM_PAGE first gets "External Link:" and then ends as a disabled "Steam Store:
    ''' Not Available".
    ''' </summary>
    Private Sub MODULE_MAIN_MENU_Opening(sender As Object, e As CancelEventArgs) Handles MODULE_MAIN_MENU.Opening

        MODULE_MENU_NAME.Text = ModuleNAME & " By " & ModuleDEV
        MODULE_MENU_NAME.Image = ModuleICN
        MODULE_MENU_INSTALL.Text = "Install " & ModuleNAME
        MODULE_MENU_UNINSTALL.Text = "Uninstall " & ModuleNAME
        MODULE_MENU_MANUALS.Text = ModuleNAME & " Manuals"

        ' The shop prefix is tested before the forum prefix, and any other URL falls through to
        ' the generic "External Link:" label.
        If ModulePROD_PAGE.ToString.Contains("https://www.digitalcombatsimulator.com/") Then

            MODULE_MENU_EDSTORE.Text = "ED E-Shop: " & ModuleNAME

        ElseIf ModulePROD_PAGE.ToString.Contains("https://forum.dcs.world/") Then

            MODULE_MENU_EDSTORE.Text = "ED Forums: " & ModuleNAME

        Else

            MODULE_MENU_EDSTORE.Text = "External Link: " & ModuleNAME

        End If

        If ModuleSTEAM_PAGE.ToString.Contains("https://store.steampowered.com/") Then

            MODULE_MENU_STEAM.Text = "Steam Store: " & ModuleNAME

        Else

            MODULE_MENU_STEAM.Text = "External Link: " & ModuleNAME

        End If

        ' The trailer item's text is changed only when no video exists; when one does, the item is
        ' just enabled and keeps its current text.
        If ModuleVID = "" Then

            MODULE_MENU_TRAILER01.Enabled = False
            MODULE_MENU_TRAILER01.Text = "Product Video: Not Available"

        Else

            MODULE_MENU_TRAILER01.Enabled = True

        End If

        ' This test must come after the prefix test above, or its "Not Available" text would be
        ' overwritten by the "External Link:" label.
        If ModuleSTEAM_PAGE = "" Then

            MODULE_MENU_STEAM.Enabled = False
            MODULE_MENU_STEAM.Text = "Steam Store: Not Available"

        Else
            MODULE_MENU_STEAM.Enabled = True

        End If

        ' The disabled text says "ED E-Shop" even when the page would otherwise have been labelled
        ' as a forum or external link.
        If ModulePROD_PAGE = "" Then

            MODULE_MENU_EDSTORE.Enabled = False
            MODULE_MENU_EDSTORE.Text = "ED E-Shop: Not Available"

        Else

            MODULE_MENU_EDSTORE.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' The module name item opens the module info panel rather than performing an action.
    ''' </summary>
    Private Sub MODULE_MENU_NAME_Click(Sender As Object, e As EventArgs) Handles MODULE_MENU_NAME.Click

        MODULE_INFO_PANEL_OPEN()

    End Sub

    ''' <summary>
    ''' Flips the current module's checkbox. Nothing happens when no checkbox is assigned, which
    ''' avoids dereferencing Nothing.
    ''' </summary>
    Private Sub MODULE_MENU_SELECT_Click(Sender As Object, e As EventArgs) Handles MODULE_MENU_SELECT.Click

        If ModuleCHECKBOX IsNot Nothing Then

            If ModuleCHECKBOX.Checked = True Then

                ModuleCHECKBOX.Checked = False

            ElseIf ModuleCHECKBOX.Checked = False Then

                ModuleCHECKBOX.Checked = True

            End If

        End If

    End Sub

#End Region

#Region "UniformResourceLocatorMenu"

    ''' <summary>
    ''' Shared by the menu item and the info panel's install button. The panel is closed first when
    ''' visible, so the install always runs with the panel hidden whichever control started it.
    ''' </summary>
    Private Sub MODULE_MENU_INSTALL_Click(sender As Object, e As EventArgs) Handles MODULE_MENU_INSTALL.Click, MODULE_INFO_INSTALL.Click

        If MODULE_INFO_PANEL_BORDER.Visible Then
            MODULE_INFO_PANEL_CLOSE()
        End If

        MODULE_INSTALL()

    End Sub

    ''' <summary>
    ''' Mirrors the install handler: it closes a visible info panel before uninstalling, for both
    ''' the menu item and the panel button.
    ''' </summary>
    Private Sub MODULE_MENU_UNINSTALL_Click(sender As Object, e As EventArgs) Handles MODULE_MENU_UNINSTALL.Click, MODULE_INFO_UNINSTALL.Click
        If MODULE_INFO_PANEL_BORDER.Visible Then
            MODULE_INFO_PANEL_CLOSE()
        End If

        MODULE_UNINSTALL()

    End Sub

    ''' <summary>
    ''' Manuals are reachable only from the menu, since no info panel button is wired to this
    ''' handler.
    ''' </summary>
    Private Sub MODULE_MENU_MANUALS_Click(sender As Object, e As EventArgs) Handles MODULE_MENU_MANUALS.Click

        MODULE_MANUAL()

    End Sub

    ''' <summary>
    ''' Both the menu item and the info panel shop button open the same store action. The menu item
    ''' is disabled by the Opening handler when ModulePROD_PAGE is empty.
    ''' </summary>
    Private Sub MODULE_MENU_ESHOP_Click(sender As Object, e As EventArgs) Handles MODULE_MENU_EDSTORE.Click, MODULE_INFO_SHOP.Click

        MODULE_ED_STORE()

    End Sub

    ''' <summary>
    ''' The menu item and the info panel Steam button share this action. The menu copy is disabled
    ''' when ModuleSTEAM_PAGE is empty.
    ''' </summary>
    Private Sub MODULE_MENU_STEAM_Click(sender As Object, e As EventArgs) Handles MODULE_MENU_STEAM.Click, MODULE_INFO_STEAM.Click

        MODULE_STEAM_STORE()

    End Sub

    ''' <summary>
    ''' The menu item and the info panel trailer button share this action. The menu copy is disabled
    ''' when ModuleVID is empty.
    ''' </summary>
    Private Sub MODULE_MENU_TRAILER01_Click(sender As Object, e As EventArgs) Handles MODULE_MENU_TRAILER01.Click, MODULE_INFO_TRAILER.Click

        MODULE_YOUTUBE_TRAILER()

    End Sub

#End Region

End Class
