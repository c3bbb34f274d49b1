' Event handlers for the VR tab and the terrain texture and visibility range controls of the
' options editor. Slider handlers show the slider's value in a label, with special text at the
' minimum, default and maximum positions, and put an out-of-range value back to its default. The
' pixel density, bloom, mask and terrain handlers then write cost values for CPU, RAM, HDD, GPU,
' GPU memory, shader and render into form-level fields and call CALCULATE_RENDERING to update the
' totals. The VR handlers do this only while the VR tab is visible, and the terrain handlers only
' while the preset editor is visible. When the VR master switch is off, the VR feature's costs are
' set to zero. The IPD and hand-controller offset sliders change only their labels.
Imports DCS_Updater_GUI_Utility.FORM_INSTALL_SELECTOR
Imports MetroSet_UI.Extensions
Imports MetroSet_UI.Native
Imports Newtonsoft.Json
Imports System.Net.Mail
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The slider holds pixel density in tenths, so the label shows Value * 10 percent; for
    ''' example, 13 gives "130 %". Positions 5, 10 and 25 get the MINIMUM, DEFAULT and MAXIMUM text
    ''' instead. A value outside Minimum..Maximum is set back to 10.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR_Scroll(Sender As Object) Handles OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Scroll
        OPTIONS_EDITOR_VIEWS_VR_PXLDEN_VALUE.Text = OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 10 & " %"
        If OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value = 5 Then OPTIONS_EDITOR_VIEWS_VR_PXLDEN_VALUE.Text = "50 % (MINIMUM)"
        If OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value = 10 Then OPTIONS_EDITOR_VIEWS_VR_PXLDEN_VALUE.Text = "100 % (DEFAULT)"
        If OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value = 25 Then OPTIONS_EDITOR_VIEWS_VR_PXLDEN_VALUE.Text = "250 % (MAXIMUM)"
        If OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value > OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Maximum Or OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value < OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Minimum Then OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value = 10
        ' Costs change only while the VR tab is shown; at other times the fields keep whatever
        ' values they last had.
        If TAB_CONTROL_OPTIONS_VR.Visible = True Then
            If OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = True Then
                VIRHMD_PDNS_CPU = 99
                ' RAM, GPU, GPU memory, shader and render costs grow with the slider, while CPU
                ' stays at 99 and HDD at 35. For example, Value 15 gives RAM 30, GPU 120, GPU
                ' memory 120, shader 45 and render 120, and the default of 10 gives 20, 80, 80, 30
                ' and 80.
                VIRHMD_PDNS_RAM = (OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 2)
                VIRHMD_PDNS_HDD = 35
                VIRHMD_PDNS_GPU = (OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 8)
                VIRHMD_PDNS_GPU_MEM = (OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 8)
                VIRHMD_PDNS_SHADER = (OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 3)
                VIRHMD_PDNS_RENDER = (OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value * 8)
            Else
                ' With VR switched off, pixel density adds nothing to the totals, whatever the
                ' slider shows.
                VIRHMD_PDNS_CPU = 0
                VIRHMD_PDNS_RAM = 0
                VIRHMD_PDNS_HDD = 0
                VIRHMD_PDNS_GPU = 0
                VIRHMD_PDNS_GPU_MEM = 0
                VIRHMD_PDNS_SHADER = 0
                VIRHMD_PDNS_RENDER = 0
            End If
            ' Called after all seven fields are set, so the recalculation reads a full set of
            ' values for this feature.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Bloom costs are fixed: CPU 45, RAM 15, HDD 15, GPU 60, GPU memory 40, shader 75 and render
    ''' 50. They apply only when both the VR master switch and the bloom switch are on; if either is
    ''' off, both branches below write zeros.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_VR.Visible = True Then
            If OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = True Then
                If OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Switched = True Then
                    VIRHMD_VBLM_CPU = 45
                    VIRHMD_VBLM_RAM = 15
                    VIRHMD_VBLM_HDD = 15
                    VIRHMD_VBLM_GPU = 60
                    VIRHMD_VBLM_GPU_MEM = 40
                    VIRHMD_VBLM_SHADER = 75
                    VIRHMD_VBLM_RENDER = 50
                Else
                    VIRHMD_VBLM_CPU = 0
                    VIRHMD_VBLM_RAM = 0
                    VIRHMD_VBLM_HDD = 0
                    VIRHMD_VBLM_GPU = 0
                    VIRHMD_VBLM_GPU_MEM = 0
                    VIRHMD_VBLM_SHADER = 0
                    VIRHMD_VBLM_RENDER = 0
                End If
            Else
                VIRHMD_VBLM_CPU = 0
                VIRHMD_VBLM_RAM = 0
                VIRHMD_VBLM_HDD = 0
                VIRHMD_VBLM_GPU = 0
                VIRHMD_VBLM_GPU_MEM = 0
                VIRHMD_VBLM_SHADER = 0
                VIRHMD_VBLM_RENDER = 0
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' CPU, RAM, HDD and GPU costs are a fixed 10 each. GPU memory, shader and render costs are the
    ''' mask size slider minus 100, so they are negative below size 100: the default 35 gives -65,
    ''' and 100 gives 0. A larger mask therefore gives a higher value than a smaller one.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.SwitchedChanged
        If TAB_CONTROL_OPTIONS_VR.Visible = True Then
            If OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = True Then
                If OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched = True Then
                    VIRHMD_MASK_CPU = 10
                    VIRHMD_MASK_RAM = 10
                    VIRHMD_MASK_HDD = 10
                    VIRHMD_MASK_GPU = 10
                    VIRHMD_MASK_GPU_MEM = OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value - 100
                    VIRHMD_MASK_SHADER = OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value - 100
                    VIRHMD_MASK_RENDER = OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value - 100
                Else
                    VIRHMD_MASK_CPU = 0
                    VIRHMD_MASK_RAM = 0
                    VIRHMD_MASK_HDD = 0
                    VIRHMD_MASK_GPU = 0
                    VIRHMD_MASK_GPU_MEM = 0
                    VIRHMD_MASK_SHADER = 0
                    VIRHMD_MASK_RENDER = 0
                End If
            Else
                VIRHMD_MASK_CPU = 0
                VIRHMD_MASK_RAM = 0
                VIRHMD_MASK_HDD = 0
                VIRHMD_MASK_GPU = 0
                VIRHMD_MASK_GPU_MEM = 0
                VIRHMD_MASK_SHADER = 0
                VIRHMD_MASK_RENDER = 0
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' The slider value is the mask size in percent. Positions 10, 35 and 100 get their special
    ''' text, and a value outside the range is set back to 35. The cost block below matches the one
    ''' in the mask switch handler, so the costs follow both the switch and the slider.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Scroll
        OPTIONS_EDITOR_VIEWS_VR_MSKSIZE_VALUE.Text = OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value & " %"
        If OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value = 10 Then OPTIONS_EDITOR_VIEWS_VR_MSKSIZE_VALUE.Text = "10 % (MIMIMUM)"
        If OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value = 35 Then OPTIONS_EDITOR_VIEWS_VR_MSKSIZE_VALUE.Text = "35 % (DEFAULT)"
        If OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value = 100 Then OPTIONS_EDITOR_VIEWS_VR_MSKSIZE_VALUE.Text = "100 % (MAXIMUM)"
        If OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value > OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Maximum Or OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value < OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Minimum Then OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value = 35
        ' The same visibility and switch checks as the mask switch handler. With the master or
        ' mask switch off, the mask adds nothing whatever its size.
        If TAB_CONTROL_OPTIONS_VR.Visible = True Then
            If OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = True Then
                If OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched = True Then
                    VIRHMD_MASK_CPU = 10
                    VIRHMD_MASK_RAM = 10
                    VIRHMD_MASK_HDD = 10
                    VIRHMD_MASK_GPU = 10
                    VIRHMD_MASK_GPU_MEM = OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value - 100
                    VIRHMD_MASK_SHADER = OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value - 100
                    VIRHMD_MASK_RENDER = OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value - 100
                Else
                    VIRHMD_MASK_CPU = 0
                    VIRHMD_MASK_RAM = 0
                    VIRHMD_MASK_HDD = 0
                    VIRHMD_MASK_GPU = 0
                    VIRHMD_MASK_GPU_MEM = 0
                    VIRHMD_MASK_SHADER = 0
                    VIRHMD_MASK_RENDER = 0
                End If
            Else
                VIRHMD_MASK_CPU = 0
                VIRHMD_MASK_RAM = 0
                VIRHMD_MASK_HDD = 0
                VIRHMD_MASK_GPU = 0
                VIRHMD_MASK_GPU_MEM = 0
                VIRHMD_MASK_SHADER = 0
                VIRHMD_MASK_RENDER = 0
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' The slider holds IPD in tenths of a millimetre, so dividing by 10 gives the label; for
    ''' example, 642 shows "64.2mm". Positions 550, 635 and 750 get their special text, and an
    ''' out-of-range value goes back to 635. No cost fields change here.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR_Scroll(Sender As Object) Handles OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Scroll
        OPTIONS_EDITOR_VIEWS_VR_IPDDIS_VALUE.Text = OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value / 10 & "mm"
        If OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value = 550 Then OPTIONS_EDITOR_VIEWS_VR_IPDDIS_VALUE.Text = "55.0mm (MINIMUM)"
        If OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value = 635 Then OPTIONS_EDITOR_VIEWS_VR_IPDDIS_VALUE.Text = "63.5mm (DEFAULT)"
        If OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value = 750 Then OPTIONS_EDITOR_VIEWS_VR_IPDDIS_VALUE.Text = "75.0mm (MAXIMUM)"
        If OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value > OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Maximum Or OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value < OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Minimum Then OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value = 635 : Exit Sub
    End Sub

    ''' <summary>
    ''' The slider runs 0 to 20 with 10 as the centre, and subtracting 10 gives an offset of -10 to
    ''' +10 cm. For example, 3 shows "-7 cm" and 14 shows "4 cm". An out-of-range value is reset to
    ''' 10, meaning 0 cm.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Scroll
        OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Text = OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value - 10 & " cm"
        If OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value = 10 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Text = "0 cm (DEFAULT)"
        If OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value = 0 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Text = "-10 cm (MINIMUM)"
        If OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value = 20 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Text = "10 cm (MAXIMUM)"
        If OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value > OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Maximum Or OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value < OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Minimum Then OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value = 10 : Exit Sub
    End Sub

    ''' <summary>
    ''' Same mapping as the X offset: subtracting 10 gives the offset in cm, with 0, 10 and 20
    ''' labelled as minimum, default and maximum.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Scroll
        OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Text = OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value - 10 & " cm"
        If OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value = 10 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Text = "0 cm (DEFAULT)"
        If OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value = 0 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Text = "-10 cm (MINIMUM)"
        If OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value = 20 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Text = "10 cm (MAXIMUM)"
        If OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value > OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Maximum Or OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value < OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Minimum Then OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value = 10 : Exit Sub
    End Sub

    ''' <summary>
    ''' Same mapping as the X and Y offsets, for the Z axis; an out-of-range value goes back to 10.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR_Scroll(sender As Object) Handles OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Scroll
        OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Text = OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value - 10 & " cm"
        If OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value = 10 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Text = "0 cm (DEFAULT)"
        If OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value = 0 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Text = "-10 cm (MINIMUM)"
        If OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value = 20 Then OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Text = "10 cm (MAXIMUM)"
        If OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value > OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Maximum Or OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value < OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Minimum Then OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value = 10 : Exit Sub
    End Sub

    ''' <summary>
    ''' This handler is gated on the preset editor being visible, not the VR tab. It sets costs only
    ''' for "LOW" and "HIGH". Any other selection leaves the previous terrain texture values in
    ''' place but still triggers a recalculation.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            If OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "LOW" Then
                TERRAN_TRNT_CPU = 25
                TERRAN_TRNT_RAM = 40
                TERRAN_TRNT_HDD = 50
                TERRAN_TRNT_GPU = 40
                TERRAN_TRNT_GPU_MEM = 50
                TERRAN_TRNT_SHADER = 40
                TERRAN_TRNT_RENDER = 40
            End If
            ' HIGH roughly doubles the RAM and GPU memory costs of LOW (80 against 40, 99 against
            ' 50). Render rises from 40 to 90.
            If OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "HIGH" Then
                TERRAN_TRNT_CPU = 30
                TERRAN_TRNT_RAM = 80
                TERRAN_TRNT_HDD = 80
                TERRAN_TRNT_GPU = 60
                TERRAN_TRNT_GPU_MEM = 99
                TERRAN_TRNT_SHADER = 50
                TERRAN_TRNT_RENDER = 90
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' There are five visibility range levels, each raising the costs step by step. An item
    ''' matching none of the five strings leaves the fields unchanged, and CALCULATE_RENDERING still
    ''' runs.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedValueChanged
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            If OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "LOW" Then
                TERRAN_VSBR_CPU = 15
                TERRAN_VSBR_RAM = 15
                TERRAN_VSBR_HDD = 10
                TERRAN_VSBR_GPU = 20
                TERRAN_VSBR_GPU_MEM = 20
                TERRAN_VSBR_SHADER = 20
                TERRAN_VSBR_RENDER = 20
            End If
            ' From LOW to ULTRA, each step adds 15 to CPU and RAM and 20 to GPU, GPU memory,
            ' shader and render. HDD goes 10, 20, 40 and then 60.
            If OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "MEDIUM" Then
                TERRAN_VSBR_CPU = 30
                TERRAN_VSBR_RAM = 30
                TERRAN_VSBR_HDD = 20
                TERRAN_VSBR_GPU = 40
                TERRAN_VSBR_GPU_MEM = 40
                TERRAN_VSBR_SHADER = 40
                TERRAN_VSBR_RENDER = 40
            End If
            If OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "HIGH" Then
                TERRAN_VSBR_CPU = 45
                TERRAN_VSBR_RAM = 45
                TERRAN_VSBR_HDD = 40
                TERRAN_VSBR_GPU = 60
                TERRAN_VSBR_GPU_MEM = 60
                TERRAN_VSBR_SHADER = 60
                TERRAN_VSBR_RENDER = 60
            End If
            If OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "ULTRA" Then
                TERRAN_VSBR_CPU = 60
                TERRAN_VSBR_RAM = 60
                TERRAN_VSBR_HDD = 60
                TERRAN_VSBR_GPU = 80
                TERRAN_VSBR_GPU_MEM = 80
                TERRAN_VSBR_SHADER = 80
                TERRAN_VSBR_RENDER = 80
            End If
            ' EXTREME sets CPU, GPU, GPU memory, shader and render to 99, but RAM and HDD stay at
            ' 80.
            If OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "EXTREME" Then
                TERRAN_VSBR_CPU = 99
                TERRAN_VSBR_RAM = 80
                TERRAN_VSBR_HDD = 80
                TERRAN_VSBR_GPU = 99
                TERRAN_VSBR_GPU_MEM = 99
                TERRAN_VSBR_SHADER = 99
                TERRAN_VSBR_RENDER = 99
            End If
            ' Runs after any matching branch has set its fields, so the totals reflect the newly
            ' selected range.
            CALCULATE_RENDERING()
        End If
    End Sub

End Class
