Imports System.IO

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Shows the scanned preset (GAME_OPTIONS_EDITOR_PRESETFILE) in the editor: the file text in
    ''' the first text box and each scanned value in its control, with the same conversions and
    ''' version gates as PRESET_EDITOR_IMPORT_SETTINGS. The state of the controls just after loading
    ''' is kept as each option's _OLD value, the baseline for the compare and the save, and as the
    ''' user's previous values. Run PRESET_EDITOR_SCAN first.
    ''' </summary>
    Sub PRESET_EDITOR_LOAD_PRESET()
        If Not My.Computer.FileSystem.FileExists(GAME_OPTIONS_EDITOR_PRESETFILE) Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Preset File Does Not Exist")
            GAME_OPTIONS_EDITOR_PRESET_LOADED_INTO_EDITOR = False
            Exit Sub
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Loading Preset Settings to UI")
        OPTIONS_PRESET_EDITOR_BOX_A.Text = File.ReadAllText(GAME_OPTIONS_EDITOR_PRESETFILE)
        GAME_OPTIONS_EDITOR_SETTINGS_SUCCESS = 0
        GAME_OPTIONS_EDITOR_SETTINGS_FAIL = 0

        Try
            BUILD = GetFileVersionInfo(SELECTED_LAUNCHER).ToString
        Catch ex As Exception
            BUILD = SELECTED_BUILDVERS
        End Try
        If BUILD Is Nothing Then
            BUILD = "0.0.0.0"
        End If

        Try
            OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = GAME_OPTIONS_EDITOR_HEIGHT
            OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = GAME_OPTIONS_EDITOR_WIDTH
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Resolution Height/Width")
        End Try
        Try
            OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Text = GAME_OPTIONS_EDITOR_ASPECT
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Resolution Aspect Ratio")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_MIRRORS = "true" Then
                OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = True
            ElseIf GAME_OPTIONS_EDITOR_MIRRORS = "false" Then
                OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = False
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Mirror Render Setting")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_REFLECTIONS = "true" Then
                OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = True
            ElseIf GAME_OPTIONS_EDITOR_REFLECTIONS = "false" Then
                OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = False
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Reflection Render Setting")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_VSYNC = "true" Then
                OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched = True
            ElseIf GAME_OPTIONS_EDITOR_VSYNC = "false" Then
                OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched = False
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VSYNC Render Setting")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_FULLSCR = "true" Then
                OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Switched = True
            ElseIf GAME_OPTIONS_EDITOR_FULLSCR = "false" Then
                OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Switched = False
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Full Screen Render Setting")
        End Try
        Try
            MONITOR_SETUP_SCAN()
            OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_MONITOR
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Monitor Rendering Profile")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_AVIONICSRES = 0 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "256x256"
            ElseIf GAME_OPTIONS_EDITOR_AVIONICSRES = 1 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512"
            ElseIf GAME_OPTIONS_EDITOR_AVIONICSRES = 2 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512 Every Frame"
            ElseIf GAME_OPTIONS_EDITOR_AVIONICSRES = 3 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "1024x1024"
            ElseIf GAME_OPTIONS_EDITOR_AVIONICSRES = 4 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "1024x1024 Every Frame"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Avionics Rendering Resolution")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_TQ = 0 Then
                OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_TQ = 1 Then
                OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_TQ = 2 Then
                OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Object Texture Rendering Quality")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_SCRFORMAT = "png" Then
                OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "PNG"
            ElseIf GAME_OPTIONS_EDITOR_SCRFORMAT = "jpg" Then
                OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "JPEG"
            ElseIf GAME_OPTIONS_EDITOR_SCRFORMAT = "bmp" Then
                OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "BITMAP"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Screenshot Rendering Format")
        End Try
        Try
            OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = GAME_OPTIONS_EDITOR_GAMMA * 10
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Rendering Gamma")
        End Try
        Try
            OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value = GAME_OPTIONS_EDITOR_EXTFOV
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Rendering External FOV")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_GUISCALE = "1" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "1"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.0x (DEFAULT)"
            ElseIf GAME_OPTIONS_EDITOR_GUISCALE = "1.25" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "2"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.25x"
            ElseIf GAME_OPTIONS_EDITOR_GUISCALE = "1.5" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "3"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.5x"
            ElseIf GAME_OPTIONS_EDITOR_GUISCALE = "1.75" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "4"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.75x"
            ElseIf GAME_OPTIONS_EDITOR_GUISCALE = "2" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "5"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "2.0x"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Rendering GUI Scale")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_FONTSCALE = "1" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "1"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.0x (DEFAULT)"
            ElseIf GAME_OPTIONS_EDITOR_FONTSCALE = "1.25" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "2"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.25x"
            ElseIf GAME_OPTIONS_EDITOR_FONTSCALE = "1.5" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "3"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.5x"
            ElseIf GAME_OPTIONS_EDITOR_FONTSCALE = "1.75" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "4"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.75x"
            ElseIf GAME_OPTIONS_EDITOR_FONTSCALE = "2" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "5"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "2.0x"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Rendering Font Scale")
        End Try
        If New Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES).CompareTo(New Version(BUILD)) <= 0 Then
            Try
                If GAME_OPTIONS_EDITOR_AA_MODE = "OFF" Then
                    OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "DISABLED"
                ElseIf GAME_OPTIONS_EDITOR_AA_MODE = "MSAA" Then
                    If GAME_OPTIONS_EDITOR_MSAA = 1 Then
                        OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 2X"
                    ElseIf GAME_OPTIONS_EDITOR_MSAA = 2 Then
                        OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 4X"
                    End If
                ElseIf GAME_OPTIONS_EDITOR_AA_MODE = "TAA" Then
                    OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "TEMPORAL ANTI-ALIASING"
                ElseIf GAME_OPTIONS_EDITOR_AA_MODE = "DLAA" Then
                    OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "DEEP LEARNING ANTI-ALIASING (RTX)"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Anti-Aliasing Mode")
            End Try
        ElseIf New Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES).CompareTo(New Version(BUILD)) > 0 Then
            Try
                If GAME_OPTIONS_EDITOR_MSAA = 0 Then
                    OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED"
                ElseIf GAME_OPTIONS_EDITOR_MSAA = 1 Then
                    OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "2X"
                ElseIf GAME_OPTIONS_EDITOR_MSAA = 2 Then
                    OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "4X"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load MSAA")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_SSAA = 0 Then
                    OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
                ElseIf GAME_OPTIONS_EDITOR_SSAA = 1 Then
                    OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "1.5X"
                ElseIf GAME_OPTIONS_EDITOR_SSAA = 2 Then
                    OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "2.0X"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load SSAA")
            End Try
        End If
        Try
            If GAME_OPTIONS_EDITOR_AF = 0 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_AF = 1 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "2X"
            ElseIf GAME_OPTIONS_EDITOR_AF = 2 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "4X"
            ElseIf GAME_OPTIONS_EDITOR_AF = 3 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "8X"
            ElseIf GAME_OPTIONS_EDITOR_AF = 4 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "16X"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Anistrophic Filtering")
        End Try
        If New Version(VERSIONS_CHART_OPTIONS_UPSCALING).CompareTo(New Version(BUILD)) <= 0 Then
            Try
                If GAME_OPTIONS_EDITOR_UPSCALING = "OFF" Then
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF"
                ElseIf GAME_OPTIONS_EDITOR_UPSCALING = "NIS" Then
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "NIS (Native)"
                ElseIf GAME_OPTIONS_EDITOR_UPSCALING = "DLSS" Then
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "NVIDIA DLSS"
                ElseIf GAME_OPTIONS_EDITOR_UPSCALING = "FSR" Then
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "AMD FSR"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Upscaling Mode")
            End Try
            Try
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_UPSCALING_SCALE * 100
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Upscaling Scale")
            End Try
            Try
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_UPSCALING_SHARP * 100
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Upscaling Sharpness")
            End Try
            If SYS_HARDWARE_RTX_ENABLED Then
                Try
                    If GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE = "0" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "DLAA"
                    ElseIf GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE = "1" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Quality"
                    ElseIf GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE = "2" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Balanced"
                    ElseIf GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE = "3" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Performance"
                    ElseIf GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE = "4" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Ultra Performance"
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load DLSS Mode")
                End Try
            End If
        ElseIf New Version(VERSIONS_CHART_OPTIONS_UPSCALING).CompareTo(New Version(BUILD)) > 0 Then
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "Upsampling Not Supported")
        End If
        Try
            If GAME_OPTIONS_EDITOR_SSAO = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_SSAO = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load SSAO Shader")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_SSLR = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_SSLR = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load SSLR Shader")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_COCKPITGI = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_COCKPITGI = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Cockpit Illumination Lighting")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_RAINDROPS = "false" Then
                OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_RAINDROPS = "true" Then
                OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Raindrops Shader")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_SECONDARYSH = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_SECONDARYSH = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Secondary Shadows")
        End Try
        Try
            If New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) <= 0 Then
                If GAME_OPTIONS_EDITOR_FLATSHAD_BLUR = 0 Then
                    OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = False
                ElseIf GAME_OPTIONS_EDITOR_FLATSHAD_BLUR = 1 Then
                    OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = True
                End If
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Flat Shadows Blur Not Supported")
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Flat Shadows Blur")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_HEATBLR = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_HEATBLR = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_HEATBLR = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Heat Blur")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_LENSEFF = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_LENSEFF = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT"
            ElseIf GAME_OPTIONS_EDITOR_LENSEFF = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "FLARE"
            ElseIf GAME_OPTIONS_EDITOR_LENSEFF = 3 Then
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT+FLARE"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Lens Effects")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_DOF = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_DOF = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "BOKEH"
            ElseIf GAME_OPTIONS_EDITOR_DOF = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "SIMPLE"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Depth Of Field")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_SHADOWS = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "FLAT"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS = 3 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS = 4 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "HIGH"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS = 5 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "ULTRA"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Object Shadows")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_TRNSHDW = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_TRNSHDW = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "FLAT"
            ElseIf GAME_OPTIONS_EDITOR_TRNSHDW = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "ENABLED"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Terrain Shadows")
        End Try
        Try
            If New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) <= 0 Then
                If GAME_OPTIONS_EDITOR_MOTIONBLR = 0 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED"
                End If
                If GAME_OPTIONS_EDITOR_MOTIONBLR = 1 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "LOW"
                End If
                If GAME_OPTIONS_EDITOR_MOTIONBLR = 2 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "HIGH"
                End If
            ElseIf New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) > 0 Then
                If GAME_OPTIONS_EDITOR_MOTIONBLR = 0 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED"
                End If
                If GAME_OPTIONS_EDITOR_MOTIONBLR = 1 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "ENABLED"
                End If
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Motion Blur")
        End Try
        Try
            If New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) <= 0 Then
                OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value = GAME_OPTIONS_EDITOR_MOTIONBLR_AMT * 10
            ElseIf New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) > 0 Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "Motion Blur Amount Not Supported")
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Motion Blur Amount")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_TRNTEX = "min" Then
                OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_TRNTEX = "max" Then
                OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Terrain Textures")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_VISRNG = "Low" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_VISRNG = "Medium" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_VISRNG = "High" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "HIGH"
            ElseIf GAME_OPTIONS_EDITOR_VISRNG = "Ultra" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "ULTRA"
            ElseIf GAME_OPTIONS_EDITOR_VISRNG = "Extreme" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "EXTREME"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Visibility Distance")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_CIVTRAF = 0 Then
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_CIVTRAF = 1 Then
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_CIVTRAF = 2 Then
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_CIVTRAF = 3 Then
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Civilian Traffic Density")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_CLOUDS = 0 Then
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_CLOUDS = 1 Then
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "STANDARD"
            ElseIf GAME_OPTIONS_EDITOR_CLOUDS = 2 Then
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "HIGH"
            ElseIf GAME_OPTIONS_EDITOR_CLOUDS = 3 Then
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "ULTRA"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Clouds / Atmosphere")
        End Try
        Try
            If GAME_OPTIONS_EDITOR_WATER = 0 Then
                OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_WATER = 1 Then
                OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_WATER = 2 Then
                OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Water Detail")
        End Try
        Try
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = GAME_OPTIONS_EDITOR_PRELOAD
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Preload Radius")
        End Try
        Try
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = GAME_OPTIONS_EDITOR_SCNQUAL * 10
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Scene Quality")
        End Try
        Try
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_FRSTQUAL * 10
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Forrest Quality")
        End Try
        Try
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_FRSTDIST * 100
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Forrest Draw Distance")
        End Try
        Try
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_CLTRDIST
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Grass / Clutter Draw Distance")
        End Try
        Try
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_CHIMNEY
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Chimney Smoke Density")
        End Try
        If New Version(VERSIONS_CHART_OPTIONS_TERRAIN_LOD_MULTIPLIER).CompareTo(New Version(BUILD)) <= 0 Then
            Try
                OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value = GAME_OPTIONS_EDITOR_TERRAINLOD * 10
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Terrain LOD Multiplier")
            End Try
        End If
        If New Version(VERSIONS_CHART_OPTIONS_COLORGRADING).CompareTo(New Version(BUILD)) <= 0 Then
            Try
                OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_COLORGRADINGLUT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Color Grading")
            End Try
        End If



            Try
                OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_BIRDS / 10
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Surface Air Layer Birds Density")
            End Try

#Region "VR Section LUA"

            Try
                If GAME_OPTIONS_EDITOR_VR_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VR_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Enable")
            End Try
            Try
                OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRPXD_ENABLED * 10
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Pixel Density")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_IPD_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_IPD_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load IPD Enable")
            End Try
            Try
                OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRIPD_ENABLED * 10
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR IPD Distance")
            End Try
            Try
                OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRMSZ_ENABLED * 100
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Mask Size")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRMSK_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRMSK_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Mask Enable")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRBLM_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRBLM_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Bloom Enable")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRAUD_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRAUD_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR HMD Audio")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRMIR_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRMIR_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Mirror Uses DCS Res.")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRSRC_ENABLED = 0 Then
                    OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItem = "LEFT EYE"
                ElseIf GAME_OPTIONS_EDITOR_VRSRC_ENABLED = 1 Then
                    OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItem = "RIGHT EYE"
                ElseIf GAME_OPTIONS_EDITOR_VRSRC_ENABLED = 2 Then
                    OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItem = "BOTH EYES"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Mirror Source")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRCRP_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRCRP_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Mirror Crop")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRMOUSE_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRMOUSE_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Mouse Cursor")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRMOUSEBOX_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRMOUSEBOX_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Mouse Cursor Confined")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTR_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTR_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Enabled")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRDB_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRDB_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Debug Enabled")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRST_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRST_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Use Stick")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRTR_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRTR_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Use Throttle")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRJT_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRJT_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Joint Throttle")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRGO_ENABLED = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRGO_ENABLED = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Grip Only")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED = 0 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "Use on both hands"
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED = 1 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "Use on left hand"
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED = 2 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "Use on right hand"
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED = 3 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "No Pointers"
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED = 4 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "No Pointers or touch"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Pointer Type")
            End Try
            If New Version(VERSIONS_CHART_OPTIONS_HAND_CONTROL_OFFSET).CompareTo(New Version(BUILD)) <= 0 Then
                Try
                    OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRXOFF_ENABLED + 10
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers X-Axis Offset")
                End Try
                Try
                    OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRYOFF_ENABLED + 10
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Y-Axis Offset")
                End Try
                Try
                    OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRZOFF_ENABLED + 10
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR Hand Controllers Z-Axis Offset")
                End Try
            End If
            If New Version(VERSIONS_CHART_OPTIONS_OPENXR_EYEGAZE).CompareTo(New Version(BUILD)) <= 0 Then
                Try
                    If GAME_OPTIONS_EDITOR_OPENXR_GAZE_ENABLED = "true" Then
                        OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Switched = True
                    ElseIf GAME_OPTIONS_EDITOR_OPENXR_GAZE_ENABLED = "false" Then
                        OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Switched = False
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR HMD Eye Gaze")
                End Try
            End If
            If New Version(VERSIONS_CHART_OPTIONS_OPENXR_QUADVWS).CompareTo(New Version(BUILD)) <= 0 Then
                Try
                    If GAME_OPTIONS_EDITOR_OPENXR_QUAD_ENABLED = "true" Then
                        OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Switched = True
                    ElseIf GAME_OPTIONS_EDITOR_OPENXR_QUAD_ENABLED = "false" Then
                        OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Switched = False
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load VR HMD Quad Views")
                End Try
            End If

#End Region

#Region "EXT CAMS LUA"

            Try
                If GAME_OPTIONS_EDITOR_CAMERA_EXTCAMS_ENABLED = "true" Then
                    OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Player External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_SPECEXTCAMS_ENABLED = "true" Then
                    OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Spectator External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_HTEXTCAMS_ENABLED = "true" Then
                    OPTIONS_EDITOR_CAMERA_HDTREXT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_HDTREXT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Head Tracking External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_F05EXTCAMS_ENABLED = "true" Then
                    OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F5 External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_F10EXTCAMS_ENABLED = "true" Then
                    OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_F11EXTCAMS_ENABLED = "true" Then
                    OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F11 External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_EXTCAMSFX_ENABLED = 0 Then
                    OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "NONE"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_EXTCAMSFX_ENABLED = 1 Then
                    OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "FLOATING"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_EXTCAMSFX_ENABLED = 2 Then
                    OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "SHAKING"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load External Cameras FX")
            End Try

#End Region

#Region "COCKPIT CAMERA LUA"

            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_BODY = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Show Pilot Body")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_STICK = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = False
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Show Pilot Control Stick")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_GFRC = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable G-Forces Head Movement")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_PAD = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Pilot Pad Locking")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_SNAP = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Pilot Snap Views")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_RECC = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Pilot Visual Recon Mode")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_CHAT = "true" Then
                    OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Chat Window")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_INPUT = "true" Then
                    OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Controls Indicator Window")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_HMD = "true" Then
                    OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Mini HUD / HMD")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_BDA = "true" Then
                    OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Battle Dammage Window")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_STATUS = "true" Then
                    OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Cockpit Status Bar")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_AVLANG = "native" Then
                    OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.SelectedItem = "NATIVE"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_AVLANG = "english" Then
                    OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.SelectedItem = "ENGLISH"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Avionics Language")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_TOOLTIPS = "true" Then
                    OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_TOOLTIPS = "false" Then
                    OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable ToolTips Window")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_TACTMAP = "true" Then
                    OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_TACTMAP = "false" Then
                    OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Tactical Map Overlay")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_COMPTAPE = "true" Then
                    OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_COMPTAPE = "false" Then
                    OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Compass Tape Overlay")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_ACMODE = "true" Then
                    OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_ACMODE = "false" Then
                    OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Aircraft Mode Overlay")
            End Try

#End Region

#Region "F10 MAP LUA"

            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS = 0 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "NO LABELS"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS = 1 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "FULL LABELS"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS = 2 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "ABBRIEVIATED"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS = 3 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "SYMBOL ONLY"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS = 4 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "DOT NEUTRAL"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Unit Labels")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_LABELS = "true" Then
                    OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Editor User Labels")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER = "optview_all" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "All Units"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER = "optview_allies" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "Fog Of War"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER = "optview_onlyallies" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "Allies Only"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER = "optview_myaircraft" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "My Aircraft"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER = "optview_onlymap" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "Map Only"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Filter")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_ICONS = "nato" Then
                    OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.SelectedItem = "NATO"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_ICONS = "russian" Then
                    OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.SelectedItem = "RUSSIAN"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Icons Theme")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD = "Lat Long" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "Lat Long Standard"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD = "Lat Long Decimal" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "Lat Long Decimal"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD = "Precise Lat Long" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "Lat Long Precise"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD = "MGRS" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "MGRS Grid"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD = "Metric" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "Metric"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Coordinates Format")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_MEAS = "metric" Then
                    OPTIONS_EDITOR_CAMERA_THEATERMEAS_COMBOBOX.SelectedItem = "METRIC"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_MEAS = "imperial" Then
                    OPTIONS_EDITOR_CAMERA_THEATERMEAS_COMBOBOX.SelectedItem = "IMPERIAL"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Measurement Units")
            End Try

#End Region

#Region "AUDIO LUA"

            Try
                OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_MASTERVOL
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Master Volume")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_MASTERMUTE = "true" Then
                    OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_MASTERMUTE = "false" Then
                    OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Mute Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_MUSICVOL
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Music Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_GUIVOL
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load GUI Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_WORLDVOL
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load World Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_COCKPITVOL
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Cockpit Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_HEADSETVOL
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Headphones Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_SWITCHAMP
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Switches Volume")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_BREATHFX = "true" Then
                    OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_BREATHFX = "false" Then
                    OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Breath FX")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_ENGINEAMP = "true" Then
                    OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_ENGINEAMP = "false" Then
                    OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Engine Burners Sounds")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_HELMETFX = "true" Then
                    OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_HELMETFX = "false" Then
                    OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Internal Helmet FX")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_EXTHELMETFX = "true" Then
                    OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_EXTHELMETFX = "false" Then
                    OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load External Helmet FX")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC = "true" Then
                    OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC = "false" Then
                    OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Radio Traffic")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES = "true" Then
                    OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES = "false" Then
                    OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Radio Subtitles")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_RADIOCOMMS = "true" Then
                    OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_RADIOCOMMS = "false" Then
                    OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Voice Chat")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_TURNSERVER = "true" Then
                    OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_TURNSERVER = "false" Then
                    OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Allow Turn Server")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_MICMODE = 0 Then
                    OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItem = "ACTIVATED"
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_MICMODE = 1 Then
                    OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItem = "MUTED"
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_MICMODE = 2 Then
                    OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItem = "PUSH TO TALK"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Microphone Push To Talk Mode")
            End Try

#End Region

#Region "DIFFICULTY LUA"

            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Global Override")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_FAILURES = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_FAILURES = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Random Failures")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_IMMORTAL = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_IMMORTAL = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Immortal")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_RESPAWNS = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_RESPAWNS = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Allow Respawn")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_GAMEFM = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_GAMEFM = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Game Flight Model")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Auto Trimming")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_WAKETURB = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_WAKETURB = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Aerodynamic Wake Turbulence")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_GFORCEFX = "none" Then
                    OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "NONE"
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_GFORCEFX = "reduced" Then
                    OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REDUCED"
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_GFORCEFX = "realistic" Then
                    OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REALISTIC"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load G-Force Effect")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITW = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITW = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Infinite Weapons")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITF = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITF = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Infinite Fuel")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_SATNAV = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_SATNAV = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Satellite Navigation")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_EASYRADIO = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_EASYRADIO = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Easy Comms")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCUES = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCUES = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Radio Cues")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCALLS = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCALLS = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Ally Reports")
            End Try

#End Region

#Region "MISCELLANEOUS LUA"

            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_AUTOLOGIN = "true" Then
                    OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_AUTOLOGIN = "false" Then
                    OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Automatic Login")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_USERSTATS = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_USERSTATS = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Collect User Data")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_SYNCINPUT = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_SYNCINPUT = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Sync Control Inputs")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_FORCEFDBK = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_FORCEFDBK = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Force Feedback")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVE = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVE = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Allow Auto Save")
            End Try
            Try
                OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value = GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVEINT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Auto Save Interval")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_SERVSCRSH = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_SERVSCRSH = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Send Screenshots on Server Kick")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_LAUNCHER = "true" Then
                    OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_LAUNCHER = "false" Then
                    OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load DCS Launcher")
            End Try

#End Region

        PRESET_EDITOR_BUILD_LOADING = True
        PRESET_EDITOR_BUILD_NEW_SETTINGS()
        PRESET_EDITOR_BUILD_LOADING = False
        GAME_OPTIONS_EDITOR_PRESET_LOADED_INTO_EDITOR = True
        PRESET_EDITOR_LOAD_STATS()
        PRESET_EDITOR_SAVE_VALUES_USER()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Preset Settings Successfully Loaded")
        CALCULATE_RENDERING()
    End Sub

End Class
