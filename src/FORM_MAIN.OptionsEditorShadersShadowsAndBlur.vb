' Turns shader and VR option choices into per-resource cost figures (CPU, RAM, HDD, GPU, GPU
' memory, shader, render) and recalculates rendering totals from them. Each combo box handler maps
' fixed item strings to fixed values in form-level fields, then calls CALCULATE_RENDERING, which
' reads those fields. Some handlers also compare the installed BUILD version with a feature
' version from a version chart. They enable a switch, or add trackbar amounts, only when the
' installed build is at least that version. The combo box and VR handlers do nothing while their
' tab is hidden; the trackbar handlers update fields anyway and skip only the recalculation.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm







    ''' <summary>
    ''' Sets the SHADERS_OSHD_* costs for the chosen shadow preset and keeps the SSS switch in step.
    ''' DISABLED and FLAT turn the switch off and disable it; LOW through ULTRA enable it and turn
    ''' it on. The switch is touched only when the installed build supports the feature.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedValueChanged
        ' Selection changes while the shaders tab is not visible change no fields and trigger no
        ' recalculation, so the previous costs stay in place.
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            ' The checks are independent Ifs rather than ElseIf, but each item string can match
            ' only one of them. An unlisted item leaves every OSHD field as it was, and the
            ' recalculation below still runs.
            If OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "DISABLED" Then
                SHADERS_OSHD_CPU = 0
                SHADERS_OSHD_RAM = 0
                SHADERS_OSHD_HDD = 0
                SHADERS_OSHD_GPU = 0
                SHADERS_OSHD_GPU_MEM = 0
                SHADERS_OSHD_SHADER = 0
                SHADERS_OSHD_RENDER = 0

                ' New Version needs two to four numeric components and throws on a malformed
                ' string, so both BUILD and the chart entry must parse.
                Dim VER_INSTALLED = New Version(BUILD)
                Dim ADD_FEATURE_VERSION = New Version(VERSIONS_CHART_OPTIONS_SCRN_SPACE_SHADOWS)
                ' CompareTo is negative or zero when the feature version is not newer than the
                ' installed one. For example, feature 1.2 against build 1.3 gives a negative
                ' result, so the switch is updated.
                Dim VER_COMPARE = ADD_FEATURE_VERSION.CompareTo(VER_INSTALLED)
                If VER_COMPARE <= 0 Then
                    ' Switched is cleared while the control is still enabled, and only then is it
                    ' disabled.
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = False
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Enabled = False
                End If
            End If

            If OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "FLAT" Then
                SHADERS_OSHD_CPU = 25
                SHADERS_OSHD_RAM = 25
                SHADERS_OSHD_HDD = 25
                SHADERS_OSHD_GPU = 35
                SHADERS_OSHD_GPU_MEM = 35
                SHADERS_OSHD_SHADER = 25
                SHADERS_OSHD_RENDER = 35

                Dim VER_INSTALLED = New Version(BUILD)
                Dim ADD_FEATURE_VERSION = New Version(VERSIONS_CHART_OPTIONS_SCRN_SPACE_SHADOWS)
                Dim VER_COMPARE = ADD_FEATURE_VERSION.CompareTo(VER_INSTALLED)
                If VER_COMPARE <= 0 Then
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = False
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Enabled = False
                End If
            End If

            If OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "LOW" Then
                SHADERS_OSHD_CPU = 35
                SHADERS_OSHD_RAM = 35
                SHADERS_OSHD_HDD = 35
                SHADERS_OSHD_GPU = 50
                SHADERS_OSHD_GPU_MEM = 50
                SHADERS_OSHD_SHADER = 35
                SHADERS_OSHD_RENDER = 60

                Dim VER_INSTALLED = New Version(BUILD)
                Dim ADD_FEATURE_VERSION = New Version(VERSIONS_CHART_OPTIONS_SCRN_SPACE_SHADOWS)
                Dim VER_COMPARE = ADD_FEATURE_VERSION.CompareTo(VER_INSTALLED)
                If VER_COMPARE <= 0 Then
                    ' Here the order is reversed: the switch is enabled first and then turned on,
                    ' so in both directions Switched changes while the control is enabled.
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Enabled = True
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = True
                End If
            End If

            If OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "MEDIUM" Then
                SHADERS_OSHD_CPU = 45
                SHADERS_OSHD_RAM = 45
                SHADERS_OSHD_HDD = 45
                SHADERS_OSHD_GPU = 70
                SHADERS_OSHD_GPU_MEM = 60
                SHADERS_OSHD_SHADER = 35
                SHADERS_OSHD_RENDER = 75

                Dim VER_INSTALLED = New Version(BUILD)
                Dim ADD_FEATURE_VERSION = New Version(VERSIONS_CHART_OPTIONS_SCRN_SPACE_SHADOWS)
                Dim VER_COMPARE = ADD_FEATURE_VERSION.CompareTo(VER_INSTALLED)
                If VER_COMPARE <= 0 Then
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Enabled = True
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = True
                End If
            End If

            If OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "HIGH" Then
                SHADERS_OSHD_CPU = 50
                SHADERS_OSHD_RAM = 50
                SHADERS_OSHD_HDD = 50
                SHADERS_OSHD_GPU = 80
                SHADERS_OSHD_GPU_MEM = 70
                SHADERS_OSHD_SHADER = 45
                SHADERS_OSHD_RENDER = 95

                Dim VER_INSTALLED = New Version(BUILD)
                Dim ADD_FEATURE_VERSION = New Version(VERSIONS_CHART_OPTIONS_SCRN_SPACE_SHADOWS)
                Dim VER_COMPARE = ADD_FEATURE_VERSION.CompareTo(VER_INSTALLED)
                If VER_COMPARE <= 0 Then
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Enabled = True
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = True
                End If
            End If

            If OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "ULTRA" Then
                SHADERS_OSHD_CPU = 65
                SHADERS_OSHD_RAM = 55
                SHADERS_OSHD_HDD = 50
                SHADERS_OSHD_GPU = 99
                SHADERS_OSHD_GPU_MEM = 99
                SHADERS_OSHD_SHADER = 85
                SHADERS_OSHD_RENDER = 99

                Dim VER_INSTALLED = New Version(BUILD)
                Dim ADD_FEATURE_VERSION = New Version(VERSIONS_CHART_OPTIONS_SCRN_SPACE_SHADOWS)
                Dim VER_COMPARE = ADD_FEATURE_VERSION.CompareTo(VER_INSTALLED)
                If VER_COMPARE <= 0 Then
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Enabled = True
                    OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = True
                End If
            End If

            ' Runs once per selection change, after whichever preset block matched.
            CALCULATE_RENDERING()

        End If
    End Sub

    ''' <summary>
    ''' Works like the shadow handler but writes the SHADERS_TSHD_* fields, has three presets and
    ''' has no version gate.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            If OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "DISABLED" Then
                SHADERS_TSHD_CPU = 0
                SHADERS_TSHD_RAM = 0
                SHADERS_TSHD_HDD = 0
                SHADERS_TSHD_GPU = 0
                SHADERS_TSHD_GPU_MEM = 0
                SHADERS_TSHD_SHADER = 0
                SHADERS_TSHD_RENDER = 0
            End If

            If OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "FLAT" Then
                SHADERS_TSHD_CPU = 25
                SHADERS_TSHD_RAM = 25
                SHADERS_TSHD_HDD = 25
                SHADERS_TSHD_GPU = 45
                SHADERS_TSHD_GPU_MEM = 45
                SHADERS_TSHD_SHADER = 50
                SHADERS_TSHD_RENDER = 35
            End If

            If OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "ENABLED" Then
                SHADERS_TSHD_CPU = 40
                SHADERS_TSHD_RAM = 30
                SHADERS_TSHD_HDD = 35
                SHADERS_TSHD_GPU = 80
                SHADERS_TSHD_GPU_MEM = 80
                SHADERS_TSHD_SHADER = 50
                SHADERS_TSHD_RENDER = 90
            End If

            CALCULATE_RENDERING()

        End If
    End Sub

    ''' <summary>
    ''' Sets the SHADERS_MBLR_* base costs. ENABLED and LOW assign identical values, and HIGH raises
    ''' shader cost to 99. These base values are what the two trackbar handlers below add their
    ''' amounts to.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            If OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED" Then
                SHADERS_MBLR_CPU = 0
                SHADERS_MBLR_RAM = 0
                SHADERS_MBLR_HDD = 0
                SHADERS_MBLR_GPU = 0
                SHADERS_MBLR_GPU_MEM = 0
                SHADERS_MBLR_SHADER = 0
                SHADERS_MBLR_RENDER = 0
            End If

            If OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "ENABLED" Then
                SHADERS_MBLR_CPU = 15
                SHADERS_MBLR_RAM = 15
                SHADERS_MBLR_HDD = 15
                SHADERS_MBLR_GPU = 25
                SHADERS_MBLR_GPU_MEM = 15
                SHADERS_MBLR_SHADER = 50
                SHADERS_MBLR_RENDER = 15
            End If

            If OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "LOW" Then
                SHADERS_MBLR_CPU = 15
                SHADERS_MBLR_RAM = 15
                SHADERS_MBLR_HDD = 15
                SHADERS_MBLR_GPU = 25
                SHADERS_MBLR_GPU_MEM = 15
                SHADERS_MBLR_SHADER = 50
                SHADERS_MBLR_RENDER = 15
            End If

            If OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "HIGH" Then
                SHADERS_MBLR_CPU = 20
                SHADERS_MBLR_RAM = 20
                SHADERS_MBLR_HDD = 20
                SHADERS_MBLR_GPU = 50
                SHADERS_MBLR_GPU_MEM = 30
                SHADERS_MBLR_SHADER = 99
                SHADERS_MBLR_RENDER = 30
            End If

            CALCULATE_RENDERING()

        End If
    End Sub
    ''' <summary>
    ''' Derives the SHADERS_MBRA_* costs from the motion blur base costs plus the trackbar value,
    ''' and updates the multiplier label.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR_Scroll(Sender As Object) Handles OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Scroll
        ' VB's / yields a Double, so a trackbar value of 15 displays as "1.5x" and 10 as "1x".
        OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.Text = OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value / 10 & "x"

        Dim VER_INSTALLED = New Version(BUILD)
        Dim ADD_FEATURE_VERSION = New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR)
        Dim VER_COMPARE = ADD_FEATURE_VERSION.CompareTo(VER_INSTALLED)
        ' The amount is added only for the ENABLED item. With LOW or HIGH selected, MBRA keeps
        ' whatever it held before. For example, with ENABLED (MBLR_GPU 25) and a trackbar value of
        ' 15, MBRA_GPU becomes 40.
        If VER_COMPARE <= 0 Then
            If OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "ENABLED" Then
                SHADERS_MBRA_CPU = SHADERS_MBLR_CPU + OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value
                SHADERS_MBRA_RAM = SHADERS_MBLR_RAM + OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value
                SHADERS_MBRA_HDD = SHADERS_MBLR_HDD + OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value
                SHADERS_MBRA_GPU = SHADERS_MBLR_GPU + OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value
                SHADERS_MBRA_GPU_MEM = SHADERS_MBLR_GPU_MEM + OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value
                SHADERS_MBRA_SHADER = SHADERS_MBLR_SHADER + OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value
                SHADERS_MBRA_RENDER = SHADERS_MBLR_RENDER + OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value
            End If
        End If
        ' The zeroing for DISABLED is outside the version gate, so it happens on any build.
        If OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED" Then
            SHADERS_MBRA_CPU = 0
            SHADERS_MBRA_RAM = 0
            SHADERS_MBRA_HDD = 0
            SHADERS_MBRA_GPU = 0
            SHADERS_MBRA_GPU_MEM = 0
            SHADERS_MBRA_SHADER = 0
            SHADERS_MBRA_RENDER = 0
        End If
        ' A value outside Minimum..Maximum is reset to 10, which the label would show as 1x. The
        ' label and fields above were already computed from the earlier value.
        If OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value > OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Maximum Or OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value < OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value = 10
        End If
        ' VER_COMPARE is declared at method scope, so the same version result also decides whether
        ' a recalculation happens, and only while the shaders tab is visible.
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If VER_COMPARE <= 0 Then
                CALCULATE_RENDERING()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Adds the reflection percentage to the motion blur base costs and writes the result to the
    ''' same SHADERS_MBRA_* fields as the blur amount trackbar. Whichever trackbar was scrolled last
    ''' therefore decides MBRA.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR_Scroll(Sender As Object) Handles OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Scroll
        OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.Text = OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value & "%"
        Dim VER_INSTALLED = New Version(BUILD)
        Dim ADD_FEATURE_VERSION = New Version(VERSIONS_CHART_OPTIONS_CANOPY_REFL)
        Dim VER_COMPARE = ADD_FEATURE_VERSION.CompareTo(VER_INSTALLED)
        If VER_COMPARE <= 0 Then
            ' A value of 0 leaves MBRA unchanged rather than zeroing it. A value of 30 with
            ' MBLR_CPU at 15 gives MBRA_CPU 45.
            If OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value > 0 Then
                SHADERS_MBRA_CPU = SHADERS_MBLR_CPU + OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value
                SHADERS_MBRA_RAM = SHADERS_MBLR_RAM + OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value
                SHADERS_MBRA_HDD = SHADERS_MBLR_HDD + OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value
                SHADERS_MBRA_GPU = SHADERS_MBLR_GPU + OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value
                SHADERS_MBRA_GPU_MEM = SHADERS_MBLR_GPU_MEM + OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value
                SHADERS_MBRA_SHADER = SHADERS_MBLR_SHADER + OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value
                SHADERS_MBRA_RENDER = SHADERS_MBLR_RENDER + OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value
            End If
        End If
        ' Unlike the blur trackbar, an out-of-range value is reset to Maximum here.
        If OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value > OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Maximum Or OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value < OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Value = OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Maximum
        End If
        ' Recalculation requires both a visible shaders tab and a build that supports canopy
        ' reflection.
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If VER_COMPARE <= 0 Then
                CALCULATE_RENDERING()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the VIRHMD_PDNS_* costs from the pixel density trackbar when VR is switched on, and
    ''' zeroes them all when it is switched off. Nothing happens while the VR tab is hidden.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_VR.Visible = True Then

            If OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = True Then
                ' CPU and HDD are fixed. The other costs scale with pixel density: a trackbar
                ' value of 10 gives RAM 20, GPU 80, GPU memory 80, shader 30 and render 80.
                VIRHMD_PDNS_CPU = 99
                VIRHMD_PDNS_RAM = OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 2
                VIRHMD_PDNS_HDD = 35
                VIRHMD_PDNS_GPU = OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 8
                VIRHMD_PDNS_GPU_MEM = OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 8
                VIRHMD_PDNS_SHADER = OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 3
                VIRHMD_PDNS_RENDER = OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 8
            Else
                ' The off branch clears all seven fields, so CALCULATE_RENDERING sees no VR
                ' contribution.
                VIRHMD_PDNS_CPU = 0.0
                VIRHMD_PDNS_RAM = 0.0
                VIRHMD_PDNS_HDD = 0.0
                VIRHMD_PDNS_GPU = 0.0
                VIRHMD_PDNS_GPU_MEM = 0.0
                VIRHMD_PDNS_SHADER = 0.0
                VIRHMD_PDNS_RENDER = 0.0
            End If

            ' Only toggling the switch recalculates here, so the trackbar values are read at the
            ' moment of the toggle.
            CALCULATE_RENDERING()
        End If
    End Sub
End Class
