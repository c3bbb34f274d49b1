' Event handlers for the shaders and VR options tabs turn each user choice into seven cost figures
' (CPU, RAM, HDD, GPU, GPU memory, shader and render) kept in form-level fields, then call
' CALCULATE_RENDERING to turn the fields into results. Each handler rewrites only its own group of
' seven fields and leaves every other group as it was. Most handlers do nothing while their tab is
' hidden. Some groups depend on others: the blur-amount figures are built from the motion blur
' figures, and bloom and mask read the VR enabled switch at the moment they fire.
#Region "Imports"

Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Text.Encoding
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Management

#End Region

Partial Public Class Form_Main
    Inherits MetroSetForm

#Region "Graphics Rendering Calculations"


    '''<summary>
    '''  EVENT - Combobox Selection Changed - USER_SHADOWS
    ''' </summary>
    Private Sub MetroSetComboBox_USER_SHADOWS_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_SHADOWS.SelectedValueChanged

        ' The guard skips the handler while the shaders tab is hidden, so changes made to the
        ' combo box before the tab shows neither set the fields nor recalculate.
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            ' Each preset overwrites all seven overhead figures. An item that matches none of the
            ' six strings leaves the previous figures in place, but the recalculation below still
            ' runs.
            If MetroSetComboBox_USER_SHADOWS.SelectedItem = "DISABLED" Then
                SHADERS_OSHD_CPU = 0
                SHADERS_OSHD_RAM = 0
                SHADERS_OSHD_HDD = 0
                SHADERS_OSHD_GPU = 0
                SHADERS_OSHD_GPU_MEM = 0
                SHADERS_OSHD_SHADER = 0
                SHADERS_OSHD_RENDER = 0
            End If

            If MetroSetComboBox_USER_SHADOWS.SelectedItem = "FLAT" Then
                SHADERS_OSHD_CPU = 25
                SHADERS_OSHD_RAM = 25
                SHADERS_OSHD_HDD = 25
                SHADERS_OSHD_GPU = 35
                SHADERS_OSHD_GPU_MEM = 35
                SHADERS_OSHD_SHADER = 25
                SHADERS_OSHD_RENDER = 35
            End If

            If MetroSetComboBox_USER_SHADOWS.SelectedItem = "LOW" Then
                SHADERS_OSHD_CPU = 35
                SHADERS_OSHD_RAM = 35
                SHADERS_OSHD_HDD = 35
                SHADERS_OSHD_GPU = 50
                SHADERS_OSHD_GPU_MEM = 50
                SHADERS_OSHD_SHADER = 35
                SHADERS_OSHD_RENDER = 60
            End If

            If MetroSetComboBox_USER_SHADOWS.SelectedItem = "MEDIUM" Then
                SHADERS_OSHD_CPU = 45
                SHADERS_OSHD_RAM = 45
                SHADERS_OSHD_HDD = 45
                SHADERS_OSHD_GPU = 70
                SHADERS_OSHD_GPU_MEM = 60
                SHADERS_OSHD_SHADER = 35
                SHADERS_OSHD_RENDER = 75
            End If

            If MetroSetComboBox_USER_SHADOWS.SelectedItem = "HIGH" Then
                SHADERS_OSHD_CPU = 50
                SHADERS_OSHD_RAM = 50
                SHADERS_OSHD_HDD = 50
                SHADERS_OSHD_GPU = 80
                SHADERS_OSHD_GPU_MEM = 70
                SHADERS_OSHD_SHADER = 45
                SHADERS_OSHD_RENDER = 95
            End If

            ' ULTRA is the only preset where CPU, RAM and HDD differ from one another, and three
            ' of its figures sit at 99.
            If MetroSetComboBox_USER_SHADOWS.SelectedItem = "ULTRA" Then
                SHADERS_OSHD_CPU = 65
                SHADERS_OSHD_RAM = 55
                SHADERS_OSHD_HDD = 50
                SHADERS_OSHD_GPU = 99
                SHADERS_OSHD_GPU_MEM = 99
                SHADERS_OSHD_SHADER = 85
                SHADERS_OSHD_RENDER = 99
            End If

            ' Called whichever item matched, so the totals always reflect the current field
            ' values, changed or not.
            CALCULATE_RENDERING()

        End If

    End Sub

    '''<summary>
    '''  EVENT - Combobox Selection Changed - USER_TRNSHD
    ''' </summary>
    Private Sub MetroSetComboBox_USER_TRNSHD_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_TRNSHD.SelectedValueChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            ' Transparent shadows offer only three states, and each one writes the full set of
            ' seven fields.
            If MetroSetComboBox_USER_TRNSHD.SelectedItem = "DISABLED" Then
                SHADERS_TSHD_CPU = 0
                SHADERS_TSHD_RAM = 0
                SHADERS_TSHD_HDD = 0
                SHADERS_TSHD_GPU = 0
                SHADERS_TSHD_GPU_MEM = 0
                SHADERS_TSHD_SHADER = 0
                SHADERS_TSHD_RENDER = 0
            End If


            If MetroSetComboBox_USER_TRNSHD.SelectedItem = "FLAT" Then
                SHADERS_TSHD_CPU = 25
                SHADERS_TSHD_RAM = 25
                SHADERS_TSHD_HDD = 25
                SHADERS_TSHD_GPU = 45
                SHADERS_TSHD_GPU_MEM = 45
                SHADERS_TSHD_SHADER = 50
                SHADERS_TSHD_RENDER = 35
            End If

            ' Compared with FLAT, ENABLED raises GPU, GPU memory and render cost, while the shader
            ' figure stays at 50.
            If MetroSetComboBox_USER_TRNSHD.SelectedItem = "ENABLED" Then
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

    '''<summary>
    '''  EVENT - Combobox Selection Changed - USER_MOTIONBLUR
    ''' </summary>
    Private Sub MetroSetComboBox_USER_MOTIONBLUR_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_MOTION_BLUR.SelectedValueChanged

        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then

            ' These base figures only take effect here. The blur-amount figures derived from them
            ' are not refreshed until the blur trackbar scrolls again.
            If MetroSetComboBox_MOTION_BLUR.SelectedItem = "DISABLED" Then
                SHADERS_MBLR_CPU = 0
                SHADERS_MBLR_RAM = 0
                SHADERS_MBLR_HDD = 0
                SHADERS_MBLR_GPU = 0
                SHADERS_MBLR_GPU_MEM = 0
                SHADERS_MBLR_SHADER = 0
                SHADERS_MBLR_RENDER = 0
            End If

            ' ENABLED and LOW write identical figures, so switching between them changes nothing
            ' in the totals.
            If MetroSetComboBox_MOTION_BLUR.SelectedItem = "ENABLED" Then
                SHADERS_MBLR_CPU = 15
                SHADERS_MBLR_RAM = 15
                SHADERS_MBLR_HDD = 15
                SHADERS_MBLR_GPU = 25
                SHADERS_MBLR_GPU_MEM = 15
                SHADERS_MBLR_SHADER = 50
                SHADERS_MBLR_RENDER = 15
            End If
            If MetroSetComboBox_MOTION_BLUR.SelectedItem = "LOW" Then
                SHADERS_MBLR_CPU = 15
                SHADERS_MBLR_RAM = 15
                SHADERS_MBLR_HDD = 15
                SHADERS_MBLR_GPU = 25
                SHADERS_MBLR_GPU_MEM = 15
                SHADERS_MBLR_SHADER = 50
                SHADERS_MBLR_RENDER = 15
            End If
            ' HIGH pushes the shader figure to 99, the highest value any motion blur choice sets.
            If MetroSetComboBox_MOTION_BLUR.SelectedItem = "HIGH" Then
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


    '''<summary>
    '''  EVENT - Motion Blur Scroll Changed
    ''' </summary>
    Private Sub MetroSetTrackBar_MotionBlurAMT_Scroll(Sender As Object) Handles MetroSetTrackBar_BLUR_AMOUNT.Scroll

        ' The label shows one tenth of the trackbar value with an "x" suffix. For example, a value
        ' of 15 shows "1.5x".
        MetroSetLabel_BLUR_AMOUNT_VALUE.Text = CDbl(MetroSetTrackBar_BLUR_AMOUNT.Value / 10) & "x"

        ' Adds the raw trackbar value to every motion blur base figure, but only for builds at or
        ' past FLATSH_MOTIONBLUR and only for the ENABLED item. With ENABLED (CPU 15) and a value
        ' of 15, SHADERS_MBRA_CPU becomes 30. LOW, HIGH or an older build leave the blur-amount
        ' figures unchanged.
        If BUILD >= FLATSH_MOTIONBLUR And MetroSetComboBox_MOTION_BLUR.SelectedItem = "ENABLED" Then
            ' The sum uses whatever SHADERS_MBLR_* holds at scroll time, so the motion blur combo
            ' handler must already have run for the current item.
            SHADERS_MBRA_CPU = SHADERS_MBLR_CPU + MetroSetTrackBar_BLUR_AMOUNT.Value
            SHADERS_MBRA_RAM = SHADERS_MBLR_RAM + MetroSetTrackBar_BLUR_AMOUNT.Value
            SHADERS_MBRA_HDD = SHADERS_MBLR_HDD + MetroSetTrackBar_BLUR_AMOUNT.Value
            SHADERS_MBRA_GPU = SHADERS_MBLR_GPU + MetroSetTrackBar_BLUR_AMOUNT.Value
            SHADERS_MBRA_GPU_MEM = SHADERS_MBLR_GPU_MEM + MetroSetTrackBar_BLUR_AMOUNT.Value
            SHADERS_MBRA_SHADER = SHADERS_MBLR_SHADER + MetroSetTrackBar_BLUR_AMOUNT.Value
            SHADERS_MBRA_RENDER = SHADERS_MBLR_RENDER + MetroSetTrackBar_BLUR_AMOUNT.Value

        End If

        ' DISABLED zeroes the blur-amount figures whatever the build, so a disabled blur adds no
        ' amount cost.
        If MetroSetComboBox_MOTION_BLUR.SelectedItem = "DISABLED" Then
            SHADERS_MBRA_CPU = 0
            SHADERS_MBRA_RAM = 0
            SHADERS_MBRA_HDD = 0
            SHADERS_MBRA_GPU = 0
            SHADERS_MBRA_GPU_MEM = 0
            SHADERS_MBRA_SHADER = 0
            SHADERS_MBRA_RENDER = 0
        End If

        ' Unlike the other handlers, the label and figures above update even while the tab is
        ' hidden. Only the recalculation waits for the shaders tab to be visible and for a build
        ' at or past UPSCALING.
        If TAB_CONTROL_OPTIONS_SHADERS.Visible = True Then
            If BUILD >= UPSCALING Then
                CALCULATE_RENDERING()
            End If
        End If

    End Sub

#End Region

#Region "Virtual Reality Calculations"

    '''<summary>
    '''  EVENT - VR Enabled Switched Toggle
    ''' </summary>
    Private Sub MetroSetSwitch_VRON(sender As Object) Handles MetroSetSwitch_USER_VR_ENABLED.SwitchedChanged

        ' Only the pixel density group is rewritten here. Bloom and mask figures keep their last
        ' values when VR is switched off or on, until their own switches fire.
        If TAB_CONTROL_OPTIONS_VR.Visible = True Then
            If MetroSetSwitch_USER_VR_ENABLED.Switched = True Then
                ' CPU and HDD are fixed, while the other five scale with the density trackbar. At
                ' a value of 10 this gives RAM 20, GPU 80, GPU memory 80, shader 30 and render 80.
                ' At 25, GPU reaches 200.
                VIRHMD_PDNS_CPU = 99
                VIRHMD_PDNS_RAM = MetroSetTrackBar_VR_PX_DENSITY.Value * 2
                VIRHMD_PDNS_HDD = 35
                VIRHMD_PDNS_GPU = MetroSetTrackBar_VR_PX_DENSITY.Value * 8
                VIRHMD_PDNS_GPU_MEM = MetroSetTrackBar_VR_PX_DENSITY.Value * 8
                VIRHMD_PDNS_SHADER = MetroSetTrackBar_VR_PX_DENSITY.Value * 3
                VIRHMD_PDNS_RENDER = MetroSetTrackBar_VR_PX_DENSITY.Value * 8
            Else
                VIRHMD_PDNS_CPU = 0
                VIRHMD_PDNS_RAM = 0
                VIRHMD_PDNS_HDD = 0
                VIRHMD_PDNS_GPU = 0
                VIRHMD_PDNS_GPU_MEM = 0
                VIRHMD_PDNS_SHADER = 0
                VIRHMD_PDNS_RENDER = 0
            End If
            CALCULATE_RENDERING()

        End If
    End Sub

    '''<summary>
    '''  EVENT - VR Pixel Density Scroll Changed
    ''' </summary>
    Private Sub MetroSetTrackBar_VR_PX_DENSITY_Scroll(Sender As Object) Handles MetroSetTrackBar_VR_PX_DENSITY.Scroll

        ' The trackbar value is in tenths, so 12 shows "120 %". The three lines below replace the
        ' text with a marked label at 5, 10 and 25.
        MetroSetLabel_VR_PXDEN.Text = MetroSetTrackBar_VR_PX_DENSITY.Value * 10 & " %"
        If MetroSetTrackBar_VR_PX_DENSITY.Value = 5 Then MetroSetLabel_VR_PXDEN.Text = "50 % (MINIMUM)"
        If MetroSetTrackBar_VR_PX_DENSITY.Value = 10 Then MetroSetLabel_VR_PXDEN.Text = "100 % (DEFAULT)"
        If MetroSetTrackBar_VR_PX_DENSITY.Value = 25 Then MetroSetLabel_VR_PXDEN.Text = "250 % (MAXIMUM)"

        ' The label above updates even while the VR tab is hidden. The cost figures and the
        ' recalculation only follow when the tab is visible.
        If TAB_CONTROL_OPTIONS_VR.Visible = True Then

            ' This repeats the VR switch calculation term for term, so the two handlers produce
            ' the same figures for the same inputs and must be changed together.
            If MetroSetSwitch_USER_VR_ENABLED.Switched = True Then
                VIRHMD_PDNS_CPU = 99
                VIRHMD_PDNS_RAM = MetroSetTrackBar_VR_PX_DENSITY.Value * 2
                VIRHMD_PDNS_HDD = 35
                VIRHMD_PDNS_GPU = MetroSetTrackBar_VR_PX_DENSITY.Value * 8
                VIRHMD_PDNS_GPU_MEM = MetroSetTrackBar_VR_PX_DENSITY.Value * 8
                VIRHMD_PDNS_SHADER = MetroSetTrackBar_VR_PX_DENSITY.Value * 3
                VIRHMD_PDNS_RENDER = MetroSetTrackBar_VR_PX_DENSITY.Value * 8
            Else
                VIRHMD_PDNS_CPU = 0
                VIRHMD_PDNS_RAM = 0
                VIRHMD_PDNS_HDD = 0
                VIRHMD_PDNS_GPU = 0
                VIRHMD_PDNS_GPU_MEM = 0
                VIRHMD_PDNS_SHADER = 0
                VIRHMD_PDNS_RENDER = 0
            End If
            CALCULATE_RENDERING()
        End If

    End Sub

    '''<summary>
    '''  EVENT - VR Bloom Enabled Switched Toggle
    ''' </summary>
    Private Sub MetroSetSwitch_VR_BLOOM_ON(sender As Object) Handles MetroSetSwitch_USER_VR_BLOOM_ENABLED.SwitchedChanged

        If TAB_CONTROL_OPTIONS_VR.Visible = True Then

            ' Bloom costs count only when both VR and bloom are switched on. Turning off either
            ' one zeroes all seven bloom figures.
            If MetroSetSwitch_USER_VR_ENABLED.Switched = True Then
                If MetroSetSwitch_USER_VR_BLOOM_ENABLED.Switched = True Then
                    ' Bloom figures are fixed and do not depend on pixel density or any trackbar.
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

    '''<summary>
    '''  EVENT - VR Mask Enabled Switched Toggle
    ''' </summary>
    Private Sub MetroSetSwitch_VRMASK(sender As Object) Handles MetroSetSwitch_USER_VR_MASK_ENABLED.SwitchedChanged

        If TAB_CONTROL_OPTIONS_VR.Visible = True Then

            ' Like bloom, the mask needs the VR switch on. The mask trackbar is read only when
            ' this switch toggles, so moving it alone does not change these figures.
            If MetroSetSwitch_USER_VR_ENABLED.Switched = True Then
                If MetroSetSwitch_USER_VR_MASK_ENABLED.Switched = True Then
                    ' CPU, RAM, HDD and GPU are fixed at 10. GPU memory, shader and render equal
                    ' the mask size minus 100, so a size of 130 gives 30 and a size below 100
                    ' gives a negative figure.
                    VIRHMD_MASK_CPU = 10
                    VIRHMD_MASK_RAM = 10
                    VIRHMD_MASK_HDD = 10
                    VIRHMD_MASK_GPU = 10
                    VIRHMD_MASK_GPU_MEM = MetroSetTrackBar_VR_MASK_SIZE.Value - 100
                    VIRHMD_MASK_SHADER = MetroSetTrackBar_VR_MASK_SIZE.Value - 100
                    VIRHMD_MASK_RENDER = MetroSetTrackBar_VR_MASK_SIZE.Value - 100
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

            ' Recalculates after every toggle while the VR tab is visible, including when all
            ' figures are zero.
            CALCULATE_RENDERING()
        End If

    End Sub

#End Region


End Class
