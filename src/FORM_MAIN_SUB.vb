' Copies a previously loaded graphics and game-options preset into the main form's controls, using
' the target build's version to decide which controls apply. PRESET_EDITOR_IMPORT_SETTINGS first
' sets BUILD. Then, only if IMPORT_PRESET_FILE exists on disk, it copies each SG_*_IMPORT value
' into its switch, combo box, track bar or text box, turning stored codes into the display strings
' those controls hold. BUILD_AT_LEAST is the version test used throughout, so BUILD has to be set
' before its first call. Each setting is applied in its own Try block, so a value that fails is
' logged as a warning to TextBox_LOG_NEWUI and the remaining settings still load. A second group
' of settings is applied only when IMPORT_FULL_LUA_PRESET is True.
Imports System.IO
Imports System.Threading
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.Reflection
Imports System.ComponentModel
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Applies the SG_*_IMPORT values to the UI. It never opens IMPORT_PRESET_FILE and only checks
    ''' that the file exists, so the SG_*_IMPORT members must already hold the parsed preset values
    ''' when this runs. For most controls, a stored value that matches none of the known codes
    ''' leaves the control as it was. A partial preset therefore changes only the settings it
    ''' carries. The external-camera and cockpit switches are the exception, because their If/Else
    ''' blocks force a state for any value.
    ''' </summary>
    Public Sub PRESET_EDITOR_IMPORT_SETTINGS()

#Region "Import Regular Preset"

        ' BUILD is resolved before anything else because every BUILD_AT_LEAST call below reads it.
        ' The launcher's version info is tried first, and its ToString text becomes the string
        ' BUILD_AT_LEAST later parses. Any exception from that call falls back to
        ' SELECTED_BUILDVERS.
        Try
            BUILD = GetFileVersionInfo(SELECTED_LAUNCHER).ToString
        Catch ex As Exception
            BUILD = SELECTED_BUILDVERS
        End Try
        If BUILD Is Nothing Then
            BUILD = "0.0.0.0"
        End If

        ' Only existence is checked here. When the file is missing, the Else branch at the end
        ' logs an error and no control changes, although BUILD has already been updated above.
        If My.Computer.FileSystem.FileExists(
                    IMPORT_PRESET_FILE) Then
            'CHECK IF FILE EXIST
            'ANNOUNCE CHECK
            TextBox_LOG_NEWUI.AppendText(
                        Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Importing Values to UI")
            'TRY IMPORT SETTINGS
            Try
                ' Height and width share one Try. If the height assignment throws, the width is
                ' skipped as well and a single warning covers both.
                TextBox_USER_HEIGHT.Text = SG_HEIGHT_IMPORT
                TextBox_USER_WIDTH.Text = SG_WIDTH_IMPORT
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Resolution Height/Width")
            End Try
            Try
                ' The aspect ratio is copied as text without any check, so whatever string the
                ' preset holds ends up in the box.
                TextBox_USER_ASPECT.Text = SG_ASPECT_IMPORT
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Resolution Aspect Ratio")
            End Try
            Try
                ' The switches in this first group match the strings "true" and "false". Any other
                ' value, including a missing one, leaves the switch in its current state rather
                ' than turning it off.
                If SG_MIRRORS_IMPORT = "true" Then
                    MetroSetSwitch_USER_MIRRORS.Switched = True
                ElseIf SG_MIRRORS_IMPORT = "false" Then
                    MetroSetSwitch_USER_MIRRORS.Switched = False
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Mirror Render Setting")
            End Try
            Try
                If SG_REFLECTIONS_IMPORT = "true" Then
                    MetroSetSwitch_USER_REFLECTIONS.Switched = True
                ElseIf SG_REFLECTIONS_IMPORT = "false" Then
                    MetroSetSwitch_USER_REFLECTIONS.Switched = False
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Reflection Render Setting")
            End Try
            Try
                If SG_VSYNC_IMPORT = "true" Then
                    MetroSetSwitch_USER_VSYNC.Switched = True
                ElseIf SG_VSYNC_IMPORT = "false" Then
                    MetroSetSwitch_USER_VSYNC.Switched = False
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VSYNC Render Setting")
            End Try
            Try
                If SG_FULLSCR_IMPORT = "true" Then
                    MetroSetSwitch_USER_FULLSCR.Switched = True
                ElseIf SG_FULLSCR_IMPORT = "false" Then
                    MetroSetSwitch_USER_FULLSCR.Switched = False
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Full Screen Render Setting")
            End Try
            Try
                ' The monitor scan runs before the selection and inside the same Try. A failure in
                ' either step produces the one monitor warning, and the selection is never
                ' attempted if the scan throws.
                MONITOR_SETUP_SCAN()
                MetroSetComboBox_USER_MONITOR.SelectedItem = SG_MONITOR_IMPORT
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Monitor Rendering Profile")
            End Try
            Try
                ' Stored codes 0 to 4 map onto the avionics resolution labels in order. For
                ' example, a stored 2 selects "512x512 Every Frame" and a 3 selects "1024x1024". A
                ' code outside 0 to 4 leaves the current selection.
                If SG_AVIONICSRES_IMPORT = 0 Then
                    MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "256x256"
                ElseIf SG_AVIONICSRES_IMPORT = 1 Then
                    MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "512x512"
                ElseIf SG_AVIONICSRES_IMPORT = 2 Then
                    MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "512x512 Every Frame"
                ElseIf SG_AVIONICSRES_IMPORT = 3 Then
                    MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "1024x1024"
                ElseIf SG_AVIONICSRES_IMPORT = 4 Then
                    MetroSetComboBox_USER_AVIONICS_RES.SelectedItem = "1024x1024 Every Frame"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Avionics Rendering Resolution")
            End Try
            Try
                ' Texture quality codes run 0 = LOW, 1 = MEDIUM, 2 = HIGH. Any other code keeps
                ' the current item.
                If SG_TQ_IMPORT = 0 Then
                    MetroSetComboBox_USER_TEXQ.SelectedItem = "LOW"
                ElseIf SG_TQ_IMPORT = 1 Then
                    MetroSetComboBox_USER_TEXQ.SelectedItem = "MEDIUM"
                ElseIf SG_TQ_IMPORT = 2 Then
                    MetroSetComboBox_USER_TEXQ.SelectedItem = "HIGH"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Object Texture Rendering Quality")
            End Try
            Try
                ' The preset stores lower-case file extensions, and each one is turned into the
                ' combo box's display name; for example, "jpg" selects "JPEG". An extension in
                ' different case or not listed here changes nothing.
                If SG_SCRFORMAT_IMPORT = "png" Then
                    MetroSetComboBox_USER_SCRFORMAT.SelectedItem = "PNG"
                ElseIf SG_SCRFORMAT_IMPORT = "jpg" Then
                    MetroSetComboBox_USER_SCRFORMAT.SelectedItem = "JPEG"
                ElseIf SG_SCRFORMAT_IMPORT = "bmp" Then
                    MetroSetComboBox_USER_SCRFORMAT.SelectedItem = "BITMAP"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Screenshot Rendering Format")
            End Try
            Try
                ' Gamma is stored as a decimal and the track bar works in tenths, so a stored 2.2
                ' becomes 22. If the control rejects the result, for instance because it lies
                ' outside the track bar's range, the catch logs a warning and the track bar keeps
                ' its value.
                MetroSetTrackBar_USER_GAMMA.Value = SG_GAMMA_IMPORT * 10
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Rendering Gamma")
            End Try
            Try
                ' The external FOV is assigned without scaling, so the stored number must already
                ' fall within the track bar's range.
                MetroSetTrackBar_USER_EXTFOV.Value = SG_EXTFOV_IMPORT
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Rendering External FOV")
            End Try
            Try
                ' Each 0.25 step of GUI scale is one track-bar notch: 1 → 1, 1.25 → 2, 1.5 → 3,
                ' 1.75 → 4, 2 → 5, that is notch = (scale − 1) / 0.25 + 1. The label text is
                ' written alongside each value so the two stay in step. Matching is on the exact
                ' text, so a stored "1.0" or "2.00" matches nothing and leaves both unchanged.
                If SG_GUISCALE_IMPORT = "1" Then
                    MetroSetTrackBar_USER_GUI.Value = "1"
                    MetroSetLabel_USER_GUI.Text = "1.0x (DEFAULT)"
                ElseIf SG_GUISCALE_IMPORT = "1.25" Then
                    MetroSetTrackBar_USER_GUI.Value = "2"
                    MetroSetLabel_USER_GUI.Text = "1.25x"
                ElseIf SG_GUISCALE_IMPORT = "1.5" Then
                    MetroSetTrackBar_USER_GUI.Value = "3"
                    MetroSetLabel_USER_GUI.Text = "1.5x"
                ElseIf SG_GUISCALE_IMPORT = "1.75" Then
                    MetroSetTrackBar_USER_GUI.Value = "4"
                    MetroSetLabel_USER_GUI.Text = "1.75x"
                ElseIf SG_GUISCALE_IMPORT = "2" Then
                    MetroSetTrackBar_USER_GUI.Value = "5"
                    MetroSetLabel_USER_GUI.Text = "2.0x"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Rendering GUI Scale")
            End Try
            Try
                ' Font scale uses the same notch mapping as the GUI scale above, for example "1.5"
                ' → notch 3, and writes its own label in the same way.
                If SG_FONTSCALE_IMPORT = "1" Then
                    MetroSetTrackBar_USER_FONTSCALE.Value = "1"
                    MetroSetLabel_SCALEFONT_VALUE.Text = "1.0x (DEFAULT)"
                ElseIf SG_FONTSCALE_IMPORT = "1.25" Then
                    MetroSetTrackBar_USER_FONTSCALE.Value = "2"
                    MetroSetLabel_SCALEFONT_VALUE.Text = "1.25x"
                ElseIf SG_FONTSCALE_IMPORT = "1.5" Then
                    MetroSetTrackBar_USER_FONTSCALE.Value = "3"
                    MetroSetLabel_SCALEFONT_VALUE.Text = "1.5x"
                ElseIf SG_FONTSCALE_IMPORT = "1.75" Then
                    MetroSetTrackBar_USER_FONTSCALE.Value = "4"
                    MetroSetLabel_SCALEFONT_VALUE.Text = "1.75x"
                ElseIf SG_FONTSCALE_IMPORT = "2" Then
                    MetroSetTrackBar_USER_FONTSCALE.Value = "5"
                    MetroSetLabel_SCALEFONT_VALUE.Text = "2.0x"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Rendering Font Scale")
            End Try
            ' Builds at or above NEW_AA_MODES use one combined anti-aliasing combo box, while
            ' older builds use separate MSAA and SSAA boxes. Only one family of controls is
            ' touched per import. The ElseIf repeats the same test and acts as a plain Else.
            If BUILD_AT_LEAST(NEW_AA_MODES) Then
                Try
                    ' The stored mode names differ from the display labels; for example, "OFF"
                    ' selects "DISABLED" and "TAA" selects the temporal entry. Any unknown mode
                    ' name leaves the combined box as it was.
                    If SG_AA_MODE_IMPORT = "OFF" Then
                        MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "DISABLED"
                    ElseIf SG_AA_MODE_IMPORT = "MSAA" Then
                        ' In the combined box, the MSAA level comes from SG_MSAA_IMPORT: 1 → 2X, 2
                        ' → 4X. Any other level, including 0, leaves the selection unchanged even
                        ' though the stored mode is "MSAA".
                        If SG_MSAA_IMPORT = 1 Then
                            MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 2X"
                        ElseIf SG_MSAA_IMPORT = 2 Then
                            MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 4X"
                        End If
                    ElseIf SG_AA_MODE_IMPORT = "TAA" Then
                        MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "TEMPORAL ANTI-ALIASING"
                    ElseIf SG_AA_MODE_IMPORT = "DLAA" Then
                        MetroSetComboBox_USER_NEW_AA_MODE.SelectedItem = "DEEP LEARNING ANTI-ALIASING (RTX)"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Anti-Aliasing Mode")
                End Try
            ElseIf Not BUILD_AT_LEAST(NEW_AA_MODES) Then
                Try
                    ' For older builds, MSAA codes are 0 = DISABLED, 1 = 2X, 2 = 4X. This is the
                    ' same SG_MSAA_IMPORT value the combined box reads, interpreted here on its
                    ' own.
                    If SG_MSAA_IMPORT = 0 Then
                        MetroSetComboBox_USER_MSAA.SelectedItem = "DISABLED"
                    ElseIf SG_MSAA_IMPORT = 1 Then
                        MetroSetComboBox_USER_MSAA.SelectedItem = "2X"
                    ElseIf SG_MSAA_IMPORT = 2 Then
                        MetroSetComboBox_USER_MSAA.SelectedItem = "4X"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import MSAA")
                End Try
                Try
                    ' SSAA codes are 0 = DISABLED, 1 = 1.5X, 2 = 2.0X. SSAA exists only in the
                    ' older-build controls, so for newer builds SG_SSAA_IMPORT is never read.
                    If SG_SSAA_IMPORT = 0 Then
                        MetroSetComboBox_USER_SSAA.SelectedItem = "DISABLED"
                    ElseIf SG_SSAA_IMPORT = 1 Then
                        MetroSetComboBox_USER_SSAA.SelectedItem = "1.5X"
                    ElseIf SG_SSAA_IMPORT = 2 Then
                        MetroSetComboBox_USER_SSAA.SelectedItem = "2.0X"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import SSAA")
                End Try
            End If
            Try
                ' Anisotropic filtering codes double the factor with each step: a code n from 1 to
                ' 4 selects 2^n X, so 3 → 8X and 4 → 16X. Code 0 disables it.
                If SG_AF_IMPORT = 0 Then
                    MetroSetComboBox_USER_FSAF.SelectedItem = "DISABLED"
                ElseIf SG_AF_IMPORT = 1 Then
                    MetroSetComboBox_USER_FSAF.SelectedItem = "2X"
                ElseIf SG_AF_IMPORT = 2 Then
                    MetroSetComboBox_USER_FSAF.SelectedItem = "4X"
                ElseIf SG_AF_IMPORT = 3 Then
                    MetroSetComboBox_USER_FSAF.SelectedItem = "8X"
                ElseIf SG_AF_IMPORT = 4 Then
                    MetroSetComboBox_USER_FSAF.SelectedItem = "16X"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Anistrophic Filtering")
            End Try
            ' The upscaling controls apply only at or above the UPSCALING threshold. Older builds
            ' take the ElseIf branch below instead.
            If BUILD_AT_LEAST(UPSCALING) Then
                Try
                    ' Stored mode names are short keys and the combo box holds longer labels; for
                    ' example, "NIS" selects "NIS (Native)". "OFF" maps to itself.
                    If SG_UPSCALING_IMPORT = "OFF" Then
                        MetroSetComboBox_USER_UPSCALING.SelectedItem = "OFF"
                    ElseIf SG_UPSCALING_IMPORT = "NIS" Then
                        MetroSetComboBox_USER_UPSCALING.SelectedItem = "NIS (Native)"
                    ElseIf SG_UPSCALING_IMPORT = "DLSS" Then
                        MetroSetComboBox_USER_UPSCALING.SelectedItem = "NVIDIA DLSS"
                    ElseIf SG_UPSCALING_IMPORT = "FSR" Then
                        MetroSetComboBox_USER_UPSCALING.SelectedItem = "AMD FSR"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Upscaling Mode")
                End Try
                Try
                    ' The scale is stored as a fraction and the track bar works in hundredths, so
                    ' 0.75 becomes 75.
                    MetroSetTrackBar_USER_UPSCALING_SCALE.Value = SG_UPSCALING_SCALE_IMPORT * 100
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Upscaling Scale")
                End Try
                Try
                    ' Sharpness uses the same ×100 conversion as the scale, so 0.5 becomes 50.
                    MetroSetTrackBar_UPSCALING_SHARPNESS.Value = SG_UPSCALING_SHARP_IMPORT * 100
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Upscaling Sharpness")
                End Try
                ' The DLSS mode box is filled only when RTX_ENABLED is set. Its codes are compared
                ' as the strings "0" to "4": "0" → DLAA, "1" → Quality, up to "4" → Ultra
                ' Performance.
                If RTX_ENABLED Then
                    Try
                        If SG_UPSCALING_DLSS_MODE_IMPORT = "0" Then
                            MetroSetComboBox_USER_DLSS_MODE.SelectedItem = "DLAA"
                        ElseIf SG_UPSCALING_DLSS_MODE_IMPORT = "1" Then
                            MetroSetComboBox_USER_DLSS_MODE.SelectedItem = "Quality"
                        ElseIf SG_UPSCALING_DLSS_MODE_IMPORT = "2" Then
                            MetroSetComboBox_USER_DLSS_MODE.SelectedItem = "Balanced"
                        ElseIf SG_UPSCALING_DLSS_MODE_IMPORT = "3" Then
                            MetroSetComboBox_USER_DLSS_MODE.SelectedItem = "Performance"
                        ElseIf SG_UPSCALING_DLSS_MODE_IMPORT = "4" Then
                            MetroSetComboBox_USER_DLSS_MODE.SelectedItem = "Ultra Performance"
                        End If
                    Catch ex As Exception
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import DLSS Mode")
                    End Try
                End If
            ElseIf Not BUILD_AT_LEAST(UPSCALING) Then
                ' For builds below UPSCALING, the box is forced to "OFF" whatever the preset
                ' holds, and the message is logged under CAT_SPT rather than CAT_WRN. These two
                ' lines are not inside a Try, so an exception here leaves the method instead of
                ' being logged.
                MetroSetComboBox_USER_UPSCALING.SelectedItem = "OFF"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "Upsampling Not Supported")
            End If
            Try
                ' The shader switches in this block read numeric 0/1 codes rather than the
                ' "true"/"false" strings used by the first group of switches. Any other number
                ' leaves the switch unchanged.
                If SG_SSAO_IMPORT = 0 Then
                    MetroSetSwitch_USER_SSAO.Switched = False
                ElseIf SG_SSAO_IMPORT = 1 Then
                    MetroSetSwitch_USER_SSAO.Switched = True
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import SSAO Shader")
            End Try
            Try
                If SG_SSLR_IMPORT = 0 Then
                    MetroSetSwitch_USER_SSLR.Switched = False
                ElseIf SG_SSLR_IMPORT = 1 Then
                    MetroSetSwitch_USER_SSLR.Switched = True
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import SSLR Shader")
            End Try
            Try
                If SG_COCKPITGI_IMPORT = 0 Then
                    MetroSetSwitch_USER_COCKPITGI.Switched = False
                ElseIf SG_COCKPITGI_IMPORT = 1 Then
                    MetroSetSwitch_USER_COCKPITGI.Switched = True
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Cockpit Illumination Lighting")
            End Try
            Try
                ' Raindrops is the one shader switch here stored as the strings "false"/"true"
                ' rather than 0/1.
                If SG_RAINDROPS_IMPORT = "false" Then
                    MetroSetSwitch_USER_RAINDROPS.Switched = False
                ElseIf SG_RAINDROPS_IMPORT = "true" Then
                    MetroSetSwitch_USER_RAINDROPS.Switched = True
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Raindrops Shader")
            End Try
            Try
                If SG_SECONDARYSH_IMPORT = 0 Then
                    MetroSetSwitch_USER_SECONDSHADOW.Switched = False
                ElseIf SG_SECONDARYSH_IMPORT = 1 Then
                    MetroSetSwitch_USER_SECONDSHADOW.Switched = True
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Secondary Shadows")
            End Try
            Try
                ' The version check sits inside the Try, so a failure in the comparison is
                ' reported as an import warning. Older builds log "Not Supported" under CAT_WRN,
                ' whereas the other unsupported features use CAT_SPT.
                If BUILD_AT_LEAST(FLATSH_MOTIONBLUR) Then
                    If SG_FLATSHAD_BLUR_IMPORT = 0 Then
                        MetroSetSwitch_BLUR_FLAT_SHADOWS.Switched = False
                    ElseIf SG_FLATSHAD_BLUR_IMPORT = 1 Then
                        MetroSetSwitch_BLUR_FLAT_SHADOWS.Switched = True
                    End If
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Flat Shadows Blur Not Supported")
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Flat Shadows Blur")
            End Try
            Try
                ' Heat blur codes are 0 = DISABLED, 1 = LOW, 2 = HIGH.
                If SG_HEATBLR_IMPORT = 0 Then
                    MetroSetComboBox_USER_HEATBLUR.SelectedItem = "DISABLED"
                ElseIf SG_HEATBLR_IMPORT = 1 Then
                    MetroSetComboBox_USER_HEATBLUR.SelectedItem = "LOW"
                ElseIf SG_HEATBLR_IMPORT = 2 Then
                    MetroSetComboBox_USER_HEATBLUR.SelectedItem = "HIGH"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Heat Blur")
            End Try
            Try
                ' Lens effect codes combine the two effects: 1 = DIRT, 2 = FLARE, and 3 = both
                ' ("DIRT+FLARE").
                If SG_LENSEFF_IMPORT = 0 Then
                    MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DISABLED"
                ElseIf SG_LENSEFF_IMPORT = 1 Then
                    MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DIRT"
                ElseIf SG_LENSEFF_IMPORT = 2 Then
                    MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "FLARE"
                ElseIf SG_LENSEFF_IMPORT = 3 Then
                    MetroSetComboBox_USER_LENSEFFECT.SelectedItem = "DIRT+FLARE"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Lens Effects")
            End Try
            Try
                ' Depth-of-field codes put BOKEH at 1 and SIMPLE at 2, which is not ordered by
                ' quality, so do not infer the order from the labels.
                If SG_DOF_IMPORT = 0 Then
                    MetroSetComboBox_USER_DOF.SelectedItem = "DISABLED"
                ElseIf SG_DOF_IMPORT = 1 Then
                    MetroSetComboBox_USER_DOF.SelectedItem = "BOKEH"
                ElseIf SG_DOF_IMPORT = 2 Then
                    MetroSetComboBox_USER_DOF.SelectedItem = "SIMPLE"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Depth Of Field")
            End Try
            Try
                ' Object shadow codes rise with quality from 0 = DISABLED through 1 = FLAT up to 5
                ' = ULTRA.
                If SG_SHADOWS_IMPORT = 0 Then
                    MetroSetComboBox_USER_SHADOWS.SelectedItem = "DISABLED"
                ElseIf SG_SHADOWS_IMPORT = 1 Then
                    MetroSetComboBox_USER_SHADOWS.SelectedItem = "FLAT"
                ElseIf SG_SHADOWS_IMPORT = 2 Then
                    MetroSetComboBox_USER_SHADOWS.SelectedItem = "LOW"
                ElseIf SG_SHADOWS_IMPORT = 3 Then
                    MetroSetComboBox_USER_SHADOWS.SelectedItem = "MEDIUM"
                ElseIf SG_SHADOWS_IMPORT = 4 Then
                    MetroSetComboBox_USER_SHADOWS.SelectedItem = "HIGH"
                ElseIf SG_SHADOWS_IMPORT = 5 Then
                    MetroSetComboBox_USER_SHADOWS.SelectedItem = "ULTRA"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Object Shadows")
            End Try
            Try
                ' Terrain shadow codes run in reverse of the other settings: 0 = ENABLED, 1 =
                ' FLAT, 2 = DISABLED. The branch order follows the stored codes, not the display
                ' order.
                If SG_TRNSHDW_IMPORT = 2 Then
                    MetroSetComboBox_USER_TRNSHD.SelectedItem = "DISABLED"
                ElseIf SG_TRNSHDW_IMPORT = 1 Then
                    MetroSetComboBox_USER_TRNSHD.SelectedItem = "FLAT"
                ElseIf SG_TRNSHDW_IMPORT = 0 Then
                    MetroSetComboBox_USER_TRNSHD.SelectedItem = "ENABLED"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Terrain Shadows")
            End Try
            Try
                ' Newer builds have three motion blur levels (0, 1, 2). Older builds have only on
                ' and off, where code 1 means "ENABLED", so a stored 2 on an older build leaves
                ' the box unchanged. Separate If blocks are used, but the codes cannot match more
                ' than one branch.
                If BUILD_AT_LEAST(FLATSH_MOTIONBLUR) Then
                    If SG_MOTIONBLR_IMPORT = 0 Then
                        MetroSetComboBox_MOTION_BLUR.SelectedItem = "DISABLED"
                    End If
                    If SG_MOTIONBLR_IMPORT = 1 Then
                        MetroSetComboBox_MOTION_BLUR.SelectedItem = "LOW"
                    End If
                    If SG_MOTIONBLR_IMPORT = 2 Then
                        MetroSetComboBox_MOTION_BLUR.SelectedItem = "HIGH"
                    End If
                ElseIf Not BUILD_AT_LEAST(FLATSH_MOTIONBLUR) Then
                    If SG_MOTIONBLR_IMPORT = 0 Then
                        MetroSetComboBox_MOTION_BLUR.SelectedItem = "DISABLED"
                    End If
                    If SG_MOTIONBLR_IMPORT = 1 Then
                        MetroSetComboBox_MOTION_BLUR.SelectedItem = "ENABLED"
                    End If
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Motion Blur")
            End Try
            Try
                If BUILD_AT_LEAST(FLATSH_MOTIONBLUR) Then
                    ' The blur amount is stored as a decimal and the track bar works in tenths, so
                    ' 0.5 becomes 5. Older builds skip the track bar entirely and only log that it
                    ' is unsupported.
                    MetroSetTrackBar_BLUR_AMOUNT.Value = SG_MOTIONBLR_AMT_IMPORT * 10
                ElseIf Not BUILD_AT_LEAST(FLATSH_MOTIONBLUR) Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "Motion Blur Amount Not Supported")
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Motion Blur Amount")
            End Try
            Try
                ' Terrain textures have just two stored keys, "min" → LOW and "max" → HIGH.
                If SG_TRNTEX_IMPORT = "min" Then
                    MetroSetComboBox_USER_TRNTEX.SelectedItem = "LOW"
                ElseIf SG_TRNTEX_IMPORT = "max" Then
                    MetroSetComboBox_USER_TRNTEX.SelectedItem = "HIGH"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Terrain Textures")
            End Try
            Try
                ' Visibility keys are stored capitalised ("Low", "Medium", ...) and shown
                ' upper-case. Any other spelling leaves the box unchanged.
                If SG_VISRNG_IMPORT = "Low" Then
                    MetroSetComboBox_USER_VISRNG.SelectedItem = "LOW"
                ElseIf SG_VISRNG_IMPORT = "Medium" Then
                    MetroSetComboBox_USER_VISRNG.SelectedItem = "MEDIUM"
                ElseIf SG_VISRNG_IMPORT = "High" Then
                    MetroSetComboBox_USER_VISRNG.SelectedItem = "HIGH"
                ElseIf SG_VISRNG_IMPORT = "Ultra" Then
                    MetroSetComboBox_USER_VISRNG.SelectedItem = "ULTRA"
                ElseIf SG_VISRNG_IMPORT = "Extreme" Then
                    MetroSetComboBox_USER_VISRNG.SelectedItem = "EXTREME"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Visibility Distance")
            End Try
            Try
                ' Civilian traffic codes are 0 = DISABLED up to 3 = HIGH.
                If SG_CIVTRAF_IMPORT = 0 Then
                    MetroSetComboBox_USER_CIVTRF.SelectedItem = "DISABLED"
                ElseIf SG_CIVTRAF_IMPORT = 1 Then
                    MetroSetComboBox_USER_CIVTRF.SelectedItem = "LOW"
                ElseIf SG_CIVTRAF_IMPORT = 2 Then
                    MetroSetComboBox_USER_CIVTRF.SelectedItem = "MEDIUM"
                ElseIf SG_CIVTRAF_IMPORT = 3 Then
                    MetroSetComboBox_USER_CIVTRF.SelectedItem = "HIGH"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Civilian Traffic Density")
            End Try
            Try
                ' For clouds the lowest code means LOW rather than DISABLED, and code 1 is
                ' "STANDARD", not "MEDIUM".
                If SG_CLOUDS_IMPORT = 0 Then
                    MetroSetComboBox_USER_ATMOS.SelectedItem = "LOW"
                ElseIf SG_CLOUDS_IMPORT = 1 Then
                    MetroSetComboBox_USER_ATMOS.SelectedItem = "STANDARD"
                ElseIf SG_CLOUDS_IMPORT = 2 Then
                    MetroSetComboBox_USER_ATMOS.SelectedItem = "HIGH"
                ElseIf SG_CLOUDS_IMPORT = 3 Then
                    MetroSetComboBox_USER_ATMOS.SelectedItem = "ULTRA"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Clouds / Atmosphere")
            End Try
            Try
                ' Water detail codes are 0 = LOW, 1 = MEDIUM, 2 = HIGH.
                If SG_WATER_IMPORT = 0 Then
                    MetroSetComboBox_USER_WATER.SelectedItem = "LOW"
                ElseIf SG_WATER_IMPORT = 1 Then
                    MetroSetComboBox_USER_WATER.SelectedItem = "MEDIUM"
                ElseIf SG_WATER_IMPORT = 2 Then
                    MetroSetComboBox_USER_WATER.SelectedItem = "HIGH"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Water Detail")
            End Try
            Try
                ' The preload radius goes to the track bar unscaled.
                MetroSetTrackBar_USER_PRELOAD.Value = SG_PRELOAD_IMPORT
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Preload Radius")
            End Try
            Try
                ' Scenery quality is stored as a decimal and the track bar works in tenths, so 0.8
                ' becomes 8.
                MetroSetTrackBar_USER_SCENERY_QUALITY.Value = SG_SCNQUAL_IMPORT * 10
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Scene Quality")
            End Try
            Try
                ' Forest detail uses the same ×10 conversion as scenery quality, so 0.5 becomes 5.
                MetroSetTrackBar_USER_FORREST_DETAILS.Value = SG_FRSTQUAL_IMPORT * 10
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Forrest Quality")
            End Try
            Try
                ' Forest draw distance uses ×100 rather than ×10, so 0.7 becomes 70.
                MetroSetTrackBar_USER_FORREST_VIS.Value = SG_FRSTDIST_IMPORT * 100
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Forrest Draw Distance")
            End Try
            Try
                ' Clutter distance and chimney smoke density below are both assigned unscaled.
                MetroSetTrackBar_USER_GRASS.Value = SG_CLTRDIST_IMPORT
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Grass / Clutter Draw Distance")
            End Try
            Try
                MetroSetTrackBar_USER_SMOKE.Value = SG_CHIMNEY_IMPORT
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Chimney Smoke Density")
            End Try

#End Region

#Region "Import LUA PRESET"

            ' The remaining settings (birds, VR, cameras, cockpit windows and the map view) are
            ' applied only when IMPORT_FULL_LUA_PRESET is True. Otherwise these controls keep
            ' their current state.
            If IMPORT_FULL_LUA_PRESET = True Then
                Try
                    ' This is the one value that is divided rather than multiplied: a stored 500
                    ' becomes 50. Because VB's "/" yields a Double, the result is converted when
                    ' it is assigned to the track bar.
                    MetroSetTrackBar_USER_BIRDS.Value = SG_BIRDS_IMPORT / 10
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Surface Air Layer Birds Density")
                End Try

#Region "VR Section LUA Import"

                Try
                    ' The VR switches match "true"/"false" and leave the switch unchanged for
                    ' anything else, like the first group of switches.
                    If SG_VR_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_ENABLED.Switched = True
                    ElseIf SG_VR_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_ENABLED.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Enable")
                End Try
                Try
                    ' Pixel density is stored as a decimal and the track bar works in tenths, so
                    ' 1.2 becomes 12.
                    MetroSetTrackBar_VR_PX_DENSITY.Value = SG_VRPXD_ENABLED_IMPORT * 10
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Pixel Density")
                End Try
                Try
                    If SG_IPD_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_IPD_ENABLE.Switched = True
                    ElseIf SG_IPD_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_IPD_ENABLE.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import IPD Enable")
                End Try
                Try
                    ' The IPD distance is also multiplied by 10, so 63.5 becomes 635. The track
                    ' bar's range has to cover these larger numbers.
                    MetroSetTrackBar_VR_IPD_DIST.Value = SG_VRIPD_ENABLED_IMPORT * 10
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR IPD Distance")
                End Try
                Try
                    ' Mask size uses hundredths, so 0.8 becomes 80.
                    MetroSetTrackBar_VR_MASK_SIZE.Value = SG_VRMSZ_ENABLED_IMPORT * 100
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Mask Size")
                End Try
                Try
                    If SG_VRMSK_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_MASK_ENABLED.Switched = True
                    ElseIf SG_VRMSK_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_MASK_ENABLED.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Mask Enable")
                End Try
                Try
                    If SG_VRBLM_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_BLOOM_ENABLED.Switched = True
                    ElseIf SG_VRBLM_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_BLOOM_ENABLED.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Bloom Enable")
                End Try
                Try
                    If SG_VRAUD_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_HMDAUDIO.Switched = True
                    ElseIf SG_VRAUD_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_HMDAUDIO.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR HMD Audio")
                End Try
                Try
                    If SG_VRMIR_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_DCSRES_ENABLED.Switched = True
                    ElseIf SG_VRMIR_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_DCSRES_ENABLED.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Mirror Uses DCS Res.")
                End Try
                Try
                    ' Mirror source codes are 0 = LEFT EYE, 1 = RIGHT EYE, 2 = BOTH EYES.
                    If SG_VRSRC_ENABLED_IMPORT = 0 Then
                        MetroSetComboBox_VR_MIRROR_SOURCE.SelectedItem = "LEFT EYE"
                    ElseIf SG_VRSRC_ENABLED_IMPORT = 1 Then
                        MetroSetComboBox_VR_MIRROR_SOURCE.SelectedItem = "RIGHT EYE"
                    ElseIf SG_VRSRC_ENABLED_IMPORT = 2 Then
                        MetroSetComboBox_VR_MIRROR_SOURCE.SelectedItem = "BOTH EYES"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Mirror Source")
                End Try
                Try
                    If SG_VRCRP_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Switched = True
                    ElseIf SG_VRCRP_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Mirror Crop")
                End Try
                Try
                    If SG_VRMOUSE_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_USEMOUSE.Switched = True
                    ElseIf SG_VRMOUSE_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_USEMOUSE.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Mouse Cursor")
                End Try
                Try
                    If SG_VRMOUSEBOX_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_BOXMOUSE.Switched = True
                    ElseIf SG_VRMOUSEBOX_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_BOXMOUSE.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Mouse Cursor Confined")
                End Try
                Try
                    If SG_VRHANDCONTR_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_HANDCON_ENABLE.Switched = True
                    ElseIf SG_VRHANDCONTR_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_HANDCON_ENABLE.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Enabled")
                End Try
                Try
                    If SG_VRHANDCONTRDB_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_HANDCON_DEBUG.Switched = True
                    ElseIf SG_VRHANDCONTRDB_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_HANDCON_DEBUG.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Debug Enabled")
                End Try
                Try
                    If SG_VRHANDCONTRST_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_HANDCON_STICK.Switched = True
                    ElseIf SG_VRHANDCONTRST_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_HANDCON_STICK.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Use Stick")
                End Try
                Try
                    If SG_VRHANDCONTRTR_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Switched = True
                    ElseIf SG_VRHANDCONTRTR_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_HANDCON_THROTTLE.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Use Throttle")
                End Try
                Try
                    If SG_VRHANDCONTRJT_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Switched = True
                    ElseIf SG_VRHANDCONTRJT_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_HANDCON_JOINTTHROTTLE.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Joint Throttle")
                End Try
                Try
                    If SG_VRHANDCONTRGO_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Switched = True
                    ElseIf SG_VRHANDCONTRGO_ENABLED_IMPORT = "false" Then
                        MetroSetSwitch_USER_VR_HANDCON_GRIPONLY.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Grip Only")
                End Try
                Try
                    ' Pointer codes are 0 = both hands, 1 = left, 2 = right, 3 = no pointers, 4 =
                    ' no pointers or touch.
                    If SG_VRHANDCONTRPT_ENABLED_IMPORT = 0 Then
                        MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItem = "Use on both hands"
                    ElseIf SG_VRHANDCONTRPT_ENABLED_IMPORT = 1 Then
                        MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItem = "Use on left hand"
                    ElseIf SG_VRHANDCONTRPT_ENABLED_IMPORT = 2 Then
                        MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItem = "Use on right hand"
                    ElseIf SG_VRHANDCONTRPT_ENABLED_IMPORT = 3 Then
                        MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItem = "No Pointers"
                    ElseIf SG_VRHANDCONTRPT_ENABLED_IMPORT = 4 Then
                        MetroSetComboBox_HANDCONTROLLER_POINTER.SelectedItem = "No Pointers or touch"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Pointer Type")
                End Try
                ' The offset track bars apply only at or above HAND_CONTROL_OFFSET. Each stored
                ' offset is shifted up by 10 so that negative offsets fit the track bar: a stored
                ' −3 becomes 7 and a stored 0 becomes 10. Track-bar position 10 therefore means
                ' zero offset.
                If BUILD_AT_LEAST(HAND_CONTROL_OFFSET) Then
                    Try
                        MetroSetTrackBar_HANDCONTR_XOFFSET.Value = SG_VRHANDCONTRXOFF_ENABLED_IMPORT + 10
                    Catch ex As Exception
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers X-Axis Offset")
                    End Try
                    Try
                        MetroSetTrackBar_HANDCONTR_YOFFSET.Value = SG_VRHANDCONTRYOFF_ENABLED_IMPORT + 10
                    Catch ex As Exception
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Y-Axis Offset")
                    End Try
                    Try
                        MetroSetTrackBar_HANDCONTR_ZOFFSET.Value = SG_VRHANDCONTRZOFF_ENABLED_IMPORT + 10
                    Catch ex As Exception
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import VR Hand Controllers Z-Axis Offset")
                    End Try
                End If

#End Region

#Region "EXT CAMS LUA IMPORT"

                Try
                    ' Unlike the earlier switches, these camera switches use If/Else. Any value
                    ' other than "true", including a missing one, actively turns the switch off.
                    If SG_CAMERA_EXTCAMS_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_PLYEXT.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_PLYEXT.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Player External Cameras")
                End Try
                Try
                    If SG_CAMERA_SPECEXTCAMS_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_SPCEXT.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_SPCEXT.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Spectator External Cameras")
                End Try
                Try
                    If SG_CAMERA_HTEXTCAMS_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_HDTREXT.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_HDTREXT.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Head Tracking External Cameras")
                End Try
                Try
                    If SG_CAMERA_F05EXTCAMS_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_F5VIEW.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_F5VIEW.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import F5 External Cameras")
                End Try
                Try
                    If SG_CAMERA_F10EXTCAMS_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_F10VIEW.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_F10VIEW.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import F10 External Cameras")
                End Try
                Try
                    If SG_CAMERA_F11EXTCAMS_ENABLED_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_F11VIEW.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_F11VIEW.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import F11 External Cameras")
                End Try
                Try
                    ' The external view effect codes are 0 = NONE, 1 = FLOATING, 2 = SHAKING.
                    If SG_CAMERA_EXTCAMSFX_ENABLED_IMPORT = 0 Then
                        MetroSetComboBox_CAMERA_EXTVIEWFX.SelectedItem = "NONE"
                    ElseIf SG_CAMERA_EXTCAMSFX_ENABLED_IMPORT = 1 Then
                        MetroSetComboBox_CAMERA_EXTVIEWFX.SelectedItem = "FLOATING"
                    ElseIf SG_CAMERA_EXTCAMSFX_ENABLED_IMPORT = 2 Then
                        MetroSetComboBox_CAMERA_EXTVIEWFX.SelectedItem = "SHAKING"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import External Cameras FX")
                End Try

#End Region

#Region "COCKPIT CAMERA LUA IMPORT"

                Try
                    ' The cockpit switches follow the same If/Else rule as the external cameras:
                    ' only "true" turns a switch on.
                    If SG_CAMERA_ENABLE_BODY_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_PILOTBODY.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_PILOTBODY.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Show Pilot Body")
                End Try
                Try
                    ' This switch has inverted polarity: a stored "true" turns it off, and any
                    ' other value turns it on. It is the only switch in this method that works
                    ' this way.
                    If SG_CAMERA_ENABLE_STICK_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_PILOTSTICK.Switched = False
                    Else
                        MetroSetSwitch_CAMERA_PILOTSTICK.Switched = True
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Show Pilot Control Stick")
                End Try
                Try
                    If SG_CAMERA_ENABLE_GFRC_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_PILOTHEAD.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_PILOTHEAD.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Enable G-Forces Head Movement")
                End Try
                Try
                    If SG_CAMERA_ENABLE_PAD_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_PILOTPADLOCK.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_PILOTPADLOCK.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Enable Pilot Pad Locking")
                End Try
                Try
                    If SG_CAMERA_ENABLE_SNAP_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_PILOTSNAPVIEWS.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Enable Pilot Snap Views")
                End Try
                Try
                    If SG_CAMERA_ENABLE_RECC_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_PILOTRECON.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_PILOTRECON.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Import Enable Pilot Visual Recon Mode")
                End Try
                Try
                    ' The on-screen window switches below use the same If/Else rule, so a missing
                    ' value turns each one off.
                    If SG_CAMERA_WINDOW_CHAT_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_CHAT.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_CHAT.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Chat Window")
                End Try
                Try
                    If SG_CAMERA_WINDOW_INPUT_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_INPUT.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_INPUT.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Controls Indicator Window")
                End Try
                Try
                    If SG_CAMERA_WINDOW_HMD_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_MINIHUD.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_MINIHUD.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Mini HUD / HMD")
                End Try
                Try
                    If SG_CAMERA_WINDOW_BDA_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_RTBDA.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_RTBDA.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Battle Dammage Window")
                End Try
                Try
                    If SG_CAMERA_WINDOW_STATUS_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_STATUSBAR.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_STATUSBAR.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Cockpit Status Bar")
                End Try
                Try
                    ' Avionics language keys are stored in lower case ("native", "english") and
                    ' shown in upper case.
                    If SG_CAMERA_WINDOW_AVLANG_IMPORT = "native" Then
                        MetroSetComboBox_CAMERA_AVIONICS_LANG.SelectedItem = "NATIVE"
                    ElseIf SG_CAMERA_WINDOW_AVLANG_IMPORT = "english" Then
                        MetroSetComboBox_CAMERA_AVIONICS_LANG.SelectedItem = "ENGLISH"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Avionics Language")
                End Try

#End Region

#Region "F10 MAP LUA IMPORT"

                Try
                    ' Unit label codes are 0 = NO LABELS, 1 = FULL, 2 = ABBRIEVIATED, 3 = SYMBOL
                    ' ONLY, 4 = DOT NEUTRAL.
                    If SG_CAMERA_WINDOW_LABELS_IMPORT = 0 Then
                        MetroSetComboBox_CAMERA_UNITLABELS.SelectedItem = "NO LABELS"
                    ElseIf SG_CAMERA_WINDOW_LABELS_IMPORT = 1 Then
                        MetroSetComboBox_CAMERA_UNITLABELS.SelectedItem = "FULL LABELS"
                    ElseIf SG_CAMERA_WINDOW_LABELS_IMPORT = 2 Then
                        MetroSetComboBox_CAMERA_UNITLABELS.SelectedItem = "ABBRIEVIATED"
                    ElseIf SG_CAMERA_WINDOW_LABELS_IMPORT = 3 Then
                        MetroSetComboBox_CAMERA_UNITLABELS.SelectedItem = "SYMBOL ONLY"
                    ElseIf SG_CAMERA_WINDOW_LABELS_IMPORT = 4 Then
                        MetroSetComboBox_CAMERA_UNITLABELS.SelectedItem = "DOT NEUTRAL"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Unit Labels")
                End Try
                Try
                    ' Map drawing also uses If/Else, so any value other than "true" switches it
                    ' off.
                    If SG_CAMERA_THEATER_LABELS_IMPORT = "true" Then
                        MetroSetSwitch_CAMERA_MAPDRAW.Switched = True
                    Else
                        MetroSetSwitch_CAMERA_MAPDRAW.Switched = False
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Editor User Labels")
                End Try
                Try
                    ' Stored filter keys do not read like their labels; for example,
                    ' "optview_allies" selects "Fog Of War", not "Allies Only". An unknown key
                    ' leaves the filter unchanged.
                    If SG_CAMERA_THEATER_FILTER_IMPORT = "optview_all" Then
                        MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItem = "All Units"
                    ElseIf SG_CAMERA_THEATER_FILTER_IMPORT = "optview_allies" Then
                        MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItem = "Fog Of War"
                    ElseIf SG_CAMERA_THEATER_FILTER_IMPORT = "optview_onlyallies" Then
                        MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItem = "Allies Only"
                    ElseIf SG_CAMERA_THEATER_FILTER_IMPORT = "optview_myaircraft" Then
                        MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItem = "My Aircraft"
                    ElseIf SG_CAMERA_THEATER_FILTER_IMPORT = "optview_onlymap" Then
                        MetroSetComboBox_CAMERA_THEATERFILTER.SelectedItem = "Map Only"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Filter")
                End Try
                Try
                    ' Icon themes have only two stored keys, "nato" and "russian". Anything else
                    ' keeps the current theme.
                    If SG_CAMERA_THEATER_ICONS_IMPORT = "nato" Then
                        MetroSetComboBox_CAMERA_THEATERICONS.SelectedItem = "NATO"
                    ElseIf SG_CAMERA_THEATER_ICONS_IMPORT = "russian" Then
                        MetroSetComboBox_CAMERA_THEATERICONS.SelectedItem = "RUSSIAN"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Icons Theme")
                End Try
                Try
                    ' Stored coordinate names and display labels differ in word order; for
                    ' example, "Lat Long" → "Lat Long Standard" and "Precise Lat Long" → "Lat Long
                    ' Precise". "Metric" maps to itself.
                    If SG_CAMERA_THEATER_COORD_IMPORT = "Lat Long" Then
                        MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItem = "Lat Long Standard"
                    ElseIf SG_CAMERA_THEATER_COORD_IMPORT = "Lat Long Decimal" Then
                        MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItem = "Lat Long Decimal"
                    ElseIf SG_CAMERA_THEATER_COORD_IMPORT = "Precise Lat Long" Then
                        MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItem = "Lat Long Precise"
                    ElseIf SG_CAMERA_THEATER_COORD_IMPORT = "MGRS" Then
                        MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItem = "MGRS Grid"
                    ElseIf SG_CAMERA_THEATER_COORD_IMPORT = "Metric" Then
                        MetroSetComboBox_CAMERA_THEATERCOORDS.SelectedItem = "Metric"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Coordinates Format")
                End Try
                Try
                    ' Measurement keys are lower case ("metric", "imperial") and shown upper case.
                    If SG_CAMERA_THEATER_MEAS_IMPORT = "metric" Then
                        MetroSetComboBox_CAMERA_THEATERMEAS.SelectedItem = "METRIC"
                    ElseIf SG_CAMERA_THEATER_MEAS_IMPORT = "imperial" Then
                        MetroSetComboBox_CAMERA_THEATERMEAS.SelectedItem = "IMPERIAL"
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Measurement Units")
                End Try

#End Region

            End If
        Else
            ' With no preset file, nothing is applied. The message is logged under CAT_ERR instead
            ' of the CAT_WRN used for single-setting failures.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Preset File Does Not Exist")

        End If

#End Region

    End Sub

    ''' <summary>
    ''' True when BUILD is at or above the given version, compared part by part as numbers.
    ''' </summary>
    Private Function BUILD_AT_LEAST(threshold As Object) As Boolean
        Dim buildVersion As Version = Nothing
        Dim thresholdVersion As Version = Nothing
        If Version.TryParse(CStr(BUILD), buildVersion) AndAlso Version.TryParse(CStr(threshold), thresholdVersion) Then
            Return buildVersion >= thresholdVersion
        End If
        ' If either side fails to parse, the strings are compared ordinally, character code by
        ' character code. For "2.9.10" against "2.9.2", the first difference is '1' versus '2', so
        ' the result is False even though 10 > 2 numerically. Identical strings give 0 and return
        ' True.
        Return String.CompareOrdinal(CStr(BUILD), CStr(threshold)) >= 0
    End Function

End Class
