' Keeps on-screen value labels and a set of per-feature resource cost fields in step with the VR,
' hand-controller and terrain controls of the preset editor. Each trackbar Scroll handler first
' writes the raw position as readable text, then swaps in a MINIMUM, DEFAULT or MAXIMUM caption at
' the marked positions. The VR mask, terrain texture, visibility range, civil traffic, atmosphere,
' water and terrain LOD handlers also write seven cost fields for their feature: cpu, ram, disk,
' gpu, gpu mem, shader and render. They then call CALCULATE_RENDERING, only after all seven fields
' of that feature are set and only while a guarding tab control is visible. The IPD and
' hand-controller offset handlers change nothing but their labels.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs on every Scroll of the VR mask trackbar: the label always updates, and the mask cost
    ''' fields are only rewritten while the VR options tab is visible.
    ''' </summary>
    Private Sub MetroSetTrackBar_VR_MASK_SIZE_Scroll(sender As Object) Handles MetroSetTrackBar_VR_MASK_SIZE.Scroll
        MetroSetLabel_VR_MASKSIZE.Text = CStr(MetroSetTrackBar_VR_MASK_SIZE.Value) & " %"
        ' These checks run after the generic text, so at positions 10, 35 and 100 the caption
        ' replaces it; for example 50 stays "50 %" and 35 becomes "35 % (DEFAULT)".
        If MetroSetTrackBar_VR_MASK_SIZE.Value = 10 Then
            MetroSetLabel_VR_MASKSIZE.Text = "10 % (MINIMUM)"
        End If
        If MetroSetTrackBar_VR_MASK_SIZE.Value = 35 Then
            MetroSetLabel_VR_MASKSIZE.Text = "35 % (DEFAULT)"
        End If
        If MetroSetTrackBar_VR_MASK_SIZE.Value = 100 Then
            MetroSetLabel_VR_MASKSIZE.Text = "100 % (MAXIMUM)"
        End If
        ' This handler is guarded by the VR options tab, not by the preset editor tab that guards
        ' the terrain handlers below.
        If TAB_CONTROL_OPTIONS_VR.Visible = True Then
            If MetroSetSwitch_USER_VR_ENABLED.Switched = True Then
                ' The mask fields depend on both switches: only VR enabled plus mask enabled gives
                ' nonzero costs, and every other combination zeroes all seven fields.
                If MetroSetSwitch_USER_VR_MASK_ENABLED.Switched = True Then
                    'uses vr mask trackbar
                    VIRHMD_MASK_CPU = CStr(10) 'cpu = 10
                    VIRHMD_MASK_RAM = CStr(10) 'ram = 10
                    VIRHMD_MASK_HDD = CStr(10) 'disk = 10
                    VIRHMD_MASK_GPU = CStr(10) 'gpu = 10
                    VIRHMD_MASK_GPU_MEM = CStr(MetroSetTrackBar_VR_MASK_SIZE.Value - 100)
                    VIRHMD_MASK_SHADER = CStr(MetroSetTrackBar_VR_MASK_SIZE.Value - 100)
                    VIRHMD_MASK_RENDER = CStr(MetroSetTrackBar_VR_MASK_SIZE.Value - 100)
                Else
                    ' Mask turned off while VR is on clears the mask costs, so an earlier slider
                    ' position leaves no cost behind.
                    VIRHMD_MASK_CPU = CStr(0) 'cpu = 0%
                    VIRHMD_MASK_RAM = CStr(0) 'ram = 0%
                    VIRHMD_MASK_HDD = CStr(0) 'disk = 0%
                    VIRHMD_MASK_GPU = CStr(0) 'gpu = 0%
                    VIRHMD_MASK_GPU_MEM = CStr(0) 'gpu mem = 0%
                    VIRHMD_MASK_SHADER = CStr(0) 'shader = 0%
                    VIRHMD_MASK_RENDER = CStr(0) 'render = 0%
                End If
            Else
                ' VR turned off clears the mask costs even if the mask switch is still on.
                VIRHMD_MASK_CPU = CStr(0) 'cpu = 0%
                VIRHMD_MASK_RAM = CStr(0) 'ram = 0%
                VIRHMD_MASK_HDD = CStr(0) 'disk = 0%
                VIRHMD_MASK_GPU = CStr(0) 'gpu = 0%
                VIRHMD_MASK_GPU_MEM = CStr(0) 'gpu mem = 0%
                VIRHMD_MASK_SHADER = CStr(0) 'shader = 0%
                VIRHMD_MASK_RENDER = CStr(0) 'render = 0%
            End If
            ' Called once, after all seven mask fields are written, and only inside the tab
            ' visibility check.
            CALCULATE_RENDERING()
        End If
    End Sub
    ''' <summary>
    ''' Only the label changes here; no cost fields are written and CALCULATE_RENDERING is not
    ''' called.
    ''' </summary>
    Private Sub MetroSetTrackBar_VR_IPD_DIST_Scroll(Sender As Object) Handles MetroSetTrackBar_VR_IPD_DIST.Scroll
        ' The trackbar holds tenths of a millimetre, so dividing by 10 gives the shown value: 635
        ' becomes "63.5mm" and 642 becomes "64.2mm".
        MetroSetLabel_VR_IPD.Text = CStr(MetroSetTrackBar_VR_IPD_DIST.Value / 10) & "mm"
        ' Positions 550, 635 and 750 get fixed captions that replace the computed text.
        If MetroSetTrackBar_VR_IPD_DIST.Value = 550 Then
            MetroSetLabel_VR_IPD.Text = "55.0mm (MINIMUM)"
        End If
        If MetroSetTrackBar_VR_IPD_DIST.Value = 635 Then
            MetroSetLabel_VR_IPD.Text = "63.5mm (DEFAULT)"
        End If
        If MetroSetTrackBar_VR_IPD_DIST.Value = 750 Then
            MetroSetLabel_VR_IPD.Text = "75.0mm (MAXIMUM)"
        End If
    End Sub
    ''' <summary>
    ''' Only the label changes here; the X, Y and Z handlers share the same mapping.
    ''' </summary>
    Private Sub MetroSetTrackBar_HANDCONTR_XOFFSET_Scroll(sender As Object) Handles MetroSetTrackBar_HANDCONTR_XOFFSET.Scroll
        ' The trackbar position is shifted by 10, so position 0 shows -10 cm, position 10 shows 0
        ' cm and position 3 shows "-7 cm".
        MetroSetLabel_HANDCONTR_XOFF_VALUE.Text = CStr(MetroSetTrackBar_HANDCONTR_XOFFSET.Value - 10) & " cm"
        ' Position 10 is the zero offset, so it gets the DEFAULT caption; positions 0 and 20 get
        ' the MINIMUM and MAXIMUM captions.
        If MetroSetTrackBar_HANDCONTR_XOFFSET.Value = 10 Then
            MetroSetLabel_HANDCONTR_XOFF_VALUE.Text = "0 cm (DEFAULT)"
        End If
        If MetroSetTrackBar_HANDCONTR_XOFFSET.Value = 0 Then
            MetroSetLabel_HANDCONTR_XOFF_VALUE.Text = "-10 cm (MINIMUM)"
        End If
        If MetroSetTrackBar_HANDCONTR_XOFFSET.Value = 20 Then
            MetroSetLabel_HANDCONTR_XOFF_VALUE.Text = "10 cm (MAXIMUM)"
        End If

    End Sub

    ''' <summary>
    ''' Same mapping as the X offset: the shown value is the position minus 10, with captions at 0,
    ''' 10 and 20.
    ''' </summary>
    Private Sub MetroSetTrackBar_HANDCONTR_YOFFSET_Scroll(sender As Object) Handles MetroSetTrackBar_HANDCONTR_YOFFSET.Scroll
        MetroSetLabel_HANDCONTR_YOFF_VALUE.Text = CStr(MetroSetTrackBar_HANDCONTR_YOFFSET.Value - 10) & " cm"
        If MetroSetTrackBar_HANDCONTR_YOFFSET.Value = 10 Then
            MetroSetLabel_HANDCONTR_YOFF_VALUE.Text = "0 cm (DEFAULT)"
        End If
        If MetroSetTrackBar_HANDCONTR_YOFFSET.Value = 0 Then
            MetroSetLabel_HANDCONTR_YOFF_VALUE.Text = "-10 cm (MINIMUM)"
        End If
        If MetroSetTrackBar_HANDCONTR_YOFFSET.Value = 20 Then
            MetroSetLabel_HANDCONTR_YOFF_VALUE.Text = "10 cm (MAXIMUM)"
        End If
    End Sub

    ''' <summary>
    ''' Same mapping as the X and Y offsets, applied to the Z label.
    ''' </summary>
    Private Sub MetroSetTrackBar_HANDCONTR_ZOFFSET_Scroll(sender As Object) Handles MetroSetTrackBar_HANDCONTR_ZOFFSET.Scroll
        MetroSetLabel_HANDCONTR_ZOFF_VALUE.Text = CStr(MetroSetTrackBar_HANDCONTR_ZOFFSET.Value - 10) & " cm"
        If MetroSetTrackBar_HANDCONTR_ZOFFSET.Value = 10 Then
            MetroSetLabel_HANDCONTR_ZOFF_VALUE.Text = "0 cm (DEFAULT)"
        End If
        If MetroSetTrackBar_HANDCONTR_ZOFFSET.Value = 0 Then
            MetroSetLabel_HANDCONTR_ZOFF_VALUE.Text = "-10 cm (MINIMUM)"
        End If
        If MetroSetTrackBar_HANDCONTR_ZOFFSET.Value = 20 Then
            MetroSetLabel_HANDCONTR_ZOFF_VALUE.Text = "10 cm (MAXIMUM)"
        End If
    End Sub

    ''' <summary>
    ''' Fires on every change of selection, but the texture cost fields are only written while the
    ''' preset editor tab is visible.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_TRNTEX_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_TRNTEX.SelectedValueChanged
        ' When the tab is hidden, neither the fields nor the calculation are touched, so a
        ' selection made then leaves the costs at their previous values.
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' SelectedItem is compared to plain text, so only the exact items "LOW" and "HIGH"
            ' write fields; any other item keeps the previous texture costs.
            If MetroSetComboBox_USER_TRNTEX.SelectedItem = "LOW" Then
                TERRAN_TRNT_CPU = CStr(25) 'cpu
                TERRAN_TRNT_RAM = CStr(40) 'ram
                TERRAN_TRNT_HDD = CStr(50) 'disk
                TERRAN_TRNT_GPU = CStr(40) 'gpu
                TERRAN_TRNT_GPU_MEM = CStr(50) 'gpu mem
                TERRAN_TRNT_SHADER = CStr(40) 'shader
                TERRAN_TRNT_RENDER = CStr(40) 'render
            End If
            ' The checks are separate Ifs, not ElseIf, but the items are distinct, so at most one
            ' block runs.
            If MetroSetComboBox_USER_TRNTEX.SelectedItem = "HIGH" Then
                TERRAN_TRNT_CPU = CStr(30) 'cpu
                TERRAN_TRNT_RAM = CStr(80) 'ram
                TERRAN_TRNT_HDD = CStr(80) 'disk
                TERRAN_TRNT_GPU = CStr(60) 'gpu
                TERRAN_TRNT_GPU_MEM = CStr(99) 'gpu mem
                TERRAN_TRNT_SHADER = CStr(50) 'shader
                TERRAN_TRNT_RENDER = CStr(90) 'render
            End If
            ' Runs even when no item matched, so it then works on the texture costs left from an
            ' earlier selection.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Writes the visibility range costs for five levels; an item that matches none of them leaves
    ''' the fields unchanged.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_VISRNG_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_VISRNG.SelectedValueChanged
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' From LOW to ULTRA the cpu, ram, gpu, gpu mem, shader and render costs rise in equal
            ' steps, for example gpu goes 20, 40, 60, 80.
            If MetroSetComboBox_USER_VISRNG.SelectedItem = "LOW" Then
                TERRAN_VSBR_CPU = CStr(15) 'cpu
                TERRAN_VSBR_RAM = CStr(15) 'ram
                TERRAN_VSBR_HDD = CStr(10) 'disk
                TERRAN_VSBR_GPU = CStr(20) 'gpu
                TERRAN_VSBR_GPU_MEM = CStr(20) 'gpu mem
                TERRAN_VSBR_SHADER = CStr(20) 'shader
                TERRAN_VSBR_RENDER = CStr(20) 'render
            End If
            If MetroSetComboBox_USER_VISRNG.SelectedItem = "MEDIUM" Then
                TERRAN_VSBR_CPU = CStr(30) 'cpu
                TERRAN_VSBR_RAM = CStr(30) 'ram
                TERRAN_VSBR_HDD = CStr(20) 'disk
                TERRAN_VSBR_GPU = CStr(40) 'gpu
                TERRAN_VSBR_GPU_MEM = CStr(40) 'gpu mem
                TERRAN_VSBR_SHADER = CStr(40) 'shader
                TERRAN_VSBR_RENDER = CStr(40) 'render
            End If
            If MetroSetComboBox_USER_VISRNG.SelectedItem = "HIGH" Then
                TERRAN_VSBR_CPU = CStr(45) 'cpu
                TERRAN_VSBR_RAM = CStr(45) 'ram
                TERRAN_VSBR_HDD = CStr(40) 'disk
                TERRAN_VSBR_GPU = CStr(60) 'gpu
                TERRAN_VSBR_GPU_MEM = CStr(60) 'gpu mem
                TERRAN_VSBR_SHADER = CStr(60) 'shader
                TERRAN_VSBR_RENDER = CStr(60) 'render
            End If
            If MetroSetComboBox_USER_VISRNG.SelectedItem = "ULTRA" Then
                TERRAN_VSBR_CPU = CStr(60) 'cpu
                TERRAN_VSBR_RAM = CStr(60) 'ram
                TERRAN_VSBR_HDD = CStr(60) 'disk
                TERRAN_VSBR_GPU = CStr(80) 'gpu
                TERRAN_VSBR_GPU_MEM = CStr(80) 'gpu mem
                TERRAN_VSBR_SHADER = CStr(80) 'shader
                TERRAN_VSBR_RENDER = CStr(80) 'render
            End If
            ' EXTREME breaks the step pattern: cpu, gpu, gpu mem, shader and render are set to 99,
            ' while ram and disk stay at 80.
            If MetroSetComboBox_USER_VISRNG.SelectedItem = "EXTREME" Then
                TERRAN_VSBR_CPU = CStr(99) 'cpu
                TERRAN_VSBR_RAM = CStr(80) 'ram
                TERRAN_VSBR_HDD = CStr(80) 'disk
                TERRAN_VSBR_GPU = CStr(99) 'gpu
                TERRAN_VSBR_GPU_MEM = CStr(99) 'gpu mem
                TERRAN_VSBR_SHADER = CStr(99) 'shader
                TERRAN_VSBR_RENDER = CStr(99) 'render
            End If
            ' Called after the five level checks, whether or not any of them matched.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Writes the civil traffic costs; DISABLED is the only level that sets all seven fields to
    ''' zero.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_CIVTRF_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_CIVTRF.SelectedValueChanged
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' A zero entry for DISABLED means traffic that is turned off adds nothing when the
            ' costs are recalculated.
            If MetroSetComboBox_USER_CIVTRF.SelectedItem = "DISABLED" Then
                TERRAN_CVTR_CPU = CStr(0) 'cpu
                TERRAN_CVTR_RAM = CStr(0) 'ram
                TERRAN_CVTR_HDD = CStr(0) 'disk
                TERRAN_CVTR_GPU = CStr(0) 'gpu
                TERRAN_CVTR_GPU_MEM = CStr(0) 'gpu mem
                TERRAN_CVTR_SHADER = CStr(0) 'shader
                TERRAN_CVTR_RENDER = CStr(0) 'render
            End If
            ' cpu, gpu and render grow by thirds, 33, 66, 99, while ram, disk, gpu mem and shader
            ' grow more slowly.
            If MetroSetComboBox_USER_CIVTRF.SelectedItem = "LOW" Then
                TERRAN_CVTR_CPU = CStr(33) 'cpu
                TERRAN_CVTR_RAM = CStr(10) 'ram
                TERRAN_CVTR_HDD = CStr(10) 'disk
                TERRAN_CVTR_GPU = CStr(33) 'gpu
                TERRAN_CVTR_GPU_MEM = CStr(20) 'gpu mem
                TERRAN_CVTR_SHADER = CStr(20) 'shader
                TERRAN_CVTR_RENDER = CStr(33) 'render
            End If
            If MetroSetComboBox_USER_CIVTRF.SelectedItem = "MEDIUM" Then
                TERRAN_CVTR_CPU = CStr(66) 'cpu
                TERRAN_CVTR_RAM = CStr(20) 'ram
                TERRAN_CVTR_HDD = CStr(20) 'disk
                TERRAN_CVTR_GPU = CStr(66) 'gpu
                TERRAN_CVTR_GPU_MEM = CStr(40) 'gpu mem
                TERRAN_CVTR_SHADER = CStr(40) 'shader
                TERRAN_CVTR_RENDER = CStr(66) 'render
            End If
            If MetroSetComboBox_USER_CIVTRF.SelectedItem = "HIGH" Then
                TERRAN_CVTR_CPU = CStr(99) 'cpu
                TERRAN_CVTR_RAM = CStr(40) 'ram
                TERRAN_CVTR_HDD = CStr(40) 'disk
                TERRAN_CVTR_GPU = CStr(99) 'gpu
                TERRAN_CVTR_GPU_MEM = CStr(80) 'gpu mem
                TERRAN_CVTR_SHADER = CStr(60) 'shader
                TERRAN_CVTR_RENDER = CStr(99) 'render
            End If
            ' Called after all level checks, under the same tab visibility check.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Writes the atmosphere costs for LOW, STANDARD, HIGH and ULTRA; any other item leaves the
    ''' previous values.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_ATMOS_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_ATMOS.SelectedValueChanged
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' gpu and render cost the same at every level, 25, 50, 75 and 99, while cpu, ram and
            ' disk rise in steps of 10 after STANDARD.
            If MetroSetComboBox_USER_ATMOS.SelectedItem = "LOW" Then
                TERRAN_ATMS_CPU = CStr(15) 'cpu
                TERRAN_ATMS_RAM = CStr(15) 'ram
                TERRAN_ATMS_HDD = CStr(15) 'disk
                TERRAN_ATMS_GPU = CStr(25) 'gpu
                TERRAN_ATMS_GPU_MEM = CStr(20) 'gpu mem
                TERRAN_ATMS_SHADER = CStr(15) 'shader
                TERRAN_ATMS_RENDER = CStr(25) 'render
            End If
            If MetroSetComboBox_USER_ATMOS.SelectedItem = "STANDARD" Then
                TERRAN_ATMS_CPU = CStr(25) 'cpu
                TERRAN_ATMS_RAM = CStr(25) 'ram
                TERRAN_ATMS_HDD = CStr(25) 'disk
                TERRAN_ATMS_GPU = CStr(50) 'gpu
                TERRAN_ATMS_GPU_MEM = CStr(40) 'gpu mem
                TERRAN_ATMS_SHADER = CStr(30) 'shader
                TERRAN_ATMS_RENDER = CStr(50) 'render
            End If
            If MetroSetComboBox_USER_ATMOS.SelectedItem = "HIGH" Then
                TERRAN_ATMS_CPU = CStr(35) 'cpu
                TERRAN_ATMS_RAM = CStr(35) 'ram
                TERRAN_ATMS_HDD = CStr(35) 'disk
                TERRAN_ATMS_GPU = CStr(75) 'gpu
                TERRAN_ATMS_GPU_MEM = CStr(60) 'gpu mem
                TERRAN_ATMS_SHADER = CStr(60) 'shader
                TERRAN_ATMS_RENDER = CStr(75) 'render
            End If
            If MetroSetComboBox_USER_ATMOS.SelectedItem = "ULTRA" Then
                TERRAN_ATMS_CPU = CStr(45) 'cpu
                TERRAN_ATMS_RAM = CStr(45) 'ram
                TERRAN_ATMS_HDD = CStr(45) 'disk
                TERRAN_ATMS_GPU = CStr(99) 'gpu
                TERRAN_ATMS_GPU_MEM = CStr(80) 'gpu mem
                TERRAN_ATMS_SHADER = CStr(85) 'shader
                TERRAN_ATMS_RENDER = CStr(99) 'render
            End If
            ' Called after all level checks, under the same tab visibility check.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Writes the water costs for LOW, MEDIUM and HIGH; any other item leaves the previous values.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_WATER_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_WATER.SelectedValueChanged
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' gpu, shader and render share one value at every level, roughly thirds: 33, 66 and
            ' 99.
            If MetroSetComboBox_USER_WATER.SelectedItem = "LOW" Then
                TERRAN_WATR_CPU = CStr(20) 'cpu
                TERRAN_WATR_RAM = CStr(15) 'ram
                TERRAN_WATR_HDD = CStr(15) 'disk
                TERRAN_WATR_GPU = CStr(33) 'gpu
                TERRAN_WATR_GPU_MEM = CStr(25) 'gpu mem
                TERRAN_WATR_SHADER = CStr(33) 'shader
                TERRAN_WATR_RENDER = CStr(33) 'render
            End If
            If MetroSetComboBox_USER_WATER.SelectedItem = "MEDIUM" Then
                TERRAN_WATR_CPU = CStr(40) 'cpu
                TERRAN_WATR_RAM = CStr(30) 'ram
                TERRAN_WATR_HDD = CStr(30) 'disk
                TERRAN_WATR_GPU = CStr(66) 'gpu
                TERRAN_WATR_GPU_MEM = CStr(50) 'gpu mem
                TERRAN_WATR_SHADER = CStr(66) 'shader
                TERRAN_WATR_RENDER = CStr(66) 'render
            End If
            If MetroSetComboBox_USER_WATER.SelectedItem = "HIGH" Then
                TERRAN_WATR_CPU = CStr(60) 'cpu
                TERRAN_WATR_RAM = CStr(45) 'ram
                TERRAN_WATR_HDD = CStr(45) 'disk
                TERRAN_WATR_GPU = CStr(99) 'gpu
                TERRAN_WATR_GPU_MEM = CStr(75) 'gpu mem
                TERRAN_WATR_SHADER = CStr(99) 'shader
                TERRAN_WATR_RENDER = CStr(99) 'render
            End If
            ' Called after all level checks, under the same tab visibility check.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the combo handlers, the LOD costs are computed from the trackbar position, not from a
    ''' fixed table.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_TRN_LOD_MULTI_Scroll(sneder As Object) Handles MetroSetTrackBar_USER_TRN_LOD_MULTI.Scroll
        ' The position is tenths of the multiplier: 10 shows "1x" before the DEFAULT caption
        ' replaces it, and 15 shows "1.5x".
        MetroSetLabel_USER_TRNLOD.Text = CStr(MetroSetTrackBar_USER_TRN_LOD_MULTI.Value / 10) & "x"
        If MetroSetTrackBar_USER_TRN_LOD_MULTI.Value = 10 Then
            MetroSetLabel_USER_TRNLOD.Text = "1.0x (DEFAULT)"
        End If
        If MetroSetTrackBar_USER_TRN_LOD_MULTI.Value = 1 Then
            MetroSetLabel_USER_TRNLOD.Text = "0.1x (MINIMUM)"
        End If
        If MetroSetTrackBar_USER_TRN_LOD_MULTI.Value = 20 Then
            MetroSetLabel_USER_TRNLOD.Text = "2.0x (MAXIMUM)"
        End If
        ' The label updates every time, but the cost fields and the calculation only follow while
        ' the preset editor tab is visible.
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then

            ' Each field is the position times a fixed weight: 4 for cpu and ram, 2 for disk, 8
            ' for gpu, gpu mem and render, 6 for shader. At the default position 10 that gives cpu
            ' 40, disk 20, shader 60 and gpu 80.
            TERRAN_TLOD_CPU = CStr(MetroSetTrackBar_USER_TRN_LOD_MULTI.Value * 4) 'cpu
            TERRAN_TLOD_RAM = CStr(MetroSetTrackBar_USER_TRN_LOD_MULTI.Value * 4) 'ram
            TERRAN_TLOD_HDD = CStr(MetroSetTrackBar_USER_TRN_LOD_MULTI.Value * 2) 'disk
            TERRAN_TLOD_GPU = CStr(MetroSetTrackBar_USER_TRN_LOD_MULTI.Value * 8) 'gpu
            TERRAN_TLOD_GPU_MEM = CStr(MetroSetTrackBar_USER_TRN_LOD_MULTI.Value * 8) 'gpu mem
            TERRAN_TLOD_SHADER = CStr(MetroSetTrackBar_USER_TRN_LOD_MULTI.Value * 6) 'shader
            TERRAN_TLOD_RENDER = CStr(MetroSetTrackBar_USER_TRN_LOD_MULTI.Value * 8) 'render
            ' Called only after all seven LOD fields hold values from the same position.
            CALCULATE_RENDERING()
        End If

    End Sub

End Class
