' Collects raw setting values from a preset file chosen for import, one setting per method. Every
' method passes the same path field, IMPORT_PRESET_SCAN_FILE, to SearchFile along with a key
' written in bracket-and-quote form. It then stores whatever comes back, unparsed, in its own
' SG_..._IMPORT field. The methods share no state except that path and their target fields, so
' they can run in any order, but the path must hold the chosen file before any of them is called.
' Nothing here converts, validates or applies the stored text.
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Management
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm
#Region "Import DCS Settings"

    ''' <summary>
    ''' In Visual Basic a doubled quote inside a literal is one quote character, so the key passed
    ''' here is the text ["MSAA"], brackets and quotes included; every method in this region builds
    ''' its key the same way.
    ''' </summary>
    Private Sub SCAN_DCS_MSAA_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""MSAA""]")
        ' The result is assigned with no check, so an empty string or Nothing from SearchFile goes
        ' into the field as is and replaces whatever an earlier import left there.
        SG_MSAA_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The leading [" in this key keeps it from matching the tail of ["SSAA"] or ["MSAA"], which
    ''' also end in AA"], because the character before AA in those texts is a letter, not a quote.
    ''' </summary>
    Private Sub SCAN_DCS_AA_MODE_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""AA""]")
        SG_AA_MODE_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_SSAA_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""SSAA""]")
        SG_SSAA_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' Mode, scale, sharpness and the DLSS quality key below each fill a separate SG_UPSCALING
    ''' field, so an import can leave one of them updated and another empty if only some keys are
    ''' found.
    ''' </summary>
    Private Sub SCAN_DCS_UPSCALING_MODE_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""Upscaling""]")
        SG_UPSCALING_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_UPSCALING_SCALE_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""Scaling""]")
        SG_UPSCALING_SCALE_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_UPSCALING_SHARPNESS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""Sharpening""]")
        SG_UPSCALING_SHARP_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The key is DLSS_PerfQuality, but the value lands in SG_UPSCALING_DLSS_MODE_IMPORT; anyone
    ''' renaming fields must follow this assignment, not the method name.
    ''' </summary>
    Private Sub SCAN_DCS_DLSS_MODE_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""DLSS_PerfQuality""]")
        SG_UPSCALING_DLSS_MODE_IMPORT = Raw_Data
    End Sub

    Private Sub SCAN_DCS_AF_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""anisotropy""]")
        SG_AF_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' Width, height and aspect below are read as three separate keys, and nothing here checks that
    ''' the aspect text agrees with width divided by height.
    ''' </summary>
    Private Sub SCAN_DCS_WIDTH_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""width""]")
        SG_WIDTH_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_HEIGHT_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""height""]")
        SG_HEIGHT_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_ASPECT_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""aspect""]")
        SG_ASPECT_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' Each method calls SearchFile on its own, so scanning every setting in this region means one
    ''' SearchFile call per setting against the same path.
    ''' </summary>
    Private Sub SCAN_DCS_AVIONICS_RES_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""avionics""]")
        SG_AVIONICSRES_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_MIRRORS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""mirrors""]")
        SG_MIRRORS_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_REFLECTIONS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""reflections""]")
        SG_REFLECTIONS_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_TQ_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""textures""]")
        SG_TQ_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' A short key such as sync stays distinct from longer names that end in the same letters,
    ''' because the bracket and quote on both sides are part of the text being sought.
    ''' </summary>
    Private Sub SCAN_DCS_VSYNC_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""sync""]")
        SG_VSYNC_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_FULLSCR_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""fullScreen""]")
        SG_FULLSCR_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_MONITOR_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""multiMonitorSetup""]")
        SG_MONITOR_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_GAMMA_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""outputGamma""]")
        SG_GAMMA_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_EXTFOV_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""defaultFOV""]")
        SG_EXTFOV_IMPORT = Raw_Data
    End Sub

    Private Sub SCAN_DCS_SSAO_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""SSAO""]")
        SG_SSAO_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_SSLR_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""SSLR""]")
        SG_SSLR_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_DOF_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""DOF""]")
        SG_DOF_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' ["motionBlur"] is not contained in ["motionBlurAmount"], since the closing quote here faces
    ''' the letter A there, so the two keys read independently.
    ''' </summary>
    Private Sub SCAN_DCS_MOTIONBLR_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""motionBlur""]")
        SG_MOTIONBLR_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' This field receives the amount as raw text, with no link to the on/off value stored by the
    ''' method above; a file can supply one without the other.
    ''' </summary>
    Private Sub SCAN_DCS_MOTIONBLR_AMOUNT_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""motionBlurAmount""]")
        SG_MOTIONBLR_AMT_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_FLATSHAD_BLUR_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""BlurFlatShadows""]")
        SG_FLATSHAD_BLUR_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_TERRAIN_LOD_MULTI_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""LODmult""]")
        SG_TERRAINLOD_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_HEATBLR_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""heatBlr""]")
        SG_HEATBLR_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_LENSEFF_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""LensEffects""]")
        SG_LENSEFF_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_RAINDROPS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""rainDroplets""]")
        SG_RAINDROPS_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The closing quote and bracket keep ["shadows"] apart from ["secondaryShadows"] and
    ''' ["flatTerrainShadows"]; the two latter keys also differ in the case of their first letters.
    ''' </summary>
    Private Sub SCAN_DCS_SHADOWS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""shadows""]")
        SG_SHADOWS_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_SHADOWS_SECONDARY_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""secondaryShadows""]")
        SG_SECONDARYSH_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The key is flatTerrainShadows, while the target field is SG_TRNSHDW_IMPORT, so the field
    ''' name alone does not reveal which key fills it.
    ''' </summary>
    Private Sub SCAN_DCS_TERRAIN_SHADOW_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""flatTerrainShadows""]")
        SG_TRNSHDW_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_TREE_SHADOW_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""shadowTree""]")
        SG_TREESHDW_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_SCENERY_QUAL_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""sceneryDetailsFactor""]")
        SG_SCNQUAL_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' Forest details and forest distance use different full key names, so neither can pick up the
    ''' other's value even though they share the forest prefix.
    ''' </summary>
    Private Sub SCAN_DCS_FORREST_QUAL_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""forestDetailsFactor""]")
        SG_FRSTQUAL_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_FORREST_DIST_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""forestDistanceFactor""]")
        SG_FRSTDIST_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' Like every method here, this one stores the value as text, so a numeric distance still needs
    ''' parsing by whatever reads SG_CLTRDIST_IMPORT.
    ''' </summary>
    Private Sub SCAN_DCS_CLUTTER_DIST_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""clutterMaxDistance""]")
        SG_CLTRDIST_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CHIMENY_DNSTY_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""chimneySmokeDensity""]")
        SG_CHIMNEY_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_COCKPITGI_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""cockpitGI""]")
        SG_COCKPITGI_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_TRNTEX_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""terrainTextures""]")
        SG_TRNTEX_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VISRNG_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""visibRange""]")
        SG_VISRNG_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_PRELOAD_RADIUS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""preloadRadius""]")
        SG_PRELOAD_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CIVTRAF_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""civTraffic""]")
        SG_CIVTRAF_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CLOUDS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""clouds""]")
        SG_CLOUDS_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_WATER_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""water""]")
        SG_WATER_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_SCRFORMAT_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""ScreenshotExt""]")
        SG_SCRFORMAT_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_GUISCALE_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""scaleGui""]")
        SG_GUISCALE_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_FONTSCALE_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""messagesFontScale""]")
        SG_FONTSCALE_IMPORT = Raw_Data
    End Sub

    ''' <summary>
    ''' The key ["enable"] carries no section name, so if that text occurs more than once in the
    ''' file, SearchFile alone decides which occurrence fills the VR enabled field.
    ''' </summary>
    Private Sub SCAN_DCS_VR_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""enable""]")
        SG_VR_ENABLED_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' ["custom_IPD_enable"] and ["custom_IPD"] below are different texts because the closing quote
    ''' in ["custom_IPD"] faces the underscore in the longer key; each fills its own field.
    ''' </summary>
    Private Sub SCAN_DCS_IPD_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""custom_IPD_enable""]")
        SG_IPD_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRMSK_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""enableHMDMask""]")
        SG_VRMSK_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRBLM_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""bloom""]")
        SG_VRBLM_ENABLED_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' This key and the mirror_crop and mirror_source keys that follow all start with mirror_, yet
    ''' each full bracketed text is unique, so the three fields cannot read each other's values.
    ''' </summary>
    Private Sub SCAN_DCS_VRMIR_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""mirror_use_DCS_resolution""]")
        SG_VRMIR_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRAUD_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""prefer_built_in_audio""]")
        SG_VRAUD_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRCRP_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""mirror_crop""]")
        SG_VRCRP_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRSRC_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""mirror_source""]")
        SG_VRSRC_ENABLED_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' pixel_density is stored as raw text in SG_VRPXD_ENABLED_IMPORT; the field name says enabled,
    ''' but the value assigned is whatever follows this key.
    ''' </summary>
    Private Sub SCAN_DCS_VRPXD_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""pixel_density""]")
        SG_VRPXD_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRMSZ_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""msaaMaskSize""]")
        SG_VRMSZ_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRIPD_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""custom_IPD""]")
        SG_VRIPD_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRMOUSE_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""use_mouse""]")
        SG_VRMOUSE_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRMOUSEBOX_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""box_mouse_cursor""]")
        SG_VRMOUSEBOX_ENABLED_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' ["hand_controllers"] is the shortest of six hand_controllers keys; its closing quote stops
    ''' it from matching the _debug_draw, _use_stick, _use_throttle and _joint_throttle variants
    ''' below.
    ''' </summary>
    Private Sub SCAN_DCS_VRHANDCONTR_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""hand_controllers""]")
        SG_VRHANDCONTR_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRHANDCONTRDB_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""hand_controllers_debug_draw""]")
        SG_VRHANDCONTRDB_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRHANDCONTRST_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""hand_controllers_use_stick""]")
        SG_VRHANDCONTRST_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRHANDCONTRTR_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""hand_controllers_use_throttle""]")
        SG_VRHANDCONTRTR_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRHANDCONTRJT_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""hand_controllers_joint_throttle""]")
        SG_VRHANDCONTRJT_ENABLED_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' interaction_with_grip_only and pointer_use_type below are filed under the hand controller
    ''' fields by name only; their keys share no prefix with the hand_controllers group.
    ''' </summary>
    Private Sub SCAN_DCS_VRHANDCONTRGO_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""interaction_with_grip_only""]")
        SG_VRHANDCONTRGO_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRHANDCONTRPT_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""pointer_use_type""]")
        SG_VRHANDCONTRPT_ENABLED_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The X, Y and Z offsets are three keys and three fields, so a partial import can update one
    ''' axis while the other two keep the text from the previous scan.
    ''' </summary>
    Private Sub SCAN_DCS_VRHANDCONTRXOFF_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""handOffsetX""]")
        SG_VRHANDCONTRXOFF_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRHANDCONTRYOFF_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""handOffsetY""]")
        SG_VRHANDCONTRYOFF_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_VRHANDCONTRZOFF_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""handOffsetZ""]")
        SG_VRHANDCONTRZOFF_ENABLED_IMPORT = Raw_Data
    End Sub

    ''' <summary>
    ''' The key is birds; the method name speaks of density, but only the raw value of that key is
    ''' stored.
    ''' </summary>
    Private Sub SCAN_DCS_BIRDS_DENSITY_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""birds""]")
        SG_BIRDS_IMPORT = Raw_Data
    End Sub


    ''' <summary>
    ''' ["externalViews"] is not found inside ["spectatorExternalViews"] or
    ''' ["TrackIR_external_views"], because the leading [" must sit directly before the name, so
    ''' each camera field gets its own value.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_PLYEXT_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""externalViews""]")
        SG_CAMERA_EXTCAMS_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_SPCEXT_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""spectatorExternalViews""]")
        SG_CAMERA_SPECEXTCAMS_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_HTREXT_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""TrackIR_external_views""]")
        SG_CAMERA_HTEXTCAMS_ENABLED_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The F5, F10 and F11 keys each have a distinct full name, so their fields fill independently
    ''' and in any order.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_F05EXT_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""f5_nearest_ac""]")
        SG_CAMERA_F05EXTCAMS_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_F10EXT_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""f10_awacs""]")
        SG_CAMERA_F10EXTCAMS_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_F11EXT_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""f11_free_camera""]")
        SG_CAMERA_F11EXTCAMS_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_EXTFX_ENABLED_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""F2_view_effects""]")
        SG_CAMERA_EXTCAMSFX_ENABLED_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_ENABLE_BODY_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""show_pilot_body""]")
        SG_CAMERA_ENABLE_BODY_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The key read is hideStick, so the stored text is that key's value as found; no inversion
    ''' happens on the way into SG_CAMERA_ENABLE_STICK_IMPORT.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_ENABLE_STICK_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""hideStick""]")
        SG_CAMERA_ENABLE_STICK_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The key headmove fills SG_CAMERA_ENABLE_GFRC_IMPORT; field, method and key names all differ,
    ''' so changes must follow the key and the assignment.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_ENABLE_GFRC_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""headmove""]")
        SG_CAMERA_ENABLE_GFRC_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_ENABLE_PAD_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""padlock""]")
        SG_CAMERA_ENABLE_PAD_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_ENABLE_SNAP_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""userSnapView""]")
        SG_CAMERA_ENABLE_SNAP_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_CAMERA_ENABLE_RECC_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""cockpitVisualRM""]")
        SG_CAMERA_ENABLE_RECC_IMPORT = Raw_Data
    End Sub

    ''' <summary>
    ''' From here on the fields carry the SG_CAMERA_WINDOW or SG_CAMERA_THEATER prefix while the
    ''' methods use WINDOW; the target is fixed by each assignment line, not by the method name.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_CHAT_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""chat_window_at_start""]")
        SG_CAMERA_WINDOW_CHAT_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_WINDOW_INPUT_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""controlsIndicator""]")
        SG_CAMERA_WINDOW_INPUT_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_WINDOW_HMD_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""miniHUD""]")
        SG_CAMERA_WINDOW_HMD_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The key RBDAI goes into SG_CAMERA_WINDOW_BDA_IMPORT; the method name ends in BDAI, the field
    ''' does not.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_BDAI_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""RBDAI""]")
        SG_CAMERA_WINDOW_BDA_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_WINDOW_STAT_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""cockpitStatusBarAllowed""]")
        SG_CAMERA_WINDOW_STATUS_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_WINDOW_AVLANG_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""avionicsLanguage""]")
        SG_CAMERA_WINDOW_AVLANG_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' ["labels"] has no section qualifier, so if the text appears more than once in the file,
    ''' SearchFile determines which value is stored.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_UNTLBL_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""labels""]")
        SG_CAMERA_WINDOW_LABELS_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The key userMarks fills SG_CAMERA_THEATER_LABELS_IMPORT, which is a separate field from the
    ''' SG_CAMERA_WINDOW_LABELS_IMPORT filled by the method above.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_MSNLBL_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""userMarks""]")
        SG_CAMERA_THEATER_LABELS_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' optionsView is read whole as one string; any structure inside the value stays unparsed in
    ''' SG_CAMERA_THEATER_FILTER_IMPORT.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_F10_FILTER_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""optionsView""]")
        SG_CAMERA_THEATER_FILTER_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_WINDOW_F10_ICONS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""iconsTheme""]")
        SG_CAMERA_THEATER_ICONS_IMPORT = Raw_Data
    End Sub
    Private Sub SCAN_DCS_WINDOW_F10_COORDS_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""Coordinate_Display""]")
        SG_CAMERA_THEATER_COORD_IMPORT = Raw_Data
    End Sub
    ''' <summary>
    ''' The key ["units"] is generic like ["labels"], and the value stored in
    ''' SG_CAMERA_THEATER_MEAS_IMPORT depends entirely on which occurrence SearchFile returns.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_F10_MEASURE_IMPORT()
        Dim Raw_Data As String = SearchFile(IMPORT_PRESET_SCAN_FILE, "[""units""]")
        SG_CAMERA_THEATER_MEAS_IMPORT = Raw_Data
    End Sub


#End Region

End Class
