' Fills the preset editor's controls with fixed values for three presets: a VR graphics, audio and
' camera profile, and two opposing difficulty profiles for simulation and game play. Each routine
' writes straight to the form's switches, combo boxes and trackbars, so any code that later reads
' those controls sees the preset as if the user had picked each value. The routines share no state
' beyond those controls. The simulation and game presets write an overlapping set of difficulty
' and camera controls, so whichever runs last decides those values. Failures are not passed to the
' caller but are added as a warning line to the home log text box.
Imports MetroSet_UI
Imports System.Security.Cryptography
Imports System.Management
Imports Newtonsoft.Json
Imports MetroSet_UI.Extensions
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Applies the VR preset across the render, shader, terrain, camera, difficulty and audio
    ''' controls. All assignments sit in one Try block, so the first one that throws stops the rest.
    ''' Controls already set keep their new values, later controls keep their old ones, and a single
    ''' warning line is logged.
    ''' </summary>
    Sub PRESET_EDITOR_LOAD_SZ_VR_PRESET()
        Try
            OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512"
            OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "16X"
            OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "PNG"
            OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "FLAT"
            OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = True
            ' The raindrop quality combo box is set only when the running build is at least the
            ' build in VERSIONS_CHART_OPTIONS_RAINQUAL; otherwise it keeps its current selection.
            ' Both strings are parsed as System.Version, so a string that does not parse throws
            ' here and skips every setting below.
            Dim SYSTEM_BUILD As New Version(BUILD)
            Dim MIN_BUILD As New Version(VERSIONS_CHART_OPTIONS_RAINQUAL)
            ' CompareTo returns zero or less when MIN_BUILD is not newer. With a minimum of 2.5.6
            ' and a build of 2.7.0 the result is negative and HIGH is chosen. Equal builds also
            ' pass, while a build of 2.5.5 leaves the combo box untouched. Version compares each
            ' field as a number, so 2.10 counts as newer than 2.9.
            If MIN_BUILD.CompareTo(SYSTEM_BUILD) <= 0 Then
                OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.SelectedItem = "HIGH"
            End If
            OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT+FLARE"
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 8
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 7
            OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 150000
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 75
            OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 500
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 0
            OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 0
            OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Switched = True
            OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "FLOATING"
            OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched = False
            ' This is the same G-effects choice the simulation preset uses, so applying the VR
            ' preset also changes this one difficulty control.
            OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REALISTIC"
            OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value = 100
            OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value = 0
            OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value = 10
            OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value = 65
            OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value = 100
            OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value = 80
            OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value = 75
            OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Switched = True
            OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Switched = False
            OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Switched = True
            OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Switched = False
            OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Switched = True
            OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Switched = False
        Catch ex As Exception
            ' The log line is the date, time and warning-category prefixes followed by a fixed
            ' message; the exception text itself is not recorded.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set SZ VR Preset Values")
        End Try
    End Sub


    ''' <summary>
    ''' Sets the difficulty switches, G-effects, unit labels, mini HUD and pilot padlock to one
    ''' fixed profile. Like the VR preset, an exception partway through leaves the earlier switches
    ''' changed and the later ones as they were.
    ''' </summary>
    Sub PRESET_EDITOR_LOAD_SIM_PRESET()
        Try
            OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched = True
            OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched = True
            OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REALISTIC"
            OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "NO LABELS"
            OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched = False
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Simulation Preset Values")
        End Try
    End Sub
    ''' <summary>
    ''' Each switch this preset shares with the simulation preset gets the opposite value. It does
    ''' not write the UNLFUEL, UNLWEAP or SATNAV switches, so those keep whatever value they already
    ''' had. Running the simulation preset first and then this one leaves all three off.
    ''' </summary>
    Sub PRESET_EDITOR_LOAD_GAME_PRESET()
        Try
            OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched = True
            OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched = True
            OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched = True
            OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched = True
            OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched = True
            OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched = True
            ' Uses NONE where the simulation preset and the VR preset use REALISTIC, so the last
            ' of the three presets applied decides this combo box.
            OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "NONE"
            OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "FULL LABELS"
            OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched = True
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Game Mode Preset Values")
        End Try
    End Sub

End Class
