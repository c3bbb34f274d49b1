' Turns the user's choices into per-resource weights for the rendering estimate. The inputs are
' screen resolution (typed or set by preset buttons), monitor profile, avionics resolution,
' mirrors, reflections, texture quality and external FOV. Each input writes seven weights (CPU,
' RAM, HDD, GPU, GPU memory, shader, render) into its own group of form-level RENDER_* fields and
' then calls CALCULATE_RENDERING. Weights and recalculation change only while
' TAB_CONTROL_OPTIONS_RENDERING is visible, so hidden-tab edits leave earlier weights in place.
' The gamma and FOV track bars also label their current value.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs CALCULATE_RENDERING_MULTI_THREAD directly on the calling thread. The recalculation
    ''' therefore finishes before the handler that asked for it returns, and it sees the RENDER_*
    ''' fields exactly as that handler left them.
    ''' </summary>
    Private Sub CALCULATE_RENDERING()
        T9 = New Threading.Thread(AddressOf CALCULATE_RENDERING_MULTI_THREAD)
        CALCULATE_RENDERING_MULTI_THREAD()
    End Sub

    ''' <summary>
    ''' Recalculates only once both boxes hold some text; whether that text is a whole number is
    ''' checked inside ASPECT_RATIO_CALCULATE. Each preset button writes height first and width
    ''' second, and each assignment that changes the text raises this handler. A preset click can
    ''' therefore run the calculation twice: first with the new height and the old width, then with
    ''' both new values. The second run is the one whose results remain.
    ''' </summary>
    Private Sub TextBox_USER_HEIGHT_WIDTH_TextChanged(sender As Object, e As EventArgs) Handles TextBox_USER_HEIGHT.TextChanged, TextBox_USER_WIDTH.TextChanged
        If TextBox_USER_WIDTH.TextLength > 0 And TextBox_USER_HEIGHT.TextLength > 0 Then
            ASPECT_RATIO_CALCULATE()
        End If
    End Sub

    ''' <summary>
    ''' Each preset's width × height lands on a pixel-count threshold in ASPECT_RATIO_CALCULATE,
    ''' e.g. 1920 × 1080 = 2073600.
    ''' </summary>
    Private Sub Button_SCREEN_720P_Click(sender As Object, e As EventArgs) Handles Button_SCREEN_720P.Click
        TextBox_USER_HEIGHT.Text = "720"
        TextBox_USER_WIDTH.Text = "1280"
    End Sub

    Private Sub Button_SCREEN_900P_Click(sender As Object, e As EventArgs) Handles Button_SCREEN_900P.Click
        TextBox_USER_HEIGHT.Text = "900"
        TextBox_USER_WIDTH.Text = "1600"
    End Sub

    Private Sub Button_SCREEN_1080P_Click(sender As Object, e As EventArgs) Handles Button_SCREEN_1080P.Click
        TextBox_USER_HEIGHT.Text = "1080"
        TextBox_USER_WIDTH.Text = "1920"
    End Sub

    Private Sub Button_SCREEN_1440P_Click(sender As Object, e As EventArgs) Handles Button_SCREEN_1440P.Click
        TextBox_USER_HEIGHT.Text = "1440"
        TextBox_USER_WIDTH.Text = "2560"
    End Sub

    Private Sub Button_SCREEN_2160P_Click(sender As Object, e As EventArgs) Handles Button_SCREEN_2160P.Click
        TextBox_USER_HEIGHT.Text = "2160"
        TextBox_USER_WIDTH.Text = "3840"
    End Sub

    Private Sub Button_SCREEN_2880P_Click(sender As Object, e As EventArgs) Handles Button_SCREEN_2880P.Click
        TextBox_USER_HEIGHT.Text = "2880"
        TextBox_USER_WIDTH.Text = "5120"
    End Sub

    ''' <summary>
    ''' Sets the aspect box from the two text boxes in every case. When the rendering tab is
    ''' visible, it also picks a resolution tier from the pixel count and recalculates.
    ''' </summary>
    Public Sub ASPECT_RATIO_CALCULATE()
        SG_HEIGHT_NEW = TextBox_USER_HEIGHT.Text
        SG_WIDTH_NEW = TextBox_USER_WIDTH.Text
        ' Both boxes must hold whole-number text; anything else leaves the previous values in place.
        ' SG_HEIGHT_NEW and SG_WIDTH_NEW already hold the box text by then.
        Dim SG_HEIGHT_INT As Integer
        Dim SG_WIDTH_INT As Integer
        If Not Integer.TryParse(SG_HEIGHT_NEW, SG_HEIGHT_INT) OrElse Not Integer.TryParse(SG_WIDTH_NEW, SG_WIDTH_INT) Then Exit Sub
        ' Width over height, rounded to 13 decimals. For example, 1920 / 1080 gives
        ' 1.7777777777778, which is also what the aspect box shows.
        SG_ASPECT_NEW = Math.Round(SG_WIDTH_NEW / SG_HEIGHT_NEW, 13)
        TextBox_USER_ASPECT.Text = SG_ASPECT_NEW
        Dim SG_PIXELCOUNT As Double = Val(SG_HEIGHT_NEW) * Val(SG_WIDTH_NEW)

        ' The tiers are separate If blocks, not ElseIf, so each block whose inclusive threshold is
        ' reached overwrites the one before, and the highest threshold reached wins. Traced with
        ' the presets: 1280×720 = 921600 falls in the >= 920600 tier. 1600×900 = 1440000,
        ' 1920×1080 = 2073600, 2560×1440 = 3686400, 3840×2160 = 8294400 and 5120×2880 = 14745600
        ' each hit their own threshold exactly. Only counts below 920600 get the first block.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            If SG_PIXELCOUNT < 920600 Then
                RENDER_RESOLUTION_CPU = "15"
                RENDER_RESOLUTION_RAM = "25"
                RENDER_RESOLUTION_HDD = "20"
                RENDER_RESOLUTION_GPU = "25"
                RENDER_RESOLUTION_GPU_MEM = "40"
                RENDER_RESOLUTION_SHADER = 25
                RENDER_RESOLUTION_RENDER = 80
            End If
            If SG_PIXELCOUNT >= 920600 Then
                RENDER_RESOLUTION_CPU = "20"
                RENDER_RESOLUTION_RAM = "30"
                RENDER_RESOLUTION_HDD = "25"
                RENDER_RESOLUTION_GPU = "30"
                RENDER_RESOLUTION_GPU_MEM = "50"
                RENDER_RESOLUTION_SHADER = 30
                RENDER_RESOLUTION_RENDER = 87.5
            End If

            If SG_PIXELCOUNT >= 1440000 Then
                RENDER_RESOLUTION_CPU = "25"
                RENDER_RESOLUTION_RAM = "40"
                RENDER_RESOLUTION_HDD = "30"
                RENDER_RESOLUTION_GPU = "40"
                RENDER_RESOLUTION_GPU_MEM = "60"
                RENDER_RESOLUTION_SHADER = 35
                RENDER_RESOLUTION_RENDER = 90
            End If

            If SG_PIXELCOUNT >= 2073600 Then
                RENDER_RESOLUTION_CPU = "30"
                RENDER_RESOLUTION_RAM = "50"
                RENDER_RESOLUTION_HDD = "35"
                RENDER_RESOLUTION_GPU = "55"
                RENDER_RESOLUTION_GPU_MEM = "70"
                RENDER_RESOLUTION_SHADER = 40
                RENDER_RESOLUTION_RENDER = 92.5
            End If

            If SG_PIXELCOUNT >= 3686400 Then
                RENDER_RESOLUTION_CPU = "35"
                RENDER_RESOLUTION_RAM = "65"
                RENDER_RESOLUTION_HDD = "45"
                RENDER_RESOLUTION_GPU = "70"
                RENDER_RESOLUTION_GPU_MEM = "80"
                RENDER_RESOLUTION_SHADER = 45
                RENDER_RESOLUTION_RENDER = 95
            End If

            If SG_PIXELCOUNT >= 8294400 Then
                RENDER_RESOLUTION_CPU = "40"
                RENDER_RESOLUTION_RAM = "85"
                RENDER_RESOLUTION_HDD = "70"
                RENDER_RESOLUTION_GPU = "85"
                RENDER_RESOLUTION_GPU_MEM = "90"
                RENDER_RESOLUTION_SHADER = 50
                RENDER_RESOLUTION_RENDER = 97.5
            End If

            If SG_PIXELCOUNT >= 14745600 Then
                RENDER_RESOLUTION_CPU = "45"
                RENDER_RESOLUTION_RAM = "90"
                RENDER_RESOLUTION_HDD = "75"
                RENDER_RESOLUTION_GPU = 99.9
                RENDER_RESOLUTION_GPU_MEM = 99.9
                RENDER_RESOLUTION_SHADER = 55
                RENDER_RESOLUTION_RENDER = 99.9
            End If
            ' Runs only after all seven weights of the chosen tier are written, so the calculation
            ' never mixes two tiers.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Only the exact items "1camera" and "3cameras" get their own weights. Any other selection,
    ''' including none, falls to the Else profile. So, unlike the avionics and texture lists, this
    ''' handler rewrites all seven RENDER_MONITORPROFILE fields whenever the tab is visible.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_MONITOR_SelectedValueChanged(Sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_MONITOR.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            If MetroSetComboBox_USER_MONITOR.SelectedItem = "1camera" Then
                RENDER_MONITORPROFILE_CPU = "30"
                RENDER_MONITORPROFILE_RAM = "30"
                RENDER_MONITORPROFILE_HDD = "30"
                RENDER_MONITORPROFILE_GPU = "33"
                RENDER_MONITORPROFILE_GPU_MEM = "40"
                RENDER_MONITORPROFILE_RENDER = "33"
                RENDER_MONITORPROFILE_SHADER = "20"
            ElseIf MetroSetComboBox_USER_MONITOR.SelectedItem = "3cameras" Then
                RENDER_MONITORPROFILE_CPU = "90"
                RENDER_MONITORPROFILE_RAM = "70"
                RENDER_MONITORPROFILE_HDD = "40"
                RENDER_MONITORPROFILE_GPU = "99"
                RENDER_MONITORPROFILE_GPU_MEM = "99"
                RENDER_MONITORPROFILE_RENDER = "99"
                RENDER_MONITORPROFILE_SHADER = "75"
            Else
                RENDER_MONITORPROFILE_CPU = "80"
                RENDER_MONITORPROFILE_RAM = "50"
                RENDER_MONITORPROFILE_HDD = "50"
                RENDER_MONITORPROFILE_GPU = "85"
                RENDER_MONITORPROFILE_GPU_MEM = 99.9
                RENDER_MONITORPROFILE_RENDER = "85"
                RENDER_MONITORPROFILE_SHADER = "35"
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Items are matched by exact text in separate If blocks, so the strings must match the combo
    ''' box items character for character. A selection matching none of the five leaves the
    ''' RENDER_AVIONICS_RES fields at their previous values, yet CALCULATE_RENDERING still runs.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_AVIONICS_RES_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_AVIONICS_RES.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            If MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "256x256" Then
                RENDER_AVIONICS_RES_CPU = "12"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "20"
                RENDER_AVIONICS_RES_GPU = "25"
                RENDER_AVIONICS_RES_GPU_MEM = "20"
                RENDER_AVIONICS_RES_SHADER = "15"
                RENDER_AVIONICS_RES_RENDER = "35"
            End If
            If MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "512x512" Then
                RENDER_AVIONICS_RES_CPU = "24"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "25"
                RENDER_AVIONICS_RES_GPU = "30"
                RENDER_AVIONICS_RES_GPU_MEM = "40"
                RENDER_AVIONICS_RES_SHADER = "30"
                RENDER_AVIONICS_RES_RENDER = "70"
            End If
            ' The Every Frame variants sit a few points above their base size, e.g. CPU 24 → 28 at
            ' 512x512 and 48 → 52 at 1024x1024.
            If MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "512x512x Every Frame" Then
                RENDER_AVIONICS_RES_CPU = "28"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "30"
                RENDER_AVIONICS_RES_GPU = "35"
                RENDER_AVIONICS_RES_GPU_MEM = "45"
                RENDER_AVIONICS_RES_SHADER = "35"
                RENDER_AVIONICS_RES_RENDER = "75"
            End If
            If MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "1024x1024" Then
                RENDER_AVIONICS_RES_CPU = "48"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "40"
                RENDER_AVIONICS_RES_GPU = "40"
                RENDER_AVIONICS_RES_GPU_MEM = "80"
                RENDER_AVIONICS_RES_SHADER = "60"
                RENDER_AVIONICS_RES_RENDER = "95"
            End If
            If MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "1024x1024 Every Frame" Then
                RENDER_AVIONICS_RES_CPU = "52"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "45"
                RENDER_AVIONICS_RES_GPU = "45"
                RENDER_AVIONICS_RES_GPU_MEM = "90"
                RENDER_AVIONICS_RES_SHADER = "65"
                RENDER_AVIONICS_RES_RENDER = "100"
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Switched on, the mirrors add fixed weights. Switched off, all seven fields are set to zero,
    ''' which removes the mirrors' share instead of leaving the last on values behind.
    ''' </summary>
    Private Sub MetroSetSwitch_MIRRORS(sender As Object) Handles MetroSetSwitch_USER_MIRRORS.SwitchedChanged
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            If MetroSetSwitch_USER_MIRRORS.Switched = True Then
                RENDER_MIRRORS_CPU = "60"
                RENDER_MIRRORS_RAM = "25"
                RENDER_MIRRORS_HDD = "25"
                RENDER_MIRRORS_GPU = "75"
                RENDER_MIRRORS_GPU_MEM = "40"
                RENDER_MIRRORS_SHADER = "35"
                RENDER_MIRRORS_RENDER = 99.9
            Else
                RENDER_MIRRORS_CPU = "0"
                RENDER_MIRRORS_RAM = "0"
                RENDER_MIRRORS_HDD = "0"
                RENDER_MIRRORS_GPU = "0"
                RENDER_MIRRORS_GPU_MEM = "0"
                RENDER_MIRRORS_SHADER = "0"
                RENDER_MIRRORS_RENDER = "0"
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same on/off pattern as the mirrors switch, using its own RENDER_REFLECTIONS
    ''' fields. The on values match the mirrors' values except shader, which is 50 here against 35.
    ''' </summary>
    Private Sub MetroSetSwitch_REFLECTIONS(sender As Object) Handles MetroSetSwitch_USER_REFLECTIONS.SwitchedChanged
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            If MetroSetSwitch_USER_REFLECTIONS.Switched = True Then
                RENDER_REFLECTIONS_CPU = "60"
                RENDER_REFLECTIONS_RAM = "25"
                RENDER_REFLECTIONS_HDD = "25"
                RENDER_REFLECTIONS_GPU = "75"
                RENDER_REFLECTIONS_GPU_MEM = "40"
                RENDER_REFLECTIONS_SHADER = "50"
                RENDER_REFLECTIONS_RENDER = 99.9
            Else
                RENDER_REFLECTIONS_CPU = "0"
                RENDER_REFLECTIONS_RAM = "0"
                RENDER_REFLECTIONS_HDD = "0"
                RENDER_REFLECTIONS_GPU = "0"
                RENDER_REFLECTIONS_GPU_MEM = "0"
                RENDER_REFLECTIONS_SHADER = "0"
                RENDER_REFLECTIONS_RENDER = "0"
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Matches "LOW", "MEDIUM" and "HIGH" by exact text; any other item keeps the previous texture
    ''' weights but still triggers the recalculation. CPU stays at 15 for every level, while GPU
    ''' memory climbs 33, 66, 99.
    ''' </summary>
    Private Sub MetroSetComboBox_USER_TEXQ_SelectedValueChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_USER_TEXQ.SelectedValueChanged
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            If MetroSetComboBox_USER_TEXQ.SelectedItem = "LOW" Then
                RENDER_TEXTURESQUAL_CPU = "15"
                RENDER_TEXTURESQUAL_RAM = "25"
                RENDER_TEXTURESQUAL_HDD = "25"
                RENDER_TEXTURESQUAL_GPU = "25"
                RENDER_TEXTURESQUAL_GPU_MEM = "33"
                RENDER_TEXTURESQUAL_RENDER = "25"
                RENDER_TEXTURESQUAL_SHADER = "25"
            End If
            If MetroSetComboBox_USER_TEXQ.SelectedItem = "MEDIUM" Then
                RENDER_TEXTURESQUAL_CPU = "15"
                RENDER_TEXTURESQUAL_RAM = "35"
                RENDER_TEXTURESQUAL_HDD = "35"
                RENDER_TEXTURESQUAL_GPU = "35"
                RENDER_TEXTURESQUAL_GPU_MEM = "66"
                RENDER_TEXTURESQUAL_RENDER = "35"
                RENDER_TEXTURESQUAL_SHADER = "35"
            End If
            If MetroSetComboBox_USER_TEXQ.SelectedItem = "HIGH" Then
                RENDER_TEXTURESQUAL_CPU = "15"
                RENDER_TEXTURESQUAL_RAM = "50"
                RENDER_TEXTURESQUAL_HDD = "50"
                RENDER_TEXTURESQUAL_GPU = "40"
                RENDER_TEXTURESQUAL_GPU_MEM = "99"
                RENDER_TEXTURESQUAL_RENDER = "40"
                RENDER_TEXTURESQUAL_SHADER = "40"
            End If
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Shows the track bar position divided by ten, so 22 displays as 2.2. The checks run in order
    ''' and later matches overwrite earlier ones: 10 gets LOW and then MINIMUM, 35 gets HIGH and
    ''' then MAXIMUM, and 22 matches only DEFAULT. Traced: position 10 gives "1 (MINIMUM)" and 15
    ''' gives "1.5 (LOW)". This handler touches only the label, with no RENDER_* field and no
    ''' recalculation.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_GAMMA_Scroll(sender As Object) Handles MetroSetTrackBar_USER_GAMMA.Scroll
        If MetroSetTrackBar_USER_GAMMA.Value < 22 Then
            MetroSetLabel_USER_GAMMA_VALUE.Text = (MetroSetTrackBar_USER_GAMMA.Value / 10) & " (LOW)"
        End If
        If MetroSetTrackBar_USER_GAMMA.Value > 22 Then
            MetroSetLabel_USER_GAMMA_VALUE.Text = (MetroSetTrackBar_USER_GAMMA.Value / 10) & " (HIGH)"
        End If
        If MetroSetTrackBar_USER_GAMMA.Value = 35 Then
            MetroSetLabel_USER_GAMMA_VALUE.Text = (MetroSetTrackBar_USER_GAMMA.Value / 10) & " (MAXIMUM)"
        End If
        If MetroSetTrackBar_USER_GAMMA.Value = 22 Then
            MetroSetLabel_USER_GAMMA_VALUE.Text = (MetroSetTrackBar_USER_GAMMA.Value / 10) & " (DEFAULT)"
        End If
        If MetroSetTrackBar_USER_GAMMA.Value = 10 Then
            MetroSetLabel_USER_GAMMA_VALUE.Text = (MetroSetTrackBar_USER_GAMMA.Value / 10) & " (MINIMUM)"
        End If
    End Sub

    ''' <summary>
    ''' Uses the same label scheme as gamma, but in whole degrees with 70 as the split point. 30
    ''' shows MINIMUM, 140 shows MAXIMUM, 70 shows DEFAULT, and other values show NARROW or WIDE.
    ''' The label updates even while the rendering tab is hidden.
    ''' </summary>
    Private Sub MetroSetTrackBar_USER_EXTFOV_Scroll(sender As Object) Handles MetroSetTrackBar_USER_EXTFOV.Scroll
        If MetroSetTrackBar_USER_EXTFOV.Value < 70 Then
            MetroSetLabel_USER_EXTFOV_VALUE.Text = MetroSetTrackBar_USER_EXTFOV.Value & "° (NARROW)"
        End If
        If MetroSetTrackBar_USER_EXTFOV.Value > 70 Then
            MetroSetLabel_USER_EXTFOV_VALUE.Text = MetroSetTrackBar_USER_EXTFOV.Value & "° (WIDE)"
        End If
        If MetroSetTrackBar_USER_EXTFOV.Value = 30 Then
            MetroSetLabel_USER_EXTFOV_VALUE.Text = MetroSetTrackBar_USER_EXTFOV.Value & "° (MINIMUM)"
        End If
        If MetroSetTrackBar_USER_EXTFOV.Value = 140 Then
            MetroSetLabel_USER_EXTFOV_VALUE.Text = MetroSetTrackBar_USER_EXTFOV.Value & "° (MAXIMUM)"
        End If
        If MetroSetTrackBar_USER_EXTFOV.Value = 70 Then
            MetroSetLabel_USER_EXTFOV_VALUE.Text = MetroSetTrackBar_USER_EXTFOV.Value & "° (DEFAULT)"
        End If
        ' All seven FOV weights scale linearly at 0.75 per degree: 70° gives 52.5 and 140° gives
        ' 105. Unlike the fixed tables above, whose values stay at or below 100, this weight can
        ' exceed 100. The recalculation runs on every scroll step while the tab is visible.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            RENDER_EXTFOV_CPU = MetroSetTrackBar_USER_EXTFOV.Value * 0.75
            RENDER_EXTFOV_RAM = MetroSetTrackBar_USER_EXTFOV.Value * 0.75
            RENDER_EXTFOV_HDD = MetroSetTrackBar_USER_EXTFOV.Value * 0.75
            RENDER_EXTFOV_GPU = MetroSetTrackBar_USER_EXTFOV.Value * 0.75
            RENDER_EXTFOV_GPU_MEM = MetroSetTrackBar_USER_EXTFOV.Value * 0.75
            RENDER_EXTFOV_SHADER = MetroSetTrackBar_USER_EXTFOV.Value * 0.75
            RENDER_EXTFOV_RENDER = MetroSetTrackBar_USER_EXTFOV.Value * 0.75
            CALCULATE_RENDERING()
        End If
    End Sub

End Class
