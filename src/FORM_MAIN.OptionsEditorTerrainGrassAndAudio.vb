' Scroll handlers for the options editor's terrain, audio and mission-editor autosave sliders keep
' a value label beside each slider in step with it. Every handler builds the label text from the
' slider's Value plus a unit, swaps in a suffixed text at particular values, and then resets Value
' to a fixed default when it lies outside the slider's Minimum..Maximum range. The forest, grass
' and smoke handlers also fill seven shared TERRAN_* load fields from the slider and then call
' CALCULATE_RENDERING, but only while TAB_CONTROL_MAIN_PRESET_EDITOR_GUI is visible. That call is
' the one step here that feeds other code.
Imports System.IO
Imports System.Net.NetworkInformation
Imports DCS_Updater_GUI_Utility.RTB_EXTENSION
Imports Microsoft.VisualBasic.ApplicationServices
Imports Newtonsoft.Json
Imports File = System.IO.File

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Forest visibility slider: the label shows the raw value as a percentage, so Value 60 reads
    ''' "60 %".
    ''' </summary>
    Private Sub OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Scroll
        OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value & " %"

        ' The suffixed texts replace the plain one only at exactly 30 and 100. These are literals
        ' rather than reads of Minimum and Maximum, so a designer change to the slider's range
        ' does not move where the suffixes appear.
        If OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 30 Then
            OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.Text =
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_TERRAIN_FORREST_DISTANCE_VALUE.Text =
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value & " % (MAXIMUM)"
        End If

        ' Resets Value to 100 when it falls outside Minimum..Maximum. Or evaluates both
        ' comparisons, which makes no difference here because neither has side effects.
        If OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value >
        OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value <
        OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value = 100
        End If


        ' Load figures are recomputed only while the preset editor tab control is visible.
        ' Scrolling at any other time changes the label but leaves the TERRAN_FRND_* fields at
        ' their last values.
        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            TERRAN_FRND_CPU = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value
            TERRAN_FRND_RAM = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value
            ' Six fields take the slider value unchanged and the HDD figure takes half of it. At
            ' Value 60, CPU, RAM, GPU, GPU_MEM, SHADER and RENDER get 60, and HDD gets 30.
            TERRAN_FRND_HDD = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value / 2
            TERRAN_FRND_GPU = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value
            TERRAN_FRND_GPU_MEM = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value
            TERRAN_FRND_SHADER = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value
            TERRAN_FRND_RENDER = OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR.Value
            ' CALCULATE_RENDERING runs only after all seven fields are assigned, so it sees a
            ' complete set for this slider.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Grass slider: distance in metres, with the MINIMUM suffix at 0 and MAXIMUM at 1500;
    ''' out-of-range values reset to 1500.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Scroll
        OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value & " m"

        If OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value &
                                                        " m (MINIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 1500 Then
            OPTIONS_EDITOR_TERRAIN_CLUTTER_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value &
                                                        " m (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value >
        OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value <
        OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value = 1500
        End If

        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' Each field is the slider value divided by a fixed factor with VB's "/" operator,
            ' which yields a Double. At 1500, CPU, RAM and HDD get 75, GPU and RENDER get 100, and
            ' GPU_MEM and SHADER get about 88.2.
            TERRAN_CLDN_CPU = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value / 20
            TERRAN_CLDN_RAM = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value / 20
            TERRAN_CLDN_HDD = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value / 20
            TERRAN_CLDN_GPU = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value / 15
            TERRAN_CLDN_GPU_MEM = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value / 17
            TERRAN_CLDN_SHADER = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value / 17
            TERRAN_CLDN_RENDER = OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR.Value / 15
            ' As with the forest slider, the calculation is refreshed only after all seven
            ' TERRAN_CLDN_* fields are set.
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Smoke slider: each step shows as ten percent, so Value 7 reads "70 %". Multiplication binds
    ''' tighter than "&amp;", so the product is formed before concatenation.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Scroll
        OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 10 & " %"

        If OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.Text =
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 10 & " % (MINIMUM)"
        End If

        ' The MAXIMUM suffix appears at Value 10, a label of "100 %". 10 is also the reset value
        ' for out-of-range positions.
        If OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 10 Then
            OPTIONS_EDITOR_TERRAIN_CHIMNEY_VALUE.Text =
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 10 & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value > OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value < OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value = 10
        End If


        If TAB_CONTROL_MAIN_PRESET_EDITOR_GUI.Visible = True Then
            ' Fields scale the slider value by 5, 8 or 10. At Value 10, CPU, RAM and HDD get 50,
            ' GPU_MEM and SHADER get 80, and GPU and RENDER get 100.
            TERRAN_CSDN_CPU = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 5
            TERRAN_CSDN_RAM = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 5
            TERRAN_CSDN_HDD = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 5
            TERRAN_CSDN_GPU = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 10
            TERRAN_CSDN_GPU_MEM = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 8
            TERRAN_CSDN_SHADER = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 8
            TERRAN_CSDN_RENDER = OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR.Value * 10
            CALCULATE_RENDERING()
        End If
    End Sub

    ''' <summary>
    ''' Birds slider: the label shows Value times ten as a percentage. It changes no TERRAN_* fields
    ''' and does not call CALCULATE_RENDERING.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Scroll
        OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Text = OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value * 10 & " %"

        If OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Text =
            OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value & " % (MINIMUM)"
        End If

        ' Value 10 shows "100 % (EST. DAILY AVG.)", and 10 is also where out-of-range positions
        ' reset to.
        If OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 10 Then
            OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Text =
            OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value * 10 & " % (EST. DAILY AVG.)"
        End If

        ' At Value 100 the label reads "1000 % (MAXIMUM)".
        If OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_TERRAIN_BIRD_VALUE.Text =
            OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value * 10 & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value > OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value < OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_TERRAIN_USER_BIRDS_TRACKBAR.Value = 10
        End If
    End Sub

    ''' <summary>
    ''' Master volume: the label is the raw percentage, with MINIMUM at 0 and MAXIMUM at 100, and
    ''' Value resets to 100 when outside the range. The music, UI, world, internal, headphones and
    ''' switches handlers below follow this same shape and only update their own label.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Scroll
        OPTIONS_EDITOR_AUDIO_MASTER_VALUE.Text = OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value & " %"

        If OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_AUDIO_MASTER_VALUE.Text = OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_AUDIO_MASTER_VALUE.Text = OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value > OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value < OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_AUDIO_MASTER_TRACKBAR.Value = 100
        End If
    End Sub

    ''' <summary>
    ''' Music volume: same label and reset rules as the master slider, writing
    ''' OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Scroll
        OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.Text = OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value & " %"

        If OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.Text = OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_AUDIO_MUSIC_VALUE.Text = OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value > OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value < OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_AUDIO_MUSIC_TRACKBAR.Value = 100
        End If
    End Sub

    ''' <summary>
    ''' UI element volume writes OPTIONS_EDITOR_AUDIO_UI_VALUE, with the same 0/100 suffixes and
    ''' reset to 100.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Scroll
        OPTIONS_EDITOR_AUDIO_UI_VALUE.Text = OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value & " %"

        If OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_AUDIO_UI_VALUE.Text = OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_AUDIO_UI_VALUE.Text = OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value > OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value < OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_AUDIO_UIELEMENTS_TRACKBAR.Value = 100
        End If
    End Sub

    ''' <summary>
    ''' The world slider writes its label to OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE, whose name differs
    ''' from the slider's.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Scroll
        OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.Text = OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value & " %"

        If OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.Text = OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_AUDIO_EXTERNAL_VALUE.Text = OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value > OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value < OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_AUDIO_WORLD_TRACKBAR.Value = 100
        End If
    End Sub

    ''' <summary>
    ''' Internal volume: same pattern, default 100.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Scroll
        OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.Text = OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value & " %"

        If OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.Text = OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_AUDIO_INTERNAL_VALUE.Text = OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value > OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value < OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_AUDIO_INTERNAL_TRACKBAR.Value = 100
        End If
    End Sub

    ''' <summary>
    ''' Headphones volume: same pattern. The suffix strings are split across lines but produce the
    ''' same text as the other audio handlers.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Scroll
        OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.Text = OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value & " %"

        If OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.Text = OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value &
                                                         " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_AUDIO_HEADPHONES_VALUE.Text = OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value &
                                                         " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value > OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value < OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_AUDIO_HEADPHONES_TRACKBAR.Value = 100
        End If
    End Sub

    ''' <summary>
    ''' Switch sounds volume: same pattern, default 100.
    ''' </summary>
    Private Sub OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Scroll
        OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.Text = OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value & " %"

        If OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value = 0 Then
            OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.Text = OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value & " % (MINIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value = 100 Then
            OPTIONS_EDITOR_AUDIO_SWITCHES_VALUE.Text = OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value & " % (MAXIMUM)"
        End If

        If OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value > OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value < OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_AUDIO_SWITCHES_TRACKBAR.Value = 100
        End If
    End Sub

    ''' <summary>
    ''' Autosave interval in minutes. The label uses the singular "Minute" only at Value 1, so 1
    ''' reads "1 Minute" and 10 reads "10 Minutes".
    ''' </summary>
    Private Sub OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR_Scroll(ByVal sender As Object) Handles OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Scroll
        OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.Text = OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value & " Minutes"

        If OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value = 1 Then
            OPTIONS_EDITOR_MISC_MSNEDITORAUTOSAVEINT_VALUE.Text = OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value &
                                                                  " Minute"
        End If

        ' Out-of-range positions reset to 5 rather than to either end of the range. This slider
        ' uses no MINIMUM or MAXIMUM suffix.
        If OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value >
        OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Maximum Or
        OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value <
        OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Minimum Then
            OPTIONS_EDITOR_MISC_AUTOBACK_INTERVAL_TRACKBAR.Value = 5
        End If
    End Sub

    ''' <summary>
    ''' Runs FOLDER_SCAN_AND_VERIFY_UPDATE_BUILDS each time it is called, whatever Boolean is
    ''' passed.
    ''' </summary>
    Private Sub UPDATE_BUILDS_Enable(ByVal enable As Boolean)
        FOLDER_SCAN_AND_VERIFY_UPDATE_BUILDS()
    End Sub
End Class
