' Keeps the per-setting resource load figures that CALCULATE_RENDERING works from in step with the
' rendering and shader controls of the options editor. Each handler reacts to one control and
' writes a fixed or scaled set of seven figures (CPU, RAM, HDD, GPU, GPU memory, shader, render)
' into form-level fields shared across the partial class. It then calls CALCULATE_RENDERING so the
' totals reflect the new choice. Figures are written only while the owning tab page is visible, so
' changes made while it is hidden leave the fields untouched. The sharpness handler also gates
' recalculation on a version comparison.
Imports DCS_Updater_GUI_Utility.CustomModules
Imports MetroSet_UI.Enums
Imports System.ComponentModel
Imports System.IO.Compression

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "OPTIONS EDITOR RENDERING TAB"
    ''' <summary>
    ''' Turns the sharpness trackbar position into a display label and seven load figures, all
    ''' derived linearly from the raw integer Value.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR_Scroll(Sender As Object) Handles OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Scroll
        ' Value is read as hundredths, so 45 shows "0.45x"; the three fixed positions below
        ' overwrite this text with a labelled form.
        OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Text = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value / 100 & "x"
        ' Each figure is Value divided by its own constant. For Value 75 the quotients are CPU 3,
        ' RAM and HDD 0.3, GPU and GPU memory 15, render 25 and shader 62.5, before conversion to
        ' the fields' types.
        RENDER_UPSCALING_SHARP_CPU = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value / 25
        RENDER_UPSCALING_SHARP_RAM = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value / 250
        RENDER_UPSCALING_SHARP_HDD = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value / 250
        RENDER_UPSCALING_SHARP_GPU = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value / 5
        RENDER_UPSCALING_SHARP_GPU_MEM = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value / 5
        RENDER_UPSCALING_SHARP_RENDER = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value / 3
        RENDER_UPSCALING_SHARP_SHADER = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value / 1.2

        ' These three checks run after the generic text, so they win at 0, 20 and 100. Any other
        ' position keeps the plain "n.nnx" text.
        If OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Text = "0.0x (MINIMUM)"
        End If

        If OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value = 20 Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Text = "0.2x (DEFAULT)"
        End If

        If OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Text = "1.0x (MAXIMUM)"
        End If

        ' The range reset runs after the label and figures were computed from the out-of-range
        ' value, so those stay as computed until the next scroll event recomputes them.
        If OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value > OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Maximum Or OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value < OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Minimum Then Me.OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value = 20

        ' Recalculation happens only while the rendering tab is shown. Off-tab changes still
        ' update the fields and are picked up by the next recalculation.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            ' System.Version parsing throws on a string that is not a dotted version, so BUILD and
            ' VERSIONS_CHART_OPTIONS_UPSCALING must both be in that form.
            Dim BaseVersion As Version = New Version(BUILD)
            Dim Comparevar As Version = New Version(VERSIONS_CHART_OPTIONS_UPSCALING)

            ' CompareTo returns zero or less when the chart version is not newer than the build.
            ' For example, "2.7.0" against a build of "2.8.1" gives -1, so the totals are
            ' recalculated. Note that "2.7" sorts below "2.7.0" because a missing component counts
            ' as lower.
            If Comparevar.CompareTo(BaseVersion) <= 0 Then
                CALCULATE_RENDERING()
            End If
        End If

    End Sub
#End Region

#Region "OPTIONS EDITOR SHADERS TAB"
    ''' <summary>
    ''' Switch handlers in this region follow one pattern: when on, they load a fixed set of
    ''' figures; when off, they zero all seven. This one, and the SSLR, SSS, cockpit GI and
    ''' raindrops handlers below, use identical figures (GPU 35, GPU memory 65, shader 99).
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = True Then
                SHADERS_SSLR_CPU = 40
                SHADERS_SSLR_RAM = 30
                SHADERS_SSLR_HDD = 20
                SHADERS_SSLR_GPU = 35
                SHADERS_SSLR_GPU_MEM = 65
                SHADERS_SSLR_SHADER = 99
                SHADERS_SSLR_RENDER = 40
            Else
                SHADERS_SSLR_CPU = 0
                SHADERS_SSLR_RAM = 0
                SHADERS_SSLR_HDD = 0
                SHADERS_SSLR_GPU = 0
                SHADERS_SSLR_GPU_MEM = 0
                SHADERS_SSLR_SHADER = 0
                SHADERS_SSLR_RENDER = 0
            End If

            ' Called in both branches, so switching off also lowers the totals straight away.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Same on/off pattern and the same figures as the handler above.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = True Then
                SHADERS_SSAO_CPU = 40
                SHADERS_SSAO_RAM = 30
                SHADERS_SSAO_HDD = 20
                SHADERS_SSAO_GPU = 35
                SHADERS_SSAO_GPU_MEM = 65
                SHADERS_SSAO_SHADER = 99
                SHADERS_SSAO_RENDER = 40
            Else
                SHADERS_SSAO_CPU = 0
                SHADERS_SSAO_RAM = 0
                SHADERS_SSAO_HDD = 0
                SHADERS_SSAO_GPU = 0
                SHADERS_SSAO_GPU_MEM = 0
                SHADERS_SSAO_SHADER = 0
                SHADERS_SSAO_RENDER = 0
            End If

            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Same on/off pattern and figures, applied to the SHADERS_SSS_ set.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Switched = True Then
                SHADERS_SSS_CPU = 40
                SHADERS_SSS_RAM = 30
                SHADERS_SSS_HDD = 20
                SHADERS_SSS_GPU = 35
                SHADERS_SSS_GPU_MEM = 65
                SHADERS_SSS_SHADER = 99
                SHADERS_SSS_RENDER = 40
            Else
                SHADERS_SSS_CPU = 0
                SHADERS_SSS_RAM = 0
                SHADERS_SSS_HDD = 0
                SHADERS_SSS_GPU = 0
                SHADERS_SSS_GPU_MEM = 0
                SHADERS_SSS_SHADER = 0
                SHADERS_SSS_RENDER = 0
            End If

            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Same on/off pattern and figures, applied to the SHADERS_CPGI_ set.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = True Then
                SHADERS_CPGI_CPU = 40
                SHADERS_CPGI_RAM = 30
                SHADERS_CPGI_HDD = 20
                SHADERS_CPGI_GPU = 35
                SHADERS_CPGI_GPU_MEM = 65
                SHADERS_CPGI_SHADER = 99
                SHADERS_CPGI_RENDER = 40
            Else
                SHADERS_CPGI_CPU = 0
                SHADERS_CPGI_RAM = 0
                SHADERS_CPGI_HDD = 0
                SHADERS_CPGI_GPU = 0
                SHADERS_CPGI_GPU_MEM = 0
                SHADERS_CPGI_SHADER = 0
                SHADERS_CPGI_RENDER = 0
            End If

            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Same on/off pattern and figures, applied to the SHADERS_RAIN_ set.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = True Then
                SHADERS_RAIN_CPU = 40
                SHADERS_RAIN_RAM = 30
                SHADERS_RAIN_HDD = 20
                SHADERS_RAIN_GPU = 35
                SHADERS_RAIN_GPU_MEM = 65
                SHADERS_RAIN_SHADER = 99
                SHADERS_RAIN_RENDER = 40
            Else
                SHADERS_RAIN_CPU = 0
                SHADERS_RAIN_RAM = 0
                SHADERS_RAIN_HDD = 0
                SHADERS_RAIN_GPU = 0
                SHADERS_RAIN_GPU_MEM = 0
                SHADERS_RAIN_SHADER = 0
                SHADERS_RAIN_RENDER = 0
            End If

            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the switches above, this one weights GPU at 85 and shader at 50. When on, GPU load
    ''' dominates over shader load.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True Then
                SHADERS_2SHD_CPU = 40
                SHADERS_2SHD_RAM = 30
                SHADERS_2SHD_HDD = 20
                SHADERS_2SHD_GPU = 85
                SHADERS_2SHD_GPU_MEM = 65
                SHADERS_2SHD_SHADER = 50
                SHADERS_2SHD_RENDER = 40
            Else
                SHADERS_2SHD_CPU = 0
                SHADERS_2SHD_RAM = 0
                SHADERS_2SHD_HDD = 0
                SHADERS_2SHD_GPU = 0
                SHADERS_2SHD_GPU_MEM = 0
                SHADERS_2SHD_SHADER = 0
                SHADERS_2SHD_RENDER = 0
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' When on, GPU is 45 and GPU memory 55, with shader at 99; off zeroes all seven figures as
    ''' usual.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = True Then
                SHADERS_SHBR_CPU = 40
                SHADERS_SHBR_RAM = 30
                SHADERS_SHBR_HDD = 20
                SHADERS_SHBR_GPU = 45
                SHADERS_SHBR_GPU_MEM = 55
                SHADERS_SHBR_SHADER = 99
                SHADERS_SHBR_RENDER = 40
            Else
                SHADERS_SHBR_CPU = 0
                SHADERS_SHBR_RAM = 0
                SHADERS_SHBR_HDD = 0
                SHADERS_SHBR_GPU = 0
                SHADERS_SHBR_GPU_MEM = 0
                SHADERS_SHBR_SHADER = 0
                SHADERS_SHBR_RENDER = 0
            End If

            CALCULATE_RENDERING()
        End If
    End Sub


    ''' <summary>
    ''' Combo handlers map each known item text to a tier of figures. The tests are separate Ifs
    ''' rather than ElseIf, which is harmless because the texts are distinct, so at most one branch
    ''' matches.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            ' SelectedItem is an Object compared with a String. If nothing is selected or the text
            ' matches no branch, the previous figures are kept, yet CALCULATE_RENDERING still
            ' runs.
            If OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "DISABLED" Then
                SHADERS_HBLR_CPU = 0
                SHADERS_HBLR_RAM = 0
                SHADERS_HBLR_HDD = 0
                SHADERS_HBLR_GPU = 0
                SHADERS_HBLR_GPU_MEM = 0
                SHADERS_HBLR_SHADER = 0
                SHADERS_HBLR_RENDER = 0
            End If
            If OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "LOW" Then
                SHADERS_HBLR_CPU = 25
                SHADERS_HBLR_RAM = 25
                SHADERS_HBLR_HDD = 25
                SHADERS_HBLR_GPU = 50
                SHADERS_HBLR_GPU_MEM = 50
                SHADERS_HBLR_SHADER = 50
                SHADERS_HBLR_RENDER = 35
            End If
            ' HIGH raises every figure except HDD over LOW, with the largest step in shader load
            ' (50 to 99).
            If OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "HIGH" Then
                SHADERS_HBLR_CPU = 30
                SHADERS_HBLR_RAM = 30
                SHADERS_HBLR_HDD = 25
                SHADERS_HBLR_GPU = 60
                SHADERS_HBLR_GPU_MEM = 60
                SHADERS_HBLR_SHADER = 99
                SHADERS_HBLR_RENDER = 45
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Four tiers: DISABLED zeroes the set, and the three effect choices load figures from the
    ''' branches below.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DISABLED" Then
                SHADERS_LEFF_CPU = 0
                SHADERS_LEFF_RAM = 0
                SHADERS_LEFF_HDD = 0
                SHADERS_LEFF_GPU = 0
                SHADERS_LEFF_GPU_MEM = 0
                SHADERS_LEFF_SHADER = 0
                SHADERS_LEFF_RENDER = 0
            End If
            If OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT" Then
                SHADERS_LEFF_CPU = 20
                SHADERS_LEFF_RAM = 15
                SHADERS_LEFF_HDD = 15
                SHADERS_LEFF_GPU = 25
                SHADERS_LEFF_GPU_MEM = 40
                SHADERS_LEFF_SHADER = 50
                SHADERS_LEFF_RENDER = 25
            End If
            ' FLARE loads exactly the same figures as DIRT, so switching between those two leaves
            ' the totals unchanged.
            If OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "FLARE" Then
                SHADERS_LEFF_CPU = 20
                SHADERS_LEFF_RAM = 15
                SHADERS_LEFF_HDD = 15
                SHADERS_LEFF_GPU = 25
                SHADERS_LEFF_GPU_MEM = 40
                SHADERS_LEFF_SHADER = 50
                SHADERS_LEFF_RENDER = 25
            End If
            ' The combined choice is the heaviest tier, with RAM, HDD, GPU memory, shader and
            ' render above the single-effect tiers; CPU and GPU stay at 20 and 25.
            If OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT+FLARE" Then
                SHADERS_LEFF_CPU = 20
                SHADERS_LEFF_RAM = 20
                SHADERS_LEFF_HDD = 20
                SHADERS_LEFF_GPU = 25
                SHADERS_LEFF_GPU_MEM = 50
                SHADERS_LEFF_SHADER = 65
                SHADERS_LEFF_RENDER = 30
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Three tiers, matched on the item text in the same way as the heat blur handler.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "DISABLED" Then
                SHADERS_DOFQ_CPU = 0
                SHADERS_DOFQ_RAM = 0
                SHADERS_DOFQ_HDD = 0
                SHADERS_DOFQ_GPU = 0
                SHADERS_DOFQ_GPU_MEM = 0
                SHADERS_DOFQ_SHADER = 0
                SHADERS_DOFQ_RENDER = 0
            End If
            If OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "SIMPLE" Then
                SHADERS_DOFQ_CPU = 25
                SHADERS_DOFQ_RAM = 25
                SHADERS_DOFQ_HDD = 25
                SHADERS_DOFQ_GPU = 50
                SHADERS_DOFQ_GPU_MEM = 50
                SHADERS_DOFQ_SHADER = 50
                SHADERS_DOFQ_RENDER = 35
            End If
            ' BOKEH keeps render at 35, the same as SIMPLE, while raising shader from 50 to 99 and
            ' GPU and GPU memory from 50 to 60.
            If OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "BOKEH" Then
                SHADERS_DOFQ_CPU = 30
                SHADERS_DOFQ_RAM = 30
                SHADERS_DOFQ_HDD = 25
                SHADERS_DOFQ_GPU = 60
                SHADERS_DOFQ_GPU_MEM = 60
                SHADERS_DOFQ_SHADER = 99
                SHADERS_DOFQ_RENDER = 35
            End If
            ' Runs after whichever branch matched. With no match it recalculates using the figures
            ' left from the last valid selection.
            CALCULATE_RENDERING()
        End If
    End Sub

#End Region


End Class
