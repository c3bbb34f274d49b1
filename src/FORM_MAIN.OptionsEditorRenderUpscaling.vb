' Drives the upscaling part of the rendering options editor. Choosing an upscaler in the combobox
' shows or hides the scale and sharpness controls, enables or disables the other anti-aliasing
' selectors and writes the seven RENDER_UPSCALING_* cost fields. It then refreshes the input and
' output resolution text through CALCULATE_FSR_RESOLUTIONS or CALCULATE_DLSS_RESOLUTIONS. NIS, FSR
' and DLSS are accepted only while HOME_MT_MODE_TOGGLE is checked; otherwise the selection is
' pushed back to "OFF". Moving the scale trackbar writes the RENDER_UPSCALING_SCALE_* fields and
' the scale label, then refreshes the FSR text. Both handlers call CALCULATE_RENDERING only while
' the rendering tab is visible and the build passes a version gate.
Imports MetroSet_UI.Forms
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Net.Mail
Imports System.Management
Imports Newtonsoft.Json
Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' SelectedItem is an Object compared with String literals through late binding, so each branch
    ''' is a text match on the item's string value. Under VB string comparison a Nothing selection
    ''' equals "", so with no item selected the last branch runs rather than none.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedIndexChanged
        ' "OFF" restores the plain state: every upscaling control is hidden, the three
        ' anti-aliasing selectors are enabled again, and the seven cost fields are zeroed.
        If OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF" Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Visible = False
            OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Visible = False
            OPTIONS_EDITOR_RENDER_USER_MSAA.Enabled = True
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Enabled = True
            OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Enabled = True
            ' These zeros are the same values the empty-selection branch writes, so "OFF" and no
            ' selection feed CALCULATE_RENDERING identically.
            RENDER_UPSCALING_CPU = 0
            RENDER_UPSCALING_RAM = 0
            RENDER_UPSCALING_HDD = 0
            RENDER_UPSCALING_GPU = 0
            RENDER_UPSCALING_GPU_MEM = 0
            RENDER_UPSCALING_RENDER = 0
            RENDER_UPSCALING_SHADER = 0
        ElseIf OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "NIS (Native)" Then
            ' Each upscaler branch checks the multi-threading toggle first. Nothing is changed
            ' until that check passes.
            If HOME_MT_MODE_TOGGLE.Checked = True Then
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Text = "Native Image Scaling"
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Text = "Native Image Sharpening"
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Visible = True
                ' The scale value label stays hidden for NIS and FSR. Only the trackbar Scroll
                ' handler writes its text.
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Visible = False
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Visible = True
                ' NIS reuses the FSR calculation, so its input resolution comes from the scale
                ' trackbar percentage. The call comes after the input/output label is made
                ' visible.
                CALCULATE_FSR_RESOLUTIONS()
                OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Visible = False
                OPTIONS_EDITOR_RENDER_USER_MSAA.Enabled = True
                OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Enabled = True
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Enabled = True
                ' These are fixed cost figures for NIS. FSR uses 15, 20, 20, 75, 25, 30, 70 and
                ' DLSS uses 10, 20, 20, 75, 25, 30, 80 in the same field order.
                RENDER_UPSCALING_CPU = 20
                RENDER_UPSCALING_RAM = 25
                RENDER_UPSCALING_HDD = 25
                RENDER_UPSCALING_GPU = 65
                RENDER_UPSCALING_GPU_MEM = 30
                RENDER_UPSCALING_RENDER = 30
                RENDER_UPSCALING_SHADER = 65
                ' NIS leaves the anti-aliasing mode selector enabled but preselects TAA, so the
                ' user can still change it afterwards.
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "TAA"
            Else
                MessageBox.Show("NOTICE:" & Environment.NewLine & "NIS Requires DCS To Be Run in Multi-Threading Enabled Mode.")
                ' If "OFF" is among the items, this assignment changes the index and re-enters
                ' this handler, which runs the "OFF" branch. When the nested call returns, this
                ' outer call still reaches the version gate below. CALCULATE_RENDERING can
                ' therefore run twice for one rejected choice.
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF"
            End If
        ElseIf OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "AMD FSR" Then
            If HOME_MT_MODE_TOGGLE.Checked = True Then
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Text = "AMD FSR Scaling"
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Text = "AMD FSR Sharpening"
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Visible = False
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Visible = True
                CALCULATE_FSR_RESOLUTIONS()
                OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Visible = False
                OPTIONS_EDITOR_RENDER_USER_MSAA.Enabled = True
                OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Enabled = True
                ' Unlike NIS, FSR locks the anti-aliasing mode selector, yet it still sets it to
                ' TAA before that selector becomes unreachable.
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Enabled = False
                RENDER_UPSCALING_CPU = 15
                RENDER_UPSCALING_RAM = 20
                RENDER_UPSCALING_HDD = 20
                RENDER_UPSCALING_GPU = 75
                RENDER_UPSCALING_GPU_MEM = 25
                RENDER_UPSCALING_RENDER = 30
                RENDER_UPSCALING_SHADER = 70
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "TAA"
            Else
                MessageBox.Show("NOTICE:" & Environment.NewLine & "AMD FSR Requires DCS To Be Run in Multi-Threading Enabled Mode.")
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF"
            End If
        ElseIf OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "NVIDIA DLSS" Then
            If HOME_MT_MODE_TOGGLE.Checked = True Then
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Text = "nVidia DLSS Quality"
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Text = "nVidia DLSS Sharpening"
                ' DLSS hides the scale trackbar because the DLSS mode combobox supplies the fixed
                ' factor instead.
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Visible = False
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Visible = False
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Visible = True
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Visible = True
                OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Visible = True
                ' MSAA and SSAA are set to "DISABLED" before they are disabled, so a previous
                ' choice cannot stay selected while the user is unable to change it.
                OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED"
                OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
                OPTIONS_EDITOR_RENDER_USER_MSAA.Enabled = False
                OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Enabled = False
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Enabled = False
                ' If no DLSS mode has been chosen yet, this call leaves the text "Profile Not
                ' Selected".
                CALCULATE_DLSS_RESOLUTIONS()
                RENDER_UPSCALING_CPU = 10
                RENDER_UPSCALING_RAM = 20
                RENDER_UPSCALING_HDD = 20
                RENDER_UPSCALING_GPU = 75
                RENDER_UPSCALING_GPU_MEM = 25
                RENDER_UPSCALING_RENDER = 30
                RENDER_UPSCALING_SHADER = 80
                ' DLSS selects DLAA as the anti-aliasing mode, while NIS and FSR select TAA.
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "DLAA"
            Else
                MessageBox.Show("NOTICE:" & Environment.NewLine & "nVIdia DLSS Requires DCS To Be Run in Multi-Threading Enabled Mode.")
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF"
            End If
        ElseIf OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "" Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_SHARP_VALUE.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Visible = False
            OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.Visible = False
            OPTIONS_EDITOR_RENDER_USER_MSAA.Enabled = True
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Enabled = True
            OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Enabled = True
            RENDER_UPSCALING_CPU = 0
            RENDER_UPSCALING_RAM = 0
            RENDER_UPSCALING_HDD = 0
            RENDER_UPSCALING_GPU = 0
            RENDER_UPSCALING_GPU_MEM = 0
            RENDER_UPSCALING_RENDER = 0
            RENDER_UPSCALING_SHADER = 0
        End If
        ' The gate recalculates only when the active BUILD is equal to or later than
        ' VERSIONS_CHART_OPTIONS_UPSCALING, because CompareTo returns zero or less when the target
        ' is not newer. New Version throws on a string it cannot parse, and there is no Try here.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            Dim VERSION_ACTIVE As Version = New Version(BUILD)
            Dim VERSION_TARGET As Version = New Version(VERSIONS_CHART_OPTIONS_UPSCALING)
            If VERSION_TARGET.CompareTo(VERSION_ACTIVE) <= 0 Then
                CALCULATE_RENDERING()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Changing the DLSS mode refreshes only the resolution text. The cost fields and
    ''' CALCULATE_RENDERING are left as they are.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedIndexChanged
        CALCULATE_DLSS_RESOLUTIONS()
    End Sub
    ''' <summary>
    ''' Uses fixed per-mode factors instead of the scale trackbar, which is hidden for DLSS.
    ''' Products stay Double and are not rounded. For example, 1920 x 1080 on Quality shows an input
    ''' of 1267.2 x 712.8. Empty or non-numeric width or height text throws in Convert.ToInt32. The
    ''' Catch then replaces the text with a notice. A mode outside these four that is not
    ''' Nothing leaves the text unchanged.
    ''' </summary>
    Private Sub CALCULATE_DLSS_RESOLUTIONS()
        Try
            ' Each named mode repeats the same parse with its own factor: 0.33, 0.5, 0.58 or 0.66.
            ' For example, 2560 x 1440 on Performance shows an input of 1280 x 720. The scale
            ' factor in the header is fixed text and is not derived from the factor.
            If OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Ultra Performance" Then
                Dim User_Value_DLSS_UPSCALING_WIDTH As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text)
                Dim User_Value_DLSS_UPSCALING_HEIGHT As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text)
                ' Integer times a Double literal yields a Double, so the product cannot overflow
                ' Integer even for large widths.
                Dim User_Value_DLSS_UPSCALING_INPUTWIDTH As Double = (User_Value_DLSS_UPSCALING_WIDTH * 0.33)
                Dim User_Value_DLSS_UPSCALING_INPUTHEIGHT As Double = (User_Value_DLSS_UPSCALING_HEIGHT * 0.33)
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: 3.0x | Profile Render Scale: 33%" & Environment.NewLine & "Input Res: " & User_Value_DLSS_UPSCALING_INPUTWIDTH & " x " & User_Value_DLSS_UPSCALING_INPUTHEIGHT & ", Output Res: " & User_Value_DLSS_UPSCALING_WIDTH & " x " & User_Value_DLSS_UPSCALING_HEIGHT
            ElseIf OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Performance" Then
                Dim User_Value_DLSS_UPSCALING_WIDTH As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text)
                Dim User_Value_DLSS_UPSCALING_HEIGHT As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text)
                Dim User_Value_DLSS_UPSCALING_INPUTWIDTH As Double = (User_Value_DLSS_UPSCALING_WIDTH * 0.5)
                Dim User_Value_DLSS_UPSCALING_INPUTHEIGHT As Double = (User_Value_DLSS_UPSCALING_HEIGHT * 0.5)
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: 2.0x | Profile Render Scale: 50%" & Environment.NewLine & "Input Res: " & User_Value_DLSS_UPSCALING_INPUTWIDTH & " x " & User_Value_DLSS_UPSCALING_INPUTHEIGHT & ", Output Res: " & User_Value_DLSS_UPSCALING_WIDTH & " x " & User_Value_DLSS_UPSCALING_HEIGHT
            ElseIf OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Balanced" Then
                Dim User_Value_DLSS_UPSCALING_WIDTH As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text)
                Dim User_Value_DLSS_UPSCALING_HEIGHT As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text)
                Dim User_Value_DLSS_UPSCALING_INPUTWIDTH As Double = (User_Value_DLSS_UPSCALING_WIDTH * 0.58)
                Dim User_Value_DLSS_UPSCALING_INPUTHEIGHT As Double = (User_Value_DLSS_UPSCALING_HEIGHT * 0.58)
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: 1.72x | Profile Render Scale: 58%" & Environment.NewLine & "Input Res: " & User_Value_DLSS_UPSCALING_INPUTWIDTH & " x " & User_Value_DLSS_UPSCALING_INPUTHEIGHT & ", Output Res: " & User_Value_DLSS_UPSCALING_WIDTH & " x " & User_Value_DLSS_UPSCALING_HEIGHT
            ElseIf OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Quality" Then
                Dim User_Value_DLSS_UPSCALING_WIDTH As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text)
                Dim User_Value_DLSS_UPSCALING_HEIGHT As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text)
                Dim User_Value_DLSS_UPSCALING_INPUTWIDTH As Double = (User_Value_DLSS_UPSCALING_WIDTH * 0.66)
                Dim User_Value_DLSS_UPSCALING_INPUTHEIGHT As Double = (User_Value_DLSS_UPSCALING_HEIGHT * 0.66)
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: 1.50x | Profile Render Scale: 66%" & Environment.NewLine & "Input Res: " & User_Value_DLSS_UPSCALING_INPUTWIDTH & " x " & User_Value_DLSS_UPSCALING_INPUTHEIGHT & ", Output Res: " & User_Value_DLSS_UPSCALING_WIDTH & " x " & User_Value_DLSS_UPSCALING_HEIGHT
            ElseIf OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem Is Nothing Then
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Not Selected"
            End If
        Catch ex As Exception
            OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Width / Height Not Valid"
        End Try
    End Sub
    ''' <summary>
    ''' Builds the input and output text from the scale trackbar percentage and the width and height
    ''' boxes. Non-numeric size text throws, and the Catch replaces the text with a notice.
    ''' </summary>
    Private Sub CALCULATE_FSR_RESOLUTIONS()
        Try
            ' The trackbar Value is whole, so rounding it to one decimal leaves it unchanged. At
            ' 66 this is 66, the percentage shown as the render scale.
            Dim User_Value_FSR_UPSCALING_SCALE As Decimal = Math.Round(OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value, 1, MidpointRounding.ToEven)
            ' VB "/" always divides as Double. At 66 the quotient 100 / 66 = 1.5151... rounds to
            ' 1.5, and at 33 it rounds to 3. Double division by zero gives Infinity instead of
            ' throwing.
            Dim User_Value_FSR_UPSCALING_RENDER As Double = Math.Round(100 / OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value, 1, MidpointRounding.ToEven)
            Dim User_Value_FSR_UPSCALING_WIDTH As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text)
            Dim User_Value_FSR_UPSCALING_HEIGHT As Integer = Convert.ToInt32(OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text)
            ' Decimal arithmetic keeps the percentage exact before rounding to whole pixels with
            ' banker's rounding. For example, 1920 x 1080 at 66 gives 1267.2 x 712.8, which
            ' becomes 1267 x 713. An exact half goes to the even neighbour, so 1925 at 50 gives
            ' 962.5, which becomes 962.
            Dim User_Value_FSR_IMAGE_RESOLUTION_X As Decimal = Math.Round(Decimal.Multiply(User_Value_FSR_UPSCALING_WIDTH, Decimal.Divide(User_Value_FSR_UPSCALING_SCALE, 100)), 0, MidpointRounding.ToEven)
            Dim User_Value_FSR_IMAGE_RESOLUTION_y As Decimal = Math.Round(Decimal.Multiply(User_Value_FSR_UPSCALING_HEIGHT, Decimal.Divide(User_Value_FSR_UPSCALING_SCALE, 100)), 0, MidpointRounding.ToEven)
            ' Only the exact values 33, 50, 58 and 66 get a profile name. Any other Value,
            ' including 90, which the Scroll handler labels, falls to the plain percentage form.
            If OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 33 Then
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: " & User_Value_FSR_UPSCALING_RENDER & " | Profile Render Scale: " & User_Value_FSR_UPSCALING_SCALE & "% (Ultra Performance)" & Environment.NewLine & "Input Res: " & User_Value_FSR_IMAGE_RESOLUTION_X & " x " & User_Value_FSR_IMAGE_RESOLUTION_y & ", Output Res: " & User_Value_FSR_UPSCALING_WIDTH & " x " & User_Value_FSR_UPSCALING_HEIGHT
            ElseIf OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 50 Then
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: " & User_Value_FSR_UPSCALING_RENDER & " | Profile Render Scale: " & User_Value_FSR_UPSCALING_SCALE & "% (Performance)" & Environment.NewLine & "Input Res: " & User_Value_FSR_IMAGE_RESOLUTION_X & " x " & User_Value_FSR_IMAGE_RESOLUTION_y & ", Output Res: " & User_Value_FSR_UPSCALING_WIDTH & " x " & User_Value_FSR_UPSCALING_HEIGHT
            ElseIf OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 58 Then
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: " & User_Value_FSR_UPSCALING_RENDER & " | Profile Render Scale: " & User_Value_FSR_UPSCALING_SCALE & "% (Balanced)" & Environment.NewLine & "Input Res: " & User_Value_FSR_IMAGE_RESOLUTION_X & " x " & User_Value_FSR_IMAGE_RESOLUTION_y & ", Output Res: " & User_Value_FSR_UPSCALING_WIDTH & " x " & User_Value_FSR_UPSCALING_HEIGHT
            ElseIf OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 66 Then
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: " & User_Value_FSR_UPSCALING_RENDER & " | Profile Render Scale: " & User_Value_FSR_UPSCALING_SCALE & "% (Quality)" & Environment.NewLine & "Input Res: " & User_Value_FSR_IMAGE_RESOLUTION_X & " x " & User_Value_FSR_IMAGE_RESOLUTION_y & ", Output Res: " & User_Value_FSR_UPSCALING_WIDTH & " x " & User_Value_FSR_UPSCALING_HEIGHT
            Else
                OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Profile Scale Factor: " & User_Value_FSR_UPSCALING_RENDER & " | Profile Render Scale: " & User_Value_FSR_UPSCALING_SCALE & "%" & Environment.NewLine & "Input Res: " & User_Value_FSR_IMAGE_RESOLUTION_X & " x " & User_Value_FSR_IMAGE_RESOLUTION_y & ", Output Res: " & User_Value_FSR_UPSCALING_WIDTH & " x " & User_Value_FSR_UPSCALING_HEIGHT
            End If
        Catch ex As Exception
            OPTIONS_EDITOR_RENDER_UPSCALING_INPUT_OUTPUT.Text = "Width / Height Not Valid"
        End Try
    End Sub
    ''' <summary>
    ''' The scale trackbar raises Scroll with only a sender argument. Each move recomputes the scale
    ''' label, the seven scale cost fields and the FSR text.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR_Scroll(ByVal Sender As Object) Handles OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Scroll
        ' The default label is the fraction, for example 66 becomes "0.66x". The named checks
        ' below overwrite it for 33, 50, 58, 66 and 90.
        OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Text = (OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value / 100) & "x"
        ' Each cost is a plain function of Value. At 66 the quotients are CPU 6.6, RAM and HDD
        ' 1.32, GPU and render 52.8, GPU memory 44, and shader 100 - 59.4 = 40.6.
        RENDER_UPSCALING_SCALE_CPU = OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value / 10
        RENDER_UPSCALING_SCALE_RAM = OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value / 50
        RENDER_UPSCALING_SCALE_HDD = OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value / 50
        RENDER_UPSCALING_SCALE_GPU = OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value / 1.25
        RENDER_UPSCALING_SCALE_GPU_MEM = OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value / 1.5
        RENDER_UPSCALING_SCALE_RENDER = OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value / 1.25
        ' Shader cost alone falls as the scale rises. It drops from 70.3 at 33 to 19 at 90.
        RENDER_UPSCALING_SCALE_SHADER = 100 - (OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value * 0.9)
        If OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 33 Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Text = ("0.33x (MINIMUM / HIGH PERFORMANCE)")
        End If
        If OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 50 Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Text = ("0.5x (LOW / PERFORMANCE)")
        End If
        If OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 58 Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Text = ("0.58x (MEDIUM / BALANCED)")
        End If
        If OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 66 Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Text = ("0.66x (DEFAULT / QUALITY)")
        End If
        If OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 90 Then
            OPTIONS_EDITOR_RENDER_UPSCALING_SCALE_VALUE.Text = (".9x (MAXIMUM / HIGH QUALITY)")
        End If
        ' A Value outside Minimum..Maximum is put back to 66, the value labelled DEFAULT above.
        ' This happens after the label and cost fields were already computed from the earlier
        ' Value.
        If OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value > OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Maximum Or OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value < OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = 66
        End If
        ' This is the same version gate as the upscaler combobox handler. It runs before the FSR
        ' text is refreshed.
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then
            Dim VERSION_ACTIVE As Version = New Version(BUILD)
            Dim VERSION_TARGET As Version = New Version(VERSIONS_CHART_OPTIONS_UPSCALING)
            If VERSION_TARGET.CompareTo(VERSION_ACTIVE) <= 0 Then
                CALCULATE_RENDERING()
            End If
        End If
        ' The FSR text is rebuilt last, after any reset above, so it reflects the final trackbar
        ' Value.
        CALCULATE_FSR_RESOLUTIONS()
    End Sub
End Class
