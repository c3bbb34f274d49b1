' Fills the preset editor's controls with values, either from one fixed high-quality preset or
' from the stored SG_*_USER settings. PRESET_EDITOR_LOAD_SZ_ULTRA_PRESET writes constant values
' into a subset of the graphics controls. PRESET_EDITOR_LOAD_USER_PROFILE copies the stored values
' into nearly every control, in five independent groups: rendering, shaders/lighting,
' terrain/scenery, virtual reality and cameras/views. Both write to TextBox_LOG_NEWUI, building
' each entry from the shared CUR_DATE, TIME and CAT_* prefixes. Some assignments run only when
' BUILD has reached a matching threshold constant.
Imports System.Windows.Forms.DataVisualization.Charting
Imports MetroSet_UI.Forms
Imports Microsoft.VisualBasic.Devices
Imports Microsoft.Win32

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Applies the fixed preset by overwriting only the controls listed here. Resolution, monitor,
    ''' gamma, VR, camera, birds, upscaling and the newer AA-mode controls keep whatever they showed
    ''' before the call.
    ''' </summary>
    Sub PRESET_EDITOR_LOAD_SZ_ULTRA_PRESET()
        ' A single Try guards every assignment, so if one assignment throws, every assignment
        ' after it is skipped, while the ones before it stay applied.
        Try


            MetroSetComboBox_USER_TEXQ.SelectedItem = "HIGH"
            MetroSetComboBox_USER_TRNTEX.SelectedItem = "HIGH"
            MetroSetComboBox_USER_CIVTRF.SelectedItem = "HIGH"
            MetroSetComboBox_USER_WATER.SelectedItem = "HIGH"
            MetroSetComboBox_USER_VISRNG.SelectedItem = "HIGH"
            MetroSetComboBox_USER_HEATBLUR.SelectedItem = "HIGH"
            MetroSetComboBox_USER_SHADOWS.SelectedItem = "HIGH"
            MetroSetSwitch_USER_SECONDSHADOW.Switched = True

            ' The selected item is matched against the combo box's entries by its exact text, so
            ' the string must stay identical to the list entry.
            MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "1024x1024 Every Frame"


            MetroSetComboBox_USER_MSAA.SelectedItem = "4X"
            MetroSetComboBox_USER_DOF.SelectedItem = "BOKEH"
            MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DIRT+FLARE"
            MetroSetComboBox_MOTION_BLUR.SelectedItem = "OFF"
            MetroSetComboBox_USER_ATMOS.SelectedItem = "ULTRA"
            MetroSetComboBox_USER_SSAA.SelectedItem = "DISABLED"
            MetroSetSwitch_USER_SSLR.Switched = True
            MetroSetSwitch_USER_SSAO.Switched = True
            ' The trackbar values are raw control units written straight to Value, so each one
            ' must lie within its trackbar's configured range.
            MetroSetTrackBar_USER_GRASS.Value = 1500
            MetroSetTrackBar_USER_FORREST_VIS.Value = 100
            MetroSetTrackBar_USER_FORREST_DETAILS.Value = 10
            MetroSetTrackBar_USER_SCENERY_QUALITY.Value = 10
            MetroSetTrackBar_USER_PRELOAD.Value = 150000
            MetroSetTrackBar_USER_SMOKE.Value = 10
            MetroSetComboBox_USER_FSAF.SelectedItem = "16X"
            MetroSetComboBox_USER_TRNSHD.SelectedItem = "ENABLED"
            MetroSetSwitch_USER_COCKPITGI.Switched = True
            MetroSetSwitch_USER_RAINDROPS.Switched = True
            MetroSetSwitch_USER_MIRRORS.Switched = True
            MetroSetSwitch_USER_REFLECTIONS.Switched = True

        Catch e As Exception

            ' The error is only logged and the Sub returns normally, so the caller cannot tell
            ' that the preset was applied only in part.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set DORRONOR Preset Values")

        End Try


    End Sub
    ''' <summary>
    ''' Pushes the stored user settings into the editor's controls. Each of the five groups has its
    ''' own Try. A failure in one group skips only the rest of that group, and the later groups
    ''' still load.
    ''' </summary>
    Sub PRESET_EDITOR_LOAD_USER_PROFILE()

        ' The outer Try catches only what escapes the inner blocks, such as a failure while
        ' writing one of their own log lines.
        Try


            ' This is the rendering group. If, for example, the assignment to the external-FOV
            ' trackbar throws, the GUI scale through upscaling assignments are skipped, but the
            ' shaders group still runs.
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loading Saved Values for Rendering")

                ' The width, height and aspect text boxes take the stored values as they are, with
                ' no parsing or range check.
                TextBox_USER_HEIGHT.Text = SG_HEIGHT_USER
                TextBox_USER_WIDTH.Text = SG_WIDTH_USER
                TextBox_USER_ASPECT.Text = SG_ASPECT_USER
                MetroSetComboBox_USER_MONITOR.SelectedItem = SG_MONITOR_USER
                MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = SG_AVIONICSRES_USER
                MetroSetSwitch_USER_MIRRORS.Switched = SG_MIRRORS_USER
                MetroSetSwitch_USER_REFLECTIONS.Switched = SG_REFLECTIONS_USER
                MetroSetSwitch_USER_VSYNC.Switched = SG_VSYNC_USER
                MetroSetSwitch_USER_FULLSCR.Switched = SG_FULLSCR_USER
                MetroSetTrackBar_USER_GAMMA.Value = SG_GAMMA_USER
                MetroSetTrackBar_USER_EXTFOV.Value = SG_EXTFOV_USER
                MetroSetTrackBar_USER_GUI.Value = SG_GUISCALE_USER
                MetroSetTrackBar_USER_FONTSCALE.Value = SG_FONTSCALE_USER
                MetroSetComboBox_USER_SCRFORMAT.SelectedItem = SG_SCRFORMAT_USER

                MetroSetComboBox_USER_TEXQ.SelectedItem = SG_TEXQ_USER
                ' The AA-mode combo is filled only when BUILD is at least NEW_AA_MODES. On lower
                ' builds the control keeps its current selection.
                If BUILD >= NEW_AA_MODES Then
                    MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = SG_AA_MODE_USER
                End If
                MetroSetComboBox_USER_MSAA.SelectedItem = SG_MSAA_USER
                MetroSetComboBox_USER_SSAA.SelectedItem = SG_SSAA_USER
                MetroSetComboBox_USER_FSAF.SelectedItem = SG_FSAF_USER
                ' The four upscaling controls are gated together by the UPSCALING threshold, so
                ' either all four are loaded or none is.
                If BUILD >= UPSCALING Then
                    MetroSetComboBox_USER_UPSCALING.SelectedItem = SG_UPSCALING_USER
                    MetroSetTrackBar_USER_UPSCALING_SCALE.Value = SG_UPSCALING_SCALE_USER
                    MetroSetTrackBar_UPSCALING_SHARPNESS.Value = SG_UPSCALING_SHARP_USER
                    MetroSetComboBox_USER_DLSS_MODE.SelectedItem = SG_UPSCALING_DLSS_MODE_USER

                End If
            Catch e As Exception

                ' The warning replaces the whole group's result, and the controls set before the
                ' failure keep their new values.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Rendering")

            End Try


            ' This is the shaders and lighting group. The FLATSH_MOTIONBLUR threshold gates both
            ' the flat-shadow blur switch and the blur-amount trackbar below.
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loadding Saved Values for Shaders / Lighting")

                MetroSetComboBox_USER_SHADOWS.SelectedItem = SG_SHADOWS_USER
                MetroSetComboBox_USER_TRNSHD.SelectedItem = SG_TRNSHDW_USER
                MetroSetSwitch_USER_COCKPITGI.Switched = SG_COCKPITGI_USER
                MetroSetSwitch_USER_SECONDSHADOW.Switched = SG_SECONDARYSH_USER
                ' On builds below FLATSH_MOTIONBLUR, this switch is left untouched while the other
                ' shadow controls in the group still load.
                If BUILD >= FLATSH_MOTIONBLUR Then
                    MetroSetSwitch_BLUR_FLAT_SHADOWS.Switched = SG_FLATSHAD_BLUR_USER
                End If
                MetroSetSwitch_USER_SSAO.Switched = SG_SSAO_USER
                MetroSetSwitch_USER_SSLR.Switched = SG_SSLR_USER
                MetroSetSwitch_USER_RAINDROPS.Switched = SG_RAINDROPS_USER
                MetroSetComboBox_USER_HEATBLUR.SelectedItem = SG_HEATBLR_USER
                MetroSetComboBox_USER_DOF.SelectedItem = SG_DOF_USER
                MetroSetComboBox_USER_LENSEFFECT.SelectedItem = SG_LENSEFF_USER
                MetroSetComboBox_MOTION_BLUR.SelectedItem = SG_MOTIONBLR_USER
                ' The same FLATSH_MOTIONBLUR threshold as the flat-shadow switch above, so the
                ' blur amount loads only on builds where that switch loads too.
                If BUILD >= FLATSH_MOTIONBLUR Then
                    MetroSetTrackBar_BLUR_AMOUNT.Value = SG_MOTIONBLR_AMT_USER
                End If

                ' SG_TREESHDW_USER is reset to its type's default instead of being shown in a
                ' control. This line runs only if every assignment above it in the group
                ' succeeded.
                SG_TREESHDW_USER = Nothing
            Catch e As Exception

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Shaders / Lighting")

            End Try

            ' This is the terrain and scenery group. The atmosphere combo takes its value from
            ' SG_CLOUDS_USER, so these two names must be kept paired if either one changes.
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loading Saved Values for Terrain / Scenery")
                MetroSetComboBox_USER_TRNTEX.SelectedItem = SG_TRNTEX_USER
                MetroSetComboBox_USER_ATMOS.SelectedItem = SG_CLOUDS_USER
                MetroSetComboBox_USER_WATER.SelectedItem = SG_WATER_USER
                ' The terrain LOD multiplier trackbar exists in the load path only on builds at or
                ' above TERRAIN_LOD_MULTIPLIER.
                If BUILD >= TERRAIN_LOD_MULTIPLIER Then
                    MetroSetTrackBar_USER_TRN_LOD_MULTI.Value = SG_TERRAINLOD_USER
                End If
                MetroSetTrackBar_USER_SCENERY_QUALITY.Value = SG_SCNQUAL_USER
                MetroSetTrackBar_USER_FORREST_DETAILS.Value = SG_FRSTQUAL_USER
                MetroSetComboBox_USER_VISRNG.SelectedItem = SG_VISRNG_USER
                MetroSetTrackBar_USER_PRELOAD.Value = SG_PRELOAD_USER
                MetroSetTrackBar_USER_FORREST_VIS.Value = SG_FRSTDIST_USER
                MetroSetComboBox_USER_CIVTRF.SelectedItem = SG_CIVTRAF_USER
                MetroSetTrackBar_USER_GRASS.Value = SG_CLTRDIST_USER
                MetroSetTrackBar_USER_SMOKE.Value = SG_CHIMNEY_USER
                ' The birds trackbar is loaded here but is not set by the fixed preset, so after
                ' applying the preset it still shows the user's stored value.
                MetroSetTrackBar_USER_BIRDS.Value = SG_BIRDS_USER
            Catch e As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Terrain / Scenery")

            End Try


            ' This is the virtual reality group. Switches take the stored flags and trackbars take
            ' the stored numbers, each paired by position with an SG_*_ENABLED_USER value.
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loading Saved Values for Virtual Reality")
                MetroSetSwitch_USER_VR_ENABLED.Switched = SG_VR_ENABLED_USER
                MetroSetTrackBar_VR_PX_DENSITY.Value = SG_VRPXD_ENABLED_USER
                MetroSetSwitch_USER_VR_IPD_ENABLE.Switched = SG_IPD_ENABLED_USER
                MetroSetTrackBar_VR_IPD_DIST.Value = SG_VRIPD_ENABLED_USER
                MetroSetSwitch_USER_VR_MASK_ENABLED.Switched = SG_VRMSK_ENABLED_USER
                MetroSetTrackBar_VR_MASK_SIZE.Value = SG_VRMSZ_ENABLED_USER
                MetroSetSwitch_USER_VR_BLOOM_ENABLED.Switched = SG_VRBLM_ENABLED_USER
                MetroSetSwitch_USER_VR_HMDAUDIO.Switched = SG_VRAUD_ENABLED_USER
                MetroSetSwitch_USER_VR_DCSRES_ENABLED.Switched = SG_VRMIR_ENABLED_USER
                MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Switched = SG_VRCRP_ENABLED_USER
                MetroSetComboBox_VR_MIRROR_SOURCE.SelectedItem = SG_VRSRC_ENABLED_USER
                MetroSetSwitch_USER_VR_USEMOUSE.Switched = SG_VRMOUSE_ENABLED_USER
                MetroSetSwitch_USER_VR_BOXMOUSE.Switched = SG_VRMOUSEBOX_ENABLED_USER
                MetroSetSwitch_USER_VR_HANDCON_ENABLE.Switched = SG_VRHANDCONTR_ENABLED_USER
                MetroSetSwitch_USER_VR_HANDCON_DEBUG.Switched = SG_VRHANDCONTRDB_ENABLED_USER
                MetroSetSwitch_USER_VR_HANDCON_STICK.Switched = SG_VRHANDCONTRST_ENABLED_USER
                MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Switched = SG_VRHANDCONTRTR_ENABLED_USER
                MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Switched = SG_VRHANDCONTRJT_ENABLED_USER
                MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Switched = SG_VRHANDCONTRGO_ENABLED_USER
                ' The hand-controller pointer combo depends on ENABLE_TOUCH_OPTIONS, which is
                ' checked separately from the offset threshold below, so a build can meet one
                ' condition and not the other.
                If BUILD >= ENABLE_TOUCH_OPTIONS Then
                    MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItem = SG_VRHANDCONTRPT_ENABLED_USER
                End If
                ' The X, Y and Z offsets load together. If the X assignment throws, Y and Z are
                ' skipped.
                If BUILD >= HAND_CONTROL_OFFSET Then
                    MetroSetTrackBar_HANDCONTR_XOFFSET.Value = SG_VRHANDCONTRXOFF_ENABLED_USER
                    MetroSetTrackBar_HANDCONTR_YOFFSET.Value = SG_VRHANDCONTRYOFF_ENABLED_USER
                    MetroSetTrackBar_HANDCONTR_ZOFFSET.Value = SG_VRHANDCONTRZOFF_ENABLED_USER
                End If
            Catch e As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Virtual Reality")

            End Try


            ' This is the cameras and views group. It is the last group, so a failure here affects
            ' no other group.
            Try
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Loading Saved Values for Cameras / Views")
                MetroSetSwitch_CAMERA_PLYEXT.Switched = SG_CAMERA_EXTCAMS_ENABLED_USER
                MetroSetSwitch_CAMERA_SPCEXT.Switched = SG_CAMERA_SPECEXTCAMS_ENABLED_USER
                MetroSetSwitch_CAMERA_HDTREXT.Switched = SG_CAMERA_HTEXTCAMS_ENABLED_USER
                MetroSetSwitch_CAMERA_F5VIEW.Switched = SG_CAMERA_F05EXTCAMS_ENABLED_USER
                MetroSetSwitch_CAMERA_F10VIEW.Switched = SG_CAMERA_F10EXTCAMS_ENABLED_USER
                MetroSetSwitch_CAMERA_F11VIEW.Switched = SG_CAMERA_F11EXTCAMS_ENABLED_USER
                MetroSetComboBox_CAMERA_EXTVIEWFX.SelectedItem = SG_CAMERA_EXTCAMSFX_ENABLED_USER
                MetroSetSwitch_CAMERA_PILOTBODY.Switched = SG_CAMERA_ENABLE_BODY_USER
                MetroSetSwitch_CAMERA_PILOTSTICK.Switched = SG_CAMERA_ENABLE_STICK_USER
                MetroSetSwitch_CAMERA_PILOTHEAD.Switched = SG_CAMERA_ENABLE_GFRC_USER
                MetroSetSwitch_CAMERA_PILOTPADLOCK.Switched = SG_CAMERA_ENABLE_PAD_USER
                MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Switched = SG_CAMERA_ENABLE_SNAP_USER
                MetroSetSwitch_CAMERA_PILOTRECON.Switched = SG_CAMERA_ENABLE_RECC_USER
                MetroSetSwitch_CAMERA_CHAT.Switched = SG_CAMERA_WINDOW_CHAT_USER
                MetroSetSwitch_CAMERA_INPUT.Switched = SG_CAMERA_WINDOW_INPUT_USER
                MetroSetSwitch_CAMERA_MINIHUD.Switched = SG_CAMERA_WINDOW_HMD_USER
                MetroSetSwitch_CAMERA_RTBDA.Switched = SG_CAMERA_WINDOW_BDA_USER
                MetroSetSwitch_CAMERA_STATUSBAR.Switched = SG_CAMERA_WINDOW_STATUS_USER
                MetroSetComboBox_CAMERA_AVIONICS_LANG.SelectedItem = SG_CAMERA_WINDOW_AVLANG_USER
                MetroSetComboBox_CAMERA_UNITLABELS.SelectedItem = SG_CAMERA_WINDOW_LABELS_USER
                MetroSetSwitch_CAMERA_MAPDRAW.Switched = SG_CAMERA_THEATER_LABELS_USER
                MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItem = SG_CAMERA_THEATER_FILTER_USER
                MetroSetComboBox_CAMERA_THEATERICONS.SelectedItem = SG_CAMERA_THEATER_ICONS_USER
                MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItem = SG_CAMERA_THEATER_COORD_USER
                MetroSetComboBox_CAMERA_THEATERMEAS.SelectedItem = SG_CAMERA_THEATER_MEAS_USER
            Catch e As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Cameras / Views")

            End Try


        Catch e As Exception

            ' Reached only when something escapes the inner handlers. The message text is logged
            ' as written, whichever group was running.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try


    End Sub


End Class
