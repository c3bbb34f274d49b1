' Turns the preset editor's upscaling and post-effect controls into per-resource cost figures
' (CPU, RAM, HDD, GPU, GPU memory, shader, render) held in form-level fields, then has
' CALCULATE_RENDERING recompute from them. The trackbar handlers scale the costs from the slider
' value and format a value label. The switch handlers assign a fixed cost set or all zeros. The
' combo handlers assign a fixed cost set for each listed option. Every handler writes its fields
' before it calls CALCULATE_RENDERING, so the recalculation sees the new values.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Private Sub MetroSetTrackBar_UPSCALING_SCALE_Scroll(Sender As Object) Handles MetroSetTrackBar_USER_UPSCALING_SCALE.Scroll

        ' The default label is the slider value divided by 100, so 66 reads "0.66x" and 100 reads
        ' only "1x"; the checks below replace the text at the three marked stops.
        MetroSetLabel_UPSCALING_SCALE_VALUE.Text = (MetroSetTrackBar_USER_UPSCALING_SCALE.Value / 100) & "x"

        ' Each cost is a fixed ratio of the raw slider value. At 66 the quotients are CPU 6.6, RAM
        ' and HDD 1.32, GPU and render 52.8, and GPU memory 44; any conversion to the field's type
        ' happens on assignment.
        RENDER_UPSCALING_SCALE_CPU = MetroSetTrackBar_USER_UPSCALING_SCALE.Value / 10
        RENDER_UPSCALING_SCALE_RAM = MetroSetTrackBar_USER_UPSCALING_SCALE.Value / 50
        RENDER_UPSCALING_SCALE_HDD = MetroSetTrackBar_USER_UPSCALING_SCALE.Value / 50
        RENDER_UPSCALING_SCALE_GPU = MetroSetTrackBar_USER_UPSCALING_SCALE.Value / 1.25
        RENDER_UPSCALING_SCALE_GPU_MEM = MetroSetTrackBar_USER_UPSCALING_SCALE.Value / 1.5
        RENDER_UPSCALING_SCALE_RENDER = MetroSetTrackBar_USER_UPSCALING_SCALE.Value / 1.25
        ' This is the only cost that falls as the scale rises, because the scaled value is
        ' subtracted from 100: 50 gives 55, 66 gives 40.6 and 100 gives 10.
        RENDER_UPSCALING_SCALE_SHADER = 100 - MetroSetTrackBar_USER_UPSCALING_SCALE.Value * 0.9

        ' These checks run after the generic label is set, so at 50, 66 and 100 they overwrite it;
        ' any other value keeps the plain "Nx" text.
        If MetroSetTrackBar_USER_UPSCALING_SCALE.Value = 50 Then
            MetroSetLabel_UPSCALING_SCALE_VALUE.Text = "0.5x (MINIMUM)"
        End If

        If MetroSetTrackBar_USER_UPSCALING_SCALE.Value = 66 Then
            MetroSetLabel_UPSCALING_SCALE_VALUE.Text = "0.66x (DEFAULT)"
        End If

        If MetroSetTrackBar_USER_UPSCALING_SCALE.Value = 100 Then
            MetroSetLabel_UPSCALING_SCALE_VALUE.Text = "1.0x (MAXIMUM)"
        End If

        ' The cost fields above are updated on every scroll, but the recalculation runs only while
        ' the rendering tab is visible and BUILD is at least UPSCALING.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True AndAlso BUILD >= UPSCALING Then CALCULATE_RENDERING()

    End Sub

    Private Sub MetroSetTrackBar_UPSCALING_SHARPNESS_Scroll(Sender As Object) Handles MetroSetTrackBar_UPSCALING_SHARPNESS.Scroll

        ' This uses the same label scheme as the scale slider, so 0 first reads "0x" and 20 reads
        ' "0.2x" before the overrides below.
        MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Text = (MetroSetTrackBar_UPSCALING_SHARPNESS.Value / 100) & "x"

        ' All sharpness costs grow linearly from zero. At the marked default of 20 they give CPU
        ' 0.8, RAM and HDD 0.08, GPU and GPU memory 4, render about 6.67 and shader about 16.67;
        ' at 100, shader reaches about 83.3.
        RENDER_UPSCALING_SHARP_CPU = MetroSetTrackBar_UPSCALING_SHARPNESS.Value / 25
        RENDER_UPSCALING_SHARP_RAM = MetroSetTrackBar_UPSCALING_SHARPNESS.Value / 250
        RENDER_UPSCALING_SHARP_HDD = MetroSetTrackBar_UPSCALING_SHARPNESS.Value / 250
        RENDER_UPSCALING_SHARP_GPU = MetroSetTrackBar_UPSCALING_SHARPNESS.Value / 5
        RENDER_UPSCALING_SHARP_GPU_MEM = MetroSetTrackBar_UPSCALING_SHARPNESS.Value / 5
        RENDER_UPSCALING_SHARP_RENDER = MetroSetTrackBar_UPSCALING_SHARPNESS.Value / 3
        RENDER_UPSCALING_SHARP_SHADER = MetroSetTrackBar_UPSCALING_SHARPNESS.Value / 1.2

        If MetroSetTrackBar_UPSCALING_SHARPNESS.Value = 0 Then
            MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Text = "0.0x (MINIMUM)"
        End If

        If MetroSetTrackBar_UPSCALING_SHARPNESS.Value = 20 Then
            MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Text = "0.2x (DEFAULT)"
        End If

        If MetroSetTrackBar_UPSCALING_SHARPNESS.Value = 100 Then
            MetroSetLabel_UPSCALING_SHARPNESS_VALUE.Text = "1.0x (MAXIMUM)"
        End If

        ' This uses the same guard as the scale slider, so sharpness costs can change without a
        ' recalculation while the rendering tab is hidden.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True AndAlso BUILD >= UPSCALING Then CALCULATE_RENDERING()

    End Sub

    Private Sub MetroSetSwitch_SSAO(sender As Object) Handles MetroSetSwitch_USER_SSAO.SwitchedChanged

        ' Nothing happens while the shaders tab is hidden: no cost fields are written and no
        ' recalculation runs.
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            If MetroSetSwitch_USER_SSAO.Switched = True Then

                ' In a single-line statement run, each colon-separated assignment is one of the
                ' seven costs. This on-set (40/30/20/35/65/99/40) matches the one used by the
                ' SSLR, cockpit GI and raindrop switches.
                SHADERS_SSLR_CPU = 40 : SHADERS_SSLR_RAM = 30 : SHADERS_SSLR_HDD = 20 : SHADERS_SSLR_GPU = 35 : SHADERS_SSLR_GPU_MEM = 65 : SHADERS_SSLR_SHADER = 99 : SHADERS_SSLR_RENDER = 40

            Else

                ' Switching off zeroes all seven costs, which removes this effect's share from
                ' whatever CALCULATE_RENDERING totals.
                SHADERS_SSLR_CPU = 0 : SHADERS_SSLR_RAM = 0 : SHADERS_SSLR_HDD = 0 : SHADERS_SSLR_GPU = 0 : SHADERS_SSLR_GPU_MEM = 0 : SHADERS_SSLR_SHADER = 0 : SHADERS_SSLR_RENDER = 0

            End If

            ' This call runs after either branch, so switching on or off both trigger a
            ' recalculation.
            CALCULATE_RENDERING()

        End If

    End Sub

    Private Sub MetroSetSwitch_SSLR(sender As Object) Handles MetroSetSwitch_USER_SSLR.SwitchedChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            If MetroSetSwitch_USER_SSLR.Switched = True Then

                SHADERS_SSAO_CPU = 40 : SHADERS_SSAO_RAM = 30 : SHADERS_SSAO_HDD = 20 : SHADERS_SSAO_GPU = 35 : SHADERS_SSAO_GPU_MEM = 65 : SHADERS_SSAO_SHADER = 99 : SHADERS_SSAO_RENDER = 40

            Else

                SHADERS_SSAO_CPU = 0 : SHADERS_SSAO_RAM = 0 : SHADERS_SSAO_HDD = 0 : SHADERS_SSAO_GPU = 0 : SHADERS_SSAO_GPU_MEM = 0 : SHADERS_SSAO_SHADER = 0 : SHADERS_SSAO_RENDER = 0

            End If

            CALCULATE_RENDERING()

        End If

    End Sub

    Private Sub MetroSetSwitch_COCKPITGI(sender As Object) Handles MetroSetSwitch_USER_COCKPITGI.SwitchedChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            If MetroSetSwitch_USER_COCKPITGI.Switched = True Then

                SHADERS_CPGI_CPU = 40 : SHADERS_CPGI_RAM = 30 : SHADERS_CPGI_HDD = 20 : SHADERS_CPGI_GPU = 35 : SHADERS_CPGI_GPU_MEM = 65 : SHADERS_CPGI_SHADER = 99 : SHADERS_CPGI_RENDER = 40

            Else

                SHADERS_CPGI_CPU = 0 : SHADERS_CPGI_RAM = 0 : SHADERS_CPGI_HDD = 0 : SHADERS_CPGI_GPU = 0 : SHADERS_CPGI_GPU_MEM = 0 : SHADERS_CPGI_SHADER = 0 : SHADERS_CPGI_RENDER = 0

            End If

            CALCULATE_RENDERING()

        End If

    End Sub

    Private Sub MetroSetSwitch_RAINDROPS(sender As Object) Handles MetroSetSwitch_USER_RAINDROPS.SwitchedChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            If MetroSetSwitch_USER_RAINDROPS.Switched = True Then

                SHADERS_RAIN_CPU = 40 : SHADERS_RAIN_RAM = 30 : SHADERS_RAIN_HDD = 20 : SHADERS_RAIN_GPU = 35 : SHADERS_RAIN_GPU_MEM = 65 : SHADERS_RAIN_SHADER = 99 : SHADERS_RAIN_RENDER = 40

            Else

                SHADERS_RAIN_CPU = 0 : SHADERS_RAIN_RAM = 0 : SHADERS_RAIN_HDD = 0 : SHADERS_RAIN_GPU = 0 : SHADERS_RAIN_GPU_MEM = 0 : SHADERS_RAIN_SHADER = 0 : SHADERS_RAIN_RENDER = 0

            End If

            CALCULATE_RENDERING()

        End If

    End Sub

    Private Sub MetroSetSwitch_SECONDSHADOW(sender As Object) Handles MetroSetSwitch_USER_SECONDSHADOW.SwitchedChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            If MetroSetSwitch_USER_SECONDSHADOW.Switched = True Then

                ' This on-set differs from the other switches: GPU is 85 and shader is 50 instead
                ' of 35 and 99.
                SHADERS_2SHD_CPU = 40 : SHADERS_2SHD_RAM = 30 : SHADERS_2SHD_HDD = 20 : SHADERS_2SHD_GPU = 85 : SHADERS_2SHD_GPU_MEM = 65 : SHADERS_2SHD_SHADER = 50 : SHADERS_2SHD_RENDER = 40

            Else

                SHADERS_2SHD_CPU = 0 : SHADERS_2SHD_RAM = 0 : SHADERS_2SHD_HDD = 0 : SHADERS_2SHD_GPU = 0 : SHADERS_2SHD_GPU_MEM = 0 : SHADERS_2SHD_SHADER = 0 : SHADERS_2SHD_RENDER = 0

            End If

            CALCULATE_RENDERING()

        End If

    End Sub

    Private Sub MetroSetSwitch_BLURSECONDSHADOW(sender As Object) Handles MetroSetSwitch_BLUR_FLAT_SHADOWS.SwitchedChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            If MetroSetSwitch_BLUR_FLAT_SHADOWS.Switched = True Then

                ' This blur on-set uses GPU 45 and GPU memory 55, which are lower than the other
                ' switches' 35/65 split for GPU memory and higher for GPU.
                SHADERS_SHBR_CPU = 40 : SHADERS_SHBR_RAM = 30 : SHADERS_SHBR_HDD = 20 : SHADERS_SHBR_GPU = 45 : SHADERS_SHBR_GPU_MEM = 55 : SHADERS_SHBR_SHADER = 99 : SHADERS_SHBR_RENDER = 40

            Else

                SHADERS_SHBR_CPU = 0 : SHADERS_SHBR_RAM = 0 : SHADERS_SHBR_HDD = 0 : SHADERS_SHBR_GPU = 0 : SHADERS_SHBR_GPU_MEM = 0 : SHADERS_SHBR_SHADER = 0 : SHADERS_SHBR_RENDER = 0

            End If

            CALCULATE_RENDERING()

        End If

    End Sub

    Private Sub MetroSetComboBox_USER_HEATBLUR_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_HEATBLUR.SelectedValueChanged

        ' The selected item is compared as a string against each option.
        If TAB_CONTROL_OPTIONS_SHADERS.Visible Then

            ' In a single-line If, every statement after Then is joined by colons and belongs to
            ' the condition, so all seven assignments happen only for that option. The checks are
            ' independent Ifs, not ElseIf, and at most one can match. An unlisted item leaves the
            ' previous costs in place, yet CALCULATE_RENDERING still runs.
            If MetroSetComboBox_USER_HEATBLUR.SelectedItem = "DISABLED" Then SHADERS_HBLR_CPU = 0 : SHADERS_HBLR_RAM = 0 : SHADERS_HBLR_HDD = 0 : SHADERS_HBLR_GPU = 0 : SHADERS_HBLR_GPU_MEM = 0 : SHADERS_HBLR_SHADER = 0 : SHADERS_HBLR_RENDER = 0
            ' The HIGH option raises the shader cost from 50 to 99, which is its largest step over
            ' LOW.
            If MetroSetComboBox_USER_HEATBLUR.SelectedItem = "LOW" Then SHADERS_HBLR_CPU = 25 : SHADERS_HBLR_RAM = 25 : SHADERS_HBLR_HDD = 25 : SHADERS_HBLR_GPU = 50 : SHADERS_HBLR_GPU_MEM = 50 : SHADERS_HBLR_SHADER = 50 : SHADERS_HBLR_RENDER = 35
            If MetroSetComboBox_USER_HEATBLUR.SelectedItem = "HIGH" Then SHADERS_HBLR_CPU = 30 : SHADERS_HBLR_RAM = 30 : SHADERS_HBLR_HDD = 25 : SHADERS_HBLR_GPU = 60 : SHADERS_HBLR_GPU_MEM = 60 : SHADERS_HBLR_SHADER = 99 : SHADERS_HBLR_RENDER = 45

            CALCULATE_RENDERING()

        End If

    End Sub

    Private Sub MetroSetComboBox_USER_LENSEFFECT_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_LENSEFFECT.SelectedValueChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible Then

            If MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DISABLED" Then SHADERS_LEFF_CPU = 0 : SHADERS_LEFF_RAM = 0 : SHADERS_LEFF_HDD = 0 : SHADERS_LEFF_GPU = 0 : SHADERS_LEFF_GPU_MEM = 0 : SHADERS_LEFF_SHADER = 0 : SHADERS_LEFF_RENDER = 0
            ' The DIRT and FLARE options assign identical costs, so switching between them does
            ' not change the recalculated result.
            If MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DIRT" Then SHADERS_LEFF_CPU = 20 : SHADERS_LEFF_RAM = 15 : SHADERS_LEFF_HDD = 15 : SHADERS_LEFF_GPU = 25 : SHADERS_LEFF_GPU_MEM = 40 : SHADERS_LEFF_SHADER = 50 : SHADERS_LEFF_RENDER = 25
            If MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "FLARE" Then SHADERS_LEFF_CPU = 20 : SHADERS_LEFF_RAM = 15 : SHADERS_LEFF_HDD = 15 : SHADERS_LEFF_GPU = 25 : SHADERS_LEFF_GPU_MEM = 40 : SHADERS_LEFF_SHADER = 50 : SHADERS_LEFF_RENDER = 25
            ' The combined option costs more than either single lens effect: RAM and HDD rise to
            ' 20, GPU memory to 50, shader to 65 and render to 30.
            If MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DIRT+FLARE" Then SHADERS_LEFF_CPU = 20 : SHADERS_LEFF_RAM = 20 : SHADERS_LEFF_HDD = 20 : SHADERS_LEFF_GPU = 25 : SHADERS_LEFF_GPU_MEM = 50 : SHADERS_LEFF_SHADER = 65 : SHADERS_LEFF_RENDER = 30

            CALCULATE_RENDERING()

        End If

    End Sub

    Private Sub MetroSetComboBox_USER_DOF_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_DOF.SelectedValueChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible Then

            If MetroSetComboBox_USER_DOF.SelectedItem = "DISABLED" Then SHADERS_DOFQ_CPU = 0 : SHADERS_DOFQ_RAM = 0 : SHADERS_DOFQ_HDD = 0 : SHADERS_DOFQ_GPU = 0 : SHADERS_DOFQ_GPU_MEM = 0 : SHADERS_DOFQ_SHADER = 0 : SHADERS_DOFQ_RENDER = 0
            If MetroSetComboBox_USER_DOF.SelectedItem = "SIMPLE" Then SHADERS_DOFQ_CPU = 25 : SHADERS_DOFQ_RAM = 25 : SHADERS_DOFQ_HDD = 25 : SHADERS_DOFQ_GPU = 50 : SHADERS_DOFQ_GPU_MEM = 50 : SHADERS_DOFQ_SHADER = 50 : SHADERS_DOFQ_RENDER = 35
            ' The BOKEH option matches the HIGH heat-blur costs except for render, which stays at
            ' 35 as in SIMPLE.
            If MetroSetComboBox_USER_DOF.SelectedItem = "BOKEH" Then SHADERS_DOFQ_CPU = 30 : SHADERS_DOFQ_RAM = 30 : SHADERS_DOFQ_HDD = 25 : SHADERS_DOFQ_GPU = 60 : SHADERS_DOFQ_GPU_MEM = 60 : SHADERS_DOFQ_SHADER = 99 : SHADERS_DOFQ_RENDER = 35

            CALCULATE_RENDERING()

        End If

    End Sub

End Class
