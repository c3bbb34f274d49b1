' Copies the values currently shown in the options editor controls into the form's in-memory
' GAME_OPTIONS_EDITOR_*_USER fields, grouped into categories (render, shaders, terrain, VR,
' cameras, difficulty, audio, miscellaneous). Text boxes give their Text, switches their Switched
' state, track bars their Value and combo boxes their SelectedItem. Options that only exist from a
' certain build are copied only when BUILD is at or past the matching VERSIONS_CHART_OPTIONS_*
' version. Where that check fails, the field keeps whatever it held before. Each category's
' progress and any failure are appended to HOME_LOG_TEXTBOX.
Imports MetroSet_UI.Forms
Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Copies the current option controls into the user preset fields, one category at a time. Each
    ''' category has its own Try, so a failure in one category logs a warning and the later
    ''' categories still run. CurrentBuildVer is built outside every Try, so if BUILD does not parse
    ''' as a version the exception leaves this method before any category is copied.
    ''' </summary>
    Private Sub PRESET_EDITOR_SAVE_VALUES_USER() 'Function to Save User Preset
        'Grab Current Version Number
        Dim CurrentBuildVer As New System.Version(BUILD)

        ' --- [Render Options] -------------------------------------------------

        'Verify Loading Render Options
        Try
            ' The info line (CAT_USI prefix) is appended before any assignment in the category. So
            ' a failed category shows its "Saving Loaded Values" line followed directly by its
            ' CAT_WRN warning, which tells a reader which block stopped.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Rendering")

            'Save Values to User Preset File
            GAME_OPTIONS_EDITOR_HEIGHT_USER = OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text
            ' The three size and aspect text boxes are the only controls read through Text in this
            ' method. Their contents are copied as typed, with no parsing or range check here.
            GAME_OPTIONS_EDITOR_WIDTH_USER = OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text
            GAME_OPTIONS_EDITOR_ASPECT_USER = OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Text
            ' SelectedItem stores the selected item object itself, not its position in the list,
            ' so the field receives whatever object the combo box was filled with.
            GAME_OPTIONS_EDITOR_MONITOR_USER = OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_AVIONICSRES_USER = OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem
            ' Every switch in the method is read through Switched and stored directly, so each of
            ' these fields mirrors the switch state at the moment of the call.
            GAME_OPTIONS_EDITOR_MIRRORS_USER = OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched
            GAME_OPTIONS_EDITOR_REFLECTIONS_USER = OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VSYNC_USER = OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched
            GAME_OPTIONS_EDITOR_FULLSCR_USER = OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Switched
            GAME_OPTIONS_EDITOR_MAX_FPS_USER = OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_GAMMA_USER = OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_EXTFOV_USER = OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_GUISCALE_USER = OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_FONTSCALE_USER = OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_SCRFORMAT_USER = OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_TEXQ_USER = OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem

            'New Anti-Aliasing options.
            Dim CurrentFileVersionAANew As New System.Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES)
            ' Version.CompareTo compares Major, Minor, Build and Revision in order, and a result
            ' of zero or less means the feature's version is not newer than the running build.
            ' Example: a chart value of 2.9.0 against a BUILD of 2.9.2 gives a negative result, so
            ' the AA mode is copied. Against 2.8.5 the result is positive, so it is skipped. A
            ' missing component counts as lower, so 2.9 compared with 2.9.0 returns -1 and still
            ' passes.
            If CurrentFileVersionAANew.CompareTo(CurrentBuildVer) <= 0 Then
                ' When the gate fails, this field is not assigned at all and keeps its previous
                ' value. Saving on an older build therefore leaves an existing AA mode value
                ' untouched instead of overwriting it.
                GAME_OPTIONS_EDITOR_AA_MODE_USER = OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem
            End If
            'Legacy MSAA Options
            GAME_OPTIONS_EDITOR_MSAA_USER = OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem
            ' The legacy MSAA, SSAA and FSAF values are copied on every build. On builds past the
            ' AA gate, both the new AA mode and these legacy fields are written.
            GAME_OPTIONS_EDITOR_SSAA_USER = OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_FSAF_USER = OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem

            'New Upscaling Options.
            Dim CurrentUpscalingVersion As New System.Version(VERSIONS_CHART_OPTIONS_UPSCALING)
            ' Each gate builds its own Version from a chart string. If that string does not parse,
            ' the exception jumps to this category's Catch. At that point the AA and legacy fields
            ' above are already written, but none of the upscaling fields are.
            If CurrentUpscalingVersion.CompareTo(CurrentBuildVer) <= 0 Then
                GAME_OPTIONS_EDITOR_UPSCALING_USER = OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem
                ' All four upscaling values share one gate, so they are either all copied or all
                ' left as they were.
                GAME_OPTIONS_EDITOR_UPSCALING_SCALE_USER = OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value
                GAME_OPTIONS_EDITOR_UPSCALING_SHARP_USER = OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value
                GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE_USER = OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem
            End If

        Catch ex As Exception
            ' Only the category name is logged; the exception's message is not written. Fields
            ' assigned before the failing line keep their new values and the ones after keep their
            ' old values, so the preset can end up holding a mix of both.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Save User Prev. Values for Rendering")
        End Try

        ' --- [Shaders & Lighting] ---------------------------------------------

        Try
            ' Same pattern as the render block: the log line comes first, then each assignment in
            ' order, and the first exception ends the block.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Shaders / Lighting")

            'Save Values to User Preset File
            GAME_OPTIONS_EDITOR_SHADOWS_USER = OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_TRNSHDW_USER = OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_COCKPITGI_USER = OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched
            GAME_OPTIONS_EDITOR_SECONDARYSH_USER = OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched

            ' The flat-shadow blur gate and the motion blur amount gate at the later check both
            ' use VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR.
            Dim CurrentMotionBlurFlatShaVersion As New System.Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR)
            If CurrentMotionBlurFlatShaVersion.CompareTo(CurrentBuildVer) <= 0 Then
                GAME_OPTIONS_EDITOR_FLATSHAD_BLUR_USER = OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched
            End If
            ' SSAO and the options after it are copied whatever the flat-shadow gate decided. A
            ' skipped gate only leaves its own field unchanged and does not end the block.
            GAME_OPTIONS_EDITOR_SSAO_USER = OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched
            GAME_OPTIONS_EDITOR_SSLR_USER = OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched
            GAME_OPTIONS_EDITOR_RAINDROPS_USER = OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched
            GAME_OPTIONS_EDITOR_HEATBLR_USER = OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_DOF_USER = OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_LENSEFF_USER = OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem

            ' The motion blur mode is read on every build. Only the blur amount below depends on
            ' the version check.
            GAME_OPTIONS_EDITOR_MOTIONBLR_USER = OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem
            ' This Version is parsed from the same string as the flat-shadow gate and compared
            ' with the same BUILD, so the result always matches. The blur amount and the
            ' flat-shadow blur switch are therefore copied together or skipped together.
            Dim CurrentMotionBlurAmtVersion As New System.Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR)
            If CurrentMotionBlurAmtVersion.CompareTo(CurrentBuildVer) <= 0 Then
                GAME_OPTIONS_EDITOR_MOTIONBLR_AMT_USER = OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value
            End If

            ' Colour grading has its own chart entry. On a build older than that entry, the LUT
            ' field keeps its earlier value.
            Dim CurrentColorGradeVersion As New System.Version(VERSIONS_CHART_OPTIONS_COLORGRADING)
            If CurrentColorGradeVersion.CompareTo(CurrentBuildVer) <= 0 Then
                GAME_OPTIONS_EDITOR_COLORGRADINGLUT_USER = OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.SelectedItem
            End If

        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Save User Prev. Values for Shader / Lighting")
        End Try

        ' --- [Terrain & Scenery] ----------------------------------------------

        'Verify Loading Terrain and Scenery Options
        Try
            ' Terrain block: any exception here skips only the terrain fields that come after the
            ' failing line.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Terrain / Scenery")

            'Save Values to User Preset File
            GAME_OPTIONS_EDITOR_TRNTEX_USER = OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem
            ' Cloud and water selections are stored as the selected combo box objects, like the
            ' other combo boxes in this method.
            GAME_OPTIONS_EDITOR_CLOUDS_USER = OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_WATER_USER = OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem

            'Terrain LOD Multiplier
            Dim CurrentTRNLodVersion As New System.Version(VERSIONS_CHART_OPTIONS_TERRAIN_LOD_MULTIPLIER)
            ' The LOD multiplier track bar is read inside the terrain Try. A failure reading it is
            ' reported with the Terrain / Scenery warning and stops the scenery, forest, traffic
            ' and clutter copies that follow.
            If CurrentTRNLodVersion.CompareTo(CurrentBuildVer) <= 0 Then
                GAME_OPTIONS_EDITOR_TERRAINLOD_USER = OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value
            End If

            ' From here to the end of the block, every assignment runs on every build, with no
            ' version gate.
            GAME_OPTIONS_EDITOR_SCNQUAL_USER = OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_FRSTQUAL_USER = OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value
            ' Visibility range is the only combo box among the track bar values in this group.
            GAME_OPTIONS_EDITOR_VISRNG_USER = OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_PRELOAD_USER = OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_FRSTDIST_USER = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_CIVTRAF_USER = OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_CLTRDIST_USER = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_CHIMNEY_USER = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_BIRDS_USER = OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value

        Catch ex As Exception
            ' Reached on the first exception in the terrain block. Fields assigned before it stay
            ' updated.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Save User Prev. Values for Terrain / Scenery")
        End Try

        ' --- [Virtual Reality] -----------------------------------------------

        Try
            ' VR block: enable switches and their related numeric values are stored in separate
            ' fields.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Virtual Reality")

            'Save Values to User Preset File
            GAME_OPTIONS_EDITOR_VR_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched
            ' The pixel density value is copied whether or not the VR enable switch above is on,
            ' so the value survives while VR is off.
            GAME_OPTIONS_EDITOR_VRPXD_ENABLED_USER = OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_IPD_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Switched
            ' The IPD distance is stored even when the IPD enable switch on the previous line is
            ' off.
            GAME_OPTIONS_EDITOR_VRIPD_ENABLED_USER = OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_VRMSK_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched
            ' The mask size is likewise kept independently of the mask enable switch.
            GAME_OPTIONS_EDITOR_VRMSZ_ENABLED_USER = OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_VRBLM_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRAUD_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRMIR_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRCRP_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Switched
            ' The mirror source is the only combo box among the base VR options.
            GAME_OPTIONS_EDITOR_VRSRC_ENABLED_USER = OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_VRMOUSE_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRMOUSEBOX_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRHANDCONTR_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRHANDCONTRDB_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRHANDCONTRST_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRHANDCONTRTR_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Switched
            GAME_OPTIONS_EDITOR_VRHANDCONTRJT_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Switched
            ' The hand controller switches up to here are copied on every build. Only the pointer
            ' and the offsets below are gated.
            GAME_OPTIONS_EDITOR_VRHANDCONTRGO_ENABLED_USER = OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Switched

            'OpenXR Only Modes
            GAME_OPTIONS_EDITOR_OPENXR_QUAD_ENABLED_USER = OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Switched
            ' The quad-view and eye-gaze switches have no version gate and are written on every
            ' build.
            GAME_OPTIONS_EDITOR_OPENXR_GAZE_ENABLED_USER = OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Switched

            'Hand Controller
            Dim CurrentVRHandContrVer As New System.Version(VERSIONS_CHART_OPTIONS_ENABLE_TOUCH_OPTIONS)
            ' The pointer selection is copied only from the
            ' VERSIONS_CHART_OPTIONS_ENABLE_TOUCH_OPTIONS build onward.
            If CurrentVRHandContrVer.CompareTo(CurrentBuildVer) <= 0 Then
                GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED_USER = OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem
            End If

            'Hand Controller Offset
            Dim CurrentVRHandContrOffVer As New System.Version(VERSIONS_CHART_OPTIONS_HAND_CONTROL_OFFSET)
            ' All three offset track bars share one gate, so X, Y and Z are written together or
            ' not at all.
            If CurrentVRHandContrOffVer.CompareTo(CurrentBuildVer) <= 0 Then
                GAME_OPTIONS_EDITOR_VRHANDCONTRXOFF_ENABLED_USER = OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value
                GAME_OPTIONS_EDITOR_VRHANDCONTRYOFF_ENABLED_USER = OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value
                GAME_OPTIONS_EDITOR_VRHANDCONTRZOFF_ENABLED_USER = OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value
            End If

        Catch ex As Exception
            ' A failure anywhere in the VR block, including an unparsable chart string, lands here
            ' and leaves the remaining VR fields unchanged.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Save User Prev. Values for Virtual Reality")
        End Try

        ' --- [Cameras / Views] -----------------------------------------------

        Try
            ' Cameras / Views block: mostly switches, plus several combo box selections for labels
            ' and theater display.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Cameras / Views")

            GAME_OPTIONS_EDITOR_CAMERA_EXTCAMS_ENABLED_USER = OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_SPECEXTCAMS_ENABLED_USER = OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_HTEXTCAMS_ENABLED_USER = OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_F05EXTCAMS_ENABLED_USER = OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_F10EXTCAMS_ENABLED_USER = OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_F11EXTCAMS_ENABLED_USER = OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched
            ' The external view effect is the only combo box among the camera switches.
            GAME_OPTIONS_EDITOR_CAMERA_EXTCAMSFX_ENABLED_USER = OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_CAMERA_ENABLE_BODY_USER = OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_ENABLE_STICK_USER = OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_ENABLE_GFRC_USER = OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_ENABLE_PAD_USER = OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_ENABLE_SNAP_USER = OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_ENABLE_RECC_USER = OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Switched

            ''' Views / Camera Additions.
            GAME_OPTIONS_EDITOR_CAMERA_WINDOW_CHAT_USER = OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched
            ' The chat, input and mini-HUD window switches are copied on every build.
            GAME_OPTIONS_EDITOR_CAMERA_WINDOW_INPUT_USER = OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_WINDOW_HMD_USER = OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched
            'BDA
            GAME_OPTIONS_EDITOR_CAMERA_WINDOW_BDA_USER = OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched

            'Status Bar
            GAME_OPTIONS_EDITOR_CAMERA_WINDOW_STATUS_USER = OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_WINDOW_TOOLTIPS_USER = OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched
            ' The avionics language is stored as the selected combo box item.
            GAME_OPTIONS_EDITOR_CAMERA_WINDOW_AVLANG_USER = OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.SelectedItem

            'Views - Theater Options
            GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS_USER = OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem
            ' The map draw switch sits among the theater combo boxes. An exception at any of these
            ' lines also skips the overlay gate below.
            GAME_OPTIONS_EDITOR_CAMERA_THEATER_LABELS_USER = OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Switched
            GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER_USER = OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_CAMERA_THEATER_ICONS_USER = OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD_USER = OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem
            GAME_OPTIONS_EDITOR_CAMERA_THEATER_MEAS_USER = OPTIONS_EDITOR_CAMERA_THEATERMEAS_COMBOBOX.SelectedItem

            'HUD Overlay
            Dim CurrentOverlaysVersion As New System.Version(VERSIONS_CHART_OPTIONS_OVERLAYS)
            ' The three overlay switches share the VERSIONS_CHART_OPTIONS_OVERLAYS gate. Older
            ' builds keep the previous overlay values.
            If CurrentOverlaysVersion.CompareTo(CurrentBuildVer) <= 0 Then
                GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_TACTMAP_USER = OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH.Switched
                GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_COMPTAPE_USER = OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH.Switched
                GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_ACMODE_USER = OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH.Switched
            End If

        Catch ex As Exception
            ' The warning text names the category, so the log shows whether the camera block
            ' completed.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Cameras / Views")
        End Try


        ' --- [Difficulty] -----------------------------------------------

        Try
            ' Difficulty block: no version gates, so every assignment runs unless an earlier one
            ' throws.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Difficulty")

            ' The global override switch is stored alongside the individual difficulty switches.
            ' This method does not change those switches when the override is set.
            GAME_OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_USER = OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_FAILURES_USER = OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_USER = OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_RESPAWNS_USER = OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_GAMEFM_USER = OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_USER = OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_WAKETURB_USER = OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched
            ' The G-effect setting is the only combo box in the difficulty block.
            GAME_OPTIONS_EDITOR_DIFFICULTY_GFORCEFX_USER = OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem

            'New WarmUpTime
            GAME_OPTIONS_EDITOR_DIFFICULTY_GWARMUP_USER = OPTIONS_EDITOR_DIFFICULTY_FLIGHTMODEL_GWARM_SWITCH.Switched

            ' Unlimited weapons and fuel, satellite navigation and easy radio are stored as
            ' independent switch states.
            GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITW_USER = OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITF_USER = OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_SATNAV_USER = OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Switched
            GAME_OPTIONS_EDITOR_DIFFICULTY_EASYRADIO_USER = OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched

            'New Radio Cue Options
            GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_USER = OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched
            ' The allied reports switch is written to the RADIOCALLS field, next to the radio cue
            ' option.
            GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCALLS_USER = OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Switched

        Catch ex As Exception
            ' Catching here lets the Audio and Miscellaneous blocks still run after a difficulty
            ' failure.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Difficulty")
        End Try

        ' --- [Audio] -----------------------------------------------

        Try
            ' Audio block: volume track bars followed by switch options, all ungated.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Audio")

            ' The master volume and mute are stored separately, so the master value is kept while
            ' mute is on.
            GAME_OPTIONS_EDITOR_AUDIO_MASTERVOL_USER = OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_AUDIO_MASTERMUTE_USER = OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Switched
            GAME_OPTIONS_EDITOR_AUDIO_MUSICVOL_USER = OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_AUDIO_GUIVOL_USER = OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_AUDIO_WORLDVOL_USER = OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_AUDIO_COCKPITVOL_USER = OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_AUDIO_HEADSETVOL_USER = OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value
            ' The switch sound level is a track bar value, unlike the breath and burner options
            ' that follow, which are switches.
            GAME_OPTIONS_EDITOR_AUDIO_SWITCHAMP_USER = OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_AUDIO_BREATHFX_USER = OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Switched
            GAME_OPTIONS_EDITOR_AUDIO_ENGINEAMP_USER = OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Switched
            GAME_OPTIONS_EDITOR_AUDIO_HELMETFX_USER = OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Switched
            GAME_OPTIONS_EDITOR_AUDIO_EXTHELMETFX_USER = OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Switched
            GAME_OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_USER = OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Switched
            GAME_OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_USER = OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Switched
            GAME_OPTIONS_EDITOR_AUDIO_RADIOCOMMS_USER = OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Switched
            GAME_OPTIONS_EDITOR_AUDIO_TURNSERVER_USER = OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Switched
            ' The push-to-talk mode is the only combo box in the audio block.
            GAME_OPTIONS_EDITOR_AUDIO_MICMODE_USER = OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItem

        Catch ex As Exception
            ' An audio failure is logged here and control moves on to the Miscellaneous block.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Audio")
        End Try

        ' --- [Miscellaneous] -----------------------------------------------

        Try
            ' Miscellaneous block: the final category, after which the method returns.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Miscellaneous")

            ' These switches map one-to-one onto the PLUGINS fields, with no version gate.
            GAME_OPTIONS_EDITOR_PLUGINS_AUTOLOGIN_USER = OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Switched
            GAME_OPTIONS_EDITOR_PLUGINS_LAUNCHER_USER = OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Switched
            GAME_OPTIONS_EDITOR_PLUGINS_USERSTATS_USER = OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Switched
            GAME_OPTIONS_EDITOR_PLUGINS_SYNCINPUT_USER = OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Switched
            GAME_OPTIONS_EDITOR_PLUGINS_FORCEFDBK_USER = OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Switched
            GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVE_USER = OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Switched
            ' The autosave interval is copied even when the autosave switch above is off, so the
            ' interval is kept for later.
            GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVEINT_USER = OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value
            GAME_OPTIONS_EDITOR_PLUGINS_SERVSCRSH_USER = OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Switched

        Catch ex As Exception
            ' After this Catch the method ends. It writes no file itself; it only updates the
            ' _USER fields.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Misc.")
        End Try

    End Sub

End Class
