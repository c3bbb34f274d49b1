' Turns the rendering options the user picks (resolution, monitor profile, avionics resolution,
' mirrors, reflections and texture quality) into per-resource load figures for CPU, RAM, HDD, GPU,
' GPU memory, shader and render. Each handler writes its figures into form-level fields, then
' calls CALCULATE_RENDERING so the combined estimate is rebuilt from the latest set of fields.
' Every settings handler acts only while the rendering tab control is visible; otherwise its
' fields keep their previous values and nothing is recalculated. The resolution preset buttons
' only write the two text boxes, and the resulting TextChanged events drive the aspect and tier
' calculation. The max FPS box copies typed values into a trackbar.
Imports System.Data.OleDb
Imports System.Threading
Imports Microsoft.Win32
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Net.NetworkInformation
Imports System.Management
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The single funnel for all handlers in this file. The calculation is invoked directly, so it
    ''' runs on the calling thread and finishes before the handler that triggered it returns.
    ''' </summary>
    Private Sub CALCULATE_RENDERING()
        T9 = New Thread(AddressOf CALCULATE_RENDERING_MULTI_THREAD)
        CALCULATE_RENDERING_MULTI_THREAD()
    End Sub

    ''' <summary>
    ''' Shared by both boxes, so it fires on every keystroke and on each write from a preset button.
    ''' It only checks that both boxes are non-empty; the numeric check happens in
    ''' ASPECT_RATIO_CALCULATE.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_RESOLUTION_TEXTBOX_TextChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.TextChanged, OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.TextChanged
        If OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.TextLength > 0 And OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.TextLength > 0 Then
            ASPECT_RATIO_CALCULATE()

            ' Only the NVIDIA DLSS choice refreshes its resolution list here, and it does so after
            ' ASPECT_RATIO_CALCULATE has copied in the new height and width.
            If OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "NVIDIA DLSS" Then
                'SET DLSS OPTION LIST
                CALCULATE_DLSS_RESOLUTIONS()


            End If

        End If


    End Sub

    ''' <summary>
    ''' Height is written before width, and each write raises TextChanged. The calculation therefore
    ''' runs twice: once with the new height and the old width, then with both new values. The
    ''' Integer is converted to its digit string on assignment.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON_Click(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON.Click

        OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = 720
        OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = 1280

    End Sub

    ''' <summary>
    ''' 1600 x 900 gives 1,440,000 pixels, exactly the threshold of the third tier in
    ''' ASPECT_RATIO_CALCULATE.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON_Click(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON.Click

        OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = 900
        OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = 1600

    End Sub

    ''' <summary>
    ''' 1920 x 1080 gives 2,073,600 pixels, exactly the threshold of the fourth tier, so this preset
    ''' takes that tier.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON_Click(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON.Click

        OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = 1080
        OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = 1920

    End Sub

    Private Sub OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON_Click(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON.Click

        OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = 1440
        OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = 2560

    End Sub

    Private Sub OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON_Click(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON.Click

        OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = 2160
        OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = 3840

    End Sub

    Private Sub OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON_Click(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON.Click

        OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = 2880
        OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = 5120

    End Sub

    Public Sub ASPECT_RATIO_CALCULATE()

        ' The raw box text is copied into these fields before it is validated below.
        GAME_OPTIONS_EDITOR_HEIGHT_NEW = OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text
        GAME_OPTIONS_EDITOR_WIDTH_NEW = OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text
        ' Both boxes must hold whole-number text; anything else leaves the previous values in place.
        ' The handler only checks that neither box is empty.
        Dim RENDER_ASPECT_HEIGHT As Integer
        Dim RENDER_ASPECT_WIDTH As Integer
        If Not Integer.TryParse(GAME_OPTIONS_EDITOR_HEIGHT_NEW, RENDER_ASPECT_HEIGHT) OrElse Not Integer.TryParse(GAME_OPTIONS_EDITOR_WIDTH_NEW, RENDER_ASPECT_WIDTH) Then Exit Sub
        ' Aspect is width divided by height, rounded to 13 decimals. For example, 1920 / 1080
        ' gives 1.7777777777778, and 1920 / 1200 gives 1.6.
        GAME_OPTIONS_EDITOR_ASPECT_NEW = Math.Round((GAME_OPTIONS_EDITOR_WIDTH_NEW / GAME_OPTIONS_EDITOR_HEIGHT_NEW), 13)
        OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Text = GAME_OPTIONS_EDITOR_ASPECT_NEW
        ' Pixel count used to pick a tier. For example, 2560 x 1440 gives 3,686,400.
        Dim RENDER_RESOLUTION As Double = (Val(GAME_OPTIONS_EDITOR_HEIGHT_NEW) * Val(GAME_OPTIONS_EDITOR_WIDTH_NEW))

        '4:3 LC
        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then

            ' The tier blocks are separate Ifs in ascending order, and each later match overwrites
            ' the earlier one, so the highest threshold reached wins. Anything under 920,600
            ' pixels keeps only this lowest set.
            If RENDER_RESOLUTION < 920600 Then
                RENDER_RESOLUTION_CPU = "15"
                RENDER_RESOLUTION_RAM = "25"
                RENDER_RESOLUTION_HDD = "20"
                RENDER_RESOLUTION_GPU = "25"
                RENDER_RESOLUTION_GPU_MEM = "40"
                RENDER_RESOLUTION_SHADER = 25.0
                RENDER_RESOLUTION_RENDER = 80.0
            End If

            '16:9 HD+
            If RENDER_RESOLUTION >= 920600 Then
                RENDER_RESOLUTION_CPU = "20"
                RENDER_RESOLUTION_RAM = "30"
                RENDER_RESOLUTION_HDD = "25"
                RENDER_RESOLUTION_GPU = "30"
                RENDER_RESOLUTION_GPU_MEM = "50"
                RENDER_RESOLUTION_SHADER = 30.0
                RENDER_RESOLUTION_RENDER = 87.5
            End If

            '16:9 2.5k
            If RENDER_RESOLUTION >= 1440000 Then
                RENDER_RESOLUTION_CPU = "25"
                RENDER_RESOLUTION_RAM = "40"
                RENDER_RESOLUTION_HDD = "30"
                RENDER_RESOLUTION_GPU = "40"
                RENDER_RESOLUTION_GPU_MEM = "60"
                RENDER_RESOLUTION_SHADER = 35.0
                RENDER_RESOLUTION_RENDER = 90.0
            End If

            '16:9 4k
            If RENDER_RESOLUTION >= 2073600 Then
                RENDER_RESOLUTION_CPU = "30"
                RENDER_RESOLUTION_RAM = "50"
                RENDER_RESOLUTION_HDD = "35"
                RENDER_RESOLUTION_GPU = "55"
                RENDER_RESOLUTION_GPU_MEM = "70"
                RENDER_RESOLUTION_SHADER = 40.0
                RENDER_RESOLUTION_RENDER = 92.5
            End If

            '16:9 5K
            If RENDER_RESOLUTION >= 3686400 Then
                RENDER_RESOLUTION_CPU = "35"
                RENDER_RESOLUTION_RAM = "65"
                RENDER_RESOLUTION_HDD = "45"
                RENDER_RESOLUTION_GPU = "70"
                RENDER_RESOLUTION_GPU_MEM = "80"
                RENDER_RESOLUTION_SHADER = 45.0
                RENDER_RESOLUTION_RENDER = 95.0
            End If

            '16:9 8K
            If RENDER_RESOLUTION >= 8294400 Then
                RENDER_RESOLUTION_CPU = "40"
                RENDER_RESOLUTION_RAM = "85"
                RENDER_RESOLUTION_HDD = "70"
                RENDER_RESOLUTION_GPU = "85"
                RENDER_RESOLUTION_GPU_MEM = "90"
                RENDER_RESOLUTION_SHADER = 50.0
                RENDER_RESOLUTION_RENDER = 97.5
            End If

            '16:9 15k
            If RENDER_RESOLUTION >= 14745600 Then
                RENDER_RESOLUTION_CPU = "45"
                RENDER_RESOLUTION_RAM = "90"
                RENDER_RESOLUTION_HDD = "75"
                RENDER_RESOLUTION_GPU = 99.9
                RENDER_RESOLUTION_GPU_MEM = 99.9
                RENDER_RESOLUTION_SHADER = 55.0
                RENDER_RESOLUTION_RENDER = 99.9
            End If

            ' Reached only while the rendering tab is visible. When the tab is hidden, the aspect
            ' box above still updates, but the tier fields and the estimate stay as they were.
            CALCULATE_RENDERING()

        End If

    End Sub

    ''' <summary>
    ''' Two profile names are matched exactly. Any other item, including no selection at all, falls
    ''' through to the Else set, so some monitor profile is always in place after this runs.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX_SelectedValueChanged(Sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedValueChanged

        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then

            If OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedItem = "1camera" Then
                RENDER_MONITORPROFILE_CPU = "30"
                RENDER_MONITORPROFILE_RAM = "30"
                RENDER_MONITORPROFILE_HDD = "30"
                RENDER_MONITORPROFILE_GPU = "33"
                RENDER_MONITORPROFILE_GPU_MEM = "40"
                RENDER_MONITORPROFILE_RENDER = "33"
                RENDER_MONITORPROFILE_SHADER = "20"
            ElseIf OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedItem = "3cameras" Then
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
    ''' Five independent exact-text checks. An item that matches none of them leaves the previous
    ''' avionics figures in place, but the recalculation below still runs.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedValueChanged

        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then

            '256x256 AVIONICS
            If OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "256x256" Then

                RENDER_AVIONICS_RES_CPU = "12"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "20"
                RENDER_AVIONICS_RES_GPU = "25"
                RENDER_AVIONICS_RES_GPU_MEM = "20"
                RENDER_AVIONICS_RES_SHADER = "15"
                RENDER_AVIONICS_RES_RENDER = "35"

            End If

            '512x512 AVIONICS
            If OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512" Then

                RENDER_AVIONICS_RES_CPU = "24"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "25"
                RENDER_AVIONICS_RES_GPU = "30"
                RENDER_AVIONICS_RES_GPU_MEM = "40"
                RENDER_AVIONICS_RES_SHADER = "30"
                RENDER_AVIONICS_RES_RENDER = "70"

            End If

            '512x512 XT AVIONICS
            If OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512x Every Frame" Then

                ' Each "Every Frame" variant costs more than its base size on every resource
                ' except RAM, which stays 20 across all five options. For example, 512x512 has CPU
                ' 24 and this variant has CPU 28.
                RENDER_AVIONICS_RES_CPU = "28"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "30"
                RENDER_AVIONICS_RES_GPU = "35"
                RENDER_AVIONICS_RES_GPU_MEM = "45"
                RENDER_AVIONICS_RES_SHADER = "35"
                RENDER_AVIONICS_RES_RENDER = "75"

            End If

            '1024x1024 AVIONICS
            If OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "1024x1024" Then

                RENDER_AVIONICS_RES_CPU = "48"
                RENDER_AVIONICS_RES_RAM = "20"
                RENDER_AVIONICS_RES_HDD = "40"
                RENDER_AVIONICS_RES_GPU = "40"
                RENDER_AVIONICS_RES_GPU_MEM = "80"
                RENDER_AVIONICS_RES_SHADER = "60"
                RENDER_AVIONICS_RES_RENDER = "95"

            End If

            '1024x1024 XT AVIONICS
            If OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "1024x1024 Every Frame" Then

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
    ''' Turning the switch on loads fixed figures. Turning it off writes zero to every figure rather
    ''' than leaving the on values behind.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH_MIRRORS(sender As Object) Handles OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.SwitchedChanged

        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then


            If OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = True Then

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
    ''' The same figures as the mirrors switch except for shader, which is 50 here against 35.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH_Switched(sender As Object) Handles OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.SwitchedChanged

        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then

            If OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = True Then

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
    ''' Only LOW, MEDIUM and HIGH are recognised; any other item keeps the previous texture figures.
    ''' CPU is 15 at every level, while GPU memory rises from 33 to 66 to 99.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX_SelectedValueChanged(sender As Object, e As EventArgs) Handles OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedValueChanged


        If TAB_CONTROL_OPTIONS_RENDERING.Visible = True Then


            If OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "LOW" Then

                RENDER_TEXTURESQUAL_CPU = "15"
                RENDER_TEXTURESQUAL_RAM = "25"
                RENDER_TEXTURESQUAL_HDD = "25"
                RENDER_TEXTURESQUAL_GPU = "25"
                RENDER_TEXTURESQUAL_GPU_MEM = "33"
                RENDER_TEXTURESQUAL_RENDER = "25"
                RENDER_TEXTURESQUAL_SHADER = "25"

            End If

            If OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "MEDIUM" Then

                RENDER_TEXTURESQUAL_CPU = "15"
                RENDER_TEXTURESQUAL_RAM = "35"
                RENDER_TEXTURESQUAL_HDD = "35"
                RENDER_TEXTURESQUAL_GPU = "35"
                RENDER_TEXTURESQUAL_GPU_MEM = "66"
                RENDER_TEXTURESQUAL_RENDER = "35"
                RENDER_TEXTURESQUAL_SHADER = "35"

            End If

            If OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "HIGH" Then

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
    ''' Clearing the box on click lets the user type a fresh value. The clear raises TextChanged
    ''' with empty text, which leaves the trackbar untouched. Any exception is ignored.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_RENDER_MAX_FPS_Clicked(Sender As Object, E As EventArgs) Handles OPTIONS_EDITOR_RENDER_MAX_FPS.Click

        Try
            If OPTIONS_EDITOR_RENDER_MAX_FPS.Focused = True Then

                OPTIONS_EDITOR_RENDER_MAX_FPS.Text = ""

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub OPTIONS_EDITOR_RENDER_MAX_FPS_TextChanged(Sender As Object, E As EventArgs) Handles OPTIONS_EDITOR_RENDER_MAX_FPS.TextChanged

        ' Stays 0 when the box is empty or Convert.ToInt32 throws (letters, overflow). Since 0 is
        ' below 30, the trackbar is then left alone.
        Dim RENDER_MAXFPS As Integer = 0

        Try
            If OPTIONS_EDITOR_RENDER_MAX_FPS.Text.Count <> 0 Then

                RENDER_MAXFPS = Convert.ToInt32(OPTIONS_EDITOR_RENDER_MAX_FPS.Text)

            End If

        Catch ex As Exception

        End Try

        Try

            ' The focus test means only edits made while the box has focus move the trackbar. The
            ' range check keeps partial entries out. For example, typing 144 skips "1" and "14"
            ' and sets the trackbar on "144".
            If OPTIONS_EDITOR_RENDER_MAX_FPS.Focused = True AndAlso OPTIONS_EDITOR_RENDER_MAX_FPS.Text <> "" AndAlso (RENDER_MAXFPS >= 30 And RENDER_MAXFPS <= 300) Then

                ' The text is converted implicitly to the trackbar's value. Any exception from the
                ' assignment is swallowed by the Catch below.
                OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value = OPTIONS_EDITOR_RENDER_MAX_FPS.Text


            End If


        Catch ex As Exception

        End Try

    End Sub

End Class
