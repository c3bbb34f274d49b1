' Drives a scan of the main form's module panels from the campaign filter menu, with keys for
' campaign developers, aircraft and theaters. The Click handlers flip a menu item's Checked state
' themselves. They then reopen the filter context menu with the matching submenu dropped down, so
' the user can toggle several items in a row. Each flip raises that item's CheckedChanged event at
' once. The CheckedChanged handlers write a fixed key into MODULE_FILTER_STRING and the new state
' into MODULE_FILTER_VISIBILITY, then call MODULE_FILTER_GLOBAL_PANEL_SCAN. The scan takes no
' arguments, so these two form-level fields carry the whole request and must both be set before
' each call.
Imports System.Drawing.Drawing2D
Imports Newtonsoft
Imports System.Security.Cryptography
Imports MetroSet_UI
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Security

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs on every change of this item's Checked state, whether a click or code caused it. Each
    ''' change gives exactly one scan with the key "Ranger79" and the state the item now has.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_R79_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_R79.CheckedChanged

        ' The key is a literal and not the control's name. The scan gets only this text, so
        ' editing it changes which panels the item acts on while the menu item stays the same.
        MODULE_FILTER_STRING = "Ranger79"

        ' Both branches together copy Checked into MODULE_FILTER_VISIBILITY. Checking the item
        ' yields True and unchecking it yields False, so the scan learns which way the user
        ' toggled.
        If MODULE_FILTER_CPNDEV_R79.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_R79.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Called last because it has no parameters. If the two fields above were set after this
        ' line, the scan would work on the key and state left behind by the previous handler.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Same three steps as the Ranger79 handler with the key "Reflected". The shared fields are
    ''' overwritten here, so the scan only ever sees the most recently toggled item, never a list of
    ''' all checked ones.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_REF_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_REF.CheckedChanged

        MODULE_FILTER_STRING = "Reflected"

        ' Unchecking gives VISIBILITY = False with the same key, so the scan is asked to reverse
        ' what checking this item requested.
        If MODULE_FILTER_CPNDEV_REF.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_REF.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "Sorelro". If several items have Checked set by code in a loop, this handler and its
    ''' siblings each run a full scan in turn, one per item whose state actually changes.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SORELRO_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SORELRO.CheckedChanged

        MODULE_FILTER_STRING = "Sorelro"

        ' Checked is a Boolean, so exactly one branch always runs and VISIBILITY never keeps a
        ' stale value from another item.
        If MODULE_FILTER_CPNDEV_SORELRO.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_SORELRO.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "StoneSky". The handler does not read sender, so it works only for the one control named
    ''' in its Handles clause.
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
    ''' Key "Sandman". This is the last developer entry before the aircraft and theater filters,
    ''' which follow the same key-then-state-then-scan order.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SAND_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SAND.CheckedChanged

        MODULE_FILTER_STRING = "Sandman"

        If MODULE_FILTER_CPNDEV_SAND.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_SAND.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' The scan runs on the UI thread inside the event, so the checkbox finishes changing state
        ' only after the scan returns.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

#Region "Modules QUICK FILTERS Con"

    'FILTER BY AIRCRAFT

    Private Sub SHOWBYCPNACMENU()

        ' Clicking a menu item normally closes the context menu. Showing the parent strip again
        ' first gives the aircraft submenu a visible owner to drop down from.
        ContextMenuStrip_MODULE_FILTER.Show()

        ' Opens the aircraft submenu under the reopened strip, putting the user back where they
        ' clicked so another aircraft can be toggled straight away.
        CAMPAIGN_FILTER_AIRCRAFT.ShowDropDown()

    End Sub

    ''' <summary>
    ''' Toggles the item by hand instead of leaving it to the menu. Trace for an unchecked F15C:
    ''' Checked becomes True, F15C_CheckedChanged fires synchronously and scans with key "F15C" and
    ''' True, then SHOWBYCPNACMENU reopens the menu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F15C_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F15C.Click

        ' The If/Else reads the current state and writes its opposite, so one click flips the item
        ' once.
        If MODULE_FILTER_CPNAC_F15C.Checked = False Then
            MODULE_FILTER_CPNAC_F15C.Checked = True
        Else
            MODULE_FILTER_CPNAC_F15C.Checked = False
        End If

        ' Reopening comes after the flip, so the submenu reappears with the item's new checkmark
        ' already drawn and the scan already done.
        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' Clicking SU27 flips it and, through SU27_CheckedChanged, scans with key "SU27" before the
    ''' menu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_SU27_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_SU27.Click

        If MODULE_FILTER_CPNAC_SU27.Checked = False Then
            MODULE_FILTER_CPNAC_SU27.Checked = True
        Else
            MODULE_FILTER_CPNAC_SU27.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' For AH64D a click from checked to unchecked sets Checked False, which runs the scan with key
    ''' "AH64D" and VISIBILITY False.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_AH64D_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AH64D.Click

        If MODULE_FILTER_CPNAC_AH64D.Checked = False Then
            MODULE_FILTER_CPNAC_AH64D.Checked = True
        Else
            MODULE_FILTER_CPNAC_AH64D.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' A10C click: the flip triggers the "A10C" scan, then the aircraft submenu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_A10C_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_A10C.Click

        If MODULE_FILTER_CPNAC_A10C.Checked = False Then
            MODULE_FILTER_CPNAC_A10C.Checked = True
        Else
            MODULE_FILTER_CPNAC_A10C.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' AJS37 click: the flip runs the "AJS37" scan through its CheckedChanged handler.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_AJS37_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AJS37.Click

        If MODULE_FILTER_CPNAC_AJS37.Checked = False Then
            MODULE_FILTER_CPNAC_AJS37.Checked = True
        Else
            MODULE_FILTER_CPNAC_AJS37.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' AV8B click: a second click on the same item undoes the first, giving a second scan with the
    ''' opposite VISIBILITY.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_AV8B_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AV8B.Click

        If MODULE_FILTER_CPNAC_AV8B.Checked = False Then
            MODULE_FILTER_CPNAC_AV8B.Checked = True
        Else
            MODULE_FILTER_CPNAC_AV8B.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' BF109K4 click: the flip triggers the "BF109K4" scan, then the menu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_BF109K4_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_BF109K4.Click

        If MODULE_FILTER_CPNAC_BF109K4.Checked = False Then
            MODULE_FILTER_CPNAC_BF109K4.Checked = True
        Else
            MODULE_FILTER_CPNAC_BF109K4.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' The F14 item's flip leads to a scan keyed "F14AB", not "F14", because the key comes from
    ''' F14_CheckedChanged.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F14_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F14.Click

        If MODULE_FILTER_CPNAC_F14.Checked = False Then
            MODULE_FILTER_CPNAC_F14.Checked = True
        Else
            MODULE_FILTER_CPNAC_F14.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' F16C click: the flip triggers the "F16C" scan before the submenu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F16C_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F16C.Click

        If MODULE_FILTER_CPNAC_F16C.Checked = False Then
            MODULE_FILTER_CPNAC_F16C.Checked = True
        Else
            MODULE_FILTER_CPNAC_F16C.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' F18C click: the flip triggers the "F18C" scan before the submenu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F18C_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F18C.Click

        If MODULE_FILTER_CPNAC_F18C.Checked = False Then
            MODULE_FILTER_CPNAC_F18C.Checked = True
        Else
            MODULE_FILTER_CPNAC_F18C.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' F5E click: flip, then the "F5E" scan, then the menu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F5E_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F5E.Click

        If MODULE_FILTER_CPNAC_F5E.Checked = False Then
            MODULE_FILTER_CPNAC_F5E.Checked = True
        Else
            MODULE_FILTER_CPNAC_F5E.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' F86F click: flip, then the "F86F" scan, then the menu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F86F_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F86F.Click

        If MODULE_FILTER_CPNAC_F86F.Checked = False Then
            MODULE_FILTER_CPNAC_F86F.Checked = True
        Else
            MODULE_FILTER_CPNAC_F86F.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' FW190A8 click: flip, then the "FW190A8" scan, then the menu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_FW190A8_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_FW190A8.Click

        If MODULE_FILTER_CPNAC_FW190A8.Checked = False Then
            MODULE_FILTER_CPNAC_FW190A8.Checked = True
        Else
            MODULE_FILTER_CPNAC_FW190A8.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' JF17 click: flip, then the "JF17" scan, then the menu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_JF17_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_JF17.Click

        If MODULE_FILTER_CPNAC_JF17.Checked = False Then
            MODULE_FILTER_CPNAC_JF17.Checked = True
        Else
            MODULE_FILTER_CPNAC_JF17.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' KA50 click: flip, then the "KA50" scan, then the menu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_KA50_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_KA50.Click

        If MODULE_FILTER_CPNAC_KA50.Checked = False Then
            MODULE_FILTER_CPNAC_KA50.Checked = True
        Else
            MODULE_FILTER_CPNAC_KA50.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' The L39 item's flip scans with key "L39ZA", as set in L39_CheckedChanged.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_L39_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_L39.Click

        If MODULE_FILTER_CPNAC_L39.Checked = False Then
            MODULE_FILTER_CPNAC_L39.Checked = True
        Else
            MODULE_FILTER_CPNAC_L39.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' The M2K item's flip scans with key "M2KC".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_M2K_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_M2K.Click

        If MODULE_FILTER_CPNAC_M2K.Checked = False Then
            MODULE_FILTER_CPNAC_M2K.Checked = True
        Else
            MODULE_FILTER_CPNAC_M2K.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub
    ''' <summary>
    ''' The MI8 item's flip scans with key "MI8MTV2".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MI8_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MI8.Click

        If MODULE_FILTER_CPNAC_MI8.Checked = False Then
            MODULE_FILTER_CPNAC_MI8.Checked = True
        Else
            MODULE_FILTER_CPNAC_MI8.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' MOSQUITO click: same toggle-then-reopen steps, written without blank lines.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MOSQUITO_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MOSQUITO.Click
        If MODULE_FILTER_CPNAC_MOSQUITO.Checked = False Then
            MODULE_FILTER_CPNAC_MOSQUITO.Checked = True
        Else
            MODULE_FILTER_CPNAC_MOSQUITO.Checked = False
        End If

        SHOWBYCPNACMENU()
    End Sub

    ''' <summary>
    ''' MIG21 click: the flip triggers the "MIG21" scan, then the submenu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MIG21_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MIG21.Click

        If MODULE_FILTER_CPNAC_MIG21.Checked = False Then
            MODULE_FILTER_CPNAC_MIG21.Checked = True
        Else
            MODULE_FILTER_CPNAC_MIG21.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' P47D click: the flip triggers the "P47D" scan, then the submenu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_P47D_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_P47D.Click

        If MODULE_FILTER_CPNAC_P47D.Checked = False Then
            MODULE_FILTER_CPNAC_P47D.Checked = True
        Else
            MODULE_FILTER_CPNAC_P47D.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' P51D click: the flip triggers the "P51D" scan, then the submenu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_P51D_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_P51D.Click

        If MODULE_FILTER_CPNAC_P51D.Checked = False Then
            MODULE_FILTER_CPNAC_P51D.Checked = True
        Else
            MODULE_FILTER_CPNAC_P51D.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' SPIT click: the flip triggers the "SPIT" scan, then the submenu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_SPIT_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_SPIT.Click

        If MODULE_FILTER_CPNAC_SPIT.Checked = False Then
            MODULE_FILTER_CPNAC_SPIT.Checked = True
        Else
            MODULE_FILTER_CPNAC_SPIT.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' UH1H click: the flip triggers the "UH1H" scan, then the submenu reopens.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_UH1H_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_UH1H.Click

        If MODULE_FILTER_CPNAC_UH1H.Checked = False Then
            MODULE_FILTER_CPNAC_UH1H.Checked = True
        Else
            MODULE_FILTER_CPNAC_UH1H.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' MULTI_01 click: the flip leads to a scan keyed "MULTI01", with the underscore dropped.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MULTI_01_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_01.Click

        If MODULE_FILTER_CPNAC_MULTI_01.Checked = False Then
            MODULE_FILTER_CPNAC_MULTI_01.Checked = True
        Else
            MODULE_FILTER_CPNAC_MULTI_01.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' MULTI_02 click: the flip leads to a scan keyed "MULTI02".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MULTI_02_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_02.Click

        If MODULE_FILTER_CPNAC_MULTI_02.Checked = False Then
            MODULE_FILTER_CPNAC_MULTI_02.Checked = True
        Else
            MODULE_FILTER_CPNAC_MULTI_02.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' MULTI_03 click: the flip leads to a scan keyed "MULTI03".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MULTI_03_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_03.Click

        If MODULE_FILTER_CPNAC_MULTI_03.Checked = False Then
            MODULE_FILTER_CPNAC_MULTI_03.Checked = True
        Else
            MODULE_FILTER_CPNAC_MULTI_03.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' The CA item's flip scans with key "COMARMS", which shares no text with the control name.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_CA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_CA.Click

        If MODULE_FILTER_CPNAC_CA.Checked = False Then
            MODULE_FILTER_CPNAC_CA.Checked = True
        Else
            MODULE_FILTER_CPNAC_CA.Checked = False
        End If

        SHOWBYCPNACMENU()

    End Sub

    ''' <summary>
    ''' Handles the F15C item's state change, including the one its own Click handler makes. The key
    ''' is written first, so a click passes "F15C" and the new state to the scan together.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F15C_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F15C.CheckedChanged

        ' Literal key. Other handlers do not always match the control name (for example F14 uses
        ' "F14AB"), so read the literal before changing it.
        MODULE_FILTER_STRING = "F15C"

        If MODULE_FILTER_CPNAC_F15C.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F15C.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "SU27". The blank line after the header has no effect.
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
    ''' Key "MULTI01" for the first MULTI item. The three MULTI handlers differ only in their key
    ''' digit and control.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MULTI_01_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MULTI_01.CheckedChanged

        MODULE_FILTER_STRING = "MULTI01"

        If MODULE_FILTER_CPNAC_MULTI_01.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MULTI_01.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "MULTI02". Toggling MULTI_02 overwrites the key MULTI_01 may have left behind.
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
    ''' Key "MULTI03", the last of the three MULTI keys.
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

    ''' <summary>
    ''' Key "COMARMS" for the CA item. The scan sees this text, not "CA".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_CA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_CA.CheckedChanged

        MODULE_FILTER_STRING = "COMARMS"

        If MODULE_FILTER_CPNAC_CA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_CA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "A10C". Checking gives the scan True and unchecking gives False.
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
    ''' Key "AH64D". The call to the scan comes after both fields are set.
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

    ''' <summary>
    ''' Key "AJS37".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_AJS37_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_AJS37.CheckedChanged

        MODULE_FILTER_STRING = "AJS37"

        If MODULE_FILTER_CPNAC_AJS37.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_AJS37.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "AV8B".
    ''' </summary>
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
    ''' Key "BF109K4".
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

    ''' <summary>
    ''' The F14 item sends key "F14AB", so the scan matches on that text, not on "F14".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_F14_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_F14.CheckedChanged

        MODULE_FILTER_STRING = "F14AB"

        If MODULE_FILTER_CPNAC_F14.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_F14.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "F16C".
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

    ''' <summary>
    ''' Key "F18C".
    ''' </summary>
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
    ''' Key "F5E".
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

    ''' <summary>
    ''' Key "F86F".
    ''' </summary>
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
    ''' Key "FW190A8".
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
    ''' Key "JF17".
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
    ''' Key "KA50".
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

    ''' <summary>
    ''' The L39 item sends key "L39ZA".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_L39_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_L39.CheckedChanged

        MODULE_FILTER_STRING = "L39ZA"

        If MODULE_FILTER_CPNAC_L39.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_L39.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' The M2K item sends key "M2KC".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_M2K_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_M2K.CheckedChanged

        MODULE_FILTER_STRING = "M2KC"

        If MODULE_FILTER_CPNAC_M2K.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_M2K.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' The MI8 item sends key "MI8MTV2".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MI8_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MI8.CheckedChanged

        MODULE_FILTER_STRING = "MI8MTV2"

        If MODULE_FILTER_CPNAC_MI8.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MI8.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "MOSQUITO". The steps match the other handlers despite the tighter layout.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MOSQUITO_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MOSQUITO.CheckedChanged
        MODULE_FILTER_STRING = "MOSQUITO"

        If MODULE_FILTER_CPNAC_MOSQUITO.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MOSQUITO.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' Key "MIG21".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_MIG21_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MIG21.CheckedChanged

        MODULE_FILTER_STRING = "MIG21"

        If MODULE_FILTER_CPNAC_MIG21.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MIG21.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "P47D".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_P47D_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_P47D.CheckedChanged

        MODULE_FILTER_STRING = "P47D"

        If MODULE_FILTER_CPNAC_P47D.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_P47D.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub
    ''' <summary>
    ''' Key "P51D".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_P51D_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_P51D.CheckedChanged

        MODULE_FILTER_STRING = "P51D"

        If MODULE_FILTER_CPNAC_P51D.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_P51D.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "SPIT".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_SPIT_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_SPIT.CheckedChanged

        MODULE_FILTER_STRING = "SPIT"

        If MODULE_FILTER_CPNAC_SPIT.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_SPIT.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Key "UH1H", the last aircraft key before the theater section.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNAC_UH1H_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_UH1H.CheckedChanged

        MODULE_FILTER_STRING = "UH1H"

        If MODULE_FILTER_CPNAC_UH1H.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_UH1H.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    'FILTER BY THEATER

    Private Sub SHOWBYTRNMENU()

        ' Reopens the filter strip after a theater click closes it, so the theater submenu has a
        ' visible parent.
        ContextMenuStrip_MODULE_FILTER.Show()

        ' Drops down the theater submenu instead of the aircraft one, returning the user to the
        ' theater list.
        CAMPAIGN_FILTER_THEATER.ShowDropDown()

    End Sub

    ''' <summary>
    ''' Flips the Caucasus item. The change raises CAUCASUS_CheckedChanged right away, which scans
    ''' with key "CAUCASUS", and then SHOWBYTRNMENU reopens the theater list.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_CAUCASUS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_CAUCASUS.Click

        If MODULE_FILTER_CPNTRN_CAUCASUS.Checked = False Then
            MODULE_FILTER_CPNTRN_CAUCASUS.Checked = True
        Else
            MODULE_FILTER_CPNTRN_CAUCASUS.Checked = False
        End If

        SHOWBYTRNMENU()

    End Sub

    ''' <summary>
    ''' Flips the NTTR item and reopens the theater submenu. Setting Checked raises this item's
    ''' CheckedChanged event.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_NTTR_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_NTTR.Click

        If MODULE_FILTER_CPNTRN_NTTR.Checked = False Then
            MODULE_FILTER_CPNTRN_NTTR.Checked = True
        Else
            MODULE_FILTER_CPNTRN_NTTR.Checked = False
        End If

        SHOWBYTRNMENU()

    End Sub

    ''' <summary>
    ''' Flips the PG item and reopens the theater submenu through SHOWBYTRNMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_PG_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_PG.Click

        If MODULE_FILTER_CPNTRN_PG.Checked = False Then
            MODULE_FILTER_CPNTRN_PG.Checked = True
        Else
            MODULE_FILTER_CPNTRN_PG.Checked = False
        End If

        SHOWBYTRNMENU()

    End Sub

    ''' <summary>
    ''' Flips the SYRIA item and reopens the theater submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_SYRIA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_SYRIA.Click

        If MODULE_FILTER_CPNTRN_SYRIA.Checked = False Then
            MODULE_FILTER_CPNTRN_SYRIA.Checked = True
        Else
            MODULE_FILTER_CPNTRN_SYRIA.Checked = False
        End If

        SHOWBYTRNMENU()

    End Sub

    ''' <summary>
    ''' Flips the MARIANAS item and reopens the theater submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_MARIANAS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_MARIANAS.Click

        If MODULE_FILTER_CPNTRN_MARIANAS.Checked = False Then
            MODULE_FILTER_CPNTRN_MARIANAS.Checked = True
        Else
            MODULE_FILTER_CPNTRN_MARIANAS.Checked = False
        End If

        SHOWBYTRNMENU()

    End Sub

    ''' <summary>
    ''' Flips the SA item and reopens the theater submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_SA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_SA.Click

        If MODULE_FILTER_CPNTRN_SA.Checked = False Then
            MODULE_FILTER_CPNTRN_SA.Checked = True
        Else
            MODULE_FILTER_CPNTRN_SA.Checked = False
        End If

        SHOWBYTRNMENU()

    End Sub

    ''' <summary>
    ''' Flips the NORMANDY item and reopens the theater submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_NORMANDY_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_NORMANDY.Click

        If MODULE_FILTER_CPNTRN_NORMANDY.Checked = False Then
            MODULE_FILTER_CPNTRN_NORMANDY.Checked = True
        Else
            MODULE_FILTER_CPNTRN_NORMANDY.Checked = False
        End If

        SHOWBYTRNMENU()

    End Sub

    ''' <summary>
    ''' Flips the CHANNEL item and reopens the theater submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_CHANNEL_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_CHANNEL.Click

        If MODULE_FILTER_CPNTRN_CHANNEL.Checked = False Then
            MODULE_FILTER_CPNTRN_CHANNEL.Checked = True
        Else
            MODULE_FILTER_CPNTRN_CHANNEL.Checked = False
        End If

        SHOWBYTRNMENU()

    End Sub

    ''' <summary>
    ''' Theater handler with the same shape as the aircraft ones. Key "CAUCASUS" and the item's
    ''' state go to the scan, so a theater key replaces whatever aircraft or developer key was set
    ''' last.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_CAUCASUS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_CAUCASUS.CheckedChanged

        MODULE_FILTER_STRING = "CAUCASUS"

        If MODULE_FILTER_CPNTRN_CAUCASUS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_CAUCASUS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Scan with the theater key. Checking Caucasus sends ("CAUCASUS", True) and unchecking
        ' sends ("CAUCASUS", False).
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

#End Region

End Class
