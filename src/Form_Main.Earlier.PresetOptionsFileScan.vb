' Copies individual settings found by SearchFile in PRESETSCANFILE into the form's setting fields,
' with one Sub per setting. Each Sub passes PRESETSCANFILE and a key wrapped in square brackets
' and double quotes to SearchFile. It then writes the returned value, unchanged, into two fields:
' a plain one and one ending in _RAW. No Sub calls another or shares a local, so they can run in
' any order. Each one reads PRESETSCANFILE when it runs, so that field must already hold the
' intended value. The Subs fall into three groups: general graphics and interface, VR, and camera
' and window options.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' A VB string literal writes each quote as two quotes, so "[""MSAA""]" is the eight-character
    ''' search text ["MSAA"]. Every key in this class is built the same way, and typing the quotes
    ''' once would not compile.
    ''' </summary>
    Private Sub SCAN_DCS_MSAA()
        Dim MSAA = SearchFile(PRESETSCANFILE, "[""MSAA""]")
        ' The local is typed by inference from SearchFile's return type, so both fields get that
        ' same value with no conversion or validation here; the two assignments must stay together
        ' or the plain and raw copies will disagree after a scan.
        SG_MSAA = MSAA
        SG_MSAA_RAW = MSAA
    End Sub

    ''' <summary>
    ''' The local is named MSAA but holds the result for the AA key. It fills the AA_MODE pair, not
    ''' the MSAA pair written by SCAN_DCS_MSAA, so editing one Sub leaves the other setting
    ''' untouched.
    ''' </summary>
    Private Sub SCAN_DCS_AA_MODE()
        Dim MSAA = SearchFile(PRESETSCANFILE, "[""AA""]")
        SG_AA_MODE = MSAA
        SG_AA_MODE_RAW = MSAA
    End Sub

    Private Sub SCAN_DCS_SSAA()
        Dim SSAA = SearchFile(PRESETSCANFILE, "[""SSAA""]")
        SG_SSAA = SSAA
        SG_SSAA_RAW = SSAA
    End Sub

    ''' <summary>
    ''' Upscaling, Scaling and Sharpening are scanned by three separate Subs. The leading [" in
    ''' ["Scaling"] keeps it from appearing inside ["Upscaling"], so each key picks out only its own
    ''' entry.
    ''' </summary>
    Private Sub SCAN_DCS_UPSCALING_MODE()
        Dim UPSCALING = SearchFile(PRESETSCANFILE, "[""Upscaling""]")
        SG_UPSCALING = UPSCALING
        SG_UPSCALING_RAW = UPSCALING
    End Sub

    Private Sub SCAN_DCS_UPSCALING_SCALE()
        Dim UPSCALINGSCALE = SearchFile(PRESETSCANFILE, "[""Scaling""]")
        SG_UPSCALING_SCALE = UPSCALINGSCALE
        SG_UPSCALING_SCALE_RAW = UPSCALINGSCALE
    End Sub

    Private Sub SCAN_DCS_UPSCALING_SHARPNESS()
        Dim UPSCALINSHARPNESS = SearchFile(PRESETSCANFILE, "[""Sharpening""]")
        SG_UPSCALING_SHARP = UPSCALINSHARPNESS
        SG_UPSCALING_SHARP_RAW = UPSCALINSHARPNESS
    End Sub

    ''' <summary>
    ''' The DLSS quality key feeds the UPSCALING_DLSS_MODE pair. Whether that value is relevant
    ''' depends on the upscaling mode scanned above, but no such check is made here.
    ''' </summary>
    Private Sub SCAN_DCS_DLSS_MODE()
        Dim DLSSMODES = SearchFile(PRESETSCANFILE, "[""DLSS_PerfQuality""]")
        SG_UPSCALING_DLSS_MODE = DLSSMODES
        SG_UPSCALING_DLSS_MODE_RAW = DLSSMODES
    End Sub

    ''' <summary>
    ''' The raw copy goes to SG_FSAF_RAW rather than a field named after AF. Any code reading the
    ''' raw anisotropy value must use that exact name.
    ''' </summary>
    Private Sub SCAN_DCS_AF()
        Dim AF = SearchFile(PRESETSCANFILE, "[""anisotropy""]")
        SG_AF = AF
        SG_FSAF_RAW = AF
    End Sub

    ''' <summary>
    ''' Width and height come from separate keys and separate Subs. Nothing here checks that they
    ''' form a valid pair or agree with the aspect value scanned below.
    ''' </summary>
    Private Sub SCAN_DCS_WIDTH()
        Dim WIDTH = SearchFile(PRESETSCANFILE, "[""width""]")
        SG_WIDTH = WIDTH
        SG_WIDTH_RAW = WIDTH
    End Sub

    Private Sub SCAN_DCS_HEIGHT()
        Dim HEIGHT = SearchFile(PRESETSCANFILE, "[""height""]")
        SG_HEIGHT = HEIGHT
        SG_HEIGHT_RAW = HEIGHT
    End Sub

    ''' <summary>
    ''' The aspect is stored exactly as found, not computed from width and height. For example, 1920
    ''' by 1080 does not make this Sub write anything about 16:9.
    ''' </summary>
    Private Sub SCAN_DCS_ASPECT()
        Dim ASPECT = SearchFile(PRESETSCANFILE, "[""aspect""]")
        SG_ASPECT = ASPECT
        SG_ASPECT_RAW = ASPECT
    End Sub

    Private Sub SCAN_DCS_AVIONICS_RES()
        Dim AVRES = SearchFile(PRESETSCANFILE, "[""avionics""]")
        SG_AVIONICSRES = AVRES
        SG_AVIONICSRES_RAW = AVRES
    End Sub

    Private Sub SCAN_DCS_MIRRORS()
        Dim MIRR = SearchFile(PRESETSCANFILE, "[""mirrors""]")
        SG_MIRRORS = MIRR
        SG_MIRRORS_RAW = MIRR
    End Sub

    Private Sub SCAN_DCS_REFLECTIONS()
        Dim REFLEC = SearchFile(PRESETSCANFILE, "[""reflections""]")
        SG_REFLECTIONS = REFLEC
        SG_REFLECTIONS_RAW = REFLEC
    End Sub

    Private Sub SCAN_DCS_TQ()
        Dim TEXTUREQUAL = SearchFile(PRESETSCANFILE, "[""textures""]")
        SG_TQ = TEXTUREQUAL
        SG_TEXQ_RAW = TEXTUREQUAL
    End Sub

    ''' <summary>
    ''' "sync" is a short key. The bracket-and-quote wrapping keeps ["sync"] from occurring inside
    ''' the wrapped form of any longer key that merely ends in sync.
    ''' </summary>
    Private Sub SCAN_DCS_VSYNC()
        Dim VSYNC = SearchFile(PRESETSCANFILE, "[""sync""]")
        SG_VSYNC = VSYNC
        SG_VSYNC_RAW = VSYNC
    End Sub

    Private Sub SCAN_DCS_FULLSCR()
        Dim FULLSCR = SearchFile(PRESETSCANFILE, "[""fullScreen""]")
        SG_FULLSCR = FULLSCR
        SG_FULLSCR_RAW = FULLSCR
    End Sub

    Private Sub SCAN_DCS_MONITOR()
        Dim MONITOR = SearchFile(PRESETSCANFILE, "[""multiMonitorSetup""]")
        SG_MONITOR = MONITOR
        SG_MONITOR_RAW = MONITOR
    End Sub

    Private Sub SCAN_DCS_GAMMA()
        Dim GAMMA = SearchFile(PRESETSCANFILE, "[""outputGamma""]")
        SG_GAMMA = GAMMA
        SG_GAMMA_RAW = GAMMA
    End Sub

    Private Sub SCAN_DCS_EXTFOV()
        Dim EXTFOV = SearchFile(PRESETSCANFILE, "[""defaultFOV""]")
        SG_EXTFOV = EXTFOV
        SG_EXTFOV_RAW = EXTFOV
    End Sub

    Private Sub SCAN_DCS_SSAO()
        Dim SSAO = SearchFile(PRESETSCANFILE, "[""SSAO""]")
        SG_SSAO = SSAO
        SG_SSAO_RAW = SSAO
    End Sub

    Private Sub SCAN_DCS_SSLR()
        Dim SSLR = SearchFile(PRESETSCANFILE, "[""SSLR""]")
        SG_SSLR = SSLR
        SG_SSLR_RAW = SSLR
    End Sub

    Private Sub SCAN_DCS_DOF()
        Dim DOF = SearchFile(PRESETSCANFILE, "[""DOF""]")
        SG_DOF = DOF
        SG_DOF_RAW = DOF
    End Sub

    ''' <summary>
    ''' ["motionBlur"] does not occur inside ["motionBlurAmount"], because the quote after
    ''' motionBlur differs from the A that follows it in the longer key. The switch and the amount
    ''' therefore fill different pairs.
    ''' </summary>
    Private Sub SCAN_DCS_MOTIONBLR()
        Dim MOTIONBLR = SearchFile(PRESETSCANFILE, "[""motionBlur""]")
        SG_MOTIONBLR = MOTIONBLR
        SG_MOTIONBLR_RAW = MOTIONBLR
    End Sub

    Private Sub SCAN_DCS_MOTIONBLR_AMOUNT()
        Dim MOTIONBLRAMT = SearchFile(PRESETSCANFILE, "[""motionBlurAmount""]")
        SG_MOTIONBLR_AMT = MOTIONBLRAMT
        SG_MOTIONBLR_AMT_RAW = MOTIONBLRAMT
    End Sub

    ''' <summary>
    ''' The terrain LOD multiplier is kept as whatever SearchFile returns. It is not scaled or
    ''' range-checked here.
    ''' </summary>
    Private Sub SCAN_DCS_TERRAIN_LOD_MULTI()
        Dim LODMUL = SearchFile(PRESETSCANFILE, "[""LODmult""]")
        SG_TERRAINLOD = LODMUL
        SG_TERRAINLOD_RAW = LODMUL
    End Sub

    Private Sub SCAN_DCS_FLATSHAD_BLUR()
        Dim FLATSHADBLUR = SearchFile(PRESETSCANFILE, "[""BlurFlatShadows""]")
        SG_FLATSHAD_BLUR = FLATSHADBLUR
        SG_FLATSHAD_BLUR_RAW = FLATSHADBLUR
    End Sub

    Private Sub SCAN_DCS_HEATBLR()
        Dim HEATBLR = SearchFile(PRESETSCANFILE, "[""heatBlr""]")
        SG_HEATBLR = HEATBLR
        SG_HEATBLR_RAW = HEATBLR
    End Sub

    Private Sub SCAN_DCS_LENSEFF()
        Dim LENSEFF = SearchFile(PRESETSCANFILE, "[""LensEffects""]")
        SG_LENSEFF = LENSEFF
        SG_LENSEFF_RAW = LENSEFF
    End Sub

    Private Sub SCAN_DCS_RAINDROPS()
        Dim RAINDROPS = SearchFile(PRESETSCANFILE, "[""rainDroplets""]")
        SG_RAINDROPS = RAINDROPS
        SG_RAINDROPS_RAW = RAINDROPS
    End Sub

    ''' <summary>
    ''' ["shadows"] differs from ["secondaryShadows"] and ["flatTerrainShadows"] from their opening
    ''' [" onward. These three Subs, plus shadowTree below, therefore each fill their own pair.
    ''' </summary>
    Private Sub SCAN_DCS_SHADOWS()
        Dim SHAD = SearchFile(PRESETSCANFILE, "[""shadows""]")
        SG_SHADOWS = SHAD
        SG_SHADOWS_RAW = SHAD
    End Sub

    Private Sub SCAN_DCS_SHADOWS_SECONDARY()
        Dim SECONDSHAD = SearchFile(PRESETSCANFILE, "[""secondaryShadows""]")
        SG_SECONDARYSH = SECONDSHAD
        SG_SECONDARYSH_RAW = SECONDSHAD
    End Sub

    Private Sub SCAN_DCS_TERRAIN_SHADOW()
        Dim TERRAINSHADOW = SearchFile(PRESETSCANFILE, "[""flatTerrainShadows""]")
        SG_TRNSHDW = TERRAINSHADOW
        SG_TRNSHDW_RAW = TERRAINSHADOW
    End Sub

    Private Sub SCAN_DCS_TREE_SHADOW()
        Dim TREESHADOW = SearchFile(PRESETSCANFILE, "[""shadowTree""]")
        SG_TREESHDW = TREESHADOW
        SG_TREESHDW_RAW = TREESHADOW
    End Sub

    Private Sub SCAN_DCS_BIRDS_DENSITY()
        Dim BIRDSDENSITY = SearchFile(PRESETSCANFILE, "[""birds""]")
        SG_BIRDS = BIRDSDENSITY
        SG_BIRDS_RAW = BIRDSDENSITY
    End Sub

    Private Sub SCAN_DCS_SCENERY_QUAL()
        Dim SCNQUAL = SearchFile(PRESETSCANFILE, "[""sceneryDetailsFactor""]")
        SG_SCNQUAL = SCNQUAL
        SG_SCNQUAL_RAW = SCNQUAL
    End Sub

    ''' <summary>
    ''' Forest quality and forest distance use the two keys forestDetailsFactor and
    ''' forestDistanceFactor. Although they are similar, they land in the FRSTQUAL and FRSTDIST
    ''' pairs respectively.
    ''' </summary>
    Private Sub SCAN_DCS_FORREST_QUAL()
        Dim FRSTQUAL = SearchFile(PRESETSCANFILE, "[""forestDetailsFactor""]")
        SG_FRSTQUAL = FRSTQUAL
        SG_FRSTQUAL_RAW = FRSTQUAL
    End Sub

    Private Sub SCAN_DCS_FORREST_DIST()
        Dim FRSTDIST = SearchFile(PRESETSCANFILE, "[""forestDistanceFactor""]")
        SG_FRSTDIST = FRSTDIST
        SG_FRSTDIST_RAW = FRSTDIST
    End Sub

    Private Sub SCAN_DCS_CLUTTER_DIST()
        Dim CLTRDIST = SearchFile(PRESETSCANFILE, "[""clutterMaxDistance""]")
        SG_CLTRDIST = CLTRDIST
        SG_CLTRDIST_RAW = CLTRDIST
    End Sub

    Private Sub SCAN_DCS_CHIMENY_DNSTY()
        Dim CHIMENY = SearchFile(PRESETSCANFILE, "[""chimneySmokeDensity""]")
        SG_CHIMNEY = CHIMENY
        SG_CHIMNEY_RAW = CHIMENY
    End Sub

    Private Sub SCAN_DCS_COCKPITGI()
        Dim COCKPITGI = SearchFile(PRESETSCANFILE, "[""cockpitGI""]")
        SG_COCKPITGI = COCKPITGI
        SG_COCKPITGI_RAW = COCKPITGI
    End Sub

    Private Sub SCAN_DCS_TRNTEX()
        Dim TRNTE = SearchFile(PRESETSCANFILE, "[""terrainTextures""]")
        SG_TRNTEX = TRNTE
        SG_TRNTEX_RAW = TRNTE
    End Sub

    Private Sub SCAN_DCS_VISRNG()
        Dim VISRNG = SearchFile(PRESETSCANFILE, "[""visibRange""]")
        SG_VISRNG = VISRNG
        SG_VISRNG_RAW = VISRNG
    End Sub

    ''' <summary>
    ''' The preload radius is copied as found. Any units or bounds are left to the code that reads
    ''' SG_PRELOAD.
    ''' </summary>
    Private Sub SCAN_DCS_PRELOAD_RADIUS()
        Dim PRELOAD = SearchFile(PRESETSCANFILE, "[""preloadRadius""]")
        SG_PRELOAD = PRELOAD
        SG_PRELOAD_RAW = PRELOAD
    End Sub

    Private Sub SCAN_DCS_CIVTRAF()
        Dim CIVTRF = SearchFile(PRESETSCANFILE, "[""civTraffic""]")
        SG_CIVTRAF = CIVTRF
        SG_CIVTRAF_RAW = CIVTRF
    End Sub

    Private Sub SCAN_DCS_CLOUDS()
        Dim CLOUDS = SearchFile(PRESETSCANFILE, "[""clouds""]")
        SG_CLOUDS = CLOUDS
        SG_CLOUDS_RAW = CLOUDS
    End Sub

    Private Sub SCAN_DCS_WATER()
        Dim WATER = SearchFile(PRESETSCANFILE, "[""water""]")
        SG_WATER = WATER
        SG_WATER_RAW = WATER
    End Sub

    ''' <summary>
    ''' The screenshot extension is stored as returned. There is no check here against a list of
    ''' allowed formats.
    ''' </summary>
    Private Sub SCAN_DCS_SCRFORMAT()
        Dim SCRFORMAT = SearchFile(PRESETSCANFILE, "[""ScreenshotExt""]")
        SG_SCRFORMAT = SCRFORMAT
        SG_SCRFORMAT_RAW = SCRFORMAT
    End Sub

    Private Sub SCAN_DCS_GUISCALE()
        Dim GUISCALE = SearchFile(PRESETSCANFILE, "[""scaleGui""]")
        SG_GUISCALE = GUISCALE
        SG_GUISCALE_RAW = GUISCALE
    End Sub

    Private Sub SCAN_DCS_FONTSCALE()
        Dim FONTSCALE = SearchFile(PRESETSCANFILE, "[""messagesFontScale""]")
        SG_FONTSCALE = FONTSCALE
        SG_FONTSCALE_RAW = FONTSCALE
    End Sub

#Region "VR CONFIG"
    ''' <summary>
    ''' "enable" is the shortest VR key. Its wrapped form ["enable"] is not found inside
    ''' ["custom_IPD_enable"] (there a _ comes before enable) or ["enableHMDMask"] (there H follows
    ''' enable instead of a quote).
    ''' </summary>
    Private Sub SCAN_DCS_VR_ENABLED()
        Dim VREN = SearchFile(PRESETSCANFILE, "[""enable""]")
        SG_VR_ENABLED = VREN
        SG_VR_ENABLED_RAW = VREN
    End Sub

    ''' <summary>
    ''' This Sub reads custom_IPD_enable into the IPD_ENABLED pair. SCAN_DCS_VRIPD_ENABLED reads
    ''' custom_IPD into the VRIPD_ENABLED pair. Both use a local named IPDEN, and neither depends on
    ''' the other.
    ''' </summary>
    Private Sub SCAN_DCS_IPD_ENABLED()
        Dim IPDEN = SearchFile(PRESETSCANFILE, "[""custom_IPD_enable""]")
        SG_IPD_ENABLED = IPDEN
        SG_IPD_ENABLED_RAW = IPDEN
    End Sub

    Private Sub SCAN_DCS_VRMSK_ENABLED()
        Dim MSKEN = SearchFile(PRESETSCANFILE, "[""enableHMDMask""]")
        SG_VRMSK_ENABLED = MSKEN
        SG_VRMSK_ENABLED_RAW = MSKEN
    End Sub

    ''' <summary>
    ''' The bloom key is scanned inside the VR region and fills the VRBLM pair. It has no link to
    ''' any graphics-section field.
    ''' </summary>
    Private Sub SCAN_DCS_VRBLM_ENABLED()
        Dim BLMEN = SearchFile(PRESETSCANFILE, "[""bloom""]")
        SG_VRBLM_ENABLED = BLMEN
        SG_VRBLM_ENABLED_RAW = BLMEN
    End Sub

    Private Sub SCAN_DCS_VRMIR_ENABLED()
        Dim MIREN = SearchFile(PRESETSCANFILE, "[""mirror_use_DCS_resolution""]")
        SG_VRMIR_ENABLED = MIREN
        SG_VRMIR_ENABLED_RAW = MIREN
    End Sub

    Private Sub SCAN_DCS_VRAUD_ENABLED()
        Dim AUDEN = SearchFile(PRESETSCANFILE, "[""prefer_built_in_audio""]")
        SG_VRAUD_ENABLED = AUDEN
        SG_VRAUD_ENABLED_RAW = AUDEN
    End Sub

    ''' <summary>
    ''' Mirror crop and mirror source are separate keys with separate pairs. Setting one Sub's field
    ''' says nothing about the other.
    ''' </summary>
    Private Sub SCAN_DCS_VRCRP_ENABLED()
        Dim CRPEN = SearchFile(PRESETSCANFILE, "[""mirror_crop""]")
        SG_VRCRP_ENABLED = CRPEN
        SG_VRCRP_ENABLED_RAW = CRPEN
    End Sub

    Private Sub SCAN_DCS_VRSRC_ENABLED()
        Dim SRCEN = SearchFile(PRESETSCANFILE, "[""mirror_source""]")
        SG_VRSRC_ENABLED = SRCEN
        SG_VRSRC_ENABLED_RAW = SRCEN
    End Sub

    ''' <summary>
    ''' Pixel density is kept as whatever SearchFile returns. No numeric parsing or range check
    ''' happens in this Sub.
    ''' </summary>
    Private Sub SCAN_DCS_VRPXD_ENABLED()
        Dim PXDEN = SearchFile(PRESETSCANFILE, "[""pixel_density""]")
        SG_VRPXD_ENABLED = PXDEN
        SG_VRPXD_ENABLED_RAW = PXDEN
    End Sub

    Private Sub SCAN_DCS_VRMSZ_ENABLED()
        Dim MSZEN = SearchFile(PRESETSCANFILE, "[""msaaMaskSize""]")
        SG_VRMSZ_ENABLED = MSZEN
        SG_VRMSZ_ENABLED_RAW = MSZEN
    End Sub

    Private Sub SCAN_DCS_VRIPD_ENABLED()
        Dim IPDEN = SearchFile(PRESETSCANFILE, "[""custom_IPD""]")
        SG_VRIPD_ENABLED = IPDEN
        SG_VRIPD_ENABLED_RAW = IPDEN
    End Sub

    Private Sub SCAN_DCS_VRMOUSE_ENABLED()
        Dim MOUSEEN = SearchFile(PRESETSCANFILE, "[""use_mouse""]")
        SG_VRMOUSE_ENABLED = MOUSEEN
        SG_VRMOUSE_ENABLED_RAW = MOUSEEN
    End Sub

    Private Sub SCAN_DCS_VRMOUSEBOX_ENABLED()
        Dim MOUSEBOXEN = SearchFile(PRESETSCANFILE, "[""box_mouse_cursor""]")
        SG_VRMOUSEBOX_ENABLED = MOUSEBOXEN
        SG_VRMOUSEBOX_ENABLED_RAW = MOUSEBOXEN
    End Sub

    ''' <summary>
    ''' ["hand_controllers"] ends with a quote and bracket, so it does not match the four longer
    ''' hand_controllers_ keys scanned next. Each of those Subs fills its own pair.
    ''' </summary>
    Private Sub SCAN_DCS_VRHANDCONTR_ENABLED()
        Dim HANDEN = SearchFile(PRESETSCANFILE, "[""hand_controllers""]")
        SG_VRHANDCONTR_ENABLED = HANDEN
        SG_VRHANDCONTR_ENABLED_RAW = HANDEN
    End Sub

    Private Sub SCAN_DCS_VRHANDCONTRDB_ENABLED()
        Dim HANDDEN = SearchFile(PRESETSCANFILE, "[""hand_controllers_debug_draw""]")
        SG_VRHANDCONTRDB_ENABLED = HANDDEN
        SG_VRHANDCONTRDB_ENABLED_RAW = HANDDEN
    End Sub

    Private Sub SCAN_DCS_VRHANDCONTRST_ENABLED()
        Dim HANDSTEN = SearchFile(PRESETSCANFILE, "[""hand_controllers_use_stick""]")
        SG_VRHANDCONTRST_ENABLED = HANDSTEN
        SG_VRHANDCONTRST_ENABLED_RAW = HANDSTEN
    End Sub

    Private Sub SCAN_DCS_VRHANDCONTRTR_ENABLED()
        Dim HANDTREN = SearchFile(PRESETSCANFILE, "[""hand_controllers_use_throttle""]")
        SG_VRHANDCONTRTR_ENABLED = HANDTREN
        SG_VRHANDCONTRTR_ENABLED_RAW = HANDTREN
    End Sub

    Private Sub SCAN_DCS_VRHANDCONTRJT_ENABLED()
        Dim HANDTRJEN = SearchFile(PRESETSCANFILE, "[""hand_controllers_joint_throttle""]")
        SG_VRHANDCONTRJT_ENABLED = HANDTRJEN
        SG_VRHANDCONTRJT_ENABLED_RAW = HANDTRJEN
    End Sub

    Private Sub SCAN_DCS_VRHANDCONTRGO_ENABLED()
        Dim GRIPOEN = SearchFile(PRESETSCANFILE, "[""interaction_with_grip_only""]")
        SG_VRHANDCONTRGO_ENABLED = GRIPOEN
        SG_VRHANDCONTRGO_ENABLED_RAW = GRIPOEN
    End Sub

    ''' <summary>
    ''' The pointer type is copied as is. Interpreting its value is left to the code that reads the
    ''' VRHANDCONTRPT pair.
    ''' </summary>
    Private Sub SCAN_DCS_VRHANDCONTRPT_ENABLED()
        Dim HANDPTR = SearchFile(PRESETSCANFILE, "[""pointer_use_type""]")
        SG_VRHANDCONTRPT_ENABLED = HANDPTR
        SG_VRHANDCONTRPT_ENABLED_RAW = HANDPTR
    End Sub

    ''' <summary>
    ''' The X, Y and Z hand offsets are scanned by three separate Subs into three pairs. Nothing
    ''' here combines them into one offset or checks that all three were found.
    ''' </summary>
    Private Sub SCAN_DCS_VRHANDCONTRXOFF_ENABLED()
        Dim HANDOFFX = SearchFile(PRESETSCANFILE, "[""handOffsetX""]")
        SG_VRHANDCONTRXOFF_ENABLED = HANDOFFX
        SG_VRHANDCONTRXOFF_ENABLED_RAW = HANDOFFX
    End Sub

    Private Sub SCAN_DCS_VRHANDCONTRYOFF_ENABLED()
        Dim HANDOFFY = SearchFile(PRESETSCANFILE, "[""handOffsetY""]")
        SG_VRHANDCONTRYOFF_ENABLED = HANDOFFY
        SG_VRHANDCONTRYOFF_ENABLED_RAW = HANDOFFY
    End Sub

    Private Sub SCAN_DCS_VRHANDCONTRZOFF_ENABLED()
        Dim HANDOFFZ = SearchFile(PRESETSCANFILE, "[""handOffsetZ""]")
        SG_VRHANDCONTRZOFF_ENABLED = HANDOFFZ
        SG_VRHANDCONTRZOFF_ENABLED_RAW = HANDOFFZ
    End Sub

#End Region

#Region "CAMERA SETTINGS"

    ''' <summary>
    ''' The camera group works like the rest: each Sub maps one key to one _ENABLED pair, with the
    ''' same value in both fields.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_PLYEXT_ENABLED()
        Dim CAMPLYC = SearchFile(PRESETSCANFILE, "[""externalViews""]")
        SG_CAMERA_EXTCAMS_ENABLED = CAMPLYC
        SG_CAMERA_EXTCAMS_ENABLED_RAW = CAMPLYC
    End Sub

    Private Sub SCAN_DCS_CAMERA_SPCEXT_ENABLED()
        Dim CAMSPCC = SearchFile(PRESETSCANFILE, "[""spectatorExternalViews""]")
        SG_CAMERA_SPECEXTCAMS_ENABLED = CAMSPCC
        SG_CAMERA_SPECEXTCAMS_ENABLED_RAW = CAMSPCC
    End Sub

    Private Sub SCAN_DCS_CAMERA_HTREXT_ENABLED()
        Dim CAMHATC = SearchFile(PRESETSCANFILE, "[""TrackIR_external_views""]")
        SG_CAMERA_HTEXTCAMS_ENABLED = CAMHATC
        SG_CAMERA_HTEXTCAMS_ENABLED_RAW = CAMHATC
    End Sub

    ''' <summary>
    ''' The f5_nearest_ac, f10_awacs and f11_free_camera keys each fill their own F05, F10 or F11
    ''' pair. The letters in each key line up with the field name.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_F05EXT_ENABLED()
        Dim CAMF5C = SearchFile(PRESETSCANFILE, "[""f5_nearest_ac""]")
        SG_CAMERA_F05EXTCAMS_ENABLED = CAMF5C
        SG_CAMERA_F05EXTCAMS_ENABLED_RAW = CAMF5C
    End Sub

    Private Sub SCAN_DCS_CAMERA_F10EXT_ENABLED()
        Dim CAMAWAC = SearchFile(PRESETSCANFILE, "[""f10_awacs""]")
        SG_CAMERA_F10EXTCAMS_ENABLED = CAMAWAC
        SG_CAMERA_F10EXTCAMS_ENABLED_RAW = CAMAWAC
    End Sub

    Private Sub SCAN_DCS_CAMERA_F11EXT_ENABLED()
        Dim CAMF11 = SearchFile(PRESETSCANFILE, "[""f11_free_camera""]")
        SG_CAMERA_F11EXTCAMS_ENABLED = CAMF11
        SG_CAMERA_F11EXTCAMS_ENABLED_RAW = CAMF11
    End Sub

    Private Sub SCAN_DCS_CAMERA_EXTFX_ENABLED()
        Dim CAMFX = SearchFile(PRESETSCANFILE, "[""F2_view_effects""]")
        SG_CAMERA_EXTCAMSFX_ENABLED = CAMFX
        SG_CAMERA_EXTCAMSFX_ENABLED_RAW = CAMFX
    End Sub

    Private Sub SCAN_DCS_CAMERA_ENABLE_BODY()
        Dim BDYEN = SearchFile(PRESETSCANFILE, "[""show_pilot_body""]")
        SG_CAMERA_ENABLE_BODY = BDYEN
        SG_CAMERA_ENABLE_BODY_RAW = BDYEN
    End Sub

    ''' <summary>
    ''' The hideStick value goes into the ENABLE_STICK pair unchanged. It is not inverted here, so
    ''' any flip between hiding and enabling must happen where the field is read.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_ENABLE_STICK()
        Dim STKEN = SearchFile(PRESETSCANFILE, "[""hideStick""]")
        SG_CAMERA_ENABLE_STICK = STKEN
        SG_CAMERA_ENABLE_STICK_RAW = STKEN
    End Sub

    ''' <summary>
    ''' The headmove key fills the CAMERA_ENABLE_GFRC pair.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_ENABLE_GFRC()
        Dim GFRCEN = SearchFile(PRESETSCANFILE, "[""headmove""]")
        SG_CAMERA_ENABLE_GFRC = GFRCEN
        SG_CAMERA_ENABLE_GFRC_RAW = GFRCEN
    End Sub

    Private Sub SCAN_DCS_CAMERA_ENABLE_PAD()
        Dim PADEN = SearchFile(PRESETSCANFILE, "[""padlock""]")
        SG_CAMERA_ENABLE_PAD = PADEN
        SG_CAMERA_ENABLE_PAD_RAW = PADEN
    End Sub

    Private Sub SCAN_DCS_CAMERA_ENABLE_SNAP()
        Dim SNAPEN = SearchFile(PRESETSCANFILE, "[""userSnapView""]")
        SG_CAMERA_ENABLE_SNAP = SNAPEN
        SG_CAMERA_ENABLE_SNAP_RAW = SNAPEN
    End Sub

    ''' <summary>
    ''' The cockpitVisualRM key fills the CAMERA_ENABLE_RECC pair.
    ''' </summary>
    Private Sub SCAN_DCS_CAMERA_ENABLE_RECC()
        Dim RECCEN = SearchFile(PRESETSCANFILE, "[""cockpitVisualRM""]")
        SG_CAMERA_ENABLE_RECC = RECCEN
        SG_CAMERA_ENABLE_RECC_RAW = RECCEN
    End Sub

    Private Sub SCAN_DCS_WINDOW_CHAT()
        Dim CHAT = SearchFile(PRESETSCANFILE, "[""chat_window_at_start""]")
        SG_CAMERA_WINDOW_CHAT = CHAT
        SG_CAMERA_WINDOW_CHAT_RAW = CHAT
    End Sub


    ''' <summary>
    ''' The local is named INPUT, and the controlsIndicator value it holds fills the
    ''' CAMERA_WINDOW_INPUT pair.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_INPUT()
        Dim INPUT = SearchFile(PRESETSCANFILE, "[""controlsIndicator""]")
        SG_CAMERA_WINDOW_INPUT = INPUT
        SG_CAMERA_WINDOW_INPUT_RAW = INPUT
    End Sub

    Private Sub SCAN_DCS_WINDOW_HMD()
        Dim MHUD = SearchFile(PRESETSCANFILE, "[""miniHUD""]")
        SG_CAMERA_WINDOW_HMD = MHUD
        SG_CAMERA_WINDOW_HMD_RAW = MHUD
    End Sub

    Private Sub SCAN_DCS_WINDOW_BDAI()
        Dim BDA = SearchFile(PRESETSCANFILE, "[""RBDAI""]")
        SG_CAMERA_WINDOW_BDA = BDA
        SG_CAMERA_WINDOW_BDA_RAW = BDA
    End Sub

    Private Sub SCAN_DCS_WINDOW_STAT()
        Dim STAT = SearchFile(PRESETSCANFILE, "[""cockpitStatusBarAllowed""]")
        SG_CAMERA_WINDOW_STATUS = STAT
        SG_CAMERA_WINDOW_STATUS_RAW = STAT
    End Sub

    Private Sub SCAN_DCS_WINDOW_AVLANG()
        Dim AVLA = SearchFile(PRESETSCANFILE, "[""avionicsLanguage""]")
        SG_CAMERA_WINDOW_AVLANG = AVLA
        SG_CAMERA_WINDOW_AVLANG_RAW = AVLA
    End Sub

    ''' <summary>
    ''' The short key labels fills the CAMERA_WINDOW_LABELS pair. The wrapping keeps it separate
    ''' from longer keys that contain the same letters.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_UNTLBL()
        Dim LABEL = SearchFile(PRESETSCANFILE, "[""labels""]")
        SG_CAMERA_WINDOW_LABELS = LABEL
        SG_CAMERA_WINDOW_LABELS_RAW = LABEL
    End Sub

    ''' <summary>
    ''' The Sub is named for mission labels, but it reads userMarks into the CAMERA_THEATER_LABELS
    ''' pair.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_MSNLBL()
        Dim MAPLBL = SearchFile(PRESETSCANFILE, "[""userMarks""]")
        SG_CAMERA_THEATER_LABELS = MAPLBL
        SG_CAMERA_THEATER_LABELS_RAW = MAPLBL
    End Sub

    ''' <summary>
    ''' The optionsView key fills the THEATER_FILTER pair. Like every Sub here, it leaves the fields
    ''' holding whatever SearchFile returns, even when the key is absent.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_F10_FILTER()
        Dim FIL = SearchFile(PRESETSCANFILE, "[""optionsView""]")
        SG_CAMERA_THEATER_FILTER = FIL
        SG_CAMERA_THEATER_FILTER_RAW = FIL
    End Sub

    Private Sub SCAN_DCS_WINDOW_F10_ICONS()
        Dim ICO = SearchFile(PRESETSCANFILE, "[""iconsTheme""]")
        SG_CAMERA_THEATER_ICONS = ICO
        SG_CAMERA_THEATER_ICONS_RAW = ICO
    End Sub

    ''' <summary>
    ''' Coordinate_Display is matched as written, including its capitals and underscore, and fills
    ''' the THEATER_COORD pair.
    ''' </summary>
    Private Sub SCAN_DCS_WINDOW_F10_COORDS()
        Dim CO = SearchFile(PRESETSCANFILE, "[""Coordinate_Display""]")
        SG_CAMERA_THEATER_COORD = CO
        SG_CAMERA_THEATER_COORD_RAW = CO
    End Sub

#End Region


End Class
