Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Extenders
Imports System.Management
Imports System.Threading
Imports System.Media
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json.Serialization


Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    'May be deprecated in the future, functions below this
    Sub PRESET_EDITOR_LOAD_USER_PROFILE()

        ' Copies the saved user values into the editor controls section by section, and writes a
        ' start line and, on failure, a warning line to the home log for each section. The build
        ' is parsed here, before any Try, so a BUILD string that Version cannot parse (null, fewer
        ' than two parts, or non-numeric) throws out of this method before any section runs or
        ' logs.
        Dim VER_DCS_BUILD As New Version(BUILD)
        ' Every section below has its own Try, so a failure skips only the rest of that section
        ' and the next section still runs.
        Try
            'Video Options
            Try
                'Preset Loading
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loading Saved Values for Rendering")
                'Load User Full Screen Resolution Preset
                OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = GAME_OPTIONS_EDITOR_HEIGHT_USER
                ' Assignments run top to bottom, and the first one that throws skips every later
                ' one in this section. Those controls keep whatever they showed before, so place a
                ' new assignment after any it must not block.
                OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = GAME_OPTIONS_EDITOR_WIDTH_USER
                OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Text = GAME_OPTIONS_EDITOR_ASPECT_USER
                'Load Selected User Monitor
                OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_MONITOR_USER
                'Load Selected User Avionics Resolution
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_AVIONICSRES_USER
                'Load User Mirrors Preset
                OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = GAME_OPTIONS_EDITOR_MIRRORS_USER
                'Load User Reflections Preset
                OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = GAME_OPTIONS_EDITOR_REFLECTIONS_USER
                'Load VSYNC Preset
                OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched = GAME_OPTIONS_EDITOR_VSYNC_USER
                'Load Fullscreen Preset
                OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Switched = GAME_OPTIONS_EDITOR_FULLSCR_USER
                'Load MaxFPS Preset
                OPTIONS_EDITOR_RENDER_RENDER_MAXFPS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_MAX_FPS_USER
                'Load Gamma Value Preset
                OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = GAME_OPTIONS_EDITOR_GAMMA_USER
                'Load External Field of View Preset
                OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value = GAME_OPTIONS_EDITOR_EXTFOV_USER
                'Load GUI Scale Preset
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = GAME_OPTIONS_EDITOR_GUISCALE_USER
                'Load Font Scale Preset
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_FONTSCALE_USER
                'Load Screenshot Format Preset
                OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_SCRFORMAT_USER
                'Load Texture Quality Preset
                OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_TEXQ_USER

                'Additional AA Modes Supported 2.9.5.1071 and Up
                Dim VER_DCS_AA_MODES_RELEASE As New Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES)
                If VER_DCS_AA_MODES_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load Antialiasing Mode Preset
                    OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_AA_MODE_USER
                End If
                'Load MSAA Preset
                OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = GAME_OPTIONS_EDITOR_MSAA_USER
                'Load SSAA Preset
                OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_SSAA_USER
                'Load FSAF Preset
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_FSAF_USER

                'Upscaling is Supported on DCS 2.8.7.37864 and Up
                Dim VER_DCS_UPSCALE_RELEASE As New Version(VERSIONS_CHART_OPTIONS_UPSCALING)
                ' All four upscaling controls share one gate, so on an older build none of them is
                ' touched. A chart string that Version cannot parse throws here and ends the
                ' rendering section with the warning, after the anti-aliasing values above have
                ' already loaded.
                If VER_DCS_UPSCALE_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load Upscaling Preset
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_UPSCALING_USER
                    'Load Upscaling Scale
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_UPSCALING_SCALE_USER
                    'Load Upscaling Sharpness
                    OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_UPSCALING_SHARP_USER
                    'Load DLSS Mode
                    OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE_USER
                End If
            Catch ex As Exception
                ' The exception is dropped, and the warning names only the section, not which
                ' control failed.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Rendering")
            End Try

            'Lighting and Shaders
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loadding Saved Values for Shaders / Lighting")
                'Load Shadows Preset
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_SHADOWS_USER
                'Load Terrain Shadows Preset
                OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_TRNSHDW_USER
                'Load Cockpit Global Illumination Preset
                OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = GAME_OPTIONS_EDITOR_COCKPITGI_USER
                'Load Secondary Shadows Preset
                OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = GAME_OPTIONS_EDITOR_SECONDARYSH_USER

                'Shadows Blur Option was Removed from the game on DCS Version 2.8.2.35607 and will be added back in this current version.
                Dim VER_DCS_FLATSH_MOTIONBLUR_RELEASE As New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR)
                ' On builds below this chart entry, the blur switch is not set and keeps its
                ' previous state.
                If VER_DCS_FLATSH_MOTIONBLUR_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = GAME_OPTIONS_EDITOR_FLATSHAD_BLUR_USER
                End If

                'Load SSAO Preset
                OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = GAME_OPTIONS_EDITOR_SSAO_USER
                'Load SSLR Preset
                OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = GAME_OPTIONS_EDITOR_SSLR_USER
                'Load Raindrops Preset
                OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = GAME_OPTIONS_EDITOR_RAINDROPS_USER
                'Load Haze and Heat Blur Preset
                OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_HEATBLR_USER
                'Load DOF Preset
                OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_DOF_USER
                'Load Lensing Effect Preset
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_LENSEFF_USER
                'Load Motion Blur Preset
                OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_MOTIONBLR_USER

                'Heat and HASE Blur Ammount Option Was removed and readded from the game in DCS Version 2.8.2.35607, replaced by High Altitude Smoke Effect Disttance.
                Dim VER_DCS_FLATBlur_RELEASE As New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR)
                ' Uses the same chart entry as the flat-shadow blur switch above, so both controls
                ' start loading at the same build. Changing that entry moves both.
                If VER_DCS_FLATBlur_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load Motion Blur Amount
                    OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value = GAME_OPTIONS_EDITOR_MOTIONBLR_AMT_USER
                End If

                'Color Grading was added on DCS Version 2.8.3.37882 Enable for that version and Up
                Dim VER_DCS_COLORGRADE_RELEASE As New Version(VERSIONS_CHART_OPTIONS_COLORGRADING)
                ' Color grading is the last step of this section, so a failure anywhere above it
                ' also leaves it unloaded.
                If VER_DCS_COLORGRADE_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load Color Grading Preset
                    OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_COLORGRADINGLUT_USER
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Shaders / Lighting")
            End Try

            'Objects / Scenery
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loading Saved Values for Terrain / Scenery")
                'Load Terrain Preset
                OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_TRNTEX_USER
                'Load Clouds Preset
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CLOUDS_USER
                'Load Terrain water Preset
                OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_WATER_USER

                'Terrain LOD Multiplier Supported 2.9.5.1071 and Up
                Dim VER_DCS_LODMULTI_RELEASE As New Version(VERSIONS_CHART_OPTIONS_TERRAIN_LOD_MULTIPLIER)
                ' A failure in this gate or this trackbar skips every terrain control below it,
                ' not only this one.
                If VER_DCS_LODMULTI_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load LOD Multiplier Preset
                    OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value = GAME_OPTIONS_EDITOR_TERRAINLOD_USER
                End If
                'Load Terrain Quality Preset
                OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = GAME_OPTIONS_EDITOR_SCNQUAL_USER
                'Load Forrest Detail Preset
                OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_FRSTQUAL_USER
                'Load Visual Range Preset
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_VISRNG_USER
                'Load Terrain Preload Radius Preset
                OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = GAME_OPTIONS_EDITOR_PRELOAD_USER
                'Load Forrest Draw Distance Preset
                OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_FRSTDIST_USER
                'Load Civil Traffic Preset
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CIVTRAF_USER
                'Load Clutter Grass Preset
                OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_CLTRDIST_USER
                'Load Chimney Smoke Preset
                OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_CHIMNEY_USER
                'Load Birds Preset
                OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_BIRDS_USER
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Terrain / Scenery")
            End Try

            'VR
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loading Saved Values for Virtual Reality")
                'Load VR Enabled Preset
                OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = GAME_OPTIONS_EDITOR_VR_ENABLED_USER
                'Load VR Pixel Density Preset
                OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRPXD_ENABLED_USER
                'Load VR IPD Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Switched = GAME_OPTIONS_EDITOR_IPD_ENABLED_USER
                'Load VR IPD Distance Preset
                OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRIPD_ENABLED_USER
                'Load VR Mask Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRMSK_ENABLED_USER
                'Load VR Mask Size Preset
                OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRMSZ_ENABLED_USER
                'Load VR Bloom Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRBLM_ENABLED_USER
                'Load VR HMD Audio Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRAUD_ENABLED_USER
                'Load VR Use DCS Resolution Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRMIR_ENABLED_USER
                'Load VR Mirror Crop Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRCRP_ENABLED_USER
                'Load VR Mirror Source Preset
                OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_VRSRC_ENABLED_USER
                'Load VR Use Mouse Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRMOUSE_ENABLED_USER
                'Load VR Mouse Box Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRMOUSEBOX_ENABLED_USER

                'Hand Controller Support Started on 2.8.7.37456
                'Load VR Hand Controller Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRHANDCONTR_ENABLED_USER
                'Load VR Hand Controller Debug Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRHANDCONTRDB_ENABLED_USER
                'Load VR Hand Controller Stick Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRHANDCONTRST_ENABLED_USER
                'Load VR Hand Controller Throttle Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRHANDCONTRTR_ENABLED_USER
                'Load VR Hand Controller JoinThrottle Enable Preset
                OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRHANDCONTRJT_ENABLED_USER
                'Load VR Hand Controller Grip Only Preset
                OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Switched = GAME_OPTIONS_EDITOR_VRHANDCONTRGO_ENABLED_USER

                'HMD Eye Gaze Support on DCS Version 2.8.7.37864
                Dim VER_DCS_EYEGAZE_RELEASE As New Version(VERSIONS_CHART_OPTIONS_OPENXR_EYEGAZE)
                ' This switch and the quad views switch below are views controls but are loaded in
                ' the VR section, so an earlier VR failure leaves them unset.
                If VER_DCS_EYEGAZE_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load VR HMD Eye Gaze Preset
                    OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Switched = GAME_OPTIONS_EDITOR_OPENXR_GAZE_ENABLED_USER
                End If

                'Quad Views Support was Added on DCS Version 2.8.7.37982 Enable for that version and Up
                Dim VER_DCS_QUADVWS_RELEASE As New Version(VERSIONS_CHART_OPTIONS_OPENXR_QUADVWS)
                ' Gated by its own chart entry, separate from the eye gaze entry above, so either
                ' one can load without the other.
                If VER_DCS_QUADVWS_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Switched = GAME_OPTIONS_EDITOR_OPENXR_QUAD_ENABLED_USER
                End If

                'Hand Controller Touch Options Started 2.9.6.1728
                Dim VER_DCS_TOUCH_RELEASE As New Version(VERSIONS_CHART_OPTIONS_ENABLE_TOUCH_OPTIONS)
                ' The pointer combo and the offset trackbars below use different chart entries, so
                ' a build can fall between them and load one group but not the other.
                If VER_DCS_TOUCH_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load VR Hand Controller Pointer Enable Preset
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED_USER
                End If
                'Hand Controller Offset Started 2.9.6.1345
                Dim VER_DCS_OFFSET_RELEASE As New Version(VERSIONS_CHART_OPTIONS_HAND_CONTROL_OFFSET)
                ' The three offsets load together. If X throws, Y and Z are skipped as well.
                If VER_DCS_OFFSET_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load VR Hand Controller X Offset Preset
                    OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRXOFF_ENABLED_USER
                    'Load VR Hand Controller Y Offset Preset
                    OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRYOFF_ENABLED_USER
                    'Load VR Hand Controller Z Offset Preset
                    OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRZOFF_ENABLED_USER
                End If

            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Virtual Reality")
            End Try

            'Views
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loading Saved Values for Cameras / Views")
                'Load Player External Views Preset
                OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_EXTCAMS_ENABLED_USER
                'Load Spectator External Views Preset
                OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_SPECEXTCAMS_ENABLED_USER
                'Load Head Tracking External Views Preset
                OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_HTEXTCAMS_ENABLED_USER
                'Load F5 Broken External View Preset
                OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_F05EXTCAMS_ENABLED_USER
                'Load F10 Broken External View Preset
                OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_F10EXTCAMS_ENABLED_USER
                'Load F11 Broken External View Preset
                OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_F11EXTCAMS_ENABLED_USER
                'Load Broken Views Effect Preset
                OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CAMERA_EXTCAMSFX_ENABLED_USER
                'Load Pilot Body Preset
                OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_ENABLE_BODY_USER
                'Load Pilot Stick Preset
                OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_ENABLE_STICK_USER
                'Load Pilot Head Preset
                OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_ENABLE_GFRC_USER
                'Load Pilot Padlock Preset
                OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_ENABLE_PAD_USER
                'Load Pilot Snap Views Preset
                OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_ENABLE_SNAP_USER
                'Load Pilot Re-Con Preset
                OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_ENABLE_RECC_USER
                'Load Chat Window Preset
                OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_WINDOW_CHAT_USER
                'Load Input Window Preset
                OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_WINDOW_INPUT_USER
                'Load MiniHUD Window Preset
                OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_WINDOW_HMD_USER
                'Load Radio Target Designation System Window Preset
                OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_WINDOW_BDA_USER
                'Load Status Bar Window Preset
                OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_WINDOW_STATUS_USER
                'Load ToolTips Window Preset
                OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_WINDOW_TOOLTIPS_USER
                'Load Avionics Window Language Preset
                OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CAMERA_WINDOW_AVLANG_USER
                'Load Default Unit Labels Preset
                OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS_USER
                'Load Theater Map Labels Preset
                OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_THEATER_LABELS_USER
                'Load Theater Map Filter Preset
                OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER_USER
                'Load Theater Map Icons Preset
                OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CAMERA_THEATER_ICONS_USER
                'Load Theater Map Coordinates Preset
                OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD_USER
                'Load Theater Map Measurement Preset
                OPTIONS_EDITOR_CAMERA_THEATERMEAS_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_CAMERA_THEATER_MEAS_USER

                'As of DCS Version 2.8.3.37882 These Options were Removed from the Game.
                Dim VER_DCS_CAMERA_REMOVED_OPTS_RELEASE As New Version()
                If VER_DCS_CAMERA_REMOVED_OPTS_RELEASE.CompareTo(VER_DCS_BUILD) <= 0 Then
                    'Load Tactical Map Overlay Preset
                    OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_TACTMAP_USER
                    'Load Compass Tape Overlay Preset
                    OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_COMPTAPE_USER
                    'Load Aircraft Mode Overlay Preset
                    OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH.Switched = GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_ACMODE_USER
                End If

            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Cameras / Views")
            End Try

            'Difficulty
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loadding Saved Values for Difficulty")
                'Load Global Override Preset
                OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_USER
                'Load Random Failures Preset
                OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_FAILURES_USER
                'Load Immortal Preset
                OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_USER
                'Load Allow Respawn Preset
                OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_RESPAWNS_USER
                'Load Game Flight Model Preset
                OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_GAMEFM_USER
                'Load Auto Trimming Enable Preset
                OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_USER
                'Load Aerodynamic Wake Turbulence Preset
                OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_WAKETURB_USER
                'Load G-Force Effect Preset
                OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_DIFFICULTY_GFORCEFX_USER
                'Load Infinite Weapons Preset
                OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITW_USER
                'Load Infinite Fuel Preset
                OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITF_USER
                'Load Satellite Navigation Preset
                OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_SATNAV_USER
                'Load Easy Comms Preset
                OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_EASYRADIO_USER
                'Load Allow Radio Cues Preset
                OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_USER
                'Load Allow Ally Reports Preset
                OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Switched = GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCALLS_USER
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Difficulty")
            End Try

            'Audio
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loadding Saved Values for Audio")
                'Master Volume
                OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_MASTERVOL_USER
                'Mute Volume
                OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_MASTERMUTE_USER
                'Music Volume
                OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_MUSICVOL_USER
                'GUI Volume
                OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_GUIVOL_USER
                'World Elements Volume
                OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_WORLDVOL_USER
                'Internal Elements Volume
                OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_COCKPITVOL_USER
                'Headphones Volume
                OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_HEADSETVOL_USER
                'Switches Clicks Volume
                OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_SWITCHAMP_USER
                'Enable Breath FX Enable
                OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_BREATHFX_USER
                'Enable Engine Burners Sounds
                OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_ENGINEAMP_USER
                'Enable Internal Helmet FX Enable
                OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_HELMETFX_USER
                'Enable External Helmet FX Enable
                OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_EXTHELMETFX_USER
                'Enable Radio Traffic
                OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_USER
                'Enable Radio Subtitles
                OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_USER
                'enable Voice Chat
                OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_RADIOCOMMS_USER
                'Enable Allow Turn Server
                OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Switched = GAME_OPTIONS_EDITOR_AUDIO_TURNSERVER_USER
                'Microphone Push To Talk Mode
                OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_AUDIO_MICMODE_USER
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Audio")
            End Try

            'Miscellaneous
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loadding Saved Values for Miscellaneous")
                'Automatic Login
                OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Switched = GAME_OPTIONS_EDITOR_PLUGINS_AUTOLOGIN_USER
                'Collect User Data
                OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Switched = GAME_OPTIONS_EDITOR_PLUGINS_USERSTATS_USER
                'Sync Control Inputs
                OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Switched = GAME_OPTIONS_EDITOR_PLUGINS_SYNCINPUT_USER
                'Force Feedback Enable
                OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Switched = GAME_OPTIONS_EDITOR_PLUGINS_FORCEFDBK_USER
                'Allow Auto Save Enable
                OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Switched = GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVE_USER
                'Load Auto Save Interval
                OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value = GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVEINT_USER
                'Send Screenshots on Server Kick Enable
                OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Switched = GAME_OPTIONS_EDITOR_PLUGINS_SERVSCRSH_USER
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Misc.")
            End Try
        Catch ex As Exception
            ' Every statement after the build parse sits inside a section Try, so this runs only
            ' when a section's own warning AppendText throws.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try

    End Sub

End Class
