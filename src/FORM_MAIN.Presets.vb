' Turns the preset button's right-click menu items into calls to the rename and restore routines,
' and handles choosing preset 05 from the presets menu. The 05 handler sets every preset item's
' tick, so that exactly one is ticked afterwards: an unticked 05 becomes the only tick, and
' clicking it again falls back to Default.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' The preset button's right-click menu (MASTER_PRESET_MENU) was opened for the preset named in
    ' MASTER_PRESET_MENU_FOCUS; its two items rename that preset or give it back its default name.
    Private Sub MASTER_PRESET_MENU_RENAME_Click(sender As Object, e As EventArgs) Handles MASTER_PRESET_MENU_RENAME.Click
        MASTER_PRESET_MENU_RENAME_FUNCTION()
    End Sub

    Private Sub MASTER_PRESET_MENU_RESTORE_Click(sender As Object, e As EventArgs) Handles MASTER_PRESET_MENU_RESTORE.Click
        MASTER_PRESET_MENU_RESTORE_FUNCTIONk()
    End Sub

    Private Sub PRESETS_MENU_PRESET_05_Click(sender As Object, e As EventArgs) Handles PRESETS_MENU_PRESET_05.Click

        ' Checked is read before this handler changes it, so the test sees the state from before
        ' the click.
        If PRESETS_MENU_PRESET_05.Checked = False Then

            PRESETS_MENU_PRESET_DEF.Checked = False
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False
            PRESETS_MENU_PRESET_05.Checked = True

            HOME_PRESETS.Text = "Selected Preset: Default"

            Call PRESET_SELECT_05()
        Else
            PRESETS_MENU_PRESET_DEF.Checked = True
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False
            PRESETS_MENU_PRESET_05.Checked = False

            HOME_PRESETS.Text = "Selected Preset: Default"

            ' PRESET_SELECT_05 also runs on this unticking branch, just as it does when 05 is
            ' chosen.
            Call PRESET_SELECT_05()
        End If
    End Sub

End Class
