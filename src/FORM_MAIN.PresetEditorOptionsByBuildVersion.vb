' Works out which preset editor options the selected build supports, then shows, hides, enables or
' refills the matching controls. The build number comes from the selected launcher's file version,
' or from SELECTED_BUILDVERS when that read fails, and it is parsed once into CURRENT_BUILD. The
' GPU vendor and name strings then set SYS_HARDWARE_RTX_ENABLED. That has to happen before the
' upscaling and anti-aliasing sections, because both of them choose their combobox items from it.
' Each later section parses a minimum version from a VERSIONS_CHART field and compares it with
' CURRENT_BUILD; most then set a form-level flag, toggle controls and append a line to
' HOME_LOG_TEXTBOX.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm


#Region "ENABLE/DISABLE OPTIONS EDITOR ItEMS BASED ON SELECTED BUILD"

    ''' <summary>
    ''' Runs from top to bottom with no early exit, so every section is evaluated again on each
    ''' call. Comboboxes are cleared before they are filled so that repeated calls do not stack
    ''' duplicate items. Only the first version lookup sits inside Try. A later Version constructor
    ''' given Nothing or a malformed string throws, and so does Contains on a Nothing GPU string.
    ''' Either exception leaves this Sub, and the sections after the failing one keep their earlier
    ''' state.
    ''' </summary>
    Private Sub PRESET_EDITOR_OPTIONS_CHECK()

        Try
            ' Any exception thrown while reading the launcher's version lands in the Catch and
            ' uses the stored build string instead. That includes ToString called on a Nothing
            ' result.
            BUILD = GetFileVersionInfo(SELECTED_LAUNCHER).ToString()
        Catch ex As Exception
            BUILD = SELECTED_BUILDVERS
        End Try

        If BUILD Is Nothing Then BUILD = "0.0.0.0"

        Dim CURRENT_BUILD As New Version(BUILD)

#Region "SPOTTING DOTS (RTX ONLY)"

        ' Or evaluates all six Contains calls with no short-circuit, and each match is
        ' case-sensitive. Vendor and name are checked independently, so NVIDIA on GPU01 together
        ' with "RTX" in GPU02's name also counts as an RTX system.
        If SYS_HARDWARE_GPU00_VENDER.Contains("NVIDIA") Or SYS_HARDWARE_GPU01_VENDER.Contains("NVIDIA") Or SYS_HARDWARE_GPU02_VENDER.Contains("NVIDIA") Then
            If SYS_HARDWARE_GPU00_NAME.Contains("RTX") Or SYS_HARDWARE_GPU01_NAME.Contains("RTX") Or SYS_HARDWARE_GPU02_NAME.Contains("RTX") Then

                SYS_HARDWARE_RTX_ENABLED = True

                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NVIDIA RTX GPU INSTALLED")
                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NVIDIA RTX API'S SUPPORTED")
            Else

                ' An NVIDIA card without "RTX" in any name clears the flag here but writes no log
                ' line.
                SYS_HARDWARE_RTX_ENABLED = False

            End If
        Else

            ' This branch only logs. It never assigns SYS_HARDWARE_RTX_ENABLED, so the flag keeps
            ' whatever value it held before this call.
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "NVIDIA RTX GPU NOT INSTALLED")
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "NVIDIA RTX API'S NOT SUPPORTED ON AMD/INTEL/NVIDIA GTX GPUs")
        End If

#End Region

#Region "UPSCALING (DLSS, NIS, FSR)"

        Dim UPSCALINGVER As New Version(VERSIONS_CHART_OPTIONS_UPSCALING)

        If UPSCALINGVER.CompareTo(CURRENT_BUILD) <= 0 Then

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "UPSCALING PRESET OPTIONS ENABLED")

            'SET VALUES
            UPSCALING_ENABLED = True

            'SHOW UI
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Visible = True
            OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.Visible = True
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Enabled = True

            ' Both lists start with OFF and NIS (Native), and DLSS is added only for RTX. FSR is
            ' appended last when the build meets the FSR chart version, so it sits at index 3 with
            ' RTX and at index 2 without.
            If SYS_HARDWARE_RTX_ENABLED = True Then

                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Clear()
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Add("OFF")
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Add("NIS (Native)")
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Add("NVIDIA DLSS")

                ' The FSR gate is nested inside the upscaling gate, so FSR_ENABLED can be True
                ' only when the build meets both the upscaling and the FSR chart versions.
                Dim FSRVER As New Version(VERSIONS_CHART_OPTIONS_FSR)

                If FSRVER.CompareTo(CURRENT_BUILD) <= 0 Then
                    'VALUES, UI
                    FSR_ENABLED = True
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Add("AMD FSR")

                    'LOG
                    HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "AMD FSR SUPPORTED")
                Else

                    FSR_ENABLED = False

                    'LOG
                    HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "AMD FSR NOT SUPPORTED")
                End If
                'LOG
                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NVIDIA DLSS SUPPORTED")
                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NATIVE IMAGE SCALING SUPPORTED")

            ElseIf SYS_HARDWARE_RTX_ENABLED = False Then

                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Clear()
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Add("OFF")
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Add("NIS (Native)")

                Dim FSRVER As New Version(VERSIONS_CHART_OPTIONS_FSR)

                If FSRVER.CompareTo(CURRENT_BUILD) <= 0 Then

                    'set values
                    FSR_ENABLED = True
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Items.Add("AMD FSR")

                    'log
                    HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "AMD FSR SUPPORTED")
                Else
                    'set values
                    FSR_ENABLED = False

                    'log
                    HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "AMD FSR NOT SUPPORTED")
                End If
                'log
                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "NVIDIA DLSS NOT SUPPORTED")
                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NATIVE IMAGE SCALING SUPPORTED")
            End If
        Else
            ' Without upscaling, the combobox is hidden and disabled and both flags are cleared.
            ' FSR_ENABLED is forced to False here whatever the FSR chart version says. The
            ' existing items are left in place.
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF"
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Enabled = False
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.Visible = False
            OPTIONS_EDITOR_RENDER_UPSCALING_LABEL.Visible = False
            UPSCALING_ENABLED = False
            FSR_ENABLED = False
        End If
#End Region

#Region "FLAT SHADOWS/MOTION BLUR"

        ' One chart version gates flat shadows, blur amount and the three-level motion blur list
        ' together; they cannot be enabled separately.
        Dim FLATSH_MOTIONBLURVER As New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR)

        If FLATSH_MOTIONBLURVER.CompareTo(CURRENT_BUILD) <= 0 Then

            FLATSH_MOTIONBLUR_ENABLED = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "FLAT SHADOW/MOTION BLUR PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_SHADERS_BLUR_LABEL.Visible = True
            OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Visible = True

            OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.Visible = True
            OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.Visible = True
            OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Visible = True

            ' The supported list has three levels. The fallback below offers only DISABLED and
            ' ENABLED, so index 1 means LOW on newer builds and ENABLED on older ones.
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Items.Clear()
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Items.Add("DISABLED")
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Items.Add("LOW")
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Items.Add("HIGH")

        Else

            FLATSH_MOTIONBLUR_ENABLED = False

            OPTIONS_EDITOR_SHADERS_BLUR_LABEL.Visible = False
            OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Visible = False

            OPTIONS_EDITOR_SHADERS_BLURAMT_LABEL.Visible = False
            OPTIONS_EDITOR_SHADERS_BLURAMT_VALUE.Visible = False
            OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Visible = False

            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Items.Clear()
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Items.Add("DISABLED")
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.Items.Add("ENABLED")

        End If

#End Region

#Region "NEW ANTI-ALIASING MODES"

        ' The new anti-aliasing combobox and the separate MSAA and SSAA controls are toggled in
        ' opposite directions, so exactly one of the two layouts is visible after this section.
        Dim NEWAAMODESVER As New Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES)

        If NEWAAMODESVER.CompareTo(CURRENT_BUILD) <= 0 Then

            NEWAAMODES_ENABLED = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "NEW ANTI-ALIASING MODE PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_RENDER_USER_MSAA.Visible = False
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Visible = False
            OPTIONS_EDITOR_RENDER_MSAA_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_SSAA_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_FSAA_LABEL.Visible = True
            OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Visible = True

            ' The RTX list adds the deep learning entry as its fifth item; the first four entries
            ' are the same in both lists.
            If SYS_HARDWARE_RTX_ENABLED = True Then

                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Clear()
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("DISABLED")
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("MULTI-SAMPLE ANTI-ALIASING 2X")
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("MULTI-SAMPLE ANTI-ALIASING 4X")
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("TEMPORAL ANTI-ALIASING")
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("DEEP LEARNING ANTI-ALIASING (RTX)")

            ElseIf SYS_HARDWARE_RTX_ENABLED = False Then

                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Clear()
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("DISABLED")
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("MULTI-SAMPLE ANTI-ALIASING 2X")
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("MULTI-SAMPLE ANTI-ALIASING 4X")
                OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Items.Add("TEMPORAL ANTI-ALIASING")

            End If
        Else
            ' On older builds the new-mode combobox is only hidden. Its items from an earlier call
            ' stay in place and are not cleared.
            NEWAAMODES_ENABLED = False

            OPTIONS_EDITOR_RENDER_USER_MSAA.Visible = True
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.Visible = True
            OPTIONS_EDITOR_RENDER_MSAA_LABEL.Visible = True
            OPTIONS_EDITOR_RENDER_SSAA_LABEL.Visible = True
            OPTIONS_EDITOR_RENDER_FSAA_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.Visible = False

        End If
#End Region

#Region "TERRAIN LOD Multiplier"

        ' The trackbar and both of its labels are shown or hidden together with the flag.
        Dim TERRAINLODMULTIPLIERVER As New Version(VERSIONS_CHART_OPTIONS_TERRAIN_LOD_MULTIPLIER)

        If TERRAINLODMULTIPLIERVER.CompareTo(CURRENT_BUILD) <= 0 Then

            TERRAINLODMULTIPLIER_ENABLED = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "OBJECTS LOD MULTIPLIER PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Visible = True
            OPTIONS_EDITOR_RENDER_LOD_LABEL.Visible = True
            OPTIONS_EDITOR_RENDER_LOD_VALUE.Visible = True
        Else
            TERRAINLODMULTIPLIER_ENABLED = False

            OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Visible = False
            OPTIONS_EDITOR_RENDER_LOD_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_LOD_VALUE.Visible = False
        End If

#End Region

#Region "TOUCH CONTROL VR POINTER"

        ' Both lists share the same first four entries. Newer builds add a fifth, "NO POINTERS OR
        ' TOUCH", so indexes 0 to 3 mean the same thing on either build.
        Dim TOUCHOPTIONSVER As New Version(VERSIONS_CHART_OPTIONS_ENABLE_TOUCH_OPTIONS)

        If TOUCHOPTIONSVER.CompareTo(CURRENT_BUILD) <= 0 Then

            TOUCHOPTIONS_ENABLED = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "TOUCH POINTER PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Clear()
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("USE ON BOTH HANDS")
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("USE ON LEFT HAND")
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("USE ON RIGHT HAND")
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("NO POINTERS")
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("NO POINTERS OR TOUCH")

        Else

            TOUCHOPTIONS_ENABLED = False

            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Clear()
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("USE ON BOTH HANDS")
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("USE ON LEFT HAND")
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("USE ON RIGHT HAND")
            OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.Items.Add("NO POINTERS")

        End If

#End Region

#Region "HAND CONTROLLER AXIS OFFSET"

        ' All three axes (X, Y and Z) are switched together: each axis's label, value display and
        ' trackbar.
        Dim HANDCONTRLOFFSETVER As New Version(VERSIONS_CHART_OPTIONS_HAND_CONTROL_OFFSET)

        If HANDCONTRLOFFSETVER.CompareTo(CURRENT_BUILD) <= 0 Then

            HANDCONTRLOFFSET_Enable = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "HAND CONTROLLER AXIS OFFSET PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_LABEL.Visible = True
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_LABEL.Visible = True
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_LABEL.Visible = True
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Visible = True
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Visible = True
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Visible = True
            OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Visible = True
            OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Visible = True
            OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Visible = True

        Else

            HANDCONTRLOFFSET_Enable = False

            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_LABEL.Visible = False
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_LABEL.Visible = False
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_LABEL.Visible = False
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_XOFF_VALUE.Visible = False
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_YOFF_VALUE.Visible = False
            OPTIONS_EDITOR_VIEWS_VR_CONTROLLER_ZOFF_VALUE.Visible = False
            OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Visible = False
            OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Visible = False
            OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Visible = False

        End If

#End Region

#Region "SHADERS COLORGRADING"

        ' Only the label and the combobox change here; the combobox items are not touched.
        Dim COLORGRADINGVER As New Version(VERSIONS_CHART_OPTIONS_COLORGRADING)

        If COLORGRADINGVER.CompareTo(CURRENT_BUILD) <= 0 Then

            COLORGRADING_Enabled = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "SHADER COLOR GRADING LUT PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.Visible = True
            OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Visible = True
        Else

            COLORGRADING_Enabled = False
            OPTIONS_EDITOR_SHADERS_CLRGRD_LABEL.Visible = False
            OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.Visible = False
        End If

#End Region

#Region "VIVOX VOICE OVER IP"
        ' The voice chat switch, the second switch and the push-to-talk mode combobox share one
        ' chart version and one flag.
        Dim VOICEOVERIP_VER As New Version(VERSIONS_CHART_OPTIONS_VOIP)

        If VOICEOVERIP_VER.CompareTo(CURRENT_BUILD) <= 0 Then

            VOICEOVERIP_Enabled = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "VOIP PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Visible = True
            OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Visible = True
            OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Visible = True
        Else

            VOICEOVERIP_Enabled = False

            OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Visible = False
            OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Visible = False
            OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.Visible = False
        End If
#End Region

#Region "SCREEN SPACE SHADOWS"
        ' Unlike most sections, this one changes Enabled rather than Visible, so on older builds
        ' the switch stays on screen but cannot be changed. It also has no label of its own to
        ' toggle.
        Dim SSS_VER As New Version(VERSIONS_CHART_OPTIONS_SCRN_SPACE_SHADOWS)

        If SSS_VER.CompareTo(CURRENT_BUILD) <= 0 Then
            SCRSPACESHAD_Enabled = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "SSS PRESET OPTIONS ENABLED")
            OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Enabled = True
        Else
            SCRSPACESHAD_Enabled = False
            OPTIONS_EDITOR_SHADERS_USER_SSS_SWITCH.Enabled = False
        End If
#End Region

#Region "EXTRA OVCERLAYS MODES"
        ' The header, the three labels and the three switches are toggled together, so the
        ' overlays group appears or disappears as a whole.
        Dim MISSIONOVERLAYSVER As New Version(VERSIONS_CHART_OPTIONS_OVERLAYS)

        If MISSIONOVERLAYSVER.CompareTo(CURRENT_BUILD) <= 0 Then

            MISSIONOVERLAYS_Enabled = True

            'LOG
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "EXTRA OVERLAYS PRESET OPTIONS ENABLED")

            'UI
            OPTIONS_EDITOR_VIEWS_OVERLAYS_HEADER.Visible = True
            OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.Visible = True
            OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH.Visible = True
            OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.Visible = True
            OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH.Visible = True
            OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.Visible = True
            OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH.Visible = True

        Else

            MISSIONOVERLAYS_Enabled = False

            'UI
            OPTIONS_EDITOR_VIEWS_OVERLAYS_HEADER.Visible = False
            OPTIONS_EDITOR_VIEWS_TACTMAP_LABEL.Visible = False
            OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH.Visible = False
            OPTIONS_EDITOR_VIEWS_COMPASSTAPE_LABEL.Visible = False
            OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH.Visible = False
            OPTIONS_EDITOR_VIEWS_AIRCRAFTMODE_LABEL.Visible = False
            OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH.Visible = False

        End If

#End Region

#Region "MAXIMUM FPS SLIDER"

        ' Only visibility changes here; no flag records this result, unlike the sections above.
        Dim MAXFPSVER As New Version(VERSIONS_CHART_OPTIONS_MAX_FPS)

        If MAXFPSVER.CompareTo(CURRENT_BUILD) <= 0 Then

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "MAXIMUM FPS SLIDER PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.Visible = True
            OPTIONS_EDITOR_RENDER_FPS_VALUE.Visible = True
            OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Visible = True
        Else
            OPTIONS_EDITOR_RENDER_FPSLIMIT_LABEL.Visible = False
            OPTIONS_EDITOR_RENDER_FPS_VALUE.Visible = False
            OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Visible = False
        End If

#End Region

#Region "RAINDROPS/PRECIPITATION TYPE"
        ' Swaps controls rather than just hiding them: supported builds get the combobox and lose
        ' the switch, and older builds get the reverse. This section writes no log line.
        Dim RAINDROPS_VER As New Version(VERSIONS_CHART_OPTIONS_RAINQUAL)

        If RAINDROPS_VER.CompareTo(CURRENT_BUILD) <= 0 Then
            RAINDROP_Enabled = True
            OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Visible = True
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Visible = False

        Else
            RAINDROP_Enabled = False
            OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.Visible = False
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Visible = True

        End If
#End Region

#Region "CANOPY REFLECTIVITY"
        ' The label, trackbar and value display for canopy reflections move together with
        ' CANOPYREF_Enabled.
        Dim REFL_VER As New Version(VERSIONS_CHART_OPTIONS_CANOPY_REFL)

        If REFL_VER.CompareTo(CURRENT_BUILD) <= 0 Then

            CANOPYREF_Enabled = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "CANOPY REFLECTIONS SLIDER PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.Visible = True
            OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Visible = True
            OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.Visible = True

        Else

            CANOPYREF_Enabled = False

            OPTIONS_EDITOR_SHADERS_CANOPY_REFL_LABEL.Visible = False
            OPTIONS_EDITOR_SHADERS_CANOPY_REFL_TRACKBAR.Visible = False
            OPTIONS_EDITOR_SHADERS_CANOPY_REFL_VALUE.Visible = False
        End If

#End Region

#Region "G-WARMUP"
        ' The label control and its switch are shown or hidden as a pair, following
        ' GFORCEWARM_Enabled.
        Dim GWARMUPVER As New Version(VERSIONS_CHART_OPTIONS_GWARMUP)

        If GWARMUPVER.CompareTo(CURRENT_BUILD) <= 0 Then

            GFORCEWARM_Enabled = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "AUTO G-WARMUP SWITCH PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.Visible = True
            OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Visible = True
        Else

            GFORCEWARM_Enabled = False

            OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM.Visible = False
            OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Visible = False
        End If
#End Region

#Region "DCS WORLD LAUNCHER SHORTCUT SWITCH"

        ' This gate reads VERSIONS_CHART_SIM_LAUNCHER rather than an options chart field. Its
        ' result goes into DCS_WORLD_EMBEDDED_LAUNCHER as well as the two controls.
        Dim DCSLAUNCHVER As New Version(VERSIONS_CHART_SIM_LAUNCHER)

        If DCSLAUNCHVER.CompareTo(CURRENT_BUILD) <= 0 Then

            DCS_WORLD_EMBEDDED_LAUNCHER = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "DCS LAUNCHER SWITCH PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.Visible = True
            OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Visible = True
        Else

            DCS_WORLD_EMBEDDED_LAUNCHER = False

            OPTIONS_EDITOR_MISC_DCSLAUNCHER_LABEL.Visible = False
            OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Visible = False
        End If

#End Region

#Region "EYE GAZE"
        ' The eye gaze switch and label follow OPENXREYEGAZE_Enabled. This check does not depend
        ' on the quad views check below.
        Dim EYEGAZEVER As New Version(VERSIONS_CHART_OPTIONS_OPENXR_EYEGAZE)

        If EYEGAZEVER.CompareTo(CURRENT_BUILD) <= 0 Then

            OPENXREYEGAZE_Enabled = True

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "EYE GAZE SWITCH PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Visible = True
            OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.Visible = True
        Else

            OPENXREYEGAZE_Enabled = False

            OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Visible = False
            OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_LABEL.Visible = False
        End If


#End Region

#Region "QUAD VIEWS"

        ' The flag is set after the controls change here rather than before. Nothing between those
        ' steps reads it, so the final state is the same.
        Dim QUADVWSVER As New Version(VERSIONS_CHART_OPTIONS_OPENXR_QUADVWS)

        If QUADVWSVER.CompareTo(CURRENT_BUILD) <= 0 Then

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "QUAD VIEWS SWITCH PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Visible = True
            OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.Visible = True

            OPENXREYEQUAD_Enabled = True
        Else

            OPENXREYEQUAD_Enabled = False

            OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Visible = False
            OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_LABEL.Visible = False
        End If

#End Region

#Region "ENHANCED SPOTTING DOTS MODES"

        ' Changes the shared label's text as well as visibility, so the same label describes a
        ' mode combobox on newer builds and an on/off switch on older ones. No flag is set.
        Dim SPOTTINGDOTSVER As New Version(VERSIONS_CHART_OPTIONS_SPOTTINGDOTS_V3)

        If SPOTTINGDOTSVER.CompareTo(CURRENT_BUILD) <= 0 Then

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "ENHANCED SPOTTING DOTS MODES PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.Text = "Enhanced Spotting Dots Mode"

            OPTIONS_EDITOR_VIEWS_ENHANCED_SPOTTING_SYSTEM_COMBOBOX.Visible = True
            OPTIONS_EDITOR_VIEWS_ENHANCED_SPOTTING_SYSTEM_SWITCH.Visible = False

        Else

            OPTIONS_EDITOR_VIEWS_ENCHANCED_SPOTTING_LABEL.Text = "Enable Enhanced Spotting System"

            OPTIONS_EDITOR_VIEWS_ENHANCED_SPOTTING_SYSTEM_COMBOBOX.Visible = False
            OPTIONS_EDITOR_VIEWS_ENHANCED_SPOTTING_SYSTEM_SWITCH.Visible = True
        End If

#End Region

#Region "VOLUMETRIC LIGHTING"
        ' Sets both Visible and Enabled on the switch, so a hidden switch is also disabled. No
        ' flag records this result.
        Dim VOLMETRICLIGHTINGVER As New Version(VERSIONS_CHART_OPTIONS_VOLUMETRIC_LIGHTS)

        If VOLMETRICLIGHTINGVER.CompareTo(CURRENT_BUILD) <= 0 Then

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "VOLMETRIC LIGHTING PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.Visible = True
            OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Visible = True
            OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Enabled = True
        Else

            OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_LABEL.Visible = False
            OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Visible = False
            OPTIONS_EDITOR_SHADERS_VOLUMETRIC_LIGHTING_SWITCH.Enabled = False
        End If
#End Region

#Region "SCREEN SPACE AMBIENT OCCULUSION QUALITY"
        ' Same swap as the raindrops section: newer builds show the quality combobox and hide the
        ' on/off switch, and older builds show the switch alone. No flag is set.
        Dim SSAOqualVER As New Version(VERSIONS_CHART_OPTIONS_SSAOQUAL)

        If SSAOqualVER.CompareTo(CURRENT_BUILD) <= 0 Then

            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "SCR. SPACE AMBIENT OCCL. QUALITY PRESET OPTIONS ENABLED")

            OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Visible = True
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Visible = False
        Else


            OPTIONS_EDITOR_SHADERS_USER_SSAO_COMBOBOX.Visible = False
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Visible = True
        End If
#End Region

    End Sub

#End Region

End Class
