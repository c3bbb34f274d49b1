' Switches the preset editor between a locked and an editable state by changing the form's own
' controls. PRESET_EDITOR_DISABLE hides the hardware profile chart and the seven demand displays,
' then sets Enabled to False on six control types found directly on nine pages.
' PRESET_EDITOR_ENABLE writes one log line, shows the same eight controls again, then sets Enabled
' back to True on the same pages and types. Both call PRESET_EDITOR_OPTIONS_CHECK at a fixed
' point, and they keep no fields of their own; all their state lives in the controls. Each page
' loop in one method has a matching loop in the other, so a change to the pages or types must be
' made in both.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Puts the preset editor into its locked state: the chart and demand labels are hidden, and
    ''' the editing controls on all nine pages are disabled. Calling it twice does no harm, because
    ''' each step sets the same value again.
    ''' </summary>
    Public Sub PRESET_EDITOR_DISABLE()
        ' This runs before anything is hidden or disabled, while the controls still have the state
        ' left by the last enable. In PRESET_EDITOR_ENABLE the same call comes after the chart is
        ' shown but before any control is enabled, so moving either call changes the state it
        ' sees.
        PRESET_EDITOR_OPTIONS_CHECK()

        ' Hide only sets Visible to False; the chart keeps whatever content it holds, so
        ' PRESET_EDITOR_ENABLE brings it back unchanged unless other code alters it in between.
        OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Hide()

        ' The demand displays are hidden one by one rather than through a shared parent, so a new
        ' demand display must be added here and also to the matching Show calls in
        ' PRESET_EDITOR_ENABLE.
        OPTIONS_EDITOR_HOME_CPU_DEMAND.Hide()
        OPTIONS_EDITOR_HOME_GPU_DEMAND.Hide()
        OPTIONS_EDITOR_HOME_HDD_DEMAND.Hide()

        OPTIONS_EDITOR_HOME_SRAM_DEMAND.Hide()
        OPTIONS_EDITOR_HOME_VRAM_DEMAND.Hide()

        ' That makes seven demand displays in all: CPU, GPU, HDD, SRAM, VRAM, RENDER and SHADER.
        ' With the chart that is eight controls, and PRESET_EDITOR_ENABLE shows the same eight in
        ' the same order.
        OPTIONS_EDITOR_HOME_RENDER_DEMAND.Hide()
        OPTIONS_EDITOR_HOME_SHADER_DEMAND.Hide()

        ' Control.Controls holds only direct children. A control placed inside a panel or group
        ' box on the page is not reached and keeps its Enabled value. Only the six listed types
        ' are touched; labels and all other types are left as they are.
        For Each _CONTROL As Control In TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls
            ' The checks are separate Ifs, not ElseIf, so a control that matches more than one
            ' type is set once per match, always to the same value.
            If TypeOf _CONTROL Is Button Then
                ' DirectCast cannot fail here because the TypeOf test above has already confirmed
                ' the type. In Windows Forms, setting Enabled to the value it already holds raises
                ' no EnabledChanged event, so a repeat call changes nothing visible.
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            ' TypeOf matches MetroSetComboBox and any type derived from it. A plain ComboBox
            ' placed on a page would not pass this test and would keep its Enabled value.
            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            ' Worked case: a page holding a MetroSetTrackBar, a Label and a Panel that contains a
            ' TextBox ends with only the track bar disabled. The Label is not a listed type, the
            ' Panel is neither listed nor entered, and so the TextBox inside it stays usable.
            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            ' TypeOf matches TextBox and any class derived from it. A text box of another type,
            ' for example a MetroSet_UI one that does not derive from TextBox, is skipped.
            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next

        ' This page uses the same six types as the main page. The list must match the one in
        ' PRESET_EDITOR_ENABLE, or a type disabled here is never enabled again.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_RENDERING.Controls
            ' Changing Enabled does not add or remove children, so the For Each over Controls runs
            ' to the end without the collection changing under it.
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next

        ' Each remaining page gets its own copy of the loop. Adding a seventh control type means
        ' adding the new If to all nine loops here and all nine in PRESET_EDITOR_ENABLE, eighteen
        ' places in all.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_SHADERS.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next

        ' A page with no controls runs the loop body zero times and changes nothing. A page field
        ' that is Nothing would throw as soon as Controls is read, and the later pages would then
        ' not be disabled.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_VR.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next

        ' Pages are handled in a fixed order, the main editor page first and the misc page last.
        ' If a loop throws, the earlier pages are already disabled while the later ones keep their
        ' previous state.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_TERRAIN.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next

        ' It does not matter whether the page is the selected tab. Controls on a page the user is
        ' not looking at are disabled the same way, so they are already locked when the user
        ' switches to it.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_VIEWS.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next

        ' Enabled is set on each control, not on the page, so the page itself stays enabled. Any
        ' control on it outside the six types, such as a Label or a CheckBox, still responds to
        ' input.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_DIFFICULTY.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next

        ' Every step here reads or writes control properties, so this method must be called on the
        ' form's UI thread. When Windows Forms cross-thread call checking is active, a call from
        ' another thread raises InvalidOperationException.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_SOUND.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next

        ' This is the last page in the lock sequence. Unlike PRESET_EDITOR_ENABLE, this method
        ' writes no log line, so the log holds no entry for the lock.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_MISC.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = False
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reverses PRESET_EDITOR_DISABLE. It logs the scan start, shows the chart and labels, then
    ''' enables the same six control types on the same nine pages. Enabled is set to True
    ''' unconditionally, so a control that was disabled for some other reason before
    ''' PRESET_EDITOR_DISABLE ran also comes back enabled.
    ''' </summary>
    Public Sub PRESET_EDITOR_ENABLE()
        ' The entry starts with Environment.NewLine, so each entry begins on its own line, and an
        ' empty box gets a blank first line. CUR_DATE, TIME and CAT_APP are joined with & and no
        ' spaces, so any spacing must be part of their values. A field that is still Nothing adds
        ' an empty string rather than failing.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Initializing Preset Scan Engine")
        ' Show only sets Visible to True. The chart comes back with the content it held when it
        ' was hidden, and nothing in this method redraws or refills it.
        OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART.Show()

        ' These seven Show calls mirror the seven Hide calls in PRESET_EDITOR_DISABLE one for one.
        ' A display that is hidden there but left out here stays hidden after an unlock.
        OPTIONS_EDITOR_HOME_CPU_DEMAND.Show()
        OPTIONS_EDITOR_HOME_GPU_DEMAND.Show()
        OPTIONS_EDITOR_HOME_HDD_DEMAND.Show()

        OPTIONS_EDITOR_HOME_SRAM_DEMAND.Show()
        OPTIONS_EDITOR_HOME_VRAM_DEMAND.Show()

        OPTIONS_EDITOR_HOME_RENDER_DEMAND.Show()
        OPTIONS_EDITOR_HOME_SHADER_DEMAND.Show()

        ' This runs after the chart and labels are visible again, but before the loops below
        ' enable anything.
        PRESET_EDITOR_OPTIONS_CHECK()

        ' The same limits apply as in the disable loops: only direct children of each page, and
        ' only the six listed types. The checks here run in a different order from
        ' PRESET_EDITOR_DISABLE, which has no effect because every check sets Enabled to the same
        ' value.
        For Each _CONTROL As Control In TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Controls
            ' As on the disable side, each DirectCast follows a matching TypeOf test, so it cannot
            ' throw. Setting True on a control that is already enabled changes nothing and raises
            ' no EnabledChanged event.
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            ' Worked case: after a lock and then an unlock, a TextBox placed directly on the main
            ' editor page is enabled again. A TextBox inside a GroupBox on the same page was never
            ' touched by either call.
            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next

        ' The page list must match PRESET_EDITOR_DISABLE as well as the type list. A page listed
        ' only here would be unlocked without ever being locked, while a page listed only there
        ' would stay locked for good.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_RENDERING.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next

        ' Enabling follows the same page order as disabling, the main page first and the misc page
        ' last. If a loop throws, the earlier pages are already usable and the later ones stay
        ' locked.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_SHADERS.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next

        ' An empty page leaves this loop with nothing to do, and the pages after it are still
        ' handled.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_VR.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next

        ' Enabling only restores input. This method never reads or writes the values held by the
        ' combo boxes, switches and track bars, so they stay as they were before the unlock.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_TERRAIN.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next

        ' Setting Enabled to True does not make a control visible. A control on this page whose
        ' Visible is False stays hidden even though it is now enabled.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_VIEWS.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next

        ' A child's Enabled takes effect only when its parent is enabled too. These loops never
        ' touch the pages themselves, so a page disabled elsewhere keeps its children greyed out
        ' even after this runs.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_DIFFICULTY.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next

        ' Like PRESET_EDITOR_DISABLE, this method works directly on control properties and so must
        ' run on the form's UI thread.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_SOUND.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next

        ' This is the last page to be unlocked. The log line is written at the start of the
        ' method, before any page is enabled, so it does not show that the unlock finished.
        For Each _CONTROL As Control In TAB_CONTROL_OPTIONS_MISC.Controls
            If TypeOf _CONTROL Is Button Then
                DirectCast(_CONTROL, Button).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetDefaultButton Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetComboBox Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetComboBox).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetSwitch Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetSwitch).Enabled = True
            End If

            If TypeOf _CONTROL Is MetroSet_UI.Controls.MetroSetTrackBar Then
                DirectCast(_CONTROL, MetroSet_UI.Controls.MetroSetTrackBar).Enabled = True
            End If

            If TypeOf _CONTROL Is TextBox Then
                DirectCast(_CONTROL, TextBox).Enabled = True
            End If
        Next
    End Sub
End Class
