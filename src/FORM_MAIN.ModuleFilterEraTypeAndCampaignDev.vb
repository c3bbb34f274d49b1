' Drives the main form's checkable filter menu for module developers, eras, aircraft types and
' campaign developers. A Click handler flips an item's Checked flag, then reopens the filter menu
' at that item's submenu. Flipping Checked raises the item's CheckedChanged event. Its handler
' writes a fixed tag into MODULE_FILTER_STRING, copies the new Checked state into
' MODULE_FILTER_VISIBILITY and calls MODULE_FILTER_GLOBAL_PANEL_SCAN. Those two form fields are
' the only inputs passed from here, so each handler must set both before the scan.
Imports System.Data.SqlTypes

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "FILTER STUFF"

    ''' <summary>
    ''' Runs whenever the Deka item's Checked value changes, whether the user ticked it or code
    ''' assigned Checked. Each firing becomes exactly one scan call, using the tag and flag set just
    ''' before it.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_DEKA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_DEKA.CheckedChanged

        ' The tag is written first and is overwritten by whichever handler runs next, so the scan
        ' must use it during this call. The literal reaches the scan exactly as spelled, case
        ' included.
        MODULE_FILTER_STRING = "Deka"

        ' Checked is a Boolean, so one of the two branches always runs and
        ' MODULE_FILTER_VISIBILITY ends up equal to Checked. Ticking gives True and unticking
        ' gives False, with the same tag either way.
        If MODULE_FILTER_DEV_DEKA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_DEKA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        ' Must stay after both assignments above. Moved earlier, the scan would see the tag and
        ' flag left behind by the previous handler.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Same shape as the Deka handler, and only the tag differs. Renaming the item leaves what the
    ''' scan receives unchanged, but editing the literal changes it.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UGRA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UGRA.CheckedChanged

        MODULE_FILTER_STRING = "UGRA"

        If MODULE_FILTER_DEV_UGRA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_UGRA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Tag "ORBX" is paired with the current Checked state. Both shared fields are rewritten before
    ''' the scan, so no value from an earlier item leaks into this call.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_ORBX_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_ORBX.CheckedChanged

        MODULE_FILTER_STRING = "ORBX"

        If MODULE_FILTER_DEV_ORBX.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_ORBX.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Tag "MASSUN" follows the same set-tag, set-flag, scan order as the three developer handlers
    ''' above.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_MASSUN_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_MASSUN.CheckedChanged

        MODULE_FILTER_STRING = "MASSUN"

        If MODULE_FILTER_DEV_MASSUN.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_MASSUN.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Toggles the item in code rather than leaving it to the menu. The new value always differs
    ''' from the old one, so the assignment always raises CheckedChanged. Its handler runs the scan
    ''' synchronously, before SHOWBYDEVMENU is reached.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_RAIA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_RAIA.Click

        ' Example: an unchecked item becomes True, and the handler below sets tag "Raia",
        ' visibility True and scans. A second click sets False, and the same tag is scanned with
        ' visibility False.
        If MODULE_FILTER_DEV_UNL_RAIA.Checked = False Then
            MODULE_FILTER_DEV_UNL_RAIA.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_RAIA.Checked = False
        End If

        ' Reached only after the toggle and the scan it triggered have both completed.
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle-then-reopen sequence as the Raia click. The scan for tag "Ciribob" has already
    ''' run by the time SHOWBYDEVMENU is called.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_CIRIBOB_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_CIRIBOB.Click

        If MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = False Then
            MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = False
        End If

        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Flipping Checked here is what drives the Community CheckedChanged handler. A click therefore
    ''' always produces one scan, never zero or two.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_COMMUNITY_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_COMMUNITY.Click

        If MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = False Then
            MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = False
        End If

        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle for the VNAO item. The if/else keeps both directions explicit, so each click
    ''' inverts the current state.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_VNAO_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_VNAO.Click

        If MODULE_FILTER_DEV_UNL_VNAO.Checked = False Then
            MODULE_FILTER_DEV_UNL_VNAO.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_VNAO.Checked = False
        End If

        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the VEAO item, followed by reopening through SHOWBYDEVMENU once the triggered
    ''' scan has returned.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_VEAO_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_VEAO.Click

        If MODULE_FILTER_DEV_UNL_VEAO.Checked = False Then
            MODULE_FILTER_DEV_UNL_VEAO.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_VEAO.Checked = False
        End If

        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the PAX item. Its CheckedChanged handler, further down, supplies a tag that
    ''' differs from the item name.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_PAX_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_PAX.Click

        If MODULE_FILTER_DEV_UNL_PAX.Checked = False Then
            MODULE_FILTER_DEV_UNL_PAX.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_PAX.Checked = False
        End If

        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' Fires for both click-driven and programmatic changes to the Raia item. The tag is the same
    ''' in both directions, so only the visibility flag tells the scan which way the item changed.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_RAIA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_RAIA.CheckedChanged

        MODULE_FILTER_STRING = "Raia"

        If MODULE_FILTER_DEV_UNL_RAIA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_UNL_RAIA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Tag "Ciribob" with visibility taken from Checked. Like every handler here, it overwrites
    ''' both shared fields before the scan.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_CIRIBOB_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_CIRIBOB.CheckedChanged

        MODULE_FILTER_STRING = "Ciribob"

        If MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Tag "Community". Each call carries one tag and one flag, and nothing in this file keeps a
    ''' list of all ticked items.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_COMMUNITY_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_COMMUNITY.CheckedChanged

        MODULE_FILTER_STRING = "Community"

        If MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Tag "VNAO", set before the Checked test so the scan always gets a matching pair.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_VNAO_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_VNAO.CheckedChanged

        MODULE_FILTER_STRING = "VNAO"

        If MODULE_FILTER_DEV_UNL_VNAO.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_UNL_VNAO.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Tag "VEAO". The visibility branches mirror Checked exactly, as in the other handlers.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_VEAO_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_VEAO.CheckedChanged

        MODULE_FILTER_STRING = "VEAO"

        If MODULE_FILTER_DEV_UNL_VEAO.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_UNL_VEAO.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' The item is named PAX but the tag is "Pax1601". The scan receives the literal, not the item
    ''' name.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_PAX_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_PAX.CheckedChanged

        MODULE_FILTER_STRING = "Pax1601"

        If MODULE_FILTER_DEV_UNL_PAX.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_DEV_UNL_PAX.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Displays MODULE_FILTER_MENU again and then expands the MODULE_FILTER_ERA submenu. Every era
    ''' Click handler calls this after its toggle has finished.
    ''' </summary>
    Private Sub SHOWBYERAMENU()
        MODULE_FILTER_MENU.Show()
        MODULE_FILTER_ERA.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Flips the Historic item. The resulting CheckedChanged runs its scan before SHOWBYERAMENU
    ''' reopens the era submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_ERA_HISTORIC_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_ERA_HISTORIC.Click
        If MODULE_FILTER_ERA_HISTORIC.Checked = False Then
            MODULE_FILTER_ERA_HISTORIC.Checked = True
        Else
            MODULE_FILTER_ERA_HISTORIC.Checked = False
        End If

        SHOWBYERAMENU()
    End Sub

    ''' <summary>
    ''' Same toggle for the early-jet item. Its CheckedChanged handler carries a tag unlike this
    ''' item name.
    ''' </summary>
    Private Sub MODULE_FILTER_ERA_EARLYJET_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_ERA_EARLYJET.Click
        If MODULE_FILTER_ERA_EARLYJET.Checked = False Then
            MODULE_FILTER_ERA_EARLYJET.Checked = True
        Else
            MODULE_FILTER_ERA_EARLYJET.Checked = False
        End If

        SHOWBYERAMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the Modern item, then reopening of the era submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_ERA_MODERN_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_ERA_MODERN.Click
        If MODULE_FILTER_ERA_MODERN.Checked = False Then
            MODULE_FILTER_ERA_MODERN.Checked = True
        Else
            MODULE_FILTER_ERA_MODERN.Checked = False
        End If

        SHOWBYERAMENU()
    End Sub

    ''' <summary>
    ''' The Historic item maps to tag "WW2". The tag comes from this literal and not from the item
    ''' or its caption.
    ''' </summary>
    Private Sub MODULE_FILTER_ERA_HISTORIC_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_ERA_HISTORIC.CheckedChanged

        MODULE_FILTER_STRING = "WW2"

        If MODULE_FILTER_ERA_HISTORIC.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_ERA_HISTORIC.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to MODULE_FILTER_ERA_EARLYJET, so the doubled M in the
    ''' method name has no effect on the wiring. Its tag is "PostWar".
    ''' </summary>
    Private Sub MMODULE_FILTER_ERA_EARLYJET_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_ERA_EARLYJET.CheckedChanged

        MODULE_FILTER_STRING = "PostWar"

        If MODULE_FILTER_ERA_EARLYJET.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_ERA_EARLYJET.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' The Modern item maps to tag "Digital". Unticking sends the same tag with visibility False.
    ''' </summary>
    Private Sub MODULE_FILTER_ERA_MODERN_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_ERA_MODERN.CheckedChanged

        MODULE_FILTER_STRING = "Digital"

        If MODULE_FILTER_ERA_MODERN.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_ERA_MODERN.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Displays MODULE_FILTER_MENU and then expands MODULE_FILTER_CLASS, the submenu that every
    ''' aircraft-type Click handler reopens.
    ''' </summary>
    Private Sub SHOWBYTYPEMENU()
        MODULE_FILTER_MENU.Show()
        MODULE_FILTER_CLASS.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Flips the Stunt item, which raises CheckedChanged and runs the scan before SHOWBYTYPEMENU is
    ''' called.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_STUNT_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_STUNT.Click
        If MODULE_FILTER_TYPE_STUNT.Checked = False Then
            MODULE_FILTER_TYPE_STUNT.Checked = True
        Else
            MODULE_FILTER_TYPE_STUNT.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the Train item. The tag its CheckedChanged handler sends is "Trainer", not the
    ''' item name.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_TRAIN_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_TRAIN.Click
        If MODULE_FILTER_TYPE_TRAIN.Checked = False Then
            MODULE_FILTER_TYPE_TRAIN.Checked = True
        Else
            MODULE_FILTER_TYPE_TRAIN.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the light-attack item. Its tag contains a hyphen, and the literal is passed
    ''' exactly as written.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_LTATTACK_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_LTATTACK.Click
        If MODULE_FILTER_TYPE_LTATTACK.Checked = False Then
            MODULE_FILTER_TYPE_LTATTACK.Checked = True
        Else
            MODULE_FILTER_TYPE_LTATTACK.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Example: with Fighter unchecked, a click sets True. The handler below then sets tag
    ''' "Fighter", visibility True and scans, and only afterwards is MODULE_FILTER_CLASS expanded
    ''' again.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_FIGHTER_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_FIGHTER.Click
        If MODULE_FILTER_TYPE_FIGHTER.Checked = False Then
            MODULE_FILTER_TYPE_FIGHTER.Checked = True
        Else
            MODULE_FILTER_TYPE_FIGHTER.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Same toggle for the Bomber item. Only the item acted on and the tag sent differ from the
    ''' other type handlers.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_BOMBER_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_BOMBER.Click
        If MODULE_FILTER_TYPE_BOMBER.Checked = False Then
            MODULE_FILTER_TYPE_BOMBER.Checked = True
        Else
            MODULE_FILTER_TYPE_BOMBER.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the Multi item, then reopening of the type submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_MULTI_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_MULTI.Click
        If MODULE_FILTER_TYPE_MULTI.Checked = False Then
            MODULE_FILTER_TYPE_MULTI.Checked = True
        Else
            MODULE_FILTER_TYPE_MULTI.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the Attack item. This is a separate item and tag from the light-attack one above.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_ATTACK_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_ATTACK.Click
        If MODULE_FILTER_TYPE_ATTACK.Checked = False Then
            MODULE_FILTER_TYPE_ATTACK.Checked = True
        Else
            MODULE_FILTER_TYPE_ATTACK.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the Gunship item, then SHOWBYTYPEMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_GUNSHIP_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_GUNSHIP.Click
        If MODULE_FILTER_TYPE_GUNSHIP.Checked = False Then
            MODULE_FILTER_TYPE_GUNSHIP.Checked = True
        Else
            MODULE_FILTER_TYPE_GUNSHIP.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the Scout item, then SHOWBYTYPEMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_SCOUT_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_SCOUT.Click
        If MODULE_FILTER_TYPE_SCOUT.Checked = False Then
            MODULE_FILTER_TYPE_SCOUT.Checked = True
        Else
            MODULE_FILTER_TYPE_SCOUT.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the Utility item, then SHOWBYTYPEMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_UTILITY_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_UTILITY.Click
        If MODULE_FILTER_TYPE_UTILITY.Checked = False Then
            MODULE_FILTER_TYPE_UTILITY.Checked = True
        Else
            MODULE_FILTER_TYPE_UTILITY.Checked = False
        End If

        SHOWBYTYPEMENU()
    End Sub

    ''' <summary>
    ''' Tag "Stunt", with visibility copied from Checked. The scan runs once per state change.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_STUNT_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_STUNT.CheckedChanged

        MODULE_FILTER_STRING = "Stunt"

        If MODULE_FILTER_TYPE_STUNT.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_STUNT.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_TYPE_TRAIN_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_TRAIN.CheckedChanged

        ' The Train item sends tag "Trainer". Renaming the item leaves this unchanged.
        MODULE_FILTER_STRING = "Trainer"

        If MODULE_FILTER_TYPE_TRAIN.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_TRAIN.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_TYPE_LTATTACK_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_LTATTACK.CheckedChanged

        ' Tag "LT-ATK" is passed verbatim, hyphen included.
        MODULE_FILTER_STRING = "LT-ATK"

        If MODULE_FILTER_TYPE_LTATTACK.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_LTATTACK.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Tag "Fighter". Unticking sends the same tag with visibility False, so the scan call itself
    ''' is identical apart from the flag.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_FIGHTER_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_FIGHTER.CheckedChanged

        MODULE_FILTER_STRING = "Fighter"

        If MODULE_FILTER_TYPE_FIGHTER.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_FIGHTER.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_TYPE_BOMBER_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_BOMBER.CheckedChanged

        ' Tag "Bomber", set before the Checked test like every other handler here.
        MODULE_FILTER_STRING = "Bomber"

        If MODULE_FILTER_TYPE_BOMBER.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_BOMBER.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_TYPE_MULTI_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_MULTI.CheckedChanged

        ' Tag "Multi" with visibility taken from Checked.
        MODULE_FILTER_STRING = "Multi"

        If MODULE_FILTER_TYPE_MULTI.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_MULTI.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_TYPE_ATTACK_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_ATTACK.CheckedChanged

        ' Tag "Attack". It differs from the light-attack tag "LT-ATK", so the two items reach the
        ' scan as distinct values.
        MODULE_FILTER_STRING = "Attack"

        If MODULE_FILTER_TYPE_ATTACK.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_ATTACK.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_TYPE_GUNSHIP_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_GUNSHIP.CheckedChanged

        ' Tag "Gunship", then the scan.
        MODULE_FILTER_STRING = "Gunship"

        If MODULE_FILTER_TYPE_GUNSHIP.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_GUNSHIP.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_TYPE_SCOUT_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_SCOUT.CheckedChanged

        ' Tag "Scout", then the scan.
        MODULE_FILTER_STRING = "Scout"

        If MODULE_FILTER_TYPE_SCOUT.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_SCOUT.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    Private Sub MODULE_FILTER_TYPE_UTILITY_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_UTILITY.CheckedChanged

        ' Unlike its neighbours, this tag is entirely upper case. The scan receives "UTILITY"
        ' exactly as written.
        MODULE_FILTER_STRING = "UTILITY"

        If MODULE_FILTER_TYPE_UTILITY.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_TYPE_UTILITY.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()

    End Sub

    ''' <summary>
    ''' Displays MODULE_FILTER_MENU and then expands CAMPAIGN_FILTER_DEVELOPER. The items toggled by
    ''' its callers carry MODULE_FILTER_CPNDEV names but sit under this submenu.
    ''' </summary>
    Private Sub SHOWBYCPNDEVMENU()
        MODULE_FILTER_MENU.Show()
        CAMPAIGN_FILTER_DEVELOPER.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Flips the LAIVYNAS item. Its CheckedChanged handler below sends tag "DK" before the campaign
    ''' developer submenu is reopened.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_LAIVYNAS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LAIVYNAS.Click
        If MODULE_FILTER_CPNDEV_LAIVYNAS.Checked = False Then
            MODULE_FILTER_CPNDEV_LAIVYNAS.Checked = True
        Else
            MODULE_FILTER_CPNDEV_LAIVYNAS.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the 373 item, then SHOWBYCPNDEVMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_373_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_373.Click
        If MODULE_FILTER_CPNDEV_373.Checked = False Then
            MODULE_FILTER_CPNDEV_373.Checked = True
        Else
            MODULE_FILTER_CPNDEV_373.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the A600 item, then SHOWBYCPNDEVMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_A600_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_A600.Click
        If MODULE_FILTER_CPNDEV_A600.Checked = False Then
            MODULE_FILTER_CPNDEV_A600.Checked = True
        Else
            MODULE_FILTER_CPNDEV_A600.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the ARM item, then SHOWBYCPNDEVMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_ARM_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_ARM.Click
        If MODULE_FILTER_CPNDEV_ARM.Checked = False Then
            MODULE_FILTER_CPNDEV_ARM.Checked = True
        Else
            MODULE_FILTER_CPNDEV_ARM.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the B633 item, then SHOWBYCPNDEVMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_B633_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_B633.Click
        If MODULE_FILTER_CPNDEV_B633.Checked = False Then
            MODULE_FILTER_CPNDEV_B633.Checked = True
        Else
            MODULE_FILTER_CPNDEV_B633.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggle for the BD item, then SHOWBYCPNDEVMENU.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BD_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BD.Click
        If MODULE_FILTER_CPNDEV_BD.Checked = False Then
            MODULE_FILTER_CPNDEV_BD.Checked = True
        Else
            MODULE_FILTER_CPNDEV_BD.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggles the BUNYAP item and reopens the campaign developer submenu. Any CheckedChanged
    ''' handling it gets happens during the assignment, before that call.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BUNYAP_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BUNYAP.Click
        If MODULE_FILTER_CPNDEV_BUNYAP.Checked = False Then
            MODULE_FILTER_CPNDEV_BUNYAP.Checked = True
        Else
            MODULE_FILTER_CPNDEV_BUNYAP.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_BW_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BW.Click
        If MODULE_FILTER_CPNDEV_BW.Checked = False Then
            MODULE_FILTER_CPNDEV_BW.Checked = True
        Else
            MODULE_FILTER_CPNDEV_BW.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_CKS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_CKS.Click
        If MODULE_FILTER_CPNDEV_CKS.Checked = False Then
            MODULE_FILTER_CPNDEV_CKS.Checked = True
        Else
            MODULE_FILTER_CPNDEV_CKS.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_EAG86_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_EAG86.Click
        If MODULE_FILTER_CPNDEV_EAG86.Checked = False Then
            MODULE_FILTER_CPNDEV_EAG86.Checked = True
        Else
            MODULE_FILTER_CPNDEV_EAG86.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_FIGHTSON_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_FIGHTSON.Click
        If MODULE_FILTER_CPNDEV_FIGHTSON.Checked = False Then
            MODULE_FILTER_CPNDEV_FIGHTSON.Checked = True
        Else
            MODULE_FILTER_CPNDEV_FIGHTSON.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle-and-reopen sequence for the GP item.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_GP_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_GP.Click
        If MODULE_FILTER_CPNDEV_GP.Checked = False Then
            MODULE_FILTER_CPNDEV_GP.Checked = True
        Else
            MODULE_FILTER_CPNDEV_GP.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_INV_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_INV.Click
        If MODULE_FILTER_CPNDEV_INV.Checked = False Then
            MODULE_FILTER_CPNDEV_INV.Checked = True
        Else
            MODULE_FILTER_CPNDEV_INV.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_LLHMD_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LLHMD.Click
        If MODULE_FILTER_CPNDEV_LLHMD.Checked = False Then
            MODULE_FILTER_CPNDEV_LLHMD.Checked = True
        Else
            MODULE_FILTER_CPNDEV_LLHMD.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_LG_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LG.Click
        If MODULE_FILTER_CPNDEV_LG.Checked = False Then
            MODULE_FILTER_CPNDEV_LG.Checked = True
        Else
            MODULE_FILTER_CPNDEV_LG.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_MF_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_MF.Click
        If MODULE_FILTER_CPNDEV_MF.Checked = False Then
            MODULE_FILTER_CPNDEV_MF.Checked = True
        Else
            MODULE_FILTER_CPNDEV_MF.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle-and-reopen sequence for the R79 item.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_R79_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_R79.Click
        If MODULE_FILTER_CPNDEV_R79.Checked = False Then
            MODULE_FILTER_CPNDEV_R79.Checked = True
        Else
            MODULE_FILTER_CPNDEV_R79.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_REF_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_REF.Click
        If MODULE_FILTER_CPNDEV_REF.Checked = False Then
            MODULE_FILTER_CPNDEV_REF.Checked = True
        Else
            MODULE_FILTER_CPNDEV_REF.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_SORELRO_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SORELRO.Click
        If MODULE_FILTER_CPNDEV_SORELRO.Checked = False Then
            MODULE_FILTER_CPNDEV_SORELRO.Checked = True
        Else
            MODULE_FILTER_CPNDEV_SORELRO.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_SS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SS.Click
        If MODULE_FILTER_CPNDEV_SS.Checked = False Then
            MODULE_FILTER_CPNDEV_SS.Checked = True
        Else
            MODULE_FILTER_CPNDEV_SS.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNDEV_SAND_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SAND.Click
        If MODULE_FILTER_CPNDEV_SAND.Checked = False Then
            MODULE_FILTER_CPNDEV_SAND.Checked = True
        Else
            MODULE_FILTER_CPNDEV_SAND.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Same toggle-and-reopen sequence for the FLYINGCYKING item.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_FLYINGCYKING_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_FLYINGCYKING.Click
        If MODULE_FILTER_CPNDEV_FLYINGCYKING.Checked = False Then
            MODULE_FILTER_CPNDEV_FLYINGCYKING.Checked = True
        Else
            MODULE_FILTER_CPNDEV_FLYINGCYKING.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' Toggles the SUNTS item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SUNTS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SUNTS.Click
        If MODULE_FILTER_CPNDEV_SUNTS.Checked = False Then
            MODULE_FILTER_CPNDEV_SUNTS.Checked = True
        Else
            MODULE_FILTER_CPNDEV_SUNTS.Checked = False
        End If

        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' The LAIVYNAS item maps to tag "DK". Campaign developer tags go through the same two shared
    ''' fields and the same scan as the module filters.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_LAIVYNAS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LAIVYNAS.CheckedChanged
        MODULE_FILTER_STRING = "DK"

        If MODULE_FILTER_CPNDEV_LAIVYNAS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_CPNDEV_LAIVYNAS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The 373 item sends tag "373VFS", set before visibility is derived from Checked.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_373_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_373.CheckedChanged
        MODULE_FILTER_STRING = "373VFS"

        If MODULE_FILTER_CPNDEV_373.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_CPNDEV_373.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The A600 item sends tag "Apache600".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_A600_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_A600.CheckedChanged
        MODULE_FILTER_STRING = "Apache600"

        If MODULE_FILTER_CPNDEV_A600.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_CPNDEV_A600.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The ARM item sends tag "Armen".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_ARM_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_ARM.CheckedChanged
        MODULE_FILTER_STRING = "Armen"

        If MODULE_FILTER_CPNDEV_ARM.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_CPNDEV_ARM.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The B633 item sends tag "Badger633".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_B633_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_B633.CheckedChanged
        MODULE_FILTER_STRING = "Badger633"

        If MODULE_FILTER_CPNDEV_B633.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_CPNDEV_B633.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The BD item sends tag "BalticDragon".
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BD_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BD.CheckedChanged
        MODULE_FILTER_STRING = "BalticDragon"

        If MODULE_FILTER_CPNDEV_BD.Checked = True Then
            MODULE_FILTER_VISIBILITY = True

        ElseIf MODULE_FILTER_CPNDEV_BD.Checked = False Then
            MODULE_FILTER_VISIBILITY = False

        End If


        ' After this call returns, both shared fields keep this handler's values until the next
        ' CheckedChanged handler overwrites them.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

#End Region


End Class
