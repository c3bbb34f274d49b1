' Fills the options editor controls with four fixed presets, one VR and three SZ (ultra, cinema,
' performance). Each is a public method that assigns literal values to form controls inside a
' single Try and, on failure, appends a warning line to HOME_LOG_TEXTBOX. Nothing is read back or
' saved: a preset only changes what the editor shows, and any control it leaves out keeps its
' current value, so running two presets in a row can mix them. The three SZ presets also parse
' BUILD and the rain quality chart entry as System.Version, and set the rain quality combo only
' when that entry is not newer than the build. The VR preset does no such check.
Imports Microsoft.Win32
Imports SevenZip
Imports System.Security.Cryptography
Imports System.Management
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TrackBar
Imports IWshRuntimeLibrary
Imports MetroSet_UI
Imports System.Net.NetworkInformation
Imports System.Drawing.Drawing2D
Imports System.Linq.Expressions
Imports System.Media
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports MetroSet_UI.Forms


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Loads the VR preset into the options editor controls only; nothing is written to disk here.
    ''' Controls not assigned below, such as mirrors, reflections, camera, audio and difficulty,
    ''' keep whatever value they already hold, so the result depends on what was loaded before.
    ''' </summary>
    Public Sub PRESET_EDITOR_LOAD_ED_VR_PRESET()
        ' Assignments run top to bottom inside one Try. If any setter throws, the rest are skipped
        ' but those already made stay, leaving the editor with a mix of old and preset values and
        ' only a warning in the log.
        Try
            ' Besides the controls listed in the summary, this preset also leaves the screenshot
            ' format, flat-shadow blur switch, birds trackbar and rain quality combo as they are,
            ' because it has no version gate.
            OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "MEDIUM"
            OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "MEDIUM"
            ' The second shadow switch stays on here while SSLR and SSAO go off. The performance
            ' preset is the only one of the four that turns it off.
            OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512"
            OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "OFF"
            OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = False
            ' Grass distance across the four presets runs 100 (performance), 750 (VR), 1000
            ' (cinema) and 1500 (ultra), so this value sits between performance and cinema.
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 750
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 50
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 1
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 1
            ' The VR preset is the only one that uses a preload radius below 150000. All three SZ
            ' presets, performance included, use 150000.
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 100000
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 0
            ' The VR preset uses 2X filtering, while every SZ preset uses 16X, even the
            ' performance one.
            OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "2X"
            ' The VR preset writes FLAT to the terrain shadow combo. The SZ presets write ENABLED
            ' or DISABLED to the same control.
            OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "FLAT"
            OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = False
        Catch ex As Exception
            ' The message names only the preset, not the control that failed or the exception
            ' text.
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set ED Preset Values")
        End Try
    End Sub
    ''' <summary>
    ''' Ultra preset sets the highest render, shader and terrain values, plus screenshot format,
    ''' pilot model switches and G-effects. HUD, external view and audio controls are not touched
    ''' here, unlike the cinema and performance presets.
    ''' </summary>
    Public Sub PRESET_EDITOR_LOAD_SZ_ULTRA_PRESET()
        ' Everything before the version parse below is plain assignment, so those render and
        ' shader values still apply even when the parse throws.
        Try
            ' Ultra is the only preset that picks the every-frame avionics option. Cinema and VR
            ' use 512x512, and performance uses 256x256.
            OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "1024x1024 Every Frame"
            OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "HIGH"
            ' MSAA steps down across the SZ presets: 4X here, 2X for cinema, and DISABLED for
            ' performance. SSAA is DISABLED in all four presets.
            OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "4X"
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "16X"
            OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "PNG"
            OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "ULTRA"
            OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "ENABLED"
            OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True
            ' Flat-shadow blur is off in ultra and cinema. Only the performance preset, which also
            ' sets shadows to FLAT, turns it on.
            OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = True
            ' This on/off switch and the rain quality combo set after the version check are
            ' separate controls, each assigned on its own.
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = True
            ' Both strings are parsed by System.Version, which throws on text that is not two to
            ' four numeric parts. That throw lands in the Catch below, so every assignment after
            ' this point, including all terrain and camera values, is skipped.
            Dim runningver As New Version(BUILD)
            Dim rainqualver As New Version(VERSIONS_CHART_OPTIONS_RAINQUAL)
            ' CompareTo returns a negative value or zero when the chart entry is at or below the
            ' running build, so the combo is set on the exact build the entry names and every
            ' later one. System.Version treats a missing component as lower than zero, so a
            ' two-part string compares below the same string with a third part of 0.
            If rainqualver.CompareTo(runningver) <= 0 Then
                ' All three SZ presets write HIGH here, and nothing in them writes any other rain
                ' quality value.
                OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.SelectedItem = "HIGH"
            End If
            ' Heat blur is HIGH in ultra and cinema but DISABLED in performance and VR. Depth of
            ' field and lens effect get the same values in all three SZ presets.
            OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "BOKEH"
            OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT+FLARE"
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "HIGH"
            ' ULTRA atmosphere is unique to this preset. Cinema uses HIGH, and performance and VR
            ' use LOW.
            OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "ULTRA"
            OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "HIGH"
            ' Scenery quality and forest detail are both 10 here and in cinema, 5 in performance
            ' and 1 in VR.
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 10
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 10
            OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "EXTREME"
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 150000
            ' Forest draw distance is 100 here, 75 in cinema, 50 in VR and 40 in performance.
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 100
            OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 1500
            ' Chimney smoke is 10 here, 5 in cinema, and 0 in both performance and VR.
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 10
            ' Birds are 75 only in this preset. Cinema and performance set 0, and VR leaves the
            ' trackbar unchanged.
            OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 75
            OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = True
            ' All three SZ presets set REALISTIC G-effects. The VR preset does not touch this
            ' combo.
            OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REALISTIC"
        Catch ex As Exception
            ' This line runs only after a throw. Any controls assigned before the failing
            ' statement keep their new values.
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set DORRONOR Ultra Preset Values")
        End Try
    End Sub
    ''' <summary>
    ''' Cinema preset uses the same shader and most render values as ultra, but differs in avionics
    ''' resolution, MSAA, atmosphere and lower forest, grass, smoke and bird values. It also turns
    ''' on the external view switches, turns off the chat, input, RTBDA, status bar and tooltip
    ''' switches, and sets the audio levels.
    ''' </summary>
    Public Sub PRESET_EDITOR_LOAD_SZ_CINEMA_PRESET()
        Try
            ' The cinema preset uses the same 512x512 avionics resolution as the VR preset, not
            ' the ultra value.
            OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512"
            OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = True
            OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "2X"
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "16X"
            OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "PNG"
            OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "ULTRA"
            OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "ENABLED"
            OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = True
            ' Same parse rule as in the ultra preset: a build string that System.Version cannot
            ' read skips every terrain, camera and audio value below.
            Dim runningver As New Version(BUILD)
            Dim rainqualver As New Version(VERSIONS_CHART_OPTIONS_RAINQUAL)
            If rainqualver.CompareTo(runningver) <= 0 Then
                OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.SelectedItem = "HIGH"
            End If
            OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "BOKEH"
            OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT+FLARE"
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "HIGH"
            ' HIGH rather than ULTRA is the one atmosphere difference from the ultra preset in
            ' this block.
            OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 10
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 10
            OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "EXTREME"
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 150000
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 75
            OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 1000
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 5
            ' Birds are set to 0 here, while ultra sets 75.
            OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 0
            OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = True
            ' These five view switches and the floating effect get the same values in the
            ' performance preset, so a change here usually belongs there as well.
            OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Switched = True
            OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "FLOATING"
            ' Pilot body, stick and head are assigned a second time with the same values. The
            ' later assignment determines the final state, so a change must be made here as well
            ' as above.
            OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = True
            ' The MiniHUD and F10 view switches are never set by any preset, so they always keep
            ' their current state.
            OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched = False
            OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REALISTIC"
            ' These audio values match the performance preset exactly. The mute, voice chat, TURN
            ' and push-to-talk controls are not set here.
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
            ' The cinema preset has the most assignments after the version parse, so a parse
            ' failure skips more of this preset than of the others.
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set DORRONOR Cinema Preset Values")
        End Try
    End Sub
    ''' <summary>
    ''' Performance preset lowers terrain, shadow, mirror and reflection settings but keeps the TEXQ
    ''' and FSAF combos at HIGH and 16X. After all assignments run, the HUD, audio and most camera
    ''' values end up the same as in the cinema preset, but the pilot body and head stay off.
    ''' </summary>
    Public Sub PRESET_EDITOR_LOAD_SZ_PERFORMANCE_PRESET()
        Try
            ' 256x256 is the lowest avionics resolution any preset uses.
            OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "256x256"
            OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = False
            OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = False
            ' Texture quality and 16X filtering stay at the ultra values even in this low preset.
            OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "HIGH"
            OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "16X"
            OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "PNG"
            ' FLAT shadows here go with the blur switch turned on below and the second shadow
            ' switch turned off.
            OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "FLAT"
            OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = True
            OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = False
            OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = False
            ' The raindrops switch is off, but the version gate below can still set the rain
            ' quality combo to HIGH, as in the other SZ presets.
            OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = False
            ' Same version parse and comparison as the other presets; a parse failure here skips
            ' all terrain, camera and audio values below.
            Dim runningver As New Version(BUILD)
            Dim rainqualver As New Version(VERSIONS_CHART_OPTIONS_RAINQUAL)
            If rainqualver.CompareTo(runningver) <= 0 Then
                OPTIONS_EDITOR_SHADERS_RAINDROPS_COMBOBOX.SelectedItem = "HIGH"
            End If
            ' Heat blur is disabled here, while depth of field and lens effect keep the same
            ' values as ultra and cinema.
            OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "BOKEH"
            OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT+FLARE"
            OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED"
            OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "LOW"
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = 5
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = 5
            OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "LOW"
            ' The preload radius matches ultra and cinema at 150000, unlike the other terrain
            ' values, which drop.
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = 150000
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 40
            ' DISABLED civil traffic is used only by this preset. VR uses LOW, and ultra and
            ' cinema use HIGH.
            OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "DISABLED"
            ' A grass value of 100 is the lowest of the four presets.
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 100
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 0
            OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 0
            ' The pilot stick stays on while the body and head go off. The repeat assignments
            ' below use the same values, so both places must change together.
            OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_HDTREXT_SWiTCH.Switched = True
            OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "FLOATING"
            OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
            OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = False
            OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched = False
            ' REALISTIC G-effects are kept even in this low preset.
            OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REALISTIC"
            ' This audio block is identical to the cinema preset's, value for value.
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
            ' As in the other presets, the warning gives no detail about which control or
            ' exception stopped the preset.
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Set DORRONOR Performance Preset Values")
        End Try

    End Sub
End Class
