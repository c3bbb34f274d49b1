Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Preset Management"

    ''' <summary>
    ''' Clicking an unticked item makes it the only ticked one. Clicking the ticked item again falls
    ''' back to Default. Either way, exactly one of the six items is ticked when this returns.
    ''' </summary>
    Private Sub PRESETS_MENU_PRESET_VR_Click(sender As Object, e As EventArgs) Handles PRESETS_MENU_PRESET_VR.Click

        ' Toggle the checked state
        If PRESETS_MENU_PRESET_VR.Checked = False Then

            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = False
            PRESETS_MENU_PRESET_VR.Checked = True
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            ' Run Function
            Call PRESET_SELECT_VR()

        Else
            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = True
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            ' Run Function
            Call PRESET_SELECT_VR()
        End If
    End Sub

    ''' <summary>
    ''' The test reads Checked as it stands when Click is raised. If CheckOnClick were turned on for
    ''' these items, Checked would already be flipped by then and both branches would swap.
    ''' </summary>
    Private Sub PRESETS_MENU_PRESET_01_Click(sender As Object, e As EventArgs) Handles PRESETS_MENU_PRESET_01.Click

        ' Toggle the checked state
        If PRESETS_MENU_PRESET_01.Checked = False Then

            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = False
            ' All six items are set explicitly, not just the previously ticked one, so the
            ' single-tick rule holds whatever state the menu was in. A new preset item needs a
            ' line in every branch of every handler.
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = True
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            ' Run Function
            Call PRESET_SELECT_01()
        Else
            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = True
            ' This is the fallback: unticking the current preset always leaves Default ticked,
            ' never an empty selection.
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            ' Run Function
            Call PRESET_SELECT_01()
        End If
    End Sub

    Private Sub PRESETS_MENU_PRESET_02_Click(sender As Object, e As EventArgs) Handles PRESETS_MENU_PRESET_02.Click

        ' Toggle the checked state
        If PRESETS_MENU_PRESET_02.Checked = False Then

            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = False
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = True
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            Call PRESET_SELECT_02()
        Else
            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = True
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            Call PRESET_SELECT_02()
        End If
    End Sub

    Private Sub PRESETS_MENU_PRESET_03_Click(sender As Object, e As EventArgs) Handles PRESETS_MENU_PRESET_03.Click

        ' Toggle the checked state
        If PRESETS_MENU_PRESET_03.Checked = False Then

            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = False
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = True
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            ' Run Function
            Call PRESET_SELECT_03()
        Else
            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = True
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            ' Run Function
            Call PRESET_SELECT_03()
        End If
    End Sub

    Private Sub PRESETS_MENU_PRESET_04_Click(sender As Object, e As EventArgs) Handles PRESETS_MENU_PRESET_04.Click

        ' Toggle the checked state
        If PRESETS_MENU_PRESET_04.Checked = False Then

            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = False
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = True

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            ' Run Function
            Call PRESET_SELECT_04()
        Else
            ' Update the checked property
            PRESETS_MENU_PRESET_DEF.Checked = True
            PRESETS_MENU_PRESET_VR.Checked = False
            PRESETS_MENU_PRESET_01.Checked = False
            PRESETS_MENU_PRESET_02.Checked = False
            PRESETS_MENU_PRESET_03.Checked = False
            PRESETS_MENU_PRESET_04.Checked = False

            ' Change text of Home Preset Button
            HOME_PRESETS.Text = "Selected Preset: Default"

            ' Run Function
            Call PRESET_SELECT_04()
        End If
    End Sub

    ''' <summary>
    ''' Copies the ticked item's own text onto the home button, so renaming a menu item changes what
    ''' the button shows.
    ''' </summary>
    Private Sub PRESET_NAMES()
        ' The checks run Default, VR, then 01 to 04, so if more than one item were ticked the
        ' earlier one wins. With none ticked, the button keeps its current text.
        If PRESETS_MENU_PRESET_DEF.Checked = True Then
            HOME_PRESETS.Text = PRESETS_MENU_PRESET_DEF.Text
        ElseIf PRESETS_MENU_PRESET_VR.Checked = True Then
            HOME_PRESETS.Text = PRESETS_MENU_PRESET_VR.Text
        ElseIf PRESETS_MENU_PRESET_01.Checked = True Then
            HOME_PRESETS.Text = PRESETS_MENU_PRESET_01.Text
        ElseIf PRESETS_MENU_PRESET_02.Checked = True Then
            HOME_PRESETS.Text = PRESETS_MENU_PRESET_02.Text
        ElseIf PRESETS_MENU_PRESET_03.Checked = True Then
            HOME_PRESETS.Text = PRESETS_MENU_PRESET_03.Text
        ElseIf PRESETS_MENU_PRESET_04.Checked = True Then
            HOME_PRESETS.Text = PRESETS_MENU_PRESET_04.Text
        ElseIf PRESETS_MENU_PRESET_05.Checked = True Then
            HOME_PRESETS.Text = PRESETS_MENU_PRESET_05.Text
        End If
    End Sub

#End Region


End Class
