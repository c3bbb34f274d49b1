' Turns the terrain-related choices in the preset editor into estimated resource costs, and keeps
' the readout labels next to the sliders current. Each combo box or trackbar handler fills in its
' own group of seven shared TERRAN_ fields: CPU, RAM, HDD, GPU, GPU_MEM, SHADER and RENDER. It
' then calls CALCULATE_RENDERING so the totals are worked out again from every group. Costs are
' written and recalculated only while TAB_CONTROL_MAIN_PRESET_EDITOR_GUI is visible. The trackbar
' handlers still refresh their text labels whether or not the tab is visible.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'TARGET ARCH CALCULATOR / RENDERING

    '////////////////////////////////////////////////////////////////////
    '////////////////////////////////////////////////////////////////////
    '////////////////////////////////////////////////////////////////////
    'RENDERING EVENTS
    '////////////////////////////////////////////////////////////////////
    '////////////////////////////////////////////////////////////////////
    '////////////////////////////////////////////////////////////////////
    Private Sub OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedValueChanged
        'TERRAIN - CIVTRF RENDERING CHECK
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' DISABLED appears only in this combo box, and it zeroes all seven traffic costs, so
            ' civil traffic then adds nothing to the totals. The four If blocks are independent
            ' tests rather than an ElseIf chain. An item that matches none of them leaves the
            ' previous traffic costs in place, but CALCULATE_RENDERING still runs on them.
            If OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "DISABLED" Then
                TERRAN_CVTR_CPU = 0
                TERRAN_CVTR_RAM = 0
                TERRAN_CVTR_HDD = 0
                TERRAN_CVTR_GPU = 0
                TERRAN_CVTR_GPU_MEM = 0
                TERRAN_CVTR_SHADER = 0
                TERRAN_CVTR_RENDER = 0
            End If

            ' GPU and RENDER scale with CPU across LOW, MEDIUM and HIGH, at 33, 66 and 99. RAM and
            ' HDD grow from 10 to 20 to 40. GPU_MEM goes from 20 to 40 to 80, while SHADER stops
            ' at 60 on HIGH.
            If OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "LOW" Then
                TERRAN_CVTR_CPU = 33
                TERRAN_CVTR_RAM = 10
                TERRAN_CVTR_HDD = 10
                TERRAN_CVTR_GPU = 33
                TERRAN_CVTR_GPU_MEM = 20
                TERRAN_CVTR_SHADER = 20
                TERRAN_CVTR_RENDER = 33
            End If

            If OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "MEDIUM" Then
                TERRAN_CVTR_CPU = 66
                TERRAN_CVTR_RAM = 20
                TERRAN_CVTR_HDD = 20
                TERRAN_CVTR_GPU = 66
                TERRAN_CVTR_GPU_MEM = 40
                TERRAN_CVTR_SHADER = 40
                TERRAN_CVTR_RENDER = 66
            End If

            If OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "HIGH" Then
                TERRAN_CVTR_CPU = 99
                TERRAN_CVTR_RAM = 40
                TERRAN_CVTR_HDD = 40
                TERRAN_CVTR_GPU = 99
                TERRAN_CVTR_GPU_MEM = 80
                TERRAN_CVTR_SHADER = 60
                TERRAN_CVTR_RENDER = 99
            End If

            ' Runs once for every handled selection change, so the totals always reflect the
            ' latest traffic values together with all other groups.
            CALCULATE_RENDERING()
        End If
    End Sub

    Private Sub OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedValueChanged
        'TERRAIN - ATMOS RENDERING CHECK
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' The atmosphere choices start at LOW and have no zero setting, so atmosphere always
            ' contributes some cost once a level has been chosen. CPU, RAM and HDD rise evenly by
            ' 10 per step, from 15 to 45.
            If OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "LOW" Then
                TERRAN_ATMS_CPU = 15
                TERRAN_ATMS_RAM = 15
                TERRAN_ATMS_HDD = 15
                TERRAN_ATMS_GPU = 25
                TERRAN_ATMS_GPU_MEM = 20
                TERRAN_ATMS_SHADER = 15
                TERRAN_ATMS_RENDER = 25
            End If

            If OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "STANDARD" Then
                TERRAN_ATMS_CPU = 25
                TERRAN_ATMS_RAM = 25
                TERRAN_ATMS_HDD = 25
                TERRAN_ATMS_GPU = 50
                TERRAN_ATMS_GPU_MEM = 40
                TERRAN_ATMS_SHADER = 30
                TERRAN_ATMS_RENDER = 50
            End If

            If OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "HIGH" Then
                TERRAN_ATMS_CPU = 35
                TERRAN_ATMS_RAM = 35
                TERRAN_ATMS_HDD = 35
                TERRAN_ATMS_GPU = 75
                TERRAN_ATMS_GPU_MEM = 60
                TERRAN_ATMS_SHADER = 60
                TERRAN_ATMS_RENDER = 75
            End If

            ' ULTRA is the only atmosphere level whose GPU and RENDER cost reaches 99, the same
            ' ceiling that HIGH uses in the traffic and water groups.
            If OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "ULTRA" Then
                TERRAN_ATMS_CPU = 45
                TERRAN_ATMS_RAM = 45
                TERRAN_ATMS_HDD = 45
                TERRAN_ATMS_GPU = 99
                TERRAN_ATMS_GPU_MEM = 80
                TERRAN_ATMS_SHADER = 85
                TERRAN_ATMS_RENDER = 99
            End If

            ' Recalculates even when the selected item matched none of the four levels, in which
            ' case the previous atmosphere costs are used.
            CALCULATE_RENDERING()
        End If
    End Sub

    Private Sub OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedValueChanged
        'WATER RENDERING CHECK
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' Water has three levels. GPU, SHADER and RENDER step 33, 66 and 99, and CPU steps 20,
            ' 40 and 60. RAM and HDD step 15, 30 and 45, and GPU_MEM steps 25, 50 and 75.
            If OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "LOW" Then
                TERRAN_WATR_CPU = 20
                TERRAN_WATR_RAM = 15
                TERRAN_WATR_HDD = 15
                TERRAN_WATR_GPU = 33
                TERRAN_WATR_GPU_MEM = 25
                TERRAN_WATR_SHADER = 33
                TERRAN_WATR_RENDER = 33
            End If

            If OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "MEDIUM" Then
                TERRAN_WATR_CPU = 40
                TERRAN_WATR_RAM = 30
                TERRAN_WATR_HDD = 30
                TERRAN_WATR_GPU = 66
                TERRAN_WATR_GPU_MEM = 50
                TERRAN_WATR_SHADER = 66
                TERRAN_WATR_RENDER = 66
            End If

            If OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "HIGH" Then
                TERRAN_WATR_CPU = 60
                TERRAN_WATR_RAM = 45
                TERRAN_WATR_HDD = 45
                TERRAN_WATR_GPU = 99
                TERRAN_WATR_GPU_MEM = 75
                TERRAN_WATR_SHADER = 99
                TERRAN_WATR_RENDER = 99
            End If

            ' Folds the new water costs into the overall rendering totals.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Note the parameter is spelled sneder. The label shows the slider value divided by 10, so 15
    ''' reads "1.5x".
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR_Scroll(ByVal sneder As Object) Handles OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Scroll
        'TERRAIN LOD MULTIPLIER RENDERING CHECK
        OPTIONS_EDITOR_RENDER_LOD_VALUE.Text = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value / 10 & "x"

        ' These exact-value checks run after the generic text and overwrite it for the default 10,
        ' minimum 1 and maximum 20.
        If OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value = 10 Then
            OPTIONS_EDITOR_RENDER_LOD_VALUE.Text = "1.0x (DEFAULT)"
        End If

        If OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value = 1 Then
            OPTIONS_EDITOR_RENDER_LOD_VALUE.Text = "0.1x (MINIMUM)"
        End If

        If OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value = 20 Then
            OPTIONS_EDITOR_RENDER_LOD_VALUE.Text = "2.0x (MAXIMUM)"
        End If

        ' The label has already been written at this point. So if the value is reset to 10 here,
        ' the label still shows the value from before the reset, while the costs below use 10.
        If OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value > OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Maximum Or OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value < OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value = 10
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' Every cost is linear in the raw slider value. For example, at 20 (2.0x), CPU and RAM
            ' become 80, HDD 40, GPU, GPU_MEM and RENDER 160, and SHADER 120.
            TERRAN_TLOD_CPU = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value * 4
            TERRAN_TLOD_RAM = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value * 4
            TERRAN_TLOD_HDD = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value * 2
            TERRAN_TLOD_GPU = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value * 8
            TERRAN_TLOD_GPU_MEM = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value * 8
            TERRAN_TLOD_SHADER = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value * 6
            TERRAN_TLOD_RENDER = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value * 8

            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' The label shows the value divided by 1000 with a tier name. The If blocks that follow are
    ''' not exclusive, so each later match replaces the earlier text. For example, 45000 gives "45
    ''' km² (MEDIUM)", while 70000 first matches MEDIUM and then is replaced with "70 km² (HIGH)".
    ''' </summary>
    Private Sub OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Scroll
        'PRELOAD DISTANCE RENDERING CHECK
        If OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value < 30000 Then
            OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1000 & " km² (LOW)"
        End If


        ' Only values from 30000 through 60000 keep the MEDIUM label; anything above 60000 is
        ' relabelled by the next block.
        If OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value >= 30000 Then
            OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1000 & " km² (MEDIUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value > 60000 Then
            OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1000 & " km² (HIGH)"
        End If

        ' The exact endpoints are tested last so their labels win. 150000 matched HIGH above and
        ' is renamed MAXIMUM. 100 matched LOW above and becomes "0.1 km² (MINIMUM)".
        If OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 150000 Then
            OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1000 & " km² (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_TERRAIN_PRELOAD_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1000 & " km² (MINIMUM)"
        End If

        ' A value outside the slider's range is reset to 150000, the top value, not to a middle
        ' value as the LOD and quality sliders do.
        If OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value > OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Maximum Or OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value < OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 150000
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' Each cost first divides the value by 1500. CPU, GPU, SHADER and RENDER then divide
            ' by 1.5, RAM and HDD multiply by 4, and GPU_MEM multiplies by 5. At 150000 that gives
            ' 100, which yields about 66.7 for CPU, 400 for RAM and HDD, and 500 for GPU_MEM.
            ' These results can be fractional.
            TERRAN_PRLD_CPU = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1500 / 1.5
            TERRAN_PRLD_RAM = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1500 * 4
            TERRAN_PRLD_HDD = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1500 * 4
            TERRAN_PRLD_GPU = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1500 / 1.5
            TERRAN_PRLD_GPU_MEM = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1500 * 5
            TERRAN_PRLD_SHADER = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1500 / 1.5
            TERRAN_PRLD_RENDER = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value / 1500 / 1.5

            CALCULATE_RENDERING()
        End If
    End Sub

    Private Sub OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Scroll
        'SCENARY QUALITY RENDERING CHECK
        OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10 & " %"

        ' The generic label is value times 10 percent, so 7 reads "70 %". The exact checks for 1
        ' and 10 then overwrite it with a MINIMUM or MAXIMUM tag.
        If OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 1 Then
            OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10 & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 10 Then
            OPTIONS_EDITOR_TERRAIN_SCENERY_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10 & " % (MAXIMUM)"
        End If

        ' Out-of-range values fall back to 10, the maximum level. The label written above is not
        ' refreshed after this reset.
        If OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value > OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Maximum Or OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value < OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 10
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' HDD uses half the multiplier of the other six costs. At the maximum value of 10, HDD
            ' is 50 and every other cost is 100.
            TERRAN_SRNQ_CPU = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10
            TERRAN_SRNQ_RAM = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10
            TERRAN_SRNQ_HDD = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 5
            TERRAN_SRNQ_GPU = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10
            TERRAN_SRNQ_GPU_MEM = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10
            TERRAN_SRNQ_SHADER = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10
            TERRAN_SRNQ_RENDER = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value * 10

            CALCULATE_RENDERING()
        End If
    End Sub

    Private Sub OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Scroll
        'FLORA AND FOREST QUALITY RENDERING CHECK
        OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10 & " %"

        ' Uses the same labelling scheme as scenery quality: value times 10 percent, with tags
        ' added at 1 and 10.
        If OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 1 Then
            OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10 & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 10 Then
            OPTIONS_EDITOR_TERRAIN_FORREST_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10 & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value > OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Maximum Or OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value < OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 10
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' The forest costs use exactly the same multipliers as scenery quality, so equal
            ' slider positions add equal amounts to the totals. At 10 that means HDD 50 and 100
            ' for each of the other costs.
            TERRAN_FRNQ_CPU = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10
            TERRAN_FRNQ_RAM = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10
            TERRAN_FRNQ_HDD = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 5
            TERRAN_FRNQ_GPU = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10
            TERRAN_FRNQ_GPU_MEM = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10
            TERRAN_FRNQ_SHADER = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10
            TERRAN_FRNQ_RENDER = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value * 10

            CALCULATE_RENDERING()
        End If
    End Sub
End Class
