' Copies the values of a loaded preset, held in the GAME_OPTIONS_EDITOR_..._IMPORT fields, onto
' the controls of the game options editor. PRESET_EDITOR_IMPORT_SETTINGS checks that the preset
' file exists and then hands over to PRESET_EDITOR_APPLY_VALUES with the action text "Import". The
' apply method first settles BUILD from the selected launcher, because several settings are
' filled, or mapped differently, only from a given game build on. Each setting then sits in its
' own Try, so one bad value logs a warning and the rest still apply. The FULL_LUA flag decides
' whether the second half, from birds density to the miscellaneous switches, runs at all.
Imports System.IO
Imports System.Threading
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.Reflection
Imports System.ComponentModel
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Applies an already-loaded preset to the settings screen. The values applied come from the
    ''' GAME_OPTIONS_EDITOR_..._IMPORT fields, so PRESET_EDITOR_IMPORT_SCAN must have filled them
    ''' before this method runs.
    ''' </summary>
    Sub PRESET_EDITOR_IMPORT_SETTINGS()

        ' Only the preset file's existence is checked here.
        If My.Computer.FileSystem.FileExists(
                    GAME_OPTIONS_EDITOR_IMPORT_PRESET_FILE) Then
            'CHECK IF FILE EXIST
            'ANNOUNCE CHECK
            HOME_LOG_TEXTBOX.AppendText(
                        Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Importing Values to UI")
            ' ACTION is passed as "Import", so every warning built from it reads like "Unable to
            ' Import Rendering Gamma". The second argument comes from
            ' GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET, which this method only reads. When it is
            ' False, the apply method stops after the rendering, shader and terrain settings. The
            ' VR, camera, map, audio, difficulty and miscellaneous controls then keep what they
            ' already show.
            PRESET_EDITOR_APPLY_VALUES("Import", GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET)
        Else
            ' When the preset file is missing, only this error is logged and no control is
            ' changed.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Preset File Does Not Exist")

        End If
    End Sub

    ''' <summary>
    ''' Shows the GAME_OPTIONS_EDITOR_..._IMPORT values in the editor's controls, for an import
    ''' and for a preset being loaded (ACTION names which in the warnings). Values the UI does not
    ''' recognise leave the control as it was, and values that throw are logged as warnings.
    ''' </summary>
    Sub PRESET_EDITOR_APPLY_VALUES(ACTION As String, FULL_LUA As Boolean)

#Region "Import Regular Preset"

        ' The build number comes from the file version of the selected launcher. It decides which
        ' version-gated blocks below run.
        Try
            ' BUILD is a form-level field, not a local, so the value settled here stays set after
            ' this method returns. ToString turns the result of GetFileVersionInfo into the text
            ' that each New Version(BUILD) call below parses. Any exception from the lookup or
            ' from ToString falls into the Catch, which uses the build recorded for the selected
            ' install instead.
            BUILD = GetFileVersionInfo(SELECTED_LAUNCHER).ToString
        Catch ex As Exception
            ' If the launcher's version cannot be read, the build recorded for the selected
            ' install is used instead.
            BUILD = SELECTED_BUILDVERS
        End Try
        If BUILD Is Nothing Then
            BUILD = "0.0.0.0"
        End If

        ' Every setting from here on has the same shape: one Try for each control, with its own
        ' warning in the Catch. A value that throws for one control therefore cannot stop the
        ' later controls from being filled. The warning text joins ACTION with a fixed label, so
        ' the same method serves both an import and a preset load.
        Try
            ' Height and width share one Try. If height fails, width is not set, and only one
            ' warning is logged for both.
            OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX.Text = GAME_OPTIONS_EDITOR_HEIGHT_IMPORT
            OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX.Text = GAME_OPTIONS_EDITOR_WIDTH_IMPORT
        Catch ex As Exception
            ' The warning names both dimensions because one Try covers both assignments. The log
            ' line alone cannot tell which of the two failed.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Resolution Height/Width")
        End Try
        ' The aspect ratio is written as stored, with no check that it agrees with the height and
        ' width set just above. A preset with a mismatched ratio shows that mismatch in the editor
        ' unchanged.
        Try
            OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX.Text = GAME_OPTIONS_EDITOR_ASPECT_IMPORT
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Resolution Aspect Ratio")
        End Try
        Try
            ' Only "true" and "false" are matched. Any other value, such as an empty string,
            ' leaves the switch as it was and logs nothing.
            If GAME_OPTIONS_EDITOR_MIRRORS_IMPORT = "true" Then
                ' The text is matched, not parsed as a Boolean, so only the two exact strings move
                ' the switch. No exception is raised for other text, so the Catch and its warning
                ' are reached only if setting Switched itself throws.
                OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = True
            ElseIf GAME_OPTIONS_EDITOR_MIRRORS_IMPORT = "false" Then
                OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH.Switched = False
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Mirror Render Setting")
        End Try
        Try
            ' Reflections use the same two-way text match as mirrors. A preset that lacks the key
            ' leaves the reflections switch exactly as the previous preset or the user left it.
            If GAME_OPTIONS_EDITOR_REFLECTIONS_IMPORT = "true" Then
                OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = True
            ElseIf GAME_OPTIONS_EDITOR_REFLECTIONS_IMPORT = "false" Then
                OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH.Switched = False
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Reflection Render Setting")
        End Try
        Try
            ' VSYNC follows the two-way match as well. After several imports in a row, the switch
            ' can therefore still show a value from an earlier preset if the newer one omits it.
            If GAME_OPTIONS_EDITOR_VSYNC_IMPORT = "true" Then
                OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched = True
            ElseIf GAME_OPTIONS_EDITOR_VSYNC_IMPORT = "false" Then
                OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH.Switched = False
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VSYNC Render Setting")
        End Try
        Try
            ' Full screen is the last of the render switches that read "true" or "false" text. The
            ' numeric 0/1 switches appear later, in the shader section.
            If GAME_OPTIONS_EDITOR_FULLSCR_IMPORT = "true" Then
                OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Switched = True
            ElseIf GAME_OPTIONS_EDITOR_FULLSCR_IMPORT = "false" Then
                OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH.Switched = False
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Full Screen Render Setting")
        End Try
        Try
            ' The monitor list is rebuilt first so the imported profile name can be among the
            ' items the combo box selects from.
            MONITOR_SETUP_SCAN()
            ' SelectedItem receives the stored profile name as it is, with no mapping table. If
            ' that name is not among the items MONITOR_SETUP_SCAN produced, what happens depends
            ' on how the combo box treats an unknown item. A warning appears only if the
            ' assignment throws.
            OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_MONITOR_IMPORT
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Monitor Rendering Profile")
        End Try
        Try
            ' The avionics index maps 0 to 4 onto the list entries in order. For example, 2
            ' gives "512x512 Every Frame". A number outside 0 to 4 leaves the selection
            ' unchanged.
            If GAME_OPTIONS_EDITOR_AVIONICSRES_IMPORT = 0 Then
                ' Each string given to SelectedItem here must match an item the combo box already
                ' holds, character for character. This method only chooses the text; it never adds
                ' items to the list.
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "256x256"
            ElseIf GAME_OPTIONS_EDITOR_AVIONICSRES_IMPORT = 1 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512"
            ElseIf GAME_OPTIONS_EDITOR_AVIONICSRES_IMPORT = 2 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "512x512 Every Frame"
            ElseIf GAME_OPTIONS_EDITOR_AVIONICSRES_IMPORT = 3 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "1024x1024"
            ElseIf GAME_OPTIONS_EDITOR_AVIONICSRES_IMPORT = 4 Then
                OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX.SelectedItem = "1024x1024 Every Frame"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Avionics Rendering Resolution")
        End Try
        Try
            ' Texture quality uses 0 for LOW, 1 for MEDIUM and 2 for HIGH. Other values leave
            ' the list as it was.
            If GAME_OPTIONS_EDITOR_TQ_IMPORT = 0 Then
                ' The stored index is compared with numbers, so the quality field is read as a
                ' number here. The combo box, by contrast, is driven by upper-case display names.
                OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_TQ_IMPORT = 1 Then
                OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_TQ_IMPORT = 2 Then
                OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Object Texture Rendering Quality")
        End Try
        Try
            ' The stored file extension is mapped to the list's display name. "jpg" shows as
            ' JPEG and "bmp" shows as BITMAP.
            If GAME_OPTIONS_EDITOR_SCRFORMAT_IMPORT = "png" Then
                ' Screenshot formats arrive as lower-case file extensions. "png" maps to the
                ' upper-case name PNG, which is the only one of the three whose display text is
                ' just the extension in capitals.
                OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "PNG"
            ElseIf GAME_OPTIONS_EDITOR_SCRFORMAT_IMPORT = "jpg" Then
                OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "JPEG"
            ElseIf GAME_OPTIONS_EDITOR_SCRFORMAT_IMPORT = "bmp" Then
                OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX.SelectedItem = "BITMAP"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Screenshot Rendering Format")
        End Try
        ' The product is assigned straight to the bar's Value. A gamma whose tenths value lies
        ' outside the bar's range raises from that setter, and the Catch turns it into the gamma
        ' warning. For example, with a bar that ends at 25, a stored 2.6 gives 26 and fails.
        Try
            ' Gamma is stored as a decimal and the bar holds tenths. For example, 1.8 becomes
            ' 18.
            OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR.Value = GAME_OPTIONS_EDITOR_GAMMA_IMPORT * 10
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Rendering Gamma")
        End Try
        ' Unlike gamma, the external FOV is not multiplied. A stored value and the bar position
        ' are the same number, so a preset written with a scaled value would place the bar wrongly
        ' or fail.
        Try
            ' The external FOV goes onto the bar unscaled, so the stored value must already
            ' lie within the bar's range.
            OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR.Value = GAME_OPTIONS_EDITOR_EXTFOV_IMPORT
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Rendering External FOV")
        End Try
        Try
            ' The GUI scale string picks a bar step from 1 to 5. For example, "1.25" gives
            ' step 2. Only these exact strings match, so "1.0" or "2.00" changes nothing.
            If GAME_OPTIONS_EDITOR_GUISCALE_IMPORT = "1" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "1"
                ' The label text is set together with the bar so both show the same step.
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.0x (DEFAULT)"
            ElseIf GAME_OPTIONS_EDITOR_GUISCALE_IMPORT = "1.25" Then
                ' The step rises by one for each quarter of scale: step = (scale - 1) / 0.25 + 1.
                ' For "1.25" that is 0.25 / 0.25 + 1 = 2, and for "2" it is 1 / 0.25 + 1 = 5. The
                ' step is given as text and converted to the bar's number type on assignment.
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "2"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.25x"
            ElseIf GAME_OPTIONS_EDITOR_GUISCALE_IMPORT = "1.5" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "3"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.5x"
            ElseIf GAME_OPTIONS_EDITOR_GUISCALE_IMPORT = "1.75" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "4"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "1.75x"
            ElseIf GAME_OPTIONS_EDITOR_GUISCALE_IMPORT = "2" Then
                OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR.Value = "5"
                OPTIONS_EDITOR_RENDER_GUI_VALUE.Text = "2.0x"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Rendering GUI Scale")
        End Try
        Try
            ' The font scale uses the same string-to-step table as the GUI scale. For example,
            ' "1.75" gives step 4.
            If GAME_OPTIONS_EDITOR_FONTSCALE_IMPORT = "1" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "1"
                ' The font-scale label receives the same multiplier texts as the GUI-scale label,
                ' step for step. "(DEFAULT)" marks step 1 in both tables, so a new step added to
                ' one table needs the same entry in the other.
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.0x (DEFAULT)"
            ElseIf GAME_OPTIONS_EDITOR_FONTSCALE_IMPORT = "1.25" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "2"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.25x"
            ElseIf GAME_OPTIONS_EDITOR_FONTSCALE_IMPORT = "1.5" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "3"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.5x"
            ElseIf GAME_OPTIONS_EDITOR_FONTSCALE_IMPORT = "1.75" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "4"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "1.75x"
            ElseIf GAME_OPTIONS_EDITOR_FONTSCALE_IMPORT = "2" Then
                OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR.Value = "5"
                OPTIONS_EDITOR_RENDER_MSG_VALUE.Text = "2.0x"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Rendering Font Scale")
        End Try
        ' Builds at or above NEW_AA_MODES get a single anti-aliasing mode list. Older builds
        ' get separate MSAA and SSAA lists. Each build fills only one of the two sets of
        ' controls.
        If New Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES).CompareTo(New Version(BUILD)) <= 0 Then
            Try
                ' The single list is chosen by the mode text first and, for MSAA only, by the
                ' sample count second. "OFF" is the stored word, while the list shows it as
                ' DISABLED.
                If GAME_OPTIONS_EDITOR_AA_MODE_IMPORT = "OFF" Then
                    OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "DISABLED"
                ElseIf GAME_OPTIONS_EDITOR_AA_MODE_IMPORT = "MSAA" Then
                    ' In MSAA mode the sample count picks the entry: 1 gives 2X and 2 gives
                    ' 4X. Any other count leaves the mode list as it was.
                    If GAME_OPTIONS_EDITOR_MSAA_IMPORT = 1 Then
                        OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 2X"
                    ElseIf GAME_OPTIONS_EDITOR_MSAA_IMPORT = 2 Then
                        OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "MULTI-SAMPLE ANTI-ALIASING 4X"
                    End If
                ElseIf GAME_OPTIONS_EDITOR_AA_MODE_IMPORT = "TAA" Then
                    ' TAA and DLAA need no second field. A mode text other than the four handled
                    ' here leaves the list on its previous entry without a warning.
                    OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "TEMPORAL ANTI-ALIASING"
                ElseIf GAME_OPTIONS_EDITOR_AA_MODE_IMPORT = "DLAA" Then
                    OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX.SelectedItem = "DEEP LEARNING ANTI-ALIASING (RTX)"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Anti-Aliasing Mode")
            End Try
        ElseIf New Version(VERSIONS_CHART_OPTIONS_NEW_AA_MODES).CompareTo(New Version(BUILD)) > 0 Then
            ' Only builds below the threshold reach here. The ElseIf repeats the If's comparison
            ' with the opposite test, so for any BUILD that parses, exactly one of the two sets of
            ' anti-aliasing controls is touched.
            Try
                ' On older builds, the MSAA index uses 0 for DISABLED, 1 for 2X and 2 for 4X.
                If GAME_OPTIONS_EDITOR_MSAA_IMPORT = 0 Then
                    ' On this path MSAA and SSAA are separate lists, each with its own Try. A
                    ' failure in MSAA still lets SSAA be filled.
                    OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "DISABLED"
                ElseIf GAME_OPTIONS_EDITOR_MSAA_IMPORT = 1 Then
                    OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "2X"
                ElseIf GAME_OPTIONS_EDITOR_MSAA_IMPORT = 2 Then
                    OPTIONS_EDITOR_RENDER_USER_MSAA.SelectedItem = "4X"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " MSAA")
            End Try
            ' The SSAA index shares its 0/1/2 layout with MSAA, but the labels differ: 1 is 1.5X
            ' here where MSAA gives 2X.
            Try
                ' On older builds, the SSAA index uses 0 for DISABLED, 1 for 1.5X and 2 for
                ' 2.0X.
                If GAME_OPTIONS_EDITOR_SSAA_IMPORT = 0 Then
                    OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "DISABLED"
                ElseIf GAME_OPTIONS_EDITOR_SSAA_IMPORT = 1 Then
                    OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "1.5X"
                ElseIf GAME_OPTIONS_EDITOR_SSAA_IMPORT = 2 Then
                    OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX.SelectedItem = "2.0X"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " SSAA")
            End Try
        End If
        Try
            ' The anisotropic filtering index doubles per step. For example, 3 gives 8X and 4
            ' gives 16X.
            If GAME_OPTIONS_EDITOR_AF_IMPORT = 0 Then
                ' Index 0 maps to DISABLED, not 1X, so the label for index n is 2^n X only for n
                ' from 1 to 4. That runs from 2^1 = 2X up to 2^4 = 16X, and any index above 4
                ' leaves the list unchanged.
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_AF_IMPORT = 1 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "2X"
            ElseIf GAME_OPTIONS_EDITOR_AF_IMPORT = 2 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "4X"
            ElseIf GAME_OPTIONS_EDITOR_AF_IMPORT = 3 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "8X"
            ElseIf GAME_OPTIONS_EDITOR_AF_IMPORT = 4 Then
                OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX.SelectedItem = "16X"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Anistrophic Filtering")
        End Try
        ' Upscaling controls only exist from the UPSCALING build on. For older builds the list
        ' is forced to OFF and a support note is logged instead of a warning.
        If New Version(VERSIONS_CHART_OPTIONS_UPSCALING).CompareTo(New Version(BUILD)) <= 0 Then
            ' Stored upscaler ids are short codes while the list shows longer names. Adding an
            ' upscaler therefore needs both its stored id and its exact display text here.
            Try
                If GAME_OPTIONS_EDITOR_UPSCALING_IMPORT = "OFF" Then
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF"
                ElseIf GAME_OPTIONS_EDITOR_UPSCALING_IMPORT = "NIS" Then
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "NIS (Native)"
                ElseIf GAME_OPTIONS_EDITOR_UPSCALING_IMPORT = "DLSS" Then
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "NVIDIA DLSS"
                ElseIf GAME_OPTIONS_EDITOR_UPSCALING_IMPORT = "FSR" Then
                    OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "AMD FSR"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Upscaling Mode")
            End Try
            Try
                ' The upscaling scale is a fraction and the bar holds hundredths. For example,
                ' 0.75 becomes 75.
                OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_UPSCALING_SCALE_IMPORT * 100
            Catch ex As Exception
                ' The scale and the sharpness each have their own Try. A scale that the bar
                ' rejects does not stop the sharpness from being applied.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Upscaling Scale")
            End Try
            Try
                ' Sharpness uses the same hundredths scale as the upscaling scale. For
                ' example, 0.3 becomes 30.
                OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_UPSCALING_SHARP_IMPORT * 100
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Upscaling Sharpness")
            End Try
            ' The DLSS mode is applied only when SYS_HARDWARE_RTX_ENABLED is set. Otherwise the
            ' DLSS list keeps its current value even if the preset holds one.
            If SYS_HARDWARE_RTX_ENABLED Then
                Try
                    ' The DLSS mode is compared as the strings "0" to "4", not as numbers. "0"
                    ' selects DLAA, "4" selects Ultra Performance, and anything else changes
                    ' nothing.
                    If GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE_IMPORT = "0" Then
                        ' The DLSS list is set only after the upscaler mode, scale and sharpness.
                        ' When the RTX flag is off, those three still apply and only this list is
                        ' left alone.
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "DLAA"
                    ElseIf GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE_IMPORT = "1" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Quality"
                    ElseIf GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE_IMPORT = "2" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Balanced"
                    ElseIf GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE_IMPORT = "3" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Performance"
                    ElseIf GAME_OPTIONS_EDITOR_UPSCALING_DLSS_MODE_IMPORT = "4" Then
                        OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX.SelectedItem = "Ultra Performance"
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " DLSS Mode")
                End Try
            End If
        ElseIf New Version(VERSIONS_CHART_OPTIONS_UPSCALING).CompareTo(New Version(BUILD)) > 0 Then
            ' This branch has no Try, so an exception here would leave the method rather than
            ' log a warning.
            OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX.SelectedItem = "OFF"
            ' The scale, sharpness and DLSS controls are not touched on this path, so they keep
            ' their earlier values. CAT_SPT marks the note as a support message rather than a
            ' warning, and it is logged on every apply against an older build, whatever the preset
            ' holds.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "Upsampling Not Supported")
        End If
        Try
            ' These shader switches are stored as 0 or 1. Other numbers leave the switch as it
            ' was.
            If GAME_OPTIONS_EDITOR_SSAO_IMPORT = 0 Then
                ' The comparison order is 0 first, which turns the switch off; 1 turns it on. This
                ' is the opposite of the text switches above, where "true" is tested first.
                OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_SSAO_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " SSAO Shader")
        End Try
        Try
            ' SSLR reads the same 0/1 numbers as SSAO, and any other number is ignored without a
            ' log line.
            If GAME_OPTIONS_EDITOR_SSLR_IMPORT = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_SSLR_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " SSLR Shader")
        End Try
        Try
            ' Cockpit illumination follows the same 0/1 rule. No build gate applies to it, unlike
            ' the flat-shadow blur further down.
            If GAME_OPTIONS_EDITOR_COCKPITGI_IMPORT = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_COCKPITGI_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Cockpit Illumination Lighting")
        End Try
        Try
            ' Raindrops is stored as "true" or "false", unlike the numeric shader switches
            ' around it.
            If GAME_OPTIONS_EDITOR_RAINDROPS_IMPORT = "false" Then
                OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_RAINDROPS_IMPORT = "true" Then
                OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Raindrops Shader")
        End Try
        Try
            ' Secondary shadows also use 0/1. A value such as 2 from a different preset format
            ' changes nothing and raises nothing.
            If GAME_OPTIONS_EDITOR_SECONDARYSH_IMPORT = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = False
            ElseIf GAME_OPTIONS_EDITOR_SECONDARYSH_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH.Switched = True
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Secondary Shadows")
        End Try
        Try
            ' Flat shadow blur is applied only from the FLATSH_MOTIONBLUR build on. Older
            ' builds log the unsupported setting under the warning category.
            If New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) <= 0 Then
                ' The version test is inside the Try here, so a BUILD or threshold that fails to
                ' parse ends up as the flat-shadows blur warning rather than leaving the method.
                If GAME_OPTIONS_EDITOR_FLATSHAD_BLUR_IMPORT = 0 Then
                    OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = False
                ElseIf GAME_OPTIONS_EDITOR_FLATSHAD_BLUR_IMPORT = 1 Then
                    OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH.Switched = True
                End If
            Else
                ' This note is logged under CAT_WRN, while the unsupported upscaling and motion
                ' blur amount notes use CAT_SPT. Filtering the log by category therefore treats
                ' these similar messages differently.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Flat Shadows Blur Not Supported")
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Flat Shadows Blur")
        End Try
        Try
            ' Heat blur uses 0 for DISABLED, 1 for LOW and 2 for HIGH.
            If GAME_OPTIONS_EDITOR_HEATBLR_IMPORT = 0 Then
                ' Heat blur goes from DISABLED through LOW to HIGH with no medium entry, so only
                ' three indices are valid.
                OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_HEATBLR_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_HEATBLR_IMPORT = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Heat Blur")
        End Try
        Try
            ' Lens effects use 0 to 3. The value 3 selects both DIRT and FLARE together.
            If GAME_OPTIONS_EDITOR_LENSEFF_IMPORT = 0 Then
                ' The lens effects list has four entries. Index 3 is the combined entry, so the
                ' index is not a bit set to be split into parts.
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_LENSEFF_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT"
            ElseIf GAME_OPTIONS_EDITOR_LENSEFF_IMPORT = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "FLARE"
            ElseIf GAME_OPTIONS_EDITOR_LENSEFF_IMPORT = 3 Then
                OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX.SelectedItem = "DIRT+FLARE"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Lens Effects")
        End Try
        Try
            ' Depth of field uses 1 for BOKEH and 2 for SIMPLE. This is not a low-to-high
            ' scale.
            If GAME_OPTIONS_EDITOR_DOF_IMPORT = 0 Then
                ' Because 1 is BOKEH and 2 is SIMPLE, a higher index does not mean a richer
                ' effect. Code that ranks these by number would order them wrongly.
                OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_DOF_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "BOKEH"
            ElseIf GAME_OPTIONS_EDITOR_DOF_IMPORT = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX.SelectedItem = "SIMPLE"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Depth Of Field")
        End Try
        Try
            ' Object shadows run from 0 for DISABLED up to 5 for ULTRA.
            If GAME_OPTIONS_EDITOR_SHADOWS_IMPORT = 0 Then
                ' Object shadows are the longest numeric table in this section, with six entries
                ' from 0 to 5. Index 1 is FLAT, the level just above DISABLED.
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "FLAT"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS_IMPORT = 2 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS_IMPORT = 3 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS_IMPORT = 4 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "HIGH"
            ElseIf GAME_OPTIONS_EDITOR_SHADOWS_IMPORT = 5 Then
                OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX.SelectedItem = "ULTRA"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Object Shadows")
        End Try
        Try
            ' The terrain shadow index runs opposite to the other lists. 2 selects DISABLED, 1
            ' selects FLAT and 0 selects ENABLED. Any other number leaves the current
            ' selection and logs nothing.
            If GAME_OPTIONS_EDITOR_TRNSHDW_IMPORT = 2 Then
                ' Each branch checks a different number, so the order of the tests does not change
                ' the result. The reversed mapping, with 0 meaning ENABLED, is what must be kept
                ' when the table is edited.
                OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_TRNSHDW_IMPORT = 1 Then
                OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "FLAT"
            ElseIf GAME_OPTIONS_EDITOR_TRNSHDW_IMPORT = 0 Then
                OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX.SelectedItem = "ENABLED"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Terrain Shadows")
        End Try
        Try
            ' Newer builds have three motion blur levels: 0, 1 and 2. Older builds have only
            ' DISABLED and ENABLED, so a 2 from a newer preset changes nothing on an older
            ' build.
            If New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) <= 0 Then
                ' The three separate If statements act as one choice because the value can equal
                ' only one of 0, 1 and 2. On newer builds 1 selects LOW, whereas on older builds
                ' the same 1 selects ENABLED.
                If GAME_OPTIONS_EDITOR_MOTIONBLR_IMPORT = 0 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED"
                End If
                If GAME_OPTIONS_EDITOR_MOTIONBLR_IMPORT = 1 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "LOW"
                End If
                If GAME_OPTIONS_EDITOR_MOTIONBLR_IMPORT = 2 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "HIGH"
                End If
            ElseIf New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) > 0 Then
                ' The older list has no LOW or HIGH entry, so only 0 and 1 are mapped, to DISABLED
                ' and ENABLED.
                If GAME_OPTIONS_EDITOR_MOTIONBLR_IMPORT = 0 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "DISABLED"
                End If
                If GAME_OPTIONS_EDITOR_MOTIONBLR_IMPORT = 1 Then
                    OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX.SelectedItem = "ENABLED"
                End If
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Motion Blur")
        End Try
        Try
            If New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) <= 0 Then
                ' The blur amount is scaled by 10 for the bar. For example, 0.5 becomes 5.
                ' Older builds only log that the amount is not supported.
                OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR.Value = GAME_OPTIONS_EDITOR_MOTIONBLR_AMT_IMPORT * 10
            ElseIf New Version(VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR).CompareTo(New Version(BUILD)) > 0 Then
                ' This path never reads GAME_OPTIONS_EDITOR_MOTIONBLR_AMT_IMPORT, so the note is
                ' logged on every apply to an older build, even when the preset holds no amount.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SPT & "Motion Blur Amount Not Supported")
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Motion Blur Amount")
        End Try
        Try
            ' Terrain textures have only two stored values: "min" selects LOW and "max"
            ' selects HIGH.
            If GAME_OPTIONS_EDITOR_TRNTEX_IMPORT = "min" Then
                ' Any other stored word, including mixed-case forms of "min" or "max", leaves the
                ' terrain textures list on its current entry.
                OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_TRNTEX_IMPORT = "max" Then
                OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Terrain Textures")
        End Try
        Try
            ' Visibility is stored in mixed case, such as "Ultra", and shown in upper case.
            If GAME_OPTIONS_EDITOR_VISRNG_IMPORT = "Low" Then
                ' Each stored word maps to the same word in capitals. A stored value outside these
                ' five leaves the list unchanged and logs nothing.
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_VISRNG_IMPORT = "Medium" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_VISRNG_IMPORT = "High" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "HIGH"
            ElseIf GAME_OPTIONS_EDITOR_VISRNG_IMPORT = "Ultra" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "ULTRA"
            ElseIf GAME_OPTIONS_EDITOR_VISRNG_IMPORT = "Extreme" Then
                OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX.SelectedItem = "EXTREME"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Visibility Distance")
        End Try
        Try
            ' Civilian traffic runs from 0 for DISABLED up to 3 for HIGH.
            If GAME_OPTIONS_EDITOR_CIVTRAF_IMPORT = 0 Then
                ' Civilian traffic starts with DISABLED at 0. This differs from clouds and water
                ' below, whose index 0 is LOW.
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "DISABLED"
            ElseIf GAME_OPTIONS_EDITOR_CIVTRAF_IMPORT = 1 Then
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_CIVTRAF_IMPORT = 2 Then
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_CIVTRAF_IMPORT = 3 Then
                OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Civilian Traffic Density")
        End Try
        Try
            ' The clouds index starts at LOW for 0 and has no disabled entry.
            If GAME_OPTIONS_EDITOR_CLOUDS_IMPORT = 0 Then
                ' Index 1 shows as STANDARD rather than MEDIUM, so the clouds labels do not follow
                ' the LOW/MEDIUM/HIGH pattern of the water list.
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_CLOUDS_IMPORT = 1 Then
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "STANDARD"
            ElseIf GAME_OPTIONS_EDITOR_CLOUDS_IMPORT = 2 Then
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "HIGH"
            ElseIf GAME_OPTIONS_EDITOR_CLOUDS_IMPORT = 3 Then
                OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX.SelectedItem = "ULTRA"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Clouds / Atmosphere")
        End Try
        Try
            ' Water detail uses 0 to 2 for LOW to HIGH.
            If GAME_OPTIONS_EDITOR_WATER_IMPORT = 0 Then
                ' Water has three levels. A 3 taken from a clouds-style table would match nothing
                ' and leave the list as it is.
                OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "LOW"
            ElseIf GAME_OPTIONS_EDITOR_WATER_IMPORT = 1 Then
                OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "MEDIUM"
            ElseIf GAME_OPTIONS_EDITOR_WATER_IMPORT = 2 Then
                OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX.SelectedItem = "HIGH"
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Water Detail")
        End Try
        ' Preload, clutter and smoke values are used as bar positions directly. A stored value
        ' must be an exact bar step within the bar's range, or the Value setter throws into the
        ' Catch.
        Try
            ' The preload radius goes onto the bar unscaled.
            OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR.Value = GAME_OPTIONS_EDITOR_PRELOAD_IMPORT
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Preload Radius")
        End Try
        Try
            ' Scenery quality is scaled by 10. For example, 0.7 becomes 7.
            OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR.Value = GAME_OPTIONS_EDITOR_SCNQUAL_IMPORT * 10
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Scene Quality")
        End Try
        Try
            ' Forest quality is scaled by 10, the same way as scenery quality.
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_FRSTQUAL_IMPORT * 10
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Forrest Quality")
        End Try
        Try
            ' Forest distance is scaled by 100. For example, 0.5 becomes 50.
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_FRSTDIST_IMPORT * 100
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Forrest Draw Distance")
        End Try
        Try
            ' The clutter distance and the chimney smoke density below go onto their bars
            ' unscaled.
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_CLTRDIST_IMPORT
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Grass / Clutter Draw Distance")
        End Try
        Try
            ' The smoke density is set last among the unscaled terrain bars. Like the others, it
            ' has no version gate.
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_CHIMNEY_IMPORT
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Chimney Smoke Density")
        End Try
        ' The terrain LOD multiplier is scaled by 10 like scenery quality, so 1.5 becomes 15. For
        ' builds below VERSIONS_CHART_OPTIONS_TERRAIN_LOD_MULTIPLIER the bar is left as it was and
        ' nothing is logged. The If sits outside the Try, so both version strings must parse.
        If New Version(VERSIONS_CHART_OPTIONS_TERRAIN_LOD_MULTIPLIER).CompareTo(New Version(BUILD)) <= 0 Then
            Try
                OPTIONS_EDITOR_RENDER_USER_TRN_LOD_MULTI_TRACKBAR.Value = GAME_OPTIONS_EDITOR_TERRAINLOD_IMPORT * 10
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Terrain LOD Multiplier")
            End Try
        End If
        ' The colour-grading LUT name goes to SelectedItem unchanged, with no mapping table, so
        ' the stored text must equal a list item. Builds below VERSIONS_CHART_OPTIONS_COLORGRADING
        ' skip it silently.
        If New Version(VERSIONS_CHART_OPTIONS_COLORGRADING).CompareTo(New Version(BUILD)) <= 0 Then
            Try
                OPTIONS_EDITOR_SHADERS_COLORGRADE_COMBOBOX.SelectedItem = GAME_OPTIONS_EDITOR_COLORGRADINGLUT_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Color Grading")
            End Try
        End If

#End Region

#Region "Import LUA PRESET"

        ' Birds, VR, cameras, F10 map, audio, difficulty and miscellaneous options are applied
        ' only when FULL_LUA is True. When it is False, those controls keep whatever values they
        ' already show.
        If FULL_LUA Then
            ' Birds density belongs to the terrain tab but sits inside the FULL_LUA block. A
            ' preset applied with FULL_LUA False therefore leaves the birds bar as it was.
            Try
                ' The birds density is divided by 10 to get the bar position. For example, 250
                ' becomes 25. A value the bar cannot take throws, and the Catch turns that
                ' into a warning.
                OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_BIRDS_IMPORT / 10
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Surface Air Layer Birds Density")
            End Try

#Region "VR Section LUA Import"

            Try
                ' The VR switches keep the two-way text match of the render switches. A VR key
                ' missing from the preset leaves that VR control unchanged.
                If GAME_OPTIONS_EDITOR_VR_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VR_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Enable")
            End Try
            Try
                ' VR pixel density is scaled by 10. For example, 1.2 becomes 12.
                OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRPXD_ENABLED_IMPORT * 10
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Pixel Density")
            End Try
            Try
                ' Enabling IPD and the IPD distance are separate fields and separate Try blocks.
                ' The distance bar is filled even when the IPD switch stays off.
                If GAME_OPTIONS_EDITOR_IPD_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_IPD_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " IPD Enable")
            End Try
            Try
                ' The VR IPD distance is scaled by 10 for the bar.
                OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRIPD_ENABLED_IMPORT * 10
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR IPD Distance")
            End Try
            Try
                ' VR mask size is scaled by 100. For example, 0.8 becomes 80.
                OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRMSZ_ENABLED_IMPORT * 100
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Mask Size")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRMSK_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRMSK_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Mask Enable")
            End Try
            Try
                ' Bloom, HMD audio and mirror settings each read one "true"/"false" field into one
                ' switch, with no link between them.
                If GAME_OPTIONS_EDITOR_VRBLM_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRBLM_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Bloom Enable")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRAUD_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRAUD_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR HMD Audio")
            End Try
            Try
                ' The VRMIR field drives the switch named DCSRES. Renaming either side needs this
                ' pairing kept, because nothing else ties the two names together.
                If GAME_OPTIONS_EDITOR_VRMIR_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRMIR_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Mirror Uses DCS Res.")
            End Try
            Try
                ' The mirror source uses 0 for the left eye, 1 for the right eye and 2 for
                ' both eyes.
                If GAME_OPTIONS_EDITOR_VRSRC_ENABLED_IMPORT = 0 Then
                    ' The mirror source is numeric while its neighbouring switches are text. Index
                    ' 2 selects BOTH EYES, and any other number leaves the list unchanged.
                    OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItem = "LEFT EYE"
                ElseIf GAME_OPTIONS_EDITOR_VRSRC_ENABLED_IMPORT = 1 Then
                    OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItem = "RIGHT EYE"
                ElseIf GAME_OPTIONS_EDITOR_VRSRC_ENABLED_IMPORT = 2 Then
                    OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX.SelectedItem = "BOTH EYES"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Mirror Source")
            End Try
            Try
                ' Mirror crop reads text like the other VR switches, so only "true" and "false"
                ' move it.
                If GAME_OPTIONS_EDITOR_VRCRP_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRCRP_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Mirror Crop")
            End Try
            Try
                ' The two mouse switches are set one after the other but read separate fields. The
                ' confined-cursor switch can end up on while the mouse cursor switch is off.
                If GAME_OPTIONS_EDITOR_VRMOUSE_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRMOUSE_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Mouse Cursor")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRMOUSEBOX_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRMOUSEBOX_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Mouse Cursor Confined")
            End Try
            Try
                ' The hand controller switches come before the pointer mode and offsets. Each
                ' reads its own field, so turning hand controllers off does not clear the debug,
                ' stick, throttle or grip switches.
                If GAME_OPTIONS_EDITOR_VRHANDCONTR_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTR_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Enabled")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRDB_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRDB_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Debug Enabled")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRST_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRST_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Use Stick")
            End Try
            Try
                ' Throttle and joint throttle are separate switches fed by separate fields, so
                ' both can be on after an import.
                If GAME_OPTIONS_EDITOR_VRHANDCONTRTR_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRTR_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Use Throttle")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_VRHANDCONTRJT_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRJT_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Joint Throttle")
            End Try
            Try
                ' Grip-only is the last of the hand controller text switches. The numeric pointer
                ' mode follows.
                If GAME_OPTIONS_EDITOR_VRHANDCONTRGO_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRGO_ENABLED_IMPORT = "false" Then
                    OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Grip Only")
            End Try
            Try
                ' The pointer mode uses 0 to 4, from both hands through to no pointers or
                ' touch.
                If GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED_IMPORT = 0 Then
                    ' Index 0 selects both hands, 1 the left hand and 2 the right hand. 3 and 4
                    ' are the two levels of having no pointers.
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "Use on both hands"
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED_IMPORT = 1 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "Use on left hand"
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED_IMPORT = 2 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "Use on right hand"
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED_IMPORT = 3 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "No Pointers"
                ElseIf GAME_OPTIONS_EDITOR_VRHANDCONTRPT_ENABLED_IMPORT = 4 Then
                    OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX.SelectedItem = "No Pointers or touch"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Pointer Type")
            End Try
            ' The hand controller offset bars are filled only from the HAND_CONTROL_OFFSET
            ' build on. Earlier builds leave them untouched without a log line.
            If New Version(VERSIONS_CHART_OPTIONS_HAND_CONTROL_OFFSET).CompareTo(New Version(BUILD)) <= 0 Then
                Try
                    ' The imported offset is shifted up by 10 before it goes on the bar. For
                    ' example, an offset of -3 puts the bar at 7 and an offset of 4 puts it at
                    ' 14. Reading the bar back needs the same 10 taken off.
                    OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRXOFF_ENABLED_IMPORT + 10
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers X-Axis Offset")
                End Try
                Try
                    ' The Y and Z offsets use the same shift of 10 as X. A stored offset of 0 puts
                    ' each bar at 10, its centre position.
                    OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRYOFF_ENABLED_IMPORT + 10
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Y-Axis Offset")
                End Try
                Try
                    OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR.Value = GAME_OPTIONS_EDITOR_VRHANDCONTRZOFF_ENABLED_IMPORT + 10
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR Hand Controllers Z-Axis Offset")
                End Try
            End If
            ' Eye gaze and quad views each have their own version threshold and are skipped
            ' silently below it. Neither If sits inside a Try, so the threshold and BUILD must
            ' both parse as versions.
            If New Version(VERSIONS_CHART_OPTIONS_OPENXR_EYEGAZE).CompareTo(New Version(BUILD)) <= 0 Then
                Try
                    If GAME_OPTIONS_EDITOR_OPENXR_GAZE_ENABLED_IMPORT = "true" Then
                        OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Switched = True
                    ElseIf GAME_OPTIONS_EDITOR_OPENXR_GAZE_ENABLED_IMPORT = "false" Then
                        OPTIONS_EDITOR_VIEWS_VR_HMD_EYEGAZE_SWITCH.Switched = False
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR HMD Eye Gaze")
                End Try
            End If
            ' The quad views threshold is separate from the eye gaze threshold. A build can
            ' support one of the two switches and not the other.
            If New Version(VERSIONS_CHART_OPTIONS_OPENXR_QUADVWS).CompareTo(New Version(BUILD)) <= 0 Then
                Try
                    If GAME_OPTIONS_EDITOR_OPENXR_QUAD_ENABLED_IMPORT = "true" Then
                        OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Switched = True
                    ElseIf GAME_OPTIONS_EDITOR_OPENXR_QUAD_ENABLED_IMPORT = "false" Then
                        OPTIONS_EDITOR_VIEWS_VR_HMD_QUADVIEWS_SWITCH.Switched = False
                    End If
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " VR HMD Quad Views")
                End Try
            End If

#End Region

#Region "EXT CAMS LUA IMPORT"

            Try
                ' Camera and cockpit switches use Else, so any value other than "true" turns
                ' the switch off, including an empty or missing value. The earlier switches
                ' instead leave the control unchanged on unknown input.
                If GAME_OPTIONS_EDITOR_CAMERA_EXTCAMS_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PLYEXT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Player External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_SPECEXTCAMS_ENABLED_IMPORT = "true" Then
                    ' The spectator, head tracking, F5, F10 and F11 camera switches all follow
                    ' this one-sided rule. An import without camera keys turns all of them off.
                    OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_SPCEXT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Spectator External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_HTEXTCAMS_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_HDTREXT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_HDTREXT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Head Tracking External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_F05EXTCAMS_ENABLED_IMPORT = "true" Then
                    ' The F5, F10 and F11 view switches are independent, so each view key must be
                    ' present as "true" for that view to stay enabled.
                    OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_F5VIEW_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " F5 External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_F10EXTCAMS_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_F10VIEW_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " F10 External Cameras")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_F11EXTCAMS_ENABLED_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_F11VIEW_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " F11 External Cameras")
            End Try
            Try
                ' External camera FX uses 0 for NONE, 1 for FLOATING and 2 for SHAKING.
                If GAME_OPTIONS_EDITOR_CAMERA_EXTCAMSFX_ENABLED_IMPORT = 0 Then
                    ' The external camera FX list goes back to the leave-unchanged rule. An
                    ' unknown number keeps the current entry, unlike the camera switches above it.
                    OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "NONE"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_EXTCAMSFX_ENABLED_IMPORT = 1 Then
                    OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "FLOATING"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_EXTCAMSFX_ENABLED_IMPORT = 2 Then
                    OPTIONS_EDITOR_CAMERA_EXTVIEWFX_COMBOBOX.SelectedItem = "SHAKING"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " External Cameras FX")
            End Try

#End Region

#Region "COCKPIT CAMERA LUA IMPORT"

            Try
                ' Showing the pilot body follows the camera rule: only "true" turns it on, so an
                ' import without this key switches the body off.
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_BODY_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTBODY_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Show Pilot Body")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_STICK_IMPORT = "true" Then
                    ' The switch is set opposite to the imported value. "true" turns the stick
                    ' switch off, and any other value, including empty, turns it on. Keep this
                    ' inversion in step with whatever writes GAME_OPTIONS_EDITOR_CAMERA_ENABLE_STICK_IMPORT.
                    OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = False
                Else
                    ' A stored "false" and an empty field both end here and turn the stick switch
                    ' on. Only "true" turns it off, which is the opposite of every other switch in
                    ' this region.
                    OPTIONS_EDITOR_CAMERA_PILOTSTICK_SWITCH.Switched = True
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Show Pilot Control Stick")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_GFRC_IMPORT = "true" Then
                    ' G-force head movement, padlock, snap views and recon mode are all plain
                    ' one-sided switches, in the same sense as the body switch.
                    OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTHEAD_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Enable G-Forces Head Movement")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_PAD_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTPADLOCK_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Enable Pilot Pad Locking")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_SNAP_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTSNAPVIEWS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Enable Pilot Snap Views")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_ENABLE_RECC_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_PILOTRECON_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Enable Pilot Visual Recon Mode")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_CHAT_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_CHAT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                ' From here through the F10 map region, most warnings say "Load" instead of using
                ' ACTION. During an import they still read "Unable to Load ...".
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Chat Window")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_INPUT_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_INPUT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Controls Indicator Window")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_HMD_IMPORT = "true" Then
                    ' The mini HUD/HMD, battle damage and status bar switches are one-sided too. A
                    ' missing key turns each of them off.
                    OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_MINIHUD_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Mini HUD / HMD")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_BDA_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_RTBDA_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Battle Dammage Window")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_STATUS_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_STATUSBAR_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Cockpit Status Bar")
            End Try
            Try
                ' The avionics language is stored in lower case and shown in upper case.
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_AVLANG_IMPORT = "native" Then
                    ' Only "native" and "english" are handled. Any other stored language leaves
                    ' the list on its current entry.
                    OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.SelectedItem = "NATIVE"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_AVLANG_IMPORT = "english" Then
                    OPTIONS_EDITOR_CAMERA_AVIONICS_LANG_COMBOBOX.SelectedItem = "ENGLISH"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Avionics Language")
            End Try
            Try
                ' Tooltips and the three overlay switches return to the two-way match. Unlike the
                ' window switches just above, unknown text leaves them unchanged.
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_TOOLTIPS_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_TOOLTIPS_IMPORT = "false" Then
                    OPTIONS_EDITOR_CAMERA_TOOLTIPS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Enable ToolTips Window")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_TACTMAP_IMPORT = "true" Then
                    OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_TACTMAP_IMPORT = "false" Then
                    OPTIONS_EDITOR_OVERLAY_TAC_MAP_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Tactical Map Overlay")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_COMPTAPE_IMPORT = "true" Then
                    OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_COMPTAPE_IMPORT = "false" Then
                    OPTIONS_EDITOR_OVERLAY_COMPASS_TAPE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Compass Tape Overlay")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_ACMODE_IMPORT = "true" Then
                    OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_OVERLAY_ACMODE_IMPORT = "false" Then
                    OPTIONS_EDITOR_OVERLAY_AC_MODE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Aircraft Mode Overlay")
            End Try

#End Region

#Region "F10 MAP LUA IMPORT"

            Try
                ' Unit labels use 0 for NO LABELS up to 4 for DOT NEUTRAL.
                If GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS_IMPORT = 0 Then
                    ' Unit labels are numeric with five entries. Index 1 is FULL LABELS, so a
                    ' higher index here means less label detail, not more.
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "NO LABELS"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS_IMPORT = 1 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "FULL LABELS"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS_IMPORT = 2 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "ABBRIEVIATED"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS_IMPORT = 3 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "SYMBOL ONLY"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_WINDOW_LABELS_IMPORT = 4 Then
                    OPTIONS_EDITOR_CAMERA_UNITLABELS_COMBOBOX.SelectedItem = "DOT NEUTRAL"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Unit Labels")
            End Try
            Try
                ' Editor user labels use the one-sided Else rule, so a missing key turns map
                ' drawing off.
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_LABELS_IMPORT = "true" Then
                    OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Switched = True
                Else
                    OPTIONS_EDITOR_CAMERA_MAPDRAW_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Enable Editor User Labels")
            End Try
            Try
                ' Stored filter ids map to display names. For example, "optview_allies" shows
                ' as "Fog Of War".
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER_IMPORT = "optview_all" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "All Units"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER_IMPORT = "optview_allies" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "Fog Of War"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER_IMPORT = "optview_onlyallies" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "Allies Only"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER_IMPORT = "optview_myaircraft" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "My Aircraft"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_FILTER_IMPORT = "optview_onlymap" Then
                    OPTIONS_EDITOR_CAMERA_THEATERFILTER_COMBOBOX.SelectedItem = "Map Only"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Filter")
            End Try
            Try
                ' Icon themes are stored as lower-case words and shown in capitals. A theme other
                ' than these two leaves the list unchanged.
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_ICONS_IMPORT = "nato" Then
                    OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.SelectedItem = "NATO"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_ICONS_IMPORT = "russian" Then
                    OPTIONS_EDITOR_CAMERA_THEATERICONS_COMBOBOX.SelectedItem = "RUSSIAN"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Icons Theme")
            End Try
            Try
                ' The plain "Lat Long" value shows as "Lat Long Standard". The other
                ' coordinate formats keep a similar name.
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD_IMPORT = "Lat Long" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "Lat Long Standard"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD_IMPORT = "Lat Long Decimal" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "Lat Long Decimal"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD_IMPORT = "Precise Lat Long" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "Lat Long Precise"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD_IMPORT = "MGRS" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "MGRS Grid"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_COORD_IMPORT = "Metric" Then
                    OPTIONS_EDITOR_CAMERA_THEATERCOORDS_COMBOBOX.SelectedItem = "Metric"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Coordinates Format")
            End Try
            Try
                ' Measurement units follow the same lower-case-to-capitals mapping as the icon
                ' theme.
                If GAME_OPTIONS_EDITOR_CAMERA_THEATER_MEAS_IMPORT = "metric" Then
                    OPTIONS_EDITOR_CAMERA_THEATERMEAS_COMBOBOX.SelectedItem = "METRIC"
                ElseIf GAME_OPTIONS_EDITOR_CAMERA_THEATER_MEAS_IMPORT = "imperial" Then
                    OPTIONS_EDITOR_CAMERA_THEATERMEAS_COMBOBOX.SelectedItem = "IMPERIAL"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load F10 / Theater Measurement Units")
            End Try

#End Region

#Region "AUDIO LUA IMPORT"

            Try
                ' Volumes go onto their bars unscaled, so the stored number is the bar position
                ' itself. A stored 80 puts the master bar at 80, and a value beyond the bar's
                ' range ends in the Catch.
                OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_MASTERVOL_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Master Volume")
            End Try
            Try
                ' Mute is a separate switch from the master volume. A muted preset still sets the
                ' master bar to its stored level.
                If GAME_OPTIONS_EDITOR_AUDIO_MASTERMUTE_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_MASTERMUTE_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_MUTE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Mute Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_MUSICVOL_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Music Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_GUIVOL_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " GUI Volume")
            End Try
            Try
                ' World, cockpit and headphone volumes are each applied in their own Try. One that
                ' is out of range does not stop the others.
                OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_WORLDVOL_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " World Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_COCKPITVOL_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Cockpit Volume")
            End Try
            Try
                OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_HEADSETVOL_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Headphones Volume")
            End Try
            Try
                ' The switch sound level is unscaled, in the same way as the volume bars above it.
                OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value = GAME_OPTIONS_EDITOR_AUDIO_SWITCHAMP_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Switches Volume")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_BREATHFX_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_BREATHFX_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_BREATH_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Breath FX")
            End Try
            Try
                ' The ENGINEAMP field drives the BURNERS switch. The field and control names
                ' differ, so both must be renamed together if either changes.
                If GAME_OPTIONS_EDITOR_AUDIO_ENGINEAMP_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_ENGINEAMP_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_BURNERS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Engine Burners Sounds")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_HELMETFX_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_HELMETFX_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_HELMETINT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Internal Helmet FX")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_EXTHELMETFX_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_EXTHELMETFX_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_HELMETEXT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " External Helmet FX")
            End Try
            Try
                ' Radio traffic, subtitles and voice chat each read their own "true"/"false"
                ' field. None of them depends on the master mute state.
                If GAME_OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_RADIOTRAFFIC_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_SPEECH_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Radio Traffic")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_RADIOSUBTITLES_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_SUBTITLES_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Radio Subtitles")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_AUDIO_RADIOCOMMS_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_RADIOCOMMS_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_VOICECHAT_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Voice Chat")
            End Try
            Try
                ' The TURN server permission is a two-way switch. A missing key keeps the previous
                ' setting.
                If GAME_OPTIONS_EDITOR_AUDIO_TURNSERVER_IMPORT = "true" Then
                    OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_TURNSERVER_IMPORT = "false" Then
                    OPTIONS_EDITOR_AUDIO_TURN_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Allow Turn Server")
            End Try
            Try
                ' The microphone mode uses 0 for ACTIVATED, 1 for MUTED and 2 for PUSH TO TALK.
                ' Any other number leaves the list unchanged and logs nothing.
                If GAME_OPTIONS_EDITOR_AUDIO_MICMODE_IMPORT = 0 Then
                    OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItem = "ACTIVATED"
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_MICMODE_IMPORT = 1 Then
                    OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItem = "MUTED"
                ElseIf GAME_OPTIONS_EDITOR_AUDIO_MICMODE_IMPORT = 2 Then
                    OPTIONS_EDITOR_AUDIO_PTTMODE_COMBOBOX.SelectedItem = "PUSH TO TALK"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Microphone Push To Talk Mode")
            End Try

#End Region

#Region "DIFFICULTY LUA IMPORT"

            Try
                ' The global override is applied like any other switch. This method does not
                ' enable or disable the other difficulty switches based on it.
                If GAME_OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_GLOBALOVERRIDE_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Global Override")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_FAILURES_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_FAILURES_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_FAILURES_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Random Failures")
            End Try
            Try
                ' Immortal, respawn and the flight model switches are independent two-way
                ' switches. Their order here has no dependency between them.
                If GAME_OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_IMMORTAL_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Immortal")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_RESPAWNS_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_RESPAWNS_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_RESPAWN_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Allow Respawn")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_GAMEFM_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_GAMEFM_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_GAMEFM_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Game Flight Model")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_AUTOTRIM_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Auto Trimming")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_WAKETURB_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_WAKETURB_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_WAKETURB_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Aerodynamic Wake Turbulence")
            End Try
            Try
                ' G-force effects are stored as lower-case words and shown in capitals. A stored
                ' word outside the three leaves the list unchanged.
                If GAME_OPTIONS_EDITOR_DIFFICULTY_GFORCEFX_IMPORT = "none" Then
                    OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "NONE"
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_GFORCEFX_IMPORT = "reduced" Then
                    OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REDUCED"
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_GFORCEFX_IMPORT = "realistic" Then
                    OPTIONS_EDITOR_DIFFICULTY_GEFFECT_COMBOBOX.SelectedItem = "REALISTIC"
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " G-Force Effect")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITW_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITW_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_UNLWEAP_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Infinite Weapons")
            End Try
            Try
                ' Infinite weapons and infinite fuel read separate fields, so a preset can enable
                ' one without the other.
                If GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITF_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_UNLIMITF_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_UNLFUEL_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Infinite Fuel")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_SATNAV_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_SATNAV_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_SATNAV_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Satellite Navigation")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_EASYRADIO_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_EASYRADIO_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_EASYCOMMS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Easy Comms")
            End Try
            Try
                ' Radio cues and allied reports close the difficulty section. Both use the two-way
                ' match.
                If GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_RADIOCUES_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Radio Cues")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCALLS_IMPORT = "true" Then
                    OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_DIFFICULTY_RADIOCALLS_IMPORT = "false" Then
                    OPTIONS_EDITOR_DIFFICULTY_ALLIEDREPORTS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Ally Reports")
            End Try

#End Region

#Region "MISCELLANEOUS LUA IMPORT"

            Try
                ' The miscellaneous switches all keep the two-way rule. A key missing from the
                ' preset leaves the matching control as it was.
                If GAME_OPTIONS_EDITOR_PLUGINS_AUTOLOGIN_IMPORT = "true" Then
                    OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_AUTOLOGIN_IMPORT = "false" Then
                    OPTIONS_EDITOR_MISC_AUTOLOGIN_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Automatic Login")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_USERSTATS_IMPORT = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_USERSTATS_IMPORT = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_COLLECTDATA_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Collect User Data")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_SYNCINPUT_IMPORT = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_SYNCINPUT_IMPORT = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_CONTROLS_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Sync Control Inputs")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_FORCEFDBK_IMPORT = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_FORCEFDBK_IMPORT = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_FFB_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Force Feedback")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVE_IMPORT = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVE_IMPORT = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_MISC_AUTOBACK_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Allow Auto Save")
            End Try
            Try
                ' The autosave interval is unscaled. The bar position equals the stored interval,
                ' and a value outside the bar's range raises into the Catch.
                OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value = GAME_OPTIONS_EDITOR_PLUGINS_AUTOSAVEINT_IMPORT
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Auto Save Interval")
            End Try
            Try
                If GAME_OPTIONS_EDITOR_PLUGINS_SERVSCRSH_IMPORT = "true" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_SERVSCRSH_IMPORT = "false" Then
                    OPTIONS_EDITOR_MISC_OPTIONS_ALLOWSERVSCREEN_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " Send Screenshots on Server Kick")
            End Try
            Try
                ' The launcher switch is the last control filled. After it the method ends with no
                ' summary log line, so only failed or unsupported settings leave a trace in the
                ' log.
                If GAME_OPTIONS_EDITOR_PLUGINS_LAUNCHER_IMPORT = "true" Then
                    OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Switched = True
                ElseIf GAME_OPTIONS_EDITOR_PLUGINS_LAUNCHER_IMPORT = "false" Then
                    OPTIONS_EDITOR_MISC_DCSLAUNCHER_SWITCH.Switched = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to " & ACTION & " DCS Launcher")
            End Try

#End Region


        End If

#End Region

    End Sub

End Class
