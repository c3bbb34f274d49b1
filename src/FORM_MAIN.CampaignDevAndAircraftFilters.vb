' Turns menu check states into filter requests for the campaign panels. Every CheckedChanged
' handler here ties one menu item to one fixed text, writes that text and the item's new check
' state into MODULE_FILTER_STRING and MODULE_FILTER_VISIBILITY, and then calls
' MODULE_FILTER_GLOBAL_PANEL_SCAN, which reads both fields. The aircraft items also have Click
' handlers that flip Checked in code, which raises CheckedChanged, and then call SHOWBYCPNACMENU
' to reopen the filter menu and its aircraft drop-down. The two shared fields hold only one entry
' per rescan, so a handler must write both before it calls the scan.
Imports System
Imports System.Windows
Imports System.Security
Imports System.IO.Compression
Imports System.Threading.Thread
Imports Newtonsoft.Json.Linq
Imports System.ComponentModel.Design
Imports System.Security.Principal
Imports System.Security.Policy
Imports Microsoft

Imports System.Security.Cryptography
Imports System.Reflection

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "MODULE FILTERING PART 2"
    ''' <summary>
    ''' Developer filter entry. Each entry owns one fixed text and writes it, with its new check
    ''' state, into the shared filter fields. Those fields hold one entry at a time, so the last
    ''' entry toggled overwrites whatever an earlier entry left there.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BUNYAP_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BUNYAP.CheckedChanged

        ' The text is a literal and is not built from the control name. Renaming the menu item
        ' leaves the filter as it is, and editing the literal changes what the rescan is given.
        MODULE_FILTER_STRING = "Bunyap"

        ' Checked is Boolean, so exactly one branch runs and the visibility always ends up equal
        ' to the check state: True when the entry is checked, False when it is cleared.
        If MODULE_FILTER_CPNDEV_BUNYAP.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_BUNYAP.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Runs only after both shared fields are written, so the rescan gets this entry's text
        ' together with its new state. Calling it before the visibility is set would give it this
        ' entry's text with the state left by the last entry toggled.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Same three steps as the Bunyap entry: text, then state, then rescan. Example: checking this
    ''' entry leaves "BW" and True in the shared fields for the scan, and clearing it leaves "BW"
    ''' and False.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BW_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BW.CheckedChanged

        MODULE_FILTER_STRING = "BW"

        ' The handler reads its own menu item by name and ignores sender. If another item were
        ' added to the Handles clause, this item's check state would still be sent to the rescan,
        ' not the state of the item that raised the event.
        If MODULE_FILTER_CPNDEV_BW.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_BW.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Called once per CheckedChanged. Toggling this entry on and then off again runs two
        ' rescans, both with "BW", the first with True and the second with False.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Nothing here checks whether another developer entry is also checked. After this handler
    ''' runs, the shared fields hold only this entry's text and state.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_CKS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_CKS.CheckedChanged

        ' The text "CombatKing" is not the control suffix CKS. Each developer entry keeps its own
        ' literal.
        MODULE_FILTER_STRING = "CombatKing"

        ' Example: with Bunyap already checked, checking this entry replaces the text "Bunyap"
        ' with "CombatKing" before the rescan, so the rescan is given only this entry's text.
        If MODULE_FILTER_CPNDEV_CKS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_CKS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "Eagle86". The digits are part of the literal and are passed on
    ''' unchanged.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_EAG86_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_EAG86.CheckedChanged

        MODULE_FILTER_STRING = "Eagle86"

        ' Writing False in the ElseIf branch matters as much as writing True. The field keeps
        ' whatever the previous handler left in it, so the field must always be written to avoid
        ' passing a cleared entry to the rescan with another entry's state.
        If MODULE_FILTER_CPNDEV_EAG86.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_EAG86.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Mixed-case text "FightsOn". Like the others, it goes into the field as written, with no
    ''' change of case here.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_FIGHTSON_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_FIGHTSON.CheckedChanged

        MODULE_FILTER_STRING = "FightsOn"

        If MODULE_FILTER_CPNDEV_FIGHTSON.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_FIGHTSON.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' The text "GroundPounder" is much longer than the control suffix GP. To see which text this
    ''' entry sends to the rescan, look at the literal, not the suffix.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_GP_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_GP.CheckedChanged

        MODULE_FILTER_STRING = "GroundPounder"

        If MODULE_FILTER_CPNDEV_GP.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_GP.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "Inverted". It keeps the same order of steps as Bunyap (text, state,
    ''' rescan), and that order must not change.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_INV_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_INV.CheckedChanged

        MODULE_FILTER_STRING = "Inverted"

        If MODULE_FILTER_CPNDEV_INV.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_INV.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' The rescan is called whatever the new state is, because no branch skips it. Clearing an
        ' entry therefore costs a full rescan, just as checking it does.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Here the text "LLHMD" is the same as the control suffix, unlike several entries around it.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_LLHMD_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LLHMD.CheckedChanged

        MODULE_FILTER_STRING = "LLHMD"

        If MODULE_FILTER_CPNDEV_LLHMD.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_LLHMD.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNDEV_LG_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LG.CheckedChanged

        ' This literal is all capitals while most developer texts use mixed case. The text is kept
        ' exactly as written here.
        MODULE_FILTER_STRING = "LOOKINGGLASS"

        ' Example: clearing this entry sends "LOOKINGGLASS" with False. The text stays in the
        ' shared field until the next handler overwrites it.
        If MODULE_FILTER_CPNDEV_LG.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_LG.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "MapleFlag". The two capitals of the suffix MF stand for a longer
    ''' mixed-case word.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_MF_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_MF.CheckedChanged

        MODULE_FILTER_STRING = "MapleFlag"

        If MODULE_FILTER_CPNDEV_MF.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_MF.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "Ranger79". The digits at the end of the suffix R79 also end the
    ''' literal.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_R79_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_R79.CheckedChanged

        MODULE_FILTER_STRING = "Ranger79"

        If MODULE_FILTER_CPNDEV_R79.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_R79.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "Reflected". Like every developer handler here, it is wired by Handles,
    ''' so it runs whenever the item's Checked value changes, whether from a click or from code.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_REF_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_REF.CheckedChanged

        MODULE_FILTER_STRING = "Reflected"

        If MODULE_FILTER_CPNDEV_REF.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_REF.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "Sorelro", which is the control suffix in mixed case rather than all
    ''' capitals.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SORELRO_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SORELRO.CheckedChanged

        MODULE_FILTER_STRING = "Sorelro"

        If MODULE_FILTER_CPNDEV_SORELRO.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_SORELRO.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "StoneSky". The suffix SS is the two capitals of the literal.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SS.CheckedChanged

        MODULE_FILTER_STRING = "StoneSky"

        If MODULE_FILTER_CPNDEV_SS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_SS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "Sandman", which is longer than the suffix SAND.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SAND_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SAND.CheckedChanged

        MODULE_FILTER_STRING = "Sandman"

        If MODULE_FILTER_CPNDEV_SAND.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_SAND.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNDEV_FLYINGCYKING_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_FLYINGCYKING.CheckedChanged

        ' The text "FLYCY" is shorter than the control suffix FLYINGCYKING.
        MODULE_FILTER_STRING = "FLYCY"

        If MODULE_FILTER_CPNDEV_FLYINGCYKING.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_FLYINGCYKING.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "SUNTS", written in capitals like its control suffix.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SUNTS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SUNTS.CheckedChanged

        MODULE_FILTER_STRING = "SUNTS"

        If MODULE_FILTER_CPNDEV_SUNTS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_SUNTS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Last developer entry in this region. No table maps items to texts, so a new developer
        ' entry needs its own handler with its own literal, using the same order of steps.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
#End Region
#Region "MODULE FILTERING PART 3"
    ''' <summary>
    ''' Reopens the filter menu and then its aircraft drop-down. Clicking a menu item closes the
    ''' open drop-downs, so without this the user would have to open the menu again for every
    ''' aircraft toggled. The parent menu is shown first so the aircraft drop-down has an open owner
    ''' to drop down from.
    ''' </summary>
    Private Sub SHOWBYCPNACMENU()

        ' Shown first, because the aircraft drop-down opens from this menu.
        MODULE_FILTER_MENU.Show()
        ' Opens the aircraft list again at once, so the user stays in the list that was just
        ' closed by the click.
        CAMPAIGN_FILTER_AIRCRAFT.ShowDropDown()

    End Sub
    ''' <summary>
    ''' The check is flipped by hand here instead of by the item itself. Assigning Checked raises
    ''' CheckedChanged whenever the value really changes, so the matching CheckedChanged handler
    ''' further down sets the filter text and rescans the panels before this method goes on to
    ''' reopen the menu. Turning on CheckOnClick for this item as well would flip the state once
    ''' before this handler and once inside it, so every click would end with the state unchanged
    ''' and the panels rescanned twice.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F15C_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F15C.Click

        ' Assigning the opposite of the current value always changes Checked. CheckedChanged
        ' therefore fires on every click, and the rescan runs before the menu is reopened.
        If MODULE_FILTER_CPNAC_F15C.Checked = False Then
            MODULE_FILTER_CPNAC_F15C.Checked = True
        Else
            MODULE_FILTER_CPNAC_F15C.Checked = False
        End If

        ' Runs after the check state is set, and so after the rescan that the state change set
        ' off. The user sees the updated list with the aircraft menu still open and can toggle the
        ' next entry at once.
        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' Same toggle as F15C. Example: a click on an unchecked SU27 item sets Checked to True, the
    ''' SU27 CheckedChanged handler sends "SU27" with True to the rescan, and then the menu and the
    ''' aircraft drop-down are reopened.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_SU27_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_SU27.Click

        If MODULE_FILTER_CPNAC_SU27.Checked = False Then
            MODULE_FILTER_CPNAC_SU27.Checked = True
        Else
            MODULE_FILTER_CPNAC_SU27.Checked = False
        End If

        ' Reopening comes last, so the menu is shown after the state change and its rescan have
        ' finished, not in the middle of them.
        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' Together, the If and Else always flip the value: False becomes True and True becomes False.
    ''' One click is therefore exactly one change of Checked.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_AH64D_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AH64D.Click

        If MODULE_FILTER_CPNAC_AH64D.Checked = False Then
            MODULE_FILTER_CPNAC_AH64D.Checked = True
        Else
            MODULE_FILTER_CPNAC_AH64D.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' Toggle for the A10C item. This handler does not write the filter fields itself; only the
    ''' CheckedChanged handler does. A flip made from code and a flip made by a click therefore go
    ''' through the same steps.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_A10C_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_A10C.Click

        If MODULE_FILTER_CPNAC_A10C.Checked = False Then
            MODULE_FILTER_CPNAC_A10C.Checked = True
        Else
            MODULE_FILTER_CPNAC_A10C.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_AJS37_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AJS37.Click

        If MODULE_FILTER_CPNAC_AJS37.Checked = False Then
            MODULE_FILTER_CPNAC_AJS37.Checked = True
        Else
            MODULE_FILTER_CPNAC_AJS37.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_AV8B_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AV8B.Click

        If MODULE_FILTER_CPNAC_AV8B.Checked = False Then
            MODULE_FILTER_CPNAC_AV8B.Checked = True
        Else
            MODULE_FILTER_CPNAC_AV8B.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_BF109K4_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_BF109K4.Click

        If MODULE_FILTER_CPNAC_BF109K4.Checked = False Then
            MODULE_FILTER_CPNAC_BF109K4.Checked = True
        Else
            MODULE_FILTER_CPNAC_BF109K4.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' The click toggles the F14 item. Its CheckedChanged handler sends "F14AB", not "F14", to the
    ''' rescan.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F14_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F14.Click

        If MODULE_FILTER_CPNAC_F14.Checked = False Then
            MODULE_FILTER_CPNAC_F14.Checked = True
        Else
            MODULE_FILTER_CPNAC_F14.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_F16C_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F16C.Click

        If MODULE_FILTER_CPNAC_F16C.Checked = False Then
            MODULE_FILTER_CPNAC_F16C.Checked = True
        Else
            MODULE_FILTER_CPNAC_F16C.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_F18C_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F18C.Click

        If MODULE_FILTER_CPNAC_F18C.Checked = False Then
            MODULE_FILTER_CPNAC_F18C.Checked = True
        Else
            MODULE_FILTER_CPNAC_F18C.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_F4E_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F4E.Click

        If MODULE_FILTER_CPNAC_F4E.Checked = False Then
            MODULE_FILTER_CPNAC_F4E.Checked = True
        Else
            MODULE_FILTER_CPNAC_F4E.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_F5E_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F5E.Click

        If MODULE_FILTER_CPNAC_F5E.Checked = False Then
            MODULE_FILTER_CPNAC_F5E.Checked = True
        Else
            MODULE_FILTER_CPNAC_F5E.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_F86F_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F86F.Click

        If MODULE_FILTER_CPNAC_F86F.Checked = False Then
            MODULE_FILTER_CPNAC_F86F.Checked = True
        Else
            MODULE_FILTER_CPNAC_F86F.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_FW190A8_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_FW190A8.Click

        If MODULE_FILTER_CPNAC_FW190A8.Checked = False Then
            MODULE_FILTER_CPNAC_FW190A8.Checked = True
        Else
            MODULE_FILTER_CPNAC_FW190A8.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_JF17_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_JF17.Click

        If MODULE_FILTER_CPNAC_JF17.Checked = False Then
            MODULE_FILTER_CPNAC_JF17.Checked = True
        Else
            MODULE_FILTER_CPNAC_JF17.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_KA50_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_KA50.Click

        If MODULE_FILTER_CPNAC_KA50.Checked = False Then
            MODULE_FILTER_CPNAC_KA50.Checked = True
        Else
            MODULE_FILTER_CPNAC_KA50.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' The click toggles the L39 item. The text sent when its state changes is "L39ZA".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_L39_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_L39.Click

        If MODULE_FILTER_CPNAC_L39.Checked = False Then
            MODULE_FILTER_CPNAC_L39.Checked = True
        Else
            MODULE_FILTER_CPNAC_L39.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_M2K_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_M2K.Click

        If MODULE_FILTER_CPNAC_M2K.Checked = False Then
            MODULE_FILTER_CPNAC_M2K.Checked = True
        Else
            MODULE_FILTER_CPNAC_M2K.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' Toggle for the MI8 item. Anything attached to its CheckedChanged event runs during the
    ''' assignment below, before SHOWBYCPNACMENU reopens the menu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MI8_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MI8.Click

        If MODULE_FILTER_CPNAC_MI8.Checked = False Then
            MODULE_FILTER_CPNAC_MI8.Checked = True
        Else
            MODULE_FILTER_CPNAC_MI8.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_MI24_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MI24.Click

        If MODULE_FILTER_CPNAC_MI24.Checked = False Then
            MODULE_FILTER_CPNAC_MI24.Checked = True
        Else
            MODULE_FILTER_CPNAC_MI24.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_MOSQUITO_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MOSQUITO.Click

        If MODULE_FILTER_CPNAC_MOSQUITO.Checked = False Then
            MODULE_FILTER_CPNAC_MOSQUITO.Checked = True
        Else
            MODULE_FILTER_CPNAC_MOSQUITO.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_MIG21_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MIG21.Click

        If MODULE_FILTER_CPNAC_MIG21.Checked = False Then
            MODULE_FILTER_CPNAC_MIG21.Checked = True
        Else
            MODULE_FILTER_CPNAC_MIG21.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_P47D_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_P47D.Click

        If MODULE_FILTER_CPNAC_P47D.Checked = False Then
            MODULE_FILTER_CPNAC_P47D.Checked = True
        Else
            MODULE_FILTER_CPNAC_P47D.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_P51D_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_P51D.Click

        If MODULE_FILTER_CPNAC_P51D.Checked = False Then
            MODULE_FILTER_CPNAC_P51D.Checked = True
        Else
            MODULE_FILTER_CPNAC_P51D.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_SPIT_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_SPIT.Click

        If MODULE_FILTER_CPNAC_SPIT.Checked = False Then
            MODULE_FILTER_CPNAC_SPIT.Checked = True
        Else
            MODULE_FILTER_CPNAC_SPIT.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' Toggle for the UH1H item. Two clicks flip Checked twice and end with the state the item
    ''' started with.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_UH1H_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_UH1H.Click

        If MODULE_FILTER_CPNAC_UH1H.Checked = False Then
            MODULE_FILTER_CPNAC_UH1H.Checked = True
        Else
            MODULE_FILTER_CPNAC_UH1H.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' Toggle for the first multi entry. Its CheckedChanged handler turns the state into the text
    ''' "MULTI01".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MULTI_01_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_01.Click

        If MODULE_FILTER_CPNAC_MULTI_01.Checked = False Then
            MODULE_FILTER_CPNAC_MULTI_01.Checked = True
        Else
            MODULE_FILTER_CPNAC_MULTI_01.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_MULTI_02_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_02.Click

        If MODULE_FILTER_CPNAC_MULTI_02.Checked = False Then
            MODULE_FILTER_CPNAC_MULTI_02.Checked = True
        Else
            MODULE_FILTER_CPNAC_MULTI_02.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_MULTI_03_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_03.Click

        If MODULE_FILTER_CPNAC_MULTI_03.Checked = False Then
            MODULE_FILTER_CPNAC_MULTI_03.Checked = True
        Else
            MODULE_FILTER_CPNAC_MULTI_03.Checked = False
        End If

        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' Toggle for the CA item. Its state change sends "COMARMS" to the rescan.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_CA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_CA.Click

        If MODULE_FILTER_CPNAC_CA.Checked = False Then
            MODULE_FILTER_CPNAC_CA.Checked = True
        Else
            MODULE_FILTER_CPNAC_CA.Checked = False
        End If

        ' Every aircraft Click handler in this region ends with this same call. All of them leave
        ' the filter menu and the aircraft drop-down open after the click.
        Call SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' Aircraft filter entry. The Click handler above only toggles the check, and this handler
    ''' turns the new state into a filter. It runs for every change of Checked, whether it comes
    ''' from a click or from code, and each change means one full rescan.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F15C_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F15C.CheckedChanged

        ' Example: checking this entry leaves the text "F15C" with visibility True for the rescan,
        ' and clearing it leaves "F15C" with False.
        MODULE_FILTER_STRING = "F15C"

        If MODULE_FILTER_CPNAC_F15C.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F15C.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Example: clearing SU27 after checking F15C leaves "SU27" with False in the shared fields,
    ''' overwriting the F15C text that was there before.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_SU27_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_SU27.CheckedChanged

        MODULE_FILTER_STRING = "SU27"

        If MODULE_FILTER_CPNAC_SU27.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_SU27.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' The multi entries follow the same pattern as the single-aircraft entries: a Click handler
    ''' toggles the check and this handler sets the text and rescans.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MULTI_01_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_01.CheckedChanged

        ' The text "MULTI01" has no underscore, unlike the control name, so it cannot be made from
        ' the name by stripping characters.
        MODULE_FILTER_STRING = "MULTI01"

        If MODULE_FILTER_CPNAC_MULTI_01.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MULTI_01.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Second multi entry, with the text "MULTI02". The number keeps its two digits, as in the
    ''' control name.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MULTI_02_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_02.CheckedChanged

        MODULE_FILTER_STRING = "MULTI02"

        If MODULE_FILTER_CPNAC_MULTI_02.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MULTI_02.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Third multi entry, with the text "MULTI03". The three multi handlers differ only in this
    ''' literal and in the item they read.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MULTI_03_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_03.CheckedChanged

        MODULE_FILTER_STRING = "MULTI03"

        If MODULE_FILTER_CPNAC_MULTI_03.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MULTI_03.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_CA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_CA.CheckedChanged

        ' The text "COMARMS" has nothing in common with the control suffix CA, so a search for the
        ' suffix will not find it.
        MODULE_FILTER_STRING = "COMARMS"

        If MODULE_FILTER_CPNAC_CA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_CA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "A10C", which is exactly the control suffix. Its Click handler above is
    ''' what normally changes the state that reaches this handler.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_A10C_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_A10C.CheckedChanged

        MODULE_FILTER_STRING = "A10C"

        If MODULE_FILTER_CPNAC_A10C.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_A10C.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "AH64D". A change of Checked made from code, not only one made by a
    ''' click, runs this handler and a rescan.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_AH64D_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AH64D.CheckedChanged

        MODULE_FILTER_STRING = "AH64D"

        If MODULE_FILTER_CPNAC_AH64D.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_AH64D.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_AJS37_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AJS37.CheckedChanged

        MODULE_FILTER_STRING = "AJS37"

        If MODULE_FILTER_CPNAC_AJS37.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_AJS37.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_AV8B_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AV8B.CheckedChanged

        MODULE_FILTER_STRING = "AV8B"

        If MODULE_FILTER_CPNAC_AV8B.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_AV8B.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "BF109K4", written exactly as the control suffix.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_BF109K4_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_BF109K4.CheckedChanged

        MODULE_FILTER_STRING = "BF109K4"

        If MODULE_FILTER_CPNAC_BF109K4.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_BF109K4.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_F14_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F14.CheckedChanged

        ' The text "F14AB" is longer than the control suffix F14. Keep the two apart when adding
        ' entries that follow this naming.
        MODULE_FILTER_STRING = "F14AB"

        If MODULE_FILTER_CPNAC_F14.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F14.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "F16C". Example: checking F16C and then F18C leaves "F18C" with True in
    ''' the fields, because the later handler writes last.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F16C_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F16C.CheckedChanged

        MODULE_FILTER_STRING = "F16C"

        If MODULE_FILTER_CPNAC_F16C.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F16C.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_F18C_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F18C.CheckedChanged

        MODULE_FILTER_STRING = "F18C"

        If MODULE_FILTER_CPNAC_F18C.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F18C.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "F4E", three characters long. The filter texts in this region are not
    ''' padded to a common length.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F4E_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F4E.CheckedChanged

        MODULE_FILTER_STRING = "F4E"

        If MODULE_FILTER_CPNAC_F4E.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F4E.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "F5E". The visibility always mirrors Checked: True when the item is
    ''' checked, False when it is cleared.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F5E_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F5E.CheckedChanged

        MODULE_FILTER_STRING = "F5E"

        If MODULE_FILTER_CPNAC_F5E.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F5E.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_F86F_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F86F.CheckedChanged

        MODULE_FILTER_STRING = "F86F"

        If MODULE_FILTER_CPNAC_F86F.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F86F.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "FW190A8", the same as the control suffix.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_FW190A8_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_FW190A8.CheckedChanged

        MODULE_FILTER_STRING = "FW190A8"

        If MODULE_FILTER_CPNAC_FW190A8.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_FW190A8.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "JF17". The order of handlers in this file does not matter, because each
    ''' one runs only from its own item's event.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_JF17_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_JF17.CheckedChanged

        MODULE_FILTER_STRING = "JF17"

        If MODULE_FILTER_CPNAC_JF17.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_JF17.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Entry with the text "KA50". Because the fields are overwritten, the rescan this handler
    ''' starts knows only this text and state.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_KA50_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_KA50.CheckedChanged

        MODULE_FILTER_STRING = "KA50"

        If MODULE_FILTER_CPNAC_KA50.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_KA50.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_L39_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_L39.CheckedChanged

        ' The text "L39ZA" adds characters the control name lacks.
        MODULE_FILTER_STRING = "L39ZA"

        If MODULE_FILTER_CPNAC_L39.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_L39.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    Private Sub MODULE_FILTER_CPNAC_M2K_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_M2K.CheckedChanged

        ' The text "M2KC" does not match the control suffix M2K.
        MODULE_FILTER_STRING = "M2KC"

        If MODULE_FILTER_CPNAC_M2K.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_M2K.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Last aircraft handler in the region. A new aircraft entry needs two handlers: a Click
        ' handler that flips Checked and calls SHOWBYCPNACMENU, and a CheckedChanged handler like
        ' this one.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
#End Region

End Class
