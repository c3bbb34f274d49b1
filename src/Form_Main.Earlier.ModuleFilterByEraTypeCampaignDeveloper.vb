' Builds module filters from the context menu's developer, era, type and campaign-developer
' submenus, turning each menu tick into a filter pass over the module panels. Each Click handler
' flips its own item's Checked flag and then reopens the context menu with the matching submenu
' dropped down, so several items can be toggled in a row without the menu closing between clicks.
' Flipping Checked raises that item's CheckedChanged handler synchronously. That handler writes a
' fixed tag into the shared MODULE_FILTER_STRING field, copies the new checked state into the
' shared MODULE_FILTER_VISIBILITY field, and then calls MODULE_FILTER_GLOBAL_PANEL_SCAN. Because
' the tag and state travel through two form fields rather than as arguments, both must be set
' before that call, and the filter pass finishes before the submenu is shown again.
Imports System.Management
Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.File
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports Microsoft.Win32

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The Checked flag is flipped by hand here. Setting Checked to a new value raises
    ''' MODULE_FILTER_DEV_UNL_CIRIBOB_CheckedChanged before this method continues, so the filter
    ''' pass has already run when SHOWBYDEVMENU is called. For example, an unticked item becomes
    ''' ticked, its handler stores its tag with visibility True and scans, and only then does the
    ''' menu call follow.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_CIRIBOB_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_CIRIBOB.Click
        ' The If/Else always changes the value, so every click through this method raises exactly
        ' one CheckedChanged for the item and never leaves Checked as it was.
        If MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = False Then
            MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_CIRIBOB.Checked = False
        End If
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' This is the same toggle-then-reopen sequence for the community item. Because the value
    ''' always changes, its CheckedChanged handler further down runs once for each click handled
    ''' here.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_COMMUNITY_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_COMMUNITY.Click
        If MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = False Then
            MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = True
        Else
            MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = False
        End If
        ' The call comes after the toggle, so the scan triggered by the Checked change runs before
        ' the developer menu is reopened.
        SHOWBYDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the VNAO item. A second click reverses the first, and the paired handler then
    ''' runs the scan again with visibility False.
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
    ''' This toggles the VEAO item and reopens the developer menu. The filter work itself happens
    ''' only in MODULE_FILTER_DEV_UNL_VEAO_CheckedChanged, not here.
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
    ''' This fires whenever the item's Checked value changes, whether from a click toggle or from
    ''' code elsewhere setting it. A menu item raises CheckedChanged only on a real change, so
    ''' assigning the value it already has does not rerun the scan.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_RAIA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_RAIA.CheckedChanged
        ' The tag is written before the state check, so both shared fields describe this item by
        ' the time the scan is called.
        MODULE_FILTER_STRING = "Raia"
        ' Checked is Boolean, so exactly one branch runs and MODULE_FILTER_VISIBILITY ends up
        ' equal to the new Checked value. Ticked gives True, and unticked gives False.
        If MODULE_FILTER_DEV_UNL_RAIA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_UNL_RAIA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        ' This is called last, after both shared fields are set. Moving it above either assignment
        ' would leave a field holding whatever the previously handled item wrote when the scan
        ' starts.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' Unticking this developer item writes its tag with MODULE_FILTER_VISIBILITY False, and
    ''' ticking it again writes the same tag with True. Each event therefore carries one item and
    ''' one direction, and nothing here remembers which other items are ticked.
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
    ''' This is the community item's handler. Its tag overwrites whatever MODULE_FILTER_STRING held
    ''' from the last handler, since the field holds only one tag at a time.
    ''' </summary>
    Private Sub MODULE_FILTER_DEV_UNL_COMMUNITY_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_DEV_UNL_COMMUNITY.CheckedChanged
        MODULE_FILTER_STRING = "Community"
        ' As in the other handlers, the ElseIf condition is the exact complement of the If, so
        ' visibility always tracks the checkbox state.
        If MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_DEV_UNL_COMMUNITY.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' This follows the same tag, state, scan order for the VNAO item. A click on the unticked
    ''' item, for instance, results in tag VNAO, visibility True, and one scan.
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
    ''' This is the VEAO item's handler. Its Click handler above reaches here through the Checked
    ''' change before reopening the developer menu.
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
    ''' This reopens the module filter context menu and expands its era submenu. Clicking an item in
    ''' a context menu normally closes it, so showing it again keeps the era list open for the next
    ''' toggle. The parent menu is shown first, and then the era item drops its submenu from it.
    ''' </summary>
    Private Sub SHOWBYERAMENU()
        ContextMenuStrip_MODULE_FILTER.Show()
        MODULE_FILTER_ERA.ShowDropDown()
    End Sub

    ''' <summary>
    ''' This toggles the historic era item. The Checked change runs its handler, which scans with
    ''' the tag WW2, and then the era submenu is reopened.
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
    ''' The early-jet item is toggled the same way. The handler that fires is the one bound by its
    ''' Handles clause further down, whatever that method is named.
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
    ''' This toggles the modern era item, and the scan it triggers uses the tag Digital.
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
    ''' The era tag written here is WW2, not the item's name. The tag string, not the control name,
    ''' is what is left in MODULE_FILTER_STRING for the scan.
    ''' </summary>
    Private Sub MODULE_FILTER_ERA_HISTORIC_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_ERA_HISTORIC.CheckedChanged
        MODULE_FILTER_STRING = "WW2"
        ' Ticking gives True and unticking gives False, so a click pair on this item yields one
        ' scan with True followed by one with False for the same tag.
        If MODULE_FILTER_ERA_HISTORIC.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_ERA_HISTORIC.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The extra M in the method name has no effect, because the Handles clause, not the name, ties
    ''' this method to the early-jet item's CheckedChanged event. Its tag is PostWar.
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
    ''' This is the modern era handler, with the tag Digital. Like every handler in this file, it
    ''' passes nothing to the scan directly and relies on the two fields set just before the call.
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
    ''' This reopens the context menu with the type submenu, here the item named
    ''' MODULE_FILTER_CLASS, dropped down. The type Click handlers call it after toggling so the
    ''' type list stays visible.
    ''' </summary>
    Private Sub SHOWBYTYPEMENU()
        ContextMenuStrip_MODULE_FILTER.Show()
        MODULE_FILTER_CLASS.ShowDropDown()
    End Sub

    ''' <summary>
    ''' This toggles the stunt type item. The Checked change triggers the scan with the tag Stunt
    ''' before SHOWBYTYPEMENU runs.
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
    ''' The trainer item follows the same pattern. Its handler writes the tag Trainer, not the
    ''' control's shorter name.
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
    ''' This toggles the light-attack item, whose handler uses the hyphenated tag LT-ATK.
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
    ''' This toggles the fighter item. Each type item is independent, so ticking several type items
    ''' in turn runs one scan per tick, each with its own tag.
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
    ''' The bomber item is toggled and then the type submenu is reopened.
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
    ''' The multi item is toggled, and its handler writes the tag Multi.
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
    ''' The attack item is toggled. Its tag Attack is separate from the light-attack item's LT-ATK
    ''' tag.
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
    ''' The gunship item is toggled, and the type submenu is reopened afterwards.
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
    ''' The scout item is toggled, and the scan runs with the tag Scout.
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
    ''' The utility item is toggled. Its handler writes the tag in capitals, unlike most of the type
    ''' tags.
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
    ''' The stunt handler stores Stunt together with the new state and then scans. For example,
    ''' unticking it leaves the field values Stunt and False at the moment the scan is called.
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

    ''' <summary>
    ''' The trainer handler's tag is Trainer. The scan sees that full word in the shared field,
    ''' never the control name.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_TRAIN_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_TRAIN.CheckedChanged
        MODULE_FILTER_STRING = "Trainer"
        If MODULE_FILTER_TYPE_TRAIN.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_TYPE_TRAIN.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The light-attack tag contains a hyphen. Whatever matching the scan performs receives this
    ''' exact text.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_LTATTACK_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_LTATTACK.CheckedChanged
        MODULE_FILTER_STRING = "LT-ATK"
        If MODULE_FILTER_TYPE_LTATTACK.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_TYPE_LTATTACK.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The fighter handler stores Fighter with the checkbox state and then scans.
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

    ''' <summary>
    ''' The bomber handler stores Bomber with the checkbox state and then scans.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_BOMBER_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_BOMBER.CheckedChanged
        MODULE_FILTER_STRING = "Bomber"
        If MODULE_FILTER_TYPE_BOMBER.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_TYPE_BOMBER.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The multi handler stores Multi with the checkbox state and then scans.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_MULTI_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_MULTI.CheckedChanged
        MODULE_FILTER_STRING = "Multi"
        If MODULE_FILTER_TYPE_MULTI.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_TYPE_MULTI.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The attack handler stores Attack. It is a separate field value from LT-ATK, so each item's
    ''' event carries only its own tag.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_ATTACK_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_ATTACK.CheckedChanged
        MODULE_FILTER_STRING = "Attack"
        If MODULE_FILTER_TYPE_ATTACK.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_TYPE_ATTACK.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The gunship handler stores Gunship with the checkbox state and then scans.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_GUNSHIP_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_GUNSHIP.CheckedChanged
        MODULE_FILTER_STRING = "Gunship"
        If MODULE_FILTER_TYPE_GUNSHIP.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_TYPE_GUNSHIP.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The scout handler stores Scout with the checkbox state and then scans.
    ''' </summary>
    Private Sub MODULE_FILTER_TYPE_SCOUT_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_SCOUT.CheckedChanged
        MODULE_FILTER_STRING = "Scout"
        If MODULE_FILTER_TYPE_SCOUT.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_TYPE_SCOUT.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_TYPE_UTILITY_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_TYPE_UTILITY.CheckedChanged
        ' The tag is written in upper case as UTILITY. Any comparison the scan makes receives this
        ' exact casing.
        MODULE_FILTER_STRING = "UTILITY"
        If MODULE_FILTER_TYPE_UTILITY.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_TYPE_UTILITY.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' This reopens the context menu with the campaign developer submenu,
    ''' CAMPAIGN_FILTER_DEVELOPER, dropped down. The campaign developer Click handlers call it last
    ''' so the list stays open between toggles.
    ''' </summary>
    Private Sub SHOWBYCPNDEVMENU()
        ContextMenuStrip_MODULE_FILTER.Show()
        CAMPAIGN_FILTER_DEVELOPER.ShowDropDown()
    End Sub

    ''' <summary>
    ''' This toggles the item. The CheckedChanged handler below then writes the tag DK, which is not
    ''' derived from this control's name.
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
    ''' This toggles the 373 item, whose handler writes the tag 373VFS.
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
    ''' This toggles the A600 item. Its handler scans with a longer tag than the control name
    ''' suggests.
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
    ''' This toggles the ARM item and reopens the campaign developer submenu.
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
    ''' This toggles the B633 item. The tag its handler writes differs from the control suffix.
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
    ''' This toggles the BD item and reopens the campaign developer submenu.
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
    ''' This toggles the BUNYAP item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BUNYAP_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BUNYAP.Click
        If MODULE_FILTER_CPNDEV_BUNYAP.Checked = False Then
            MODULE_FILTER_CPNDEV_BUNYAP.Checked = True
        Else
            MODULE_FILTER_CPNDEV_BUNYAP.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the BW item. Its handler's tag is the same two letters as the control suffix.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BW_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BW.Click
        If MODULE_FILTER_CPNDEV_BW.Checked = False Then
            MODULE_FILTER_CPNDEV_BW.Checked = True
        Else
            MODULE_FILTER_CPNDEV_BW.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the CKS item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_CKS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_CKS.Click
        If MODULE_FILTER_CPNDEV_CKS.Checked = False Then
            MODULE_FILTER_CPNDEV_CKS.Checked = True
        Else
            MODULE_FILTER_CPNDEV_CKS.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the EAG86 item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_EAG86_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_EAG86.Click
        If MODULE_FILTER_CPNDEV_EAG86.Checked = False Then
            MODULE_FILTER_CPNDEV_EAG86.Checked = True
        Else
            MODULE_FILTER_CPNDEV_EAG86.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the GP item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_GP_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_GP.Click
        If MODULE_FILTER_CPNDEV_GP.Checked = False Then
            MODULE_FILTER_CPNDEV_GP.Checked = True
        Else
            MODULE_FILTER_CPNDEV_GP.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the INV item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_INV_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_INV.Click
        If MODULE_FILTER_CPNDEV_INV.Checked = False Then
            MODULE_FILTER_CPNDEV_INV.Checked = True
        Else
            MODULE_FILTER_CPNDEV_INV.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the LLHMD item. Its handler's tag matches the control suffix exactly.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_LLHMD_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LLHMD.Click
        If MODULE_FILTER_CPNDEV_LLHMD.Checked = False Then
            MODULE_FILTER_CPNDEV_LLHMD.Checked = True
        Else
            MODULE_FILTER_CPNDEV_LLHMD.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the LG item, whose handler writes an upper-case tag.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_LG_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LG.Click
        If MODULE_FILTER_CPNDEV_LG.Checked = False Then
            MODULE_FILTER_CPNDEV_LG.Checked = True
        Else
            MODULE_FILTER_CPNDEV_LG.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the MF item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_MF_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_MF.Click
        If MODULE_FILTER_CPNDEV_MF.Checked = False Then
            MODULE_FILTER_CPNDEV_MF.Checked = True
        Else
            MODULE_FILTER_CPNDEV_MF.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the R79 item and reopens the submenu. Any scan from this click comes only from
    ''' a CheckedChanged handler bound to this item.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_R79_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_R79.Click
        If MODULE_FILTER_CPNDEV_R79.Checked = False Then
            MODULE_FILTER_CPNDEV_R79.Checked = True
        Else
            MODULE_FILTER_CPNDEV_R79.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the REF item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_REF_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_REF.Click
        If MODULE_FILTER_CPNDEV_REF.Checked = False Then
            MODULE_FILTER_CPNDEV_REF.Checked = True
        Else
            MODULE_FILTER_CPNDEV_REF.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the SORELRO item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SORELRO_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SORELRO.Click
        If MODULE_FILTER_CPNDEV_SORELRO.Checked = False Then
            MODULE_FILTER_CPNDEV_SORELRO.Checked = True
        Else
            MODULE_FILTER_CPNDEV_SORELRO.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the SS item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SS.Click
        If MODULE_FILTER_CPNDEV_SS.Checked = False Then
            MODULE_FILTER_CPNDEV_SS.Checked = True
        Else
            MODULE_FILTER_CPNDEV_SS.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This toggles the SAND item and reopens the campaign developer submenu.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_SAND_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_SAND.Click
        If MODULE_FILTER_CPNDEV_SAND.Checked = False Then
            MODULE_FILTER_CPNDEV_SAND.Checked = True
        Else
            MODULE_FILTER_CPNDEV_SAND.Checked = False
        End If
        SHOWBYCPNDEVMENU()
    End Sub

    ''' <summary>
    ''' This handler writes DK as the tag. Ticking gives the fields DK and True before the scan, and
    ''' unticking gives DK and False.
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
    ''' The tag starts with digits. It is stored as plain text in MODULE_FILTER_STRING like every
    ''' other tag.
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
    ''' The tag written here is longer than the control suffix A600. Only this string reaches the
    ''' shared field.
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
    ''' This follows the same order as the others: the tag first, then the visibility from Checked,
    ''' then the scan.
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
    ''' The tag is written in full rather than as the control's B633 suffix.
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
    ''' The BD item's handler writes its full tag before reading Checked.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BD_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BD.CheckedChanged
        MODULE_FILTER_STRING = "BalticDragon"
        If MODULE_FILTER_CPNDEV_BD.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_BD.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The BUNYAP item's handler sets the tag and visibility and then scans.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BUNYAP_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BUNYAP.CheckedChanged
        MODULE_FILTER_STRING = "Bunyap"
        If MODULE_FILTER_CPNDEV_BUNYAP.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_BUNYAP.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The BW handler's tag is exactly two characters, matching its control suffix.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_BW_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_BW.CheckedChanged
        MODULE_FILTER_STRING = "BW"
        If MODULE_FILTER_CPNDEV_BW.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_BW.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The CKS item's handler writes a full tag rather than the suffix.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_CKS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_CKS.CheckedChanged
        MODULE_FILTER_STRING = "CombatKing"
        If MODULE_FILTER_CPNDEV_CKS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_CKS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The EAG86 item's handler writes its tag, sets the visibility from Checked, and then scans.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_EAG86_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_EAG86.CheckedChanged
        MODULE_FILTER_STRING = "Eagle86"
        If MODULE_FILTER_CPNDEV_EAG86.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_EAG86.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The GP item's handler writes a full tag rather than the two-letter suffix.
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
    ''' The INV item's handler writes a full tag rather than the three-letter suffix.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_INV_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_INV.CheckedChanged
        MODULE_FILTER_STRING = "Inverted"
        If MODULE_FILTER_CPNDEV_INV.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_INV.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The LLHMD handler's tag is identical to its control suffix.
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

    ''' <summary>
    ''' The LG item's tag is written entirely in capitals. Casing reaches the scan unchanged.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNDEV_LG_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNDEV_LG.CheckedChanged
        MODULE_FILTER_STRING = "LOOKINGGLASS"
        If MODULE_FILTER_CPNDEV_LG.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNDEV_LG.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' This is the last handler in the file and keeps the same order: tag, then visibility
    ''' mirroring Checked, then MODULE_FILTER_GLOBAL_PANEL_SCAN.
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

End Class
