' Drives the module filter menu, which shows or hides module panels and bulk-checks their
' checkboxes. Menu item Click handlers toggle Checked and reopen the menu at the submenu just
' used. The toggle raises CheckedChanged, and that handler writes a search string into
' MODULE_FILTER_STRING and the wanted visibility into MODULE_FILTER_VISIBILITY, then calls
' MODULE_FILTER_GLOBAL_PANEL_SCAN. The scan walks the form's controls in tab order and sets
' Visible on every "Panel_" control whose Tag contains that string. These fields and
' PANEL_CHECK_STATE are shared state, so each must be written before the routine that reads it
' runs.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Form Filter Tools"

    ''' <summary>
    ''' The point is relative to the button's top-left corner, so (70, -100) opens the menu 70
    ''' pixels to the right of that corner and 100 pixels above it.
    ''' </summary>
    Private Sub Button_FILTER_Click(sender As Object, e As EventArgs) Handles Button_FILTER.Click
        ContextMenuStrip_MODULE_FILTER.Show(Button_FILTER, New Point(70, -100))
    End Sub

    'ToolStripMenuItem_MODULE_FILTER_CHECK_ALL
    Private Sub MODULE_FILTER_CHECK_ALL_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CHECK_ALL.Click
        ' MODULE_FILTER_CHECK_FUNCTION takes no parameter and reads this shared flag, so the flag
        ' has to be set before the call.
        PANEL_CHECK_STATE = True
        MODULE_FILTER_CHECK_FUNCTION()

    End Sub

    'ToolStripMenuItem_MODULE_FILTER_UNCHECK_ALL
    Private Sub MODULE_FILTER_UNCHECK_ALL_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_UNCHECK_ALL.Click
        ' Same path as check-all, but with False, so every box the function reaches is cleared.
        PANEL_CHECK_STATE = False
        MODULE_FILTER_CHECK_FUNCTION()

    End Sub


    ''' <summary>
    ''' Sets each MetroSetCheckBox that is a direct child of a "Panel_" control to
    ''' PANEL_CHECK_STATE, working through one flow container at a time. A container whose Visible
    ''' is False is skipped entirely, so boxes in hidden containers keep their state. Checkboxes
    ''' nested more than one level inside a panel are not reached.
    ''' </summary>
    Private Sub MODULE_FILTER_CHECK_FUNCTION()
        'This will change the check state of all MetroSetcheckbox within panels

        'FLOW_PANEL_JETS------------------------------------------------------------------------
        If FLOW_PANEL_JETS.Visible Then
            ' GetNextControl returns one control per call in tab order and returns Nothing when
            ' the walk is finished, which ends the While loop.
            Dim cc As Control = FLOW_PANEL_JETS.GetNextControl(Me, True)
            While Not cc Is Nothing

                ' Contains is an ordinal, case-sensitive test. "Panel_" therefore matches only
                ' that exact casing, and a name such as FLOW_PANEL_JETS, whose "PANEL_" is upper
                ' case, does not match.
                If cc.Name.Contains("Panel_") Then
                    ' Only the panel's immediate Controls collection is read. Children of any
                    ' other type fail the TypeOf test and are left as they are.
                    For Each x In cc.Controls
                        If TypeOf x Is MetroSet_UI.Controls.MetroSetCheckBox Then
                            ' DirectCast cannot fail here, because the TypeOf test has just
                            ' confirmed the type.
                            DirectCast(x, MetroSet_UI.Controls.MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next

                End If
                ' The walk advances from the current control, so each call moves one step forward
                ' until Nothing ends the loop.
                cc = FLOW_PANEL_JETS.GetNextControl(cc, True)
            End While
        End If
        'FLOW_PANEL_PROPELLER-------------------------------------------------------------------
        If FLOW_PANEL_PROPELLER.Visible Then
            ' Same walk and test as the jets container, applied to the propeller container.
            Dim cc As Control = FLOW_PANEL_PROPELLER.GetNextControl(Me, True)
            While Not cc Is Nothing

                If cc.Name.Contains("Panel_") Then
                    For Each x In cc.Controls
                        If TypeOf x Is MetroSet_UI.Controls.MetroSetCheckBox Then
                            DirectCast(x, MetroSet_UI.Controls.MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next

                End If
                cc = FLOW_PANEL_PROPELLER.GetNextControl(cc, True)
            End While
        End If
        'FLOW_PANEL_ROTARY----------------------------------------------------------------------
        If FLOW_PANEL_ROTARY.Visible Then
            ' Same walk, applied to the rotary container.
            Dim cc As Control = FLOW_PANEL_ROTARY.GetNextControl(Me, True)
            While Not cc Is Nothing

                If cc.Name.Contains("Panel_") Then
                    For Each x In cc.Controls
                        If TypeOf x Is MetroSet_UI.Controls.MetroSetCheckBox Then
                            DirectCast(x, MetroSet_UI.Controls.MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next

                End If
                cc = FLOW_PANEL_ROTARY.GetNextControl(cc, True)
            End While
        End If
        'FLOW_PANEL_CAMPAIGNS-------------------------------------------------------------------
        If FLOW_PANEL_CAMPAIGNS.Visible Then
            ' Same walk, applied to the campaigns container. Panels found there get the same
            ' checkbox treatment as module panels.
            Dim cc As Control = FLOW_PANEL_CAMPAIGNS.GetNextControl(Me, True)
            While Not cc Is Nothing

                If cc.Name.Contains("Panel_") Then
                    For Each x In cc.Controls
                        If TypeOf x Is MetroSet_UI.Controls.MetroSetCheckBox Then
                            DirectCast(x, MetroSet_UI.Controls.MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next

                End If
                cc = FLOW_PANEL_CAMPAIGNS.GetNextControl(cc, True)
            End While
        End If

        'FLOW_PANEL_THEATERS--------------------------------------------------------------------
        If FLOW_PANEL_THEATERS.Visible Then
            ' Same walk, applied to the theaters container.
            Dim cc As Control = FLOW_PANEL_THEATERS.GetNextControl(Me, True)
            While Not cc Is Nothing

                If cc.Name.Contains("Panel_") Then
                    For Each x In cc.Controls
                        If TypeOf x Is MetroSet_UI.Controls.MetroSetCheckBox Then
                            DirectCast(x, MetroSet_UI.Controls.MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next

                End If
                cc = FLOW_PANEL_THEATERS.GetNextControl(cc, True)
            End While
        End If

        'FLOW_PANEL_ASSETPACKS--------------------------------------------------------------------
        If FLOW_PANEL_ASSETPACKS.Visible Then
            ' Same walk, applied to the asset packs container.
            Dim cc As Control = FLOW_PANEL_ASSETPACKS.GetNextControl(Me, True)
            While Not cc Is Nothing

                If cc.Name.Contains("Panel_") Then
                    For Each x In cc.Controls
                        If TypeOf x Is MetroSet_UI.Controls.MetroSetCheckBox Then
                            DirectCast(x, MetroSet_UI.Controls.MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next

                End If
                cc = FLOW_PANEL_ASSETPACKS.GetNextControl(cc, True)
            End While
        End If

        'FLOW_PANEL_GPS--------------------------------------------------------------------
        If FLOW_PANEL_GPS.Visible Then
            ' Same walk, applied to the last container handled here. Any new flow container needs
            ' its own block like these to be covered by check-all and uncheck-all.
            Dim cc As Control = FLOW_PANEL_GPS.GetNextControl(Me, True)
            While Not cc Is Nothing

                If cc.Name.Contains("Panel_") Then
                    For Each x In cc.Controls
                        If TypeOf x Is MetroSet_UI.Controls.MetroSetCheckBox Then
                            DirectCast(x, MetroSet_UI.Controls.MetroSetCheckBox).Checked = PANEL_CHECK_STATE
                        End If
                    Next

                End If
                cc = FLOW_PANEL_GPS.GetNextControl(cc, True)
            End While
        End If

    End Sub

    ''' <summary>
    ''' Clears every direct-child checkbox of each "Panel_" control under the main modules tab
    ''' control. Unlike MODULE_FILTER_CHECK_FUNCTION, it does not check which containers are
    ''' visible. It writes False directly and never reads or changes PANEL_CHECK_STATE.
    ''' </summary>
    Private Sub MODULE_FILTER_UNCHECK_ALL_AFTER_INSTALL()
        'When installing modules, This will uncheck all checkboxes
        Dim cc As Control = TAB_CONTROL_MAIN_MODULES.GetNextControl(Me, True)
        While Not cc Is Nothing
            ' Uses the same case-sensitive "Panel_" name test as the walks above.
            If cc.Name.Contains("Panel_") Then
                For Each x In cc.Controls
                    If TypeOf x Is MetroSet_UI.Controls.MetroSetCheckBox Then
                        DirectCast(x, MetroSet_UI.Controls.MetroSetCheckBox).Checked = False
                    End If
                Next
            End If
            ' Advancing from cc rather than restarting from Me lets the walk reach its end and
            ' return Nothing.
            cc = TAB_CONTROL_MAIN_MODULES.GetNextControl(cc, True)
        End While
    End Sub

    'ToolStripMenuItem_MODULE_FILTER_STATUS_RESET
    Private Sub MODULE_FILTER_STATUS_RESET_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_RESET.Click

        'This will reset the filter to show all categories

        For Each item In MODULE_FILTER_CAT.DropDownItems
            ' Separators and other non-menu entries fail this test and are skipped. Setting
            ' Checked raises CheckedChanged only for items that were unchecked. For items whose
            ' handler is shown here, such as the category items, that reruns their filter and
            ' makes their matching panels visible again. Items that were already checked trigger
            ' no scan.
            If TypeOf item Is ToolStripMenuItem Then
                DirectCast(item, ToolStripMenuItem).Checked = True
            End If
        Next

        ' Assigning Checked directly bypasses the Click handlers, so the reset does not run the
        ' SHOWBY menu routines or the paired assignments in those handlers.
        For Each item In MODULE_FILTER_DEV.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                DirectCast(item, ToolStripMenuItem).Checked = True
            End If
        Next

        ' Same reset for the class list. It uses the same TypeOf guard, so non-menu entries in the
        ' list cause no error.
        For Each item In MODULE_FILTER_CLASS.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                DirectCast(item, ToolStripMenuItem).Checked = True
            End If
        Next

        ' Same reset for the era list.
        For Each item In MODULE_FILTER_ERA.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                DirectCast(item, ToolStripMenuItem).Checked = True
            End If
        Next

        ' The campaign filter lists are reset in the same pass, so one click restores module and
        ' campaign filters together.
        For Each item In CAMPAIGN_FILTER_DEVELOPER.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                DirectCast(item, ToolStripMenuItem).Checked = True
            End If
        Next

        For Each item In CAMPAIGN_FILTER_THEATER.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                DirectCast(item, ToolStripMenuItem).Checked = True
            End If
        Next

        For Each item In CAMPAIGN_FILTER_AIRCRAFT.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                DirectCast(item, ToolStripMenuItem).Checked = True
            End If
        Next

        ' Status items are reset last. Each one that was unchecked reruns the installed or
        ' not-installed scan through its CheckedChanged handler.
        For Each item In MODULE_FILTER_STATUS.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                DirectCast(item, ToolStripMenuItem).Checked = True
            End If
        Next

        ' Reopens the filter menu after the reset, so the restored check marks are on screen
        ' without the user opening the menu again.
        ContextMenuStrip_MODULE_FILTER.Show()

    End Sub

    ''' <summary>
    ''' Applies one filter step. Each "Panel_" control whose Tag text contains MODULE_FILTER_STRING
    ''' gets Visible set to MODULE_FILTER_VISIBILITY, and panels that don't match keep their current
    ''' visibility. Because each call handles only one string, the result shows whichever matching
    ''' item changed last, not a combination of all the menus. For example, unchecking a category
    ''' hides a panel, and then checking a developer whose string is also in that panel's Tag shows
    ''' it again.
    ''' </summary>
    Private Sub MODULE_FILTER_GLOBAL_PANEL_SCAN()
        '-------------------------------------------------------------------------------------
        'THE CODE IN THIS SECTION RELATES TO FILTERING THE MODULES SHOWN ON THE PANELS
        '-------------------------------------------------------------------------------------
        Dim ctrl As Control = Me.GetNextControl(Me, True)
        ' The loop ends when GetNextControl returns Nothing after the last control in tab order.
        While Not ctrl Is Nothing
            ' Only controls named with "Panel_" in this exact casing are filtered. All other
            ' controls are passed over.
            If ctrl.Name.Contains("Panel_") Then

                ' Tag is converted with ToString, so any "Panel_" control reached here needs a Tag
                ' that is not Nothing, or the call raises NullReferenceException. The match is a
                ' case-sensitive substring test. For example, "IS_INSTALLED" is not found in a Tag
                ' holding "NOT_INSTALLED", because the character before "_INSTALLED" differs, so
                ' the two status filters stay separate.
                If ctrl.Tag.ToString.Contains(MODULE_FILTER_STRING) Then
                    ' The one assignment both shows and hides panels, depending on the value the
                    ' caller stored before this scan.
                    ctrl.Visible = MODULE_FILTER_VISIBILITY
                End If

            End If
            ' Advances from the current control so the walk moves forward through the whole form.
            ctrl = Me.GetNextControl(ctrl, True)
        End While

    End Sub
#End Region

#Region "Filter By Install State"
    ''' <summary>
    ''' Opens the filter menu and then expands the status submenu. The user can then toggle several
    ''' status items in a row without navigating back to that submenu.
    ''' </summary>
    Private Sub SHOWBYINSTALLMENU()
        ContextMenuStrip_MODULE_FILTER.Show()
        MODULE_FILTER_STATUS.ShowDropDown()
    End Sub
    'ToolStripMenuItem_MODULE_FILTER_STATUS_INSTALLED
    Private Sub MODULE_FILTER_STATUS_INSTALLED_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_INSTALLED.Click
        ' Changing Checked raises CheckedChanged right away, so the installed filter has already
        ' run by the time the menu is reopened below.
        If Not MODULE_FILTER_STATUS_INSTALLED.Checked Then
            MODULE_FILTER_STATUS_INSTALLED.Checked = True
        Else
            MODULE_FILTER_STATUS_INSTALLED.Checked = False
        End If
        ' Reopens the menu at the status submenu after the filter has been applied.
        SHOWBYINSTALLMENU()
    End Sub

    'ToolStripMenuItem_MODULE_FILTER_STATUS_NOTINSTALLED
    Private Sub MODULE_FILTER_STATUS_NOTINSTALLED_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_NOTINSTALLED.Click
        ' Same toggle pattern, for the not-installed item. Its CheckedChanged handler does the
        ' filtering.
        If Not MODULE_FILTER_STATUS_NOTINSTALLED.Checked Then
            MODULE_FILTER_STATUS_NOTINSTALLED.Checked = True
        Else
            MODULE_FILTER_STATUS_NOTINSTALLED.Checked = False
        End If
        SHOWBYINSTALLMENU()
    End Sub

    ''' <summary>
    ''' Runs on every change of the installed item, whether it comes from the Click handler above or
    ''' from the status reset.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_INSTALLED_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_INSTALLED.CheckedChanged
        MODULE_FILTER_STATUS_ISINSTALLED()
    End Sub

    ''' <summary>
    ''' Shows or hides panels whose Tag contains the installed marker, based on whether the
    ''' installed item is checked.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_ISINSTALLED()

        ' The string has to be stored before the scan below, which reads it from the shared field.
        MODULE_FILTER_STRING = "IS_INSTALLED"
        ' Checked shows the matching panels. The ElseIf covers every remaining case, so an
        ' unchecked item hides them.
        If MODULE_FILTER_STATUS_INSTALLED.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_STATUS_INSTALLED.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' The scan changes only panels matching this string, so panels hidden by other filters
        ' stay hidden.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Runs on every change of the not-installed item, from a click or from the reset.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_NOTINSTALLED_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_STATUS_NOTINSTALLED.CheckedChanged
        MODULE_FILTER_STATUS_NOT_INSTALLED()
    End Sub

    ''' <summary>
    ''' Mirror of the installed filter, using the not-installed marker.
    ''' </summary>
    Private Sub MODULE_FILTER_STATUS_NOT_INSTALLED()

        ' Written before the scan for the same reason as in the installed filter.
        MODULE_FILTER_STRING = "NOT_INSTALLED"
        If MODULE_FILTER_STATUS_NOTINSTALLED.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_STATUS_NOTINSTALLED.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Only panels tagged as not installed are affected by this scan.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

#End Region

#Region "Filter by Category"
    ''' <summary>
    ''' Opens the filter menu and expands the category submenu, keeping the user in that list after
    ''' each toggle.
    ''' </summary>
    Private Sub SHOWBYCATMENU()
        ContextMenuStrip_MODULE_FILTER.Show()
        MODULE_FILTER_CAT.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Flips the item's check. The resulting CheckedChanged event runs MODULE_FILTER_BY_CAT_DCS
    ''' before the submenu is reopened.
    ''' </summary>
    Private Sub MOD_FILTER_CAT_DCS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CAT_DCS.Click

        If Not MODULE_FILTER_CAT_DCS.Checked Then
            MODULE_FILTER_CAT_DCS.Checked = True
        Else
            MODULE_FILTER_CAT_DCS.Checked = False
        End If

        ' Reopens the menu at the category list so the user can keep toggling.
        SHOWBYCATMENU()

    End Sub
    ''' <summary>
    ''' Same toggle pattern for the second category item. Its CheckedChanged event runs
    ''' MODULE_FILTER_BY_CAT_FC3.
    ''' </summary>
    Private Sub MOD_FILTER_CAT_FC3_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CAT_FC3.Click
        If Not MODULE_FILTER_CAT_FC3.Checked Then
            MODULE_FILTER_CAT_FC3.Checked = True
        Else
            MODULE_FILTER_CAT_FC3.Checked = False
        End If

        SHOWBYCATMENU()

    End Sub
    ''' <summary>
    ''' Matches any panel whose Tag contains the category string anywhere, so any longer Tag text
    ''' that includes those same letters also matches.
    ''' </summary>
    Private Sub MODULE_FILTER_BY_CAT_DCS()
        MODULE_FILTER_STRING = "DCS"
        If MODULE_FILTER_CAT_DCS.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_CAT_DCS.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Applies the category visibility stored just above.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Runs on each change of the category item, including the change made by the reset handler.
    ''' </summary>
    Private Sub MODULE_FILTER_CAT_DCS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CAT_DCS.CheckedChanged
        MODULE_FILTER_BY_CAT_DCS()
    End Sub

    ''' <summary>
    ''' Same as the first category filter, but with this item's string and check state.
    ''' </summary>
    Private Sub MODULE_FILTER_BY_CAT_FC3()
        MODULE_FILTER_STRING = "FC3"
        If MODULE_FILTER_CAT_FC3.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_CAT_FC3.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Runs on each change of the second category item, from a click or from the reset.
    ''' </summary>
    Private Sub MODULE_FILTER_CAT_FC3_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CAT_FC3.CheckedChanged
        MODULE_FILTER_BY_CAT_FC3()
    End Sub
#End Region

#Region "Filter by Developer"
    ''' <summary>
    ''' Opens the filter menu and expands the developer submenu, keeping the user in that list after
    ''' each toggle.
    ''' </summary>
    Private Sub SHOWBYDEVMENU()
        ContextMenuStrip_MODULE_FILTER.Show()
        MODULE_FILTER_DEV.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Keeps MODULE_FILTER_DEV_ED and MODULE_FILTER_CPNDEV_ED in the same state, so toggling this
    ''' one sets both. The new state is decided from this item's current check.
    ''' </summary>
    Private Sub MOD_FILTER_DEV_ED_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ED.Click
        If Not MODULE_FILTER_DEV_ED.Checked Then
            MODULE_FILTER_DEV_ED.Checked = True
            ' Setting the paired item here keeps both menus showing the same choice. The module
            ' panel scan comes from MODULE_FILTER_DEV_ED's own CheckedChanged handler.
            MODULE_FILTER_CPNDEV_ED.Checked = True
        Else
            MODULE_FILTER_DEV_ED.Checked = False
            MODULE_FILTER_CPNDEV_ED.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Reads the new state from the paired item but writes it to both, so the two items cannot
    ''' drift apart.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_ED_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_ED.Click
        If Not MODULE_FILTER_CPNDEV_ED.Checked Then
            MODULE_FILTER_DEV_ED.Checked = True
            MODULE_FILTER_CPNDEV_ED.Checked = True
        Else
            MODULE_FILTER_DEV_ED.Checked = False
            MODULE_FILTER_CPNDEV_ED.Checked = False
        End If
        ' This handler reopens through SHOWBYCPNDEVMENU rather than SHOWBYDEVMENU.
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle pattern. Filtering happens in this item's CheckedChanged handler further down.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_BST_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_BST.Click
        If Not MODULE_FILTER_DEV_BST.Checked Then
            MODULE_FILTER_DEV_BST.Checked = True
        Else
            MODULE_FILTER_DEV_BST.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle pattern. The matching CheckedChanged handler does the scan.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_AERGES_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_AERGES.Click
        If Not MODULE_FILTER_DEV_AERGES.Checked Then
            MODULE_FILTER_DEV_AERGES.Checked = True
        Else
            MODULE_FILTER_DEV_AERGES.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle pattern, followed by reopening the developer list.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_AVIODEV_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_AVIODEV.Click
        If Not MODULE_FILTER_DEV_AVIODEV.Checked Then
            MODULE_FILTER_DEV_AVIODEV.Checked = True
        Else
            MODULE_FILTER_DEV_AVIODEV.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_DEKA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_DEKA.Click
        If Not MODULE_FILTER_DEV_DEKA.Checked Then
            MODULE_FILTER_DEV_DEKA.Checked = True
        Else
            MODULE_FILTER_DEV_DEKA.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle pattern. The scan uses the string set in this item's CheckedChanged handler.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_HEATBLUR_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_HEATBLUR.Click
        If Not MODULE_FILTER_DEV_HEATBLUR.Checked Then
            MODULE_FILTER_DEV_HEATBLUR.Checked = True
        Else
            MODULE_FILTER_DEV_HEATBLUR.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    'ToolStripMenuItem_MODULE_FILTER_DEV_MAGNITUDE3
    Private Sub MODULE_FILTER_DEV_MAGNITUDE3_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_MAGNITUDE3.Click
        If Not MODULE_FILTER_DEV_MAGNITUDE3.Checked Then
            MODULE_FILTER_DEV_MAGNITUDE3.Checked = True
        Else
            MODULE_FILTER_DEV_MAGNITUDE3.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_OCTOPUSG_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_OCTOPUSG.Click
        If Not MODULE_FILTER_DEV_OCTOPUSG.Checked Then
            MODULE_FILTER_DEV_OCTOPUSG.Checked = True
        Else
            MODULE_FILTER_DEV_OCTOPUSG.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' The handler's name spells the item differently, but the Handles clause binds it to
    ''' MODULE_FILTER_DEV_ONRETECH, and only that clause matters.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_ONERETECH_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ONRETECH.Click
        If Not MODULE_FILTER_DEV_ONRETECH.Checked Then
            MODULE_FILTER_DEV_ONRETECH.Checked = True
        Else
            MODULE_FILTER_DEV_ONRETECH.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_POLYCHOP_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_POLYCHOP.Click
        If Not MODULE_FILTER_DEV_POLYCHOP.Checked Then
            MODULE_FILTER_DEV_POLYCHOP.Checked = True
        Else
            MODULE_FILTER_DEV_POLYCHOP.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_RazBAM_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_RazBAM.Click
        If Not MODULE_FILTER_DEV_RazBAM.Checked Then
            MODULE_FILTER_DEV_RazBAM.Checked = True
        Else
            MODULE_FILTER_DEV_RazBAM.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_DEV_UGRA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UGRA.Click
        If Not MODULE_FILTER_DEV_UGRA.Checked Then
            MODULE_FILTER_DEV_UGRA.Checked = True
        Else
            MODULE_FILTER_DEV_UGRA.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle pattern for the last developer item in this group.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_INDIAFOXTECHO_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_INDIAFOXTECHO.Click
        If Not MODULE_FILTER_DEV_INDIAFOXTECHO.Checked Then
            MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = True
        Else
            MODULE_FILTER_DEV_INDIAFOXTECHO.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Runs on each change of this developer item, including changes made by the paired campaign
    ''' item's click. The string is matched case-sensitively against each panel's Tag, so its
    ''' spelling must match the Tags exactly.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_ED_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ED.CheckedChanged
        MODULE_FILTER_STRING = "Eagle Dynamics"
        If MODULE_FILTER_DEV_ED.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_ED.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        ' Only panels whose Tag contains this developer string change visibility. Everything else
        ' keeps its current state.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Same structure as the handler above. Each developer handler differs only in the string it
    ''' stores and the item it reads.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_BST_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_BST.CheckedChanged
        MODULE_FILTER_STRING = "Belsimtek"
        If MODULE_FILTER_DEV_BST.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_BST.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_DEV_AERGES_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_AERGES.CheckedChanged
        MODULE_FILTER_STRING = "Aerges"
        If MODULE_FILTER_DEV_AERGES.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_AERGES.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' The string mixes upper and lower case, and the case-sensitive test needs Tags that use the
    ''' same casing.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_INDIAFOXTECHO_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_INDIAFOXTECHO.CheckedChanged
        MODULE_FILTER_STRING = "IndiaFoxtEcho"
        If MODULE_FILTER_DEV_INDIAFOXTECHO.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_INDIAFOXTECHO.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_DEV_MAGNITUDE3_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_MAGNITUDE3.CheckedChanged
        MODULE_FILTER_STRING = "Magnitude3"
        If MODULE_FILTER_DEV_MAGNITUDE3.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_MAGNITUDE3.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_DEV_OCTOPUSG_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_OCTOPUSG.CheckedChanged
        MODULE_FILTER_STRING = "OctopusG"
        If MODULE_FILTER_DEV_OCTOPUSG.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_OCTOPUSG.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_DEV_ONRETECH_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ONRETECH.CheckedChanged
        ' This string is entirely upper case, so it matches only Tags that write the name in
        ' capitals.
        MODULE_FILTER_STRING = "ONRETECH"
        If MODULE_FILTER_DEV_ONRETECH.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_ONRETECH.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_DEV_POLYCHOP_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_POLYCHOP.CheckedChanged
        MODULE_FILTER_STRING = "Polychop"
        If MODULE_FILTER_DEV_POLYCHOP.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_POLYCHOP.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()


    End Sub

    ''' <summary>
    ''' The method name differs from the item name, but the Handles clause is what connects it to
    ''' MODULE_FILTER_DEV_RazBAM.CheckedChanged.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_RB_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_RazBAM.CheckedChanged
        MODULE_FILTER_STRING = "RazBAM"
        If MODULE_FILTER_DEV_RazBAM.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_RazBAM.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()


    End Sub

    Private Sub MODULE_FILTER_DEV_AVIODEV_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_AVIODEV.CheckedChanged
        MODULE_FILTER_STRING = "AvioDev"
        If MODULE_FILTER_DEV_AVIODEV.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_AVIODEV.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()


    End Sub
    ''' <summary>
    ''' The string's internal capital letters must appear the same way in the Tags for the substring
    ''' test to match.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_HEATBLUR_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_HEATBLUR.CheckedChanged
        MODULE_FILTER_STRING = "HeatBlur"
        If MODULE_FILTER_DEV_HEATBLUR.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_HEATBLUR.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()


    End Sub

    Private Sub MODULE_FILTER_DEV_DEKA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_DEKA.CheckedChanged
        MODULE_FILTER_STRING = "Deka"
        If MODULE_FILTER_DEV_DEKA.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_DEKA.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Last developer filter handler in this group. Like the others, it must store its string
    ''' before calling the scan.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UGRA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UGRA.CheckedChanged
        MODULE_FILTER_STRING = "UGRA"
        If MODULE_FILTER_DEV_UGRA.Checked Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf Not MODULE_FILTER_DEV_UGRA.Checked Then
            MODULE_FILTER_VISIBILITY = False
        End If

        MODULE_FILTER_GLOBAL_PANEL_SCAN()


    End Sub

    ''' <summary>
    ''' Toggles this developer item and reopens the developer list, using the same pattern as the
    ''' other developer Click handlers.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_RAIA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_RAIA.Click
        If Not MODULE_FILTER_DEV_UNL_RAIA.Checked Then
            MODULE_FILTER_DEV_UNL_RAIA.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_RAIA.Checked = False
        End If
        ' Reopens the menu at the developer list after the toggle.
        SHOWBYDEVMENU()
    End Sub
#End Region

End Class
