' Snapshots the form's current state into form-level fields. One routine searches the preset scan
' file for the units key and keeps the result in two fields. The other copies what the preset
' editor controls show into matching SG_..._USER fields. That copy runs as five independent Try
' blocks (rendering, shaders/lighting, terrain/scenery, virtual reality, cameras/views), each
' appending a start line to the log and, if anything inside throws, a warning line. Several
' assignments only run once BUILD reaches a named threshold, so on lower builds those fields keep
' whatever they held before.
Imports System.Management
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Child
Imports System.Runtime.CompilerServices
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Design
Imports MetroSet_UI.Components

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' Reads one entry from PRESETSCANFILE, located by the literal key ["units"] (the doubled
    ''' quotes are VB escapes for a single quote character), and stores it twice.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_F10_MEASURE()
        Dim SG_WEAPON_PAYLOAD_HOTKEY As String = SearchFile(PRESETSCANFILE, "[""units""]")
        ' Both fields receive the identical string returned by SearchFile; nothing in this routine
        ' transforms either copy.
        SG_CAMERA_THEATER_MEAS = SG_WEAPON_PAYLOAD_HOTKEY
        SG_CAMERA_THEATER_MEAS_RAW = SG_WEAPON_PAYLOAD_HOTKEY
    End Sub
    ''' <summary>
    ''' Copies the editor controls into the SG_..._USER fields without validating or converting any
    ''' of them. Each field ends up holding the control's raw property: Text for text boxes,
    ''' SelectedItem for combo boxes, Switched for switches and Value for track bars.
    ''' </summary>
    Private Sub PRESET_EDITOR_SAVE_VALUES_USER()
        ' A throw anywhere in this block skips only the rest of this block. Fields assigned before
        ' the failing line keep their new values, and the next Try block still runs, so a partial
        ' failure leaves a mix of fresh and stale values.
        Try
            ' Every log line is built the same way: a new line, then CUR_DATE, TIME and a category
            ' prefix, CAT_USI for progress or CAT_WRN for failures, then the message.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Rendering")
            SG_HEIGHT_USER = TextBox_USER_HEIGHT.Text
            SG_WIDTH_USER = TextBox_USER_WIDTH.Text
            SG_ASPECT_USER = TextBox_USER_ASPECT.Text
            ' SelectedItem is whatever object the combo box holds; with no selection it is
            ' Nothing, and that is what gets stored.
            SG_MONITOR_USER = MetroSetComboBox_USER_MONITOR.SelectedItem
            SG_AVIONICSRES_USER = MetroSetComboBox_USER_AVIONICS_RES.SelectedItem
            SG_MIRRORS_USER = MetroSetSwitch_USER_MIRRORS.Switched
            SG_REFLECTIONS_USER = MetroSetSwitch_USER_REFLECTIONS.Switched
            SG_VSYNC_USER = MetroSetSwitch_USER_VSYNC.Switched
            SG_FULLSCR_USER = MetroSetSwitch_USER_FULLSCR.Switched
            SG_GAMMA_USER = MetroSetTrackBar_USER_GAMMA.Value
            SG_EXTFOV_USER = MetroSetTrackBar_USER_EXTFOV.Value
            SG_GUISCALE_USER = MetroSetTrackBar_USER_GUI.Value
            SG_FONTSCALE_USER = MetroSetTrackBar_USER_FONTSCALE.Value
            SG_SCRFORMAT_USER = MetroSetComboBox_USER_SCRFORMAT.SelectedItem
            SG_TEXQ_USER = MetroSetComboBox_USER_TEXQ.SelectedItem
            ' Version gate: when BUILD is below NEW_AA_MODES this assignment is skipped and
            ' SG_AA_MODE_USER keeps its earlier value rather than being cleared.
            If BUILD >= NEW_AA_MODES Then
                SG_AA_MODE_USER = MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem
            End If
            ' These three combo boxes are read on every build, independent of the NEW_AA_MODES
            ' gate above.
            SG_MSAA_USER = MetroSetComboBox_USER_MSAA.SelectedItem
            SG_SSAA_USER = MetroSetComboBox_USER_SSAA.SelectedItem
            SG_FSAF_USER = MetroSetComboBox_USER_FSAF.SelectedItem

            ' All four upscaling values share one gate. If BUILD is below UPSCALING none of them
            ' is touched. If reading the upscaling combo throws, the scale, sharpness and DLSS
            ' values are also skipped, and the warning below is logged.
            If BUILD >= UPSCALING Then
                SG_UPSCALING_USER = MetroSetComboBox_USER_UPSCALING.SelectedItem
                SG_UPSCALING_SCALE_USER = MetroSetTrackBar_USER_UPSCALING_SCALE.Value
                SG_UPSCALING_SHARP_USER = MetroSetTrackBar_UPSCALING_SHARPNESS.Value
                SG_UPSCALING_DLSS_MODE_USER = MetroSetComboBox_USER_DLSS_MODE.SelectedItem
            End If
        Catch ex As Exception
            ' Reached only after an exception; the exception itself is discarded and only this
            ' fixed message is logged.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Save User Prev. Values for Rendering")
        End Try
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Shaders / Lighting")

            ' Shadow, terrain-shadow and the other lighting values are captured here regardless of
            ' the outcome of the rendering block.
            SG_SHADOWS_USER = MetroSetComboBox_USER_SHADOWS.SelectedItem
            SG_TRNSHDW_USER = MetroSetComboBox_USER_TRNSHD.SelectedItem
            SG_COCKPITGI_USER = MetroSetSwitch_USER_COCKPITGI.Switched
            SG_SECONDARYSH_USER = MetroSetSwitch_USER_SECONDSHADOW.Switched
            ' FLATSH_MOTIONBLUR gates two separate assignments in this block, this one and the
            ' blur amount further down.
            If BUILD >= FLATSH_MOTIONBLUR Then
                SG_FLATSHAD_BLUR_USER = MetroSetSwitch_BLUR_FLAT_SHADOWS.Switched
            End If
            SG_SSAO_USER = MetroSetSwitch_USER_SSAO.Switched
            SG_SSLR_USER = MetroSetSwitch_USER_SSLR.Switched
            SG_RAINDROPS_USER = MetroSetSwitch_USER_RAINDROPS.Switched

            SG_HEATBLR_USER = MetroSetComboBox_USER_HEATBLUR.SelectedItem
            SG_DOF_USER = MetroSetComboBox_USER_DOF.SelectedItem
            SG_LENSEFF_USER = MetroSetComboBox_USER_LENSEFFECT.SelectedItem
            SG_MOTIONBLR_USER = MetroSetComboBox_MOTION_BLUR.SelectedItem
            ' On builds below FLATSH_MOTIONBLUR the motion blur mode above is still captured, but
            ' its amount is left unchanged.
            If BUILD >= FLATSH_MOTIONBLUR Then
                SG_MOTIONBLR_AMT_USER = MetroSetTrackBar_BLUR_AMOUNT.Value
            End If
            ' Not read from any control: every run that gets this far resets SG_TREESHDW_USER to
            ' Nothing.
            SG_TREESHDW_USER = Nothing
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Save User Prev. Values for Shader / Lighting")
        End Try

        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Terrain / Scenery")

            ' Terrain and scenery values are a mix of combo selections and track bar positions,
            ' each stored in its matching field.
            SG_TRNTEX_USER = MetroSetComboBox_USER_TRNTEX.SelectedItem
            SG_CLOUDS_USER = MetroSetComboBox_USER_ATMOS.SelectedItem
            SG_WATER_USER = MetroSetComboBox_USER_WATER.SelectedItem

            ' Only builds at or above TERRAIN_LOD_MULTIPLIER capture the terrain LOD multiplier;
            ' the remaining scenery values are read on every build.
            If BUILD >= TERRAIN_LOD_MULTIPLIER Then
                SG_TERRAINLOD_USER = MetroSetTrackBar_USER_TRN_LOD_MULTI.Value
            End If
            SG_SCNQUAL_USER = MetroSetTrackBar_USER_SCENERY_QUALITY.Value
            SG_FRSTQUAL_USER = MetroSetTrackBar_USER_FORREST_DETAILS.Value
            SG_VISRNG_USER = MetroSetComboBox_USER_VISRNG.SelectedItem
            SG_PRELOAD_USER = MetroSetTrackBar_USER_PRELOAD.Value
            SG_FRSTDIST_USER = MetroSetTrackBar_USER_FORREST_VIS.Value
            SG_CIVTRAF_USER = MetroSetComboBox_USER_CIVTRF.SelectedItem
            SG_CLTRDIST_USER = MetroSetTrackBar_USER_GRASS.Value
            SG_CHIMNEY_USER = MetroSetTrackBar_USER_SMOKE.Value
            SG_BIRDS_USER = MetroSetTrackBar_USER_BIRDS.Value
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Save User Prev. Values for Terrain / Scenery")
        End Try

        Try


            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Virtual Reality")

            ' Most VR values come in pairs: a switch's Switched flag plus the track bar Value it
            ' goes with, such as IPD enable with IPD distance and mask enable with mask size. The
            ' two halves of a pair are stored independently.
            SG_VR_ENABLED_USER = MetroSetSwitch_USER_VR_ENABLED.Switched
            SG_VRPXD_ENABLED_USER = MetroSetTrackBar_VR_PX_DENSITY.Value
            SG_IPD_ENABLED_USER = MetroSetSwitch_USER_VR_IPD_ENABLE.Switched
            SG_VRIPD_ENABLED_USER = MetroSetTrackBar_VR_IPD_DIST.Value
            SG_VRMSK_ENABLED_USER = MetroSetSwitch_USER_VR_MASK_ENABLED.Switched
            SG_VRMSZ_ENABLED_USER = MetroSetTrackBar_VR_MASK_SIZE.Value
            SG_VRBLM_ENABLED_USER = MetroSetSwitch_USER_VR_BLOOM_ENABLED.Switched
            SG_VRAUD_ENABLED_USER = MetroSetSwitch_USER_VR_HMDAUDIO.Switched
            SG_VRMIR_ENABLED_USER = MetroSetSwitch_USER_VR_DCSRES_ENABLED.Switched
            SG_VRCRP_ENABLED_USER = MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Switched
            SG_VRSRC_ENABLED_USER = MetroSetComboBox_VR_MIRROR_SOURCE.SelectedItem
            SG_VRMOUSE_ENABLED_USER = MetroSetSwitch_USER_VR_USEMOUSE.Switched
            SG_VRMOUSEBOX_ENABLED_USER = MetroSetSwitch_USER_VR_BOXMOUSE.Switched
            ' The hand controller switches are read in a fixed order; a throw on one leaves every
            ' later switch, and the gated pointer and offset values, at their previous values.
            SG_VRHANDCONTR_ENABLED_USER = MetroSetSwitch_USER_VR_HANDCON_ENABLE.Switched
            SG_VRHANDCONTRDB_ENABLED_USER = MetroSetSwitch_USER_VR_HANDCON_DEBUG.Switched
            SG_VRHANDCONTRST_ENABLED_USER = MetroSetSwitch_USER_VR_HANDCON_STICK.Switched
            SG_VRHANDCONTRTR_ENABLED_USER = MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Switched
            SG_VRHANDCONTRJT_ENABLED_USER = MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Switched
            SG_VRHANDCONTRGO_ENABLED_USER = MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Switched
            ' The pointer selection is gated separately from the offsets below, so a build can
            ' reach ENABLE_TOUCH_OPTIONS while still below HAND_CONTROL_OFFSET, or the reverse.
            If BUILD >= ENABLE_TOUCH_OPTIONS Then
                SG_VRHANDCONTRPT_ENABLED_USER = MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItem
            End If
            If BUILD >= HAND_CONTROL_OFFSET Then
                ' Each of the three axis offsets is the raw integer Value of its own track bar.
                SG_VRHANDCONTRXOFF_ENABLED_USER = MetroSetTrackBar_HANDCONTR_XOFFSET.Value
                SG_VRHANDCONTRYOFF_ENABLED_USER = MetroSetTrackBar_HANDCONTR_YOFFSET.Value
                SG_VRHANDCONTRZOFF_ENABLED_USER = MetroSetTrackBar_HANDCONTR_ZOFFSET.Value
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Save User Prev. Values for Virtual Reality")
        End Try

        Try


            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USI & "Saving Loaded Values for Cameras / Views")

            ' Camera and view settings are grouped as external cameras, pilot body and view
            ' options, on-screen windows and theater map options; all of them sit inside one Try
            ' block.
            SG_CAMERA_EXTCAMS_ENABLED_USER = MetroSetSwitch_CAMERA_PLYEXT.Switched
            SG_CAMERA_SPECEXTCAMS_ENABLED_USER = MetroSetSwitch_CAMERA_SPCEXT.Switched
            SG_CAMERA_HTEXTCAMS_ENABLED_USER = MetroSetSwitch_CAMERA_HDTREXT.Switched
            SG_CAMERA_F05EXTCAMS_ENABLED_USER = MetroSetSwitch_CAMERA_F5VIEW.Switched
            SG_CAMERA_F10EXTCAMS_ENABLED_USER = MetroSetSwitch_CAMERA_F10VIEW.Switched
            SG_CAMERA_F11EXTCAMS_ENABLED_USER = MetroSetSwitch_CAMERA_F11VIEW.Switched
            SG_CAMERA_EXTCAMSFX_ENABLED_USER = MetroSetComboBox_CAMERA_EXTVIEWFX.SelectedItem

            SG_CAMERA_ENABLE_BODY_USER = MetroSetSwitch_CAMERA_PILOTBODY.Switched
            SG_CAMERA_ENABLE_STICK_USER = MetroSetSwitch_CAMERA_PILOTSTICK.Switched
            SG_CAMERA_ENABLE_GFRC_USER = MetroSetSwitch_CAMERA_PILOTHEAD.Switched
            SG_CAMERA_ENABLE_PAD_USER = MetroSetSwitch_CAMERA_PILOTPADLOCK.Switched
            SG_CAMERA_ENABLE_SNAP_USER = MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Switched
            SG_CAMERA_ENABLE_RECC_USER = MetroSetSwitch_CAMERA_PILOTRECON.Switched

            SG_CAMERA_WINDOW_CHAT_USER = MetroSetSwitch_CAMERA_CHAT.Switched
            SG_CAMERA_WINDOW_INPUT_USER = MetroSetSwitch_CAMERA_INPUT.Switched
            SG_CAMERA_WINDOW_HMD_USER = MetroSetSwitch_CAMERA_MINIHUD.Switched
            SG_CAMERA_WINDOW_BDA_USER = MetroSetSwitch_CAMERA_RTBDA.Switched
            SG_CAMERA_WINDOW_STATUS_USER = MetroSetSwitch_CAMERA_STATUSBAR.Switched
            SG_CAMERA_WINDOW_AVLANG_USER = MetroSetComboBox_CAMERA_AVIONICS_LANG.SelectedItem
            SG_CAMERA_WINDOW_LABELS_USER = MetroSetComboBox_CAMERA_UNITLABELS.SelectedItem

            SG_CAMERA_THEATER_LABELS_USER = MetroSetSwitch_CAMERA_MAPDRAW.Switched
            SG_CAMERA_THEATER_FILTER_USER = MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItem
            SG_CAMERA_THEATER_ICONS_USER = MetroSetComboBox_CAMERA_THEATERICONS.SelectedItem
            SG_CAMERA_THEATER_COORD_USER = MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItem
            ' This is the last assignment in the block. It captures the current selection of the
            ' theater measurement combo, separately from the units value read from the scan file
            ' by SCAN_DCS_WINDOW_F10_MEASURE.
            SG_CAMERA_THEATER_MEAS_USER = MetroSetComboBox_CAMERA_THEATERMEAS.SelectedItem
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load User Prev. Values for Cameras / Views")
        End Try
    End Sub

End Class
