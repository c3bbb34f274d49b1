' Drives the main form's module filter menu. A menu click flips the Checked state of a category,
' developer or install-status item and reopens its dropdown. The resulting CheckedChanged event
' stores a match text and a visibility flag in two shared fields, then runs a scan that shows or
' hides every module panel whose Tag contains that text. The scan walks the whole control tree in
' tab order and acts only on controls whose name contains MODULES_PANEL_, so the Tag text is the
' sole link between a panel and a filter. Separate routines set or clear the checkboxes inside
' module panels, and a reset marks every filter item checked again.
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Management
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Components
Imports MetroSet_UI.Controls

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Opens the filter context menu offset from the button. The point is in the button's client
    ''' coordinates, so the menu appears 70 pixels right of and 100 pixels above the button's
    ''' top-left corner.
    ''' </summary>
    Private Sub MODULES_MANAGER_FILTER_Click(sender As Object, e As EventArgs) Handles MODULES_MANAGER_FILTER.Click
        MODULE_FILTER_MENU.Show(MODULES_MANAGER_FILTER, New Point(70, -100))
    End Sub

    ''' <summary>
    ''' PANEL_CHECK_STATE is a shared field that MODULE_FILTER_CHECK_FUNCTION reads, so it must be
    ''' set before the call. Here it checks every checkbox in the panels being shown.
    ''' </summary>
    Private Sub MODULE_FILTER_CHECK_ALL_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CHECK_ALL.Click
        PANEL_CHECK_STATE = True
        MODULE_FILTER_CHECK_FUNCTION()
    End Sub

    ''' <summary>
    ''' Same path as check all, but with False, so every checkbox in the shown panels is cleared.
    ''' </summary>
    Private Sub MODULE_FILTER_UNCHECK_ALL_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_UNCHECK_ALL.Click
        PANEL_CHECK_STATE = False
        MODULE_FILTER_CHECK_FUNCTION()
    End Sub

    ''' <summary>
    ''' Applies PANEL_CHECK_STATE to the checkboxes held directly inside each module panel of the
    ''' flow panels that are showing; the seven blocks differ only in which flow panel they walk.
    ''' Visible reads False when any parent is hidden, such as a flow panel on an unselected tab
    ''' page. So only the page the user can see is changed, and checkboxes on other pages keep their
    ''' state.
    ''' </summary>
    Private Sub MODULE_FILTER_CHECK_FUNCTION()
        If FLOW_PANEL_JETS.Visible = True Then
            ' Walks the flow panel's descendants in tab order. The first call is seeded with the
            ' form, each later call passes the control just found, and Nothing marks the end.
            ' Descendants at every depth are visited, so the name test below picks the module
            ' panels out from their children.
            Dim ctrll_JETS As Control = FLOW_PANEL_JETS.GetNextControl(Me, True)
            Do Until ctrll_JETS Is Nothing
                If ctrll_JETS.Name.Contains("MODULES_PANEL_") Then
                    ' Only the direct children of a module panel are set, and children that are
                    ' not checkboxes are passed over by the type test.
                    For Each c2 As Object In ctrll_JETS.Controls
                        If TypeOf c2 Is MetroSetCheckBox Then
                            CType(c2, MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next
                End If
                ' Advancing from the current control, not from the form, is what moves the walk
                ' forward. Passing the form again would return the first descendant every time,
                ' and the loop would not end.
                ctrll_JETS = FLOW_PANEL_JETS.GetNextControl(ctrll_JETS, True)
            Loop
        End If

        If FLOW_PANEL_PROPELLER.Visible = True Then
            Dim ctrll_PROP As Control = FLOW_PANEL_PROPELLER.GetNextControl(Me, True)
            Do Until ctrll_PROP Is Nothing
                If ctrll_PROP.Name.Contains("MODULES_PANEL_") Then
                    For Each c2 As Object In ctrll_PROP.Controls
                        If TypeOf c2 Is MetroSetCheckBox Then
                            CType(c2, MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next
                End If
                ctrll_PROP = FLOW_PANEL_PROPELLER.GetNextControl(ctrll_PROP, True)
            Loop
        End If

        If FLOW_PANEL_ROTARY.Visible = True Then
            Dim ctrll_ROTARY As Control = FLOW_PANEL_ROTARY.GetNextControl(Me, True)
            Do Until ctrll_ROTARY Is Nothing
                If ctrll_ROTARY.Name.Contains("MODULES_PANEL_") Then
                    For Each c2 As Object In ctrll_ROTARY.Controls
                        If TypeOf c2 Is MetroSetCheckBox Then
                            CType(c2, MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next
                End If
                ctrll_ROTARY = FLOW_PANEL_ROTARY.GetNextControl(ctrll_ROTARY, True)
            Loop
        End If

        If FLOW_PANEL_CAMPAIGNS.Visible = True Then
            Dim ctrll_CAMPAIGNS As Control = FLOW_PANEL_CAMPAIGNS.GetNextControl(Me, True)
            Do Until ctrll_CAMPAIGNS Is Nothing
                If ctrll_CAMPAIGNS.Name.Contains("MODULES_PANEL_") Then
                    For Each c2 As Object In ctrll_CAMPAIGNS.Controls
                        If TypeOf c2 Is MetroSetCheckBox Then
                            CType(c2, MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next
                End If
                ctrll_CAMPAIGNS = FLOW_PANEL_CAMPAIGNS.GetNextControl(ctrll_CAMPAIGNS, True)
            Loop
        End If

        If FLOW_PANEL_THEATERS.Visible = True Then
            Dim ctrll_THEATERS As Control = FLOW_PANEL_THEATERS.GetNextControl(Me, True)
            Do Until ctrll_THEATERS Is Nothing
                If ctrll_THEATERS.Name.Contains("MODULES_PANEL_") Then
                    For Each c2 As Object In ctrll_THEATERS.Controls
                        If TypeOf c2 Is MetroSetCheckBox Then
                            CType(c2, MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next
                End If
                ctrll_THEATERS = FLOW_PANEL_THEATERS.GetNextControl(ctrll_THEATERS, True)
            Loop
        End If

        If FLOW_PANEL_ASSETPACKS.Visible = True Then
            Dim ctrll_PACKS As Control = FLOW_PANEL_ASSETPACKS.GetNextControl(Me, True)
            Do Until ctrll_PACKS Is Nothing
                If ctrll_PACKS.Name.Contains("MODULES_PANEL_") Then
                    For Each c2 As Object In ctrll_PACKS.Controls
                        If TypeOf c2 Is MetroSetCheckBox Then
                            CType(c2, MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next
                End If
                ctrll_PACKS = FLOW_PANEL_ASSETPACKS.GetNextControl(ctrll_PACKS, True)
            Loop
        End If

        If FLOW_PANEL_GPS.Visible = True Then
            Dim ctrll_GLOBAL As Control = FLOW_PANEL_GPS.GetNextControl(Me, True)
            Do Until ctrll_GLOBAL Is Nothing
                If ctrll_GLOBAL.Name.Contains("MODULES_PANEL_") Then
                    For Each c2 As Object In ctrll_GLOBAL.Controls
                        If TypeOf c2 Is MetroSetCheckBox Then
                            CType(c2, MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next
                End If
                ctrll_GLOBAL = FLOW_PANEL_GPS.GetNextControl(ctrll_GLOBAL, True)
            Loop
        End If
    End Sub

    ''' <summary>
    ''' Clears the checkboxes of every module panel under the main modules tab control, on all of
    ''' its pages whether shown or not. This differs from MODULE_FILTER_CHECK_FUNCTION, which only
    ''' touches visible flow panels. The value is fixed at False, and PANEL_CHECK_STATE is neither
    ''' read nor changed.
    ''' </summary>
    Private Sub MODULE_FILTER_UNCHECK_ALL_AFTER_INSTALL()
        Dim ctrll As Control = TAB_CONTROL_MAIN_MODULES.GetNextControl(Me, True)
        Do Until ctrll Is Nothing
            If ctrll.Name.Contains("MODULES_PANEL_") Then
                For Each c2 As Object In ctrll.Controls
                    If TypeOf c2 Is MetroSetCheckBox Then
                        CType(c2, MetroSetCheckBox).Checked = False
                    End If
                Next
            End If
            ctrll = TAB_CONTROL_MAIN_MODULES.GetNextControl(ctrll, True)
        Loop
    End Sub

    ''' <summary>
    ''' Marks every item checked across the module category, developer, class, era and status menus
    ''' and the campaign developer, theater and aircraft menus. Only items that were unchecked
    ''' actually change. For those with a CheckedChanged handler, the change sets their match text
    ''' with visibility True and rescans, so the panels they had hidden return one filter at a time.
    ''' Entries that are not ToolStripMenuItem, such as separators, are skipped.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_RESET_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_RESET.Click
        For Each c2 As Object In MODULE_FILTER_CAT.DropDownItems
            If TypeOf c2 Is ToolStripMenuItem Then
                CType(c2, ToolStripMenuItem).Checked = True
            End If
        Next
        For Each c2 As Object In MODULE_FILTER_DEV.DropDownItems
            If TypeOf c2 Is ToolStripMenuItem Then
                CType(c2, ToolStripMenuItem).Checked = True
            End If
        Next
        For Each c2 As Object In MODULE_FILTER_CLASS.DropDownItems
            If TypeOf c2 Is ToolStripMenuItem Then
                CType(c2, ToolStripMenuItem).Checked = True
            End If
        Next
        For Each c2 As Object In MODULE_FILTER_ERA.DropDownItems
            If TypeOf c2 Is ToolStripMenuItem Then
                CType(c2, ToolStripMenuItem).Checked = True
            End If
        Next
        For Each c2 As Object In CAMPAIGN_FILTER_DEVELOPER.DropDownItems
            If TypeOf c2 Is ToolStripMenuItem Then
                CType(c2, ToolStripMenuItem).Checked = True
            End If
        Next
        For Each c2 As Object In CAMPAIGN_FILTER_THEATER.DropDownItems
            If TypeOf c2 Is ToolStripMenuItem Then
                CType(c2, ToolStripMenuItem).Checked = True
            End If
        Next
        For Each c2 As Object In CAMPAIGN_FILTER_AIRCRAFT.DropDownItems
            If TypeOf c2 Is ToolStripMenuItem Then
                CType(c2, ToolStripMenuItem).Checked = True
            End If
        Next
        For Each c2 As Object In MODULE_FILTER_STATUS.DropDownItems
            If TypeOf c2 Is ToolStripMenuItem Then
                CType(c2, ToolStripMenuItem).Checked = True
            End If
        Next
        ' Reopens the filter menu, which closes once an item is clicked, so the user can keep
        ' adjusting filters. Unlike the button handler, no position is given here.
        MODULE_FILTER_MENU.Show()
    End Sub

    ''' <summary>
    ''' Shows or hides module panels anywhere on the form by their Tag text. Callers must set
    ''' MODULE_FILTER_STRING and MODULE_FILTER_VISIBILITY first, since both are read from shared
    ''' fields. The test is a case-sensitive substring match: a panel whose Tag holds a category, a
    ''' developer and IS_INSTALLED is affected by each of those three filters but not by
    ''' NOT_INSTALLED. Each call weighs one filter alone, so rechecking a developer shows its panels
    ''' even if their category is still unchecked; the latest change decides.
    ''' </summary>
    Private Sub MODULE_FILTER_GLOBAL_PANEL_SCAN()
        Dim ctrll As Control = Me.GetNextControl(Me, True)
        Do Until ctrll Is Nothing
            If ctrll.Name.Contains("MODULES_PANEL_") Then
                ' Every control whose name contains MODULES_PANEL_ needs a Tag, because ToString
                ' is called on it without a check.
                If ctrll.Tag.ToString.Contains(MODULE_FILTER_STRING) Then
                    ctrll.Visible = MODULE_FILTER_VISIBILITY
                End If
            End If
            ' The form itself seeds the walk, so panels on every tab page are reached, including
            ' pages that are not shown.
            ctrll = Me.GetNextControl(ctrll, True)
        Loop
    End Sub

    ''' <summary>
    ''' Reopens the filter menu with the status submenu expanded, so several status items can be
    ''' toggled in a row.
    ''' </summary>
    Private Sub SHOWBYINSTALLMENU()
        MODULE_FILTER_MENU.Show()
        MODULE_FILTER_STATUS.ShowDropDown()
    End Sub

    ''' <summary>
    ''' The item's Checked flag is flipped by hand here. That change raises CheckedChanged, which
    ''' does the actual filtering, so this handler only toggles the item and reopens the menu.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_INSTALLED_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_INSTALLED.Click
        If MODULE_FILTER_STATUS_INSTALLED.Checked = False Then
            MODULE_FILTER_STATUS_INSTALLED.Checked = True
        Else
            MODULE_FILTER_STATUS_INSTALLED.Checked = False
        End If
        SHOWBYINSTALLMENU()
    End Sub

    Private Sub MODULE_FILTER_STATUS_NOTINSTALLED_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_NOTINSTALLED.Click
        If MODULE_FILTER_STATUS_NOTINSTALLED.Checked = False Then
            MODULE_FILTER_STATUS_NOTINSTALLED.Checked = True
        Else
            MODULE_FILTER_STATUS_NOTINSTALLED.Checked = False
        End If
        SHOWBYINSTALLMENU()
    End Sub

    ''' <summary>
    ''' Runs on any change to the installed item, whether it comes from a click or from the reset.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_INSTALLED_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_INSTALLED.CheckedChanged
        MODULE_FILTER_STATUS_ISINSTALLED()
    End Sub

    ''' <summary>
    ''' Sets the match text before the flag and the scan. The If and ElseIf together copy Checked
    ''' into MODULE_FILTER_VISIBILITY, so unchecking hides every panel tagged IS_INSTALLED and
    ''' checking shows them again.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_ISINSTALLED()
        MODULE_FILTER_STRING = "IS_INSTALLED"
        If MODULE_FILTER_STATUS_INSTALLED.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_STATUS_INSTALLED.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_STATUS_NOTINSTALLED_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_NOTINSTALLED.CheckedChanged
        MODULE_FILTER_STATUS_NOT_INSTALLED()
    End Sub

    ''' <summary>
    ''' Mirrors the installed filter for panels tagged NOT_INSTALLED. The two status items work
    ''' independently, so leaving both unchecked hides both groups.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_NOT_INSTALLED()
        MODULE_FILTER_STRING = "NOT_INSTALLED"
        If MODULE_FILTER_STATUS_NOTINSTALLED.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_STATUS_NOTINSTALLED.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' Reopens the menu with the category submenu expanded, keeping it open across several category
    ''' toggles.
    ''' </summary>
    Private Sub SHOWBYCATMENU()
        MODULE_FILTER_MENU.Show()
        MODULE_FILTER_CAT.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Toggles this category item; the filtering itself follows from its CheckedChanged handler.
    ''' </summary>
    Private Sub MOD_FILTER_CAT_DCS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CAT_DCS.Click
        If MODULE_FILTER_CAT_DCS.Checked = False Then
            MODULE_FILTER_CAT_DCS.Checked = True
        Else
            MODULE_FILTER_CAT_DCS.Checked = False
        End If
        SHOWBYCATMENU()
    End Sub

    Private Sub MOD_FILTER_CAT_FC3_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CAT_FC3.Click
        If MODULE_FILTER_CAT_FC3.Checked = False Then
            MODULE_FILTER_CAT_FC3.Checked = True
        Else
            MODULE_FILTER_CAT_FC3.Checked = False
        End If
        SHOWBYCATMENU()
    End Sub

    ''' <summary>
    ''' Hides or shows panels whose Tag contains this category's text. Because the match is a
    ''' substring test, the text counts wherever it appears in the Tag, not only in a category
    ''' position.
    ''' </summary>
    Private Sub MODULE_FILTER_BY_CAT_DCS()
        MODULE_FILTER_STRING = "DCS"
        If MODULE_FILTER_CAT_DCS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CAT_DCS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CAT_DCS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CAT_DCS.CheckedChanged
        MODULE_FILTER_BY_CAT_DCS()
    End Sub

    ''' <summary>
    ''' Same scheme as the previous category, with its own match text and item.
    ''' </summary>
    Private Sub MODULE_FILTER_BY_CAT_FC3()
        MODULE_FILTER_STRING = "FC3"
        If MODULE_FILTER_CAT_FC3.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CAT_FC3.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CAT_FC3_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CAT_FC3.CheckedChanged
        MODULE_FILTER_BY_CAT_FC3()
    End Sub

    ''' <summary>
    ''' Reopens the menu with the developer submenu expanded, so several developers can be toggled
    ''' without reopening the menu.
    ''' </summary>
    Private Sub SHOWBYDEVMENU()
        MODULE_FILTER_MENU.Show()
        MODULE_FILTER_DEV.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Keeps this developer's module item and campaign item in step. Both take the new state and
    ''' each raises its own CheckedChanged, but only the module developer submenu is reopened.
    ''' </summary>
    Private Sub MOD_FILTER_DEV_ED_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ED.Click
        If MODULE_FILTER_DEV_ED.Checked = False Then
            MODULE_FILTER_DEV_ED.Checked = True
            MODULE_FILTER_CPNDEV_ED.Checked = True
        Else
            MODULE_FILTER_DEV_ED.Checked = False
            MODULE_FILTER_CPNDEV_ED.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Decides from the campaign item's current state, then gives both items the same new value as
    ''' the module-side handler does. It reopens the campaign developer menu instead.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_ED_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_ED.Click
        If MODULE_FILTER_CPNDEV_ED.Checked = False Then
            MODULE_FILTER_DEV_ED.Checked = True
            MODULE_FILTER_CPNDEV_ED.Checked = True
        Else
            MODULE_FILTER_DEV_ED.Checked = False
            MODULE_FILTER_CPNDEV_ED.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Every developer click handler from here on follows one pattern: flip its own item, leave the
    ''' campaign menu untouched, and reopen the developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_BST_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_BST.Click
        If MODULE_FILTER_DEV_BST.Checked = False Then
            MODULE_FILTER_DEV_BST.Checked = True
        Else
            MODULE_FILTER_DEV_BST.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_AERGES_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_AERGES.Click
        If MODULE_FILTER_DEV_AERGES.Checked = False Then
            MODULE_FILTER_DEV_AERGES.Checked = True
        Else
            MODULE_FILTER_DEV_AERGES.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_AVIODEV_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_AVIODEV.Click
        If MODULE_FILTER_DEV_AVIODEV.Checked = False Then
            MODULE_FILTER_DEV_AVIODEV.Checked = True
        Else
            MODULE_FILTER_DEV_AVIODEV.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_DEKA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_DEKA.Click
        If MODULE_FILTER_DEV_DEKA.Checked = False Then
            MODULE_FILTER_DEV_DEKA.Checked = True
        Else
            MODULE_FILTER_DEV_DEKA.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_HEATBLUR_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_HEATBLUR.Click
        If MODULE_FILTER_DEV_HEATBLUR.Checked = False Then
            MODULE_FILTER_DEV_HEATBLUR.Checked = True
        Else
            MODULE_FILTER_DEV_HEATBLUR.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_MAGNITUDE3_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_MAGNITUDE3.Click
        If MODULE_FILTER_DEV_MAGNITUDE3.Checked = False Then
            MODULE_FILTER_DEV_MAGNITUDE3.Checked = True
        Else
            MODULE_FILTER_DEV_MAGNITUDE3.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_OCTOPUSG_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_OCTOPUSG.Click
        If MODULE_FILTER_DEV_OCTOPUSG.Checked = False Then
            MODULE_FILTER_DEV_OCTOPUSG.Checked = True
        Else
            MODULE_FILTER_DEV_OCTOPUSG.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' The method name is spelled differently from the item it handles; only the Handles clause
    ''' binds it.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_ONERETECH_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ONRETECH.Click
        If MODULE_FILTER_DEV_ONRETECH.Checked = False Then
            MODULE_FILTER_DEV_ONRETECH.Checked = True
        Else
            MODULE_FILTER_DEV_ONRETECH.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_POLYCHOP_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_POLYCHOP.Click
        If MODULE_FILTER_DEV_POLYCHOP.Checked = False Then
            MODULE_FILTER_DEV_POLYCHOP.Checked = True
        Else
            MODULE_FILTER_DEV_POLYCHOP.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_RazBAM_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_RazBAM.Click
        If MODULE_FILTER_DEV_RazBAM.Checked = False Then
            MODULE_FILTER_DEV_RazBAM.Checked = True
        Else
            MODULE_FILTER_DEV_RazBAM.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_UGRA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UGRA.Click
        If MODULE_FILTER_DEV_UGRA.Checked = False Then
            MODULE_FILTER_DEV_UGRA.Checked = True
        Else
            MODULE_FILTER_DEV_UGRA.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_ORBX_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ORBX.Click
        If MODULE_FILTER_DEV_ORBX.Checked = False Then
            MODULE_FILTER_DEV_ORBX.Checked = True
        Else
            MODULE_FILTER_DEV_ORBX.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_MASSUN_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_MASSUN.Click
        If MODULE_FILTER_DEV_MASSUN.Checked = False Then
            MODULE_FILTER_DEV_MASSUN.Checked = True
        Else
            MODULE_FILTER_DEV_MASSUN.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_INDIAFOXTECHO_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_INDIAFOXTECHO.Click
        If MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = False Then
            MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = True
        Else
            MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Developer filters match on the developer's display text inside panel Tags, so this string
    ''' must match what the Tags contain, including case. Unchecking hides every panel whose Tag
    ''' contains it, and checking shows them again.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_ED_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ED.CheckedChanged
        MODULE_FILTER_STRING = "Eagle Dynamics"
        If MODULE_FILTER_DEV_ED.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_ED.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' Each developer handler below sets its own match text and copies its item's Checked into the
    ''' visibility flag before the scan. The next handler overwrites both fields, so nothing carries
    ''' over from one filter to the next.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_BST_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_BST.CheckedChanged
        MODULE_FILTER_STRING = "Belsimtek"
        If MODULE_FILTER_DEV_BST.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_BST.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_DEV_AERGES_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_AERGES.CheckedChanged
        MODULE_FILTER_STRING = "Aerges"
        If MODULE_FILTER_DEV_AERGES.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_AERGES.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_DEV_INDIAFOXTECHO_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_INDIAFOXTECHO.CheckedChanged
        MODULE_FILTER_STRING = "IndiaFoxtEcho"
        If MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_DEV_MAGNITUDE3_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_MAGNITUDE3.CheckedChanged
        MODULE_FILTER_STRING = "Magnitude3"
        If MODULE_FILTER_DEV_MAGNITUDE3.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_MAGNITUDE3.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_DEV_OCTOPUSG_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_OCTOPUSG.CheckedChanged
        MODULE_FILTER_STRING = "OctopusG"
        If MODULE_FILTER_DEV_OCTOPUSG.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_OCTOPUSG.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' This match text is all upper case, and Contains is case-sensitive, so a Tag must carry it in
    ''' exactly that form to be filtered.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_ONRETECH_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ONRETECH.CheckedChanged
        MODULE_FILTER_STRING = "ONRETECH"
        If MODULE_FILTER_DEV_ONRETECH.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_ONRETECH.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_DEV_POLYCHOP_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_POLYCHOP.CheckedChanged
        MODULE_FILTER_STRING = "Polychop"
        If MODULE_FILTER_DEV_POLYCHOP.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_POLYCHOP.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The method name is abbreviated, but the Handles clause ties it to the matching developer
    ''' item's CheckedChanged.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_RB_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_RazBAM.CheckedChanged
        MODULE_FILTER_STRING = "RazBAM"
        If MODULE_FILTER_DEV_RazBAM.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_RazBAM.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_DEV_AVIODEV_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_AVIODEV.CheckedChanged
        MODULE_FILTER_STRING = "AvioDev"
        If MODULE_FILTER_DEV_AVIODEV.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_AVIODEV.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The match text uses mixed case, so a Tag spelling it in any other case is left untouched by
    ''' this filter.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_HEATBLUR_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_HEATBLUR.CheckedChanged
        MODULE_FILTER_STRING = "HeatBlur"
        If MODULE_FILTER_DEV_HEATBLUR.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_HEATBLUR.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

End Class
