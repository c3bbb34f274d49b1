' Swaps the live Options.lua out of the save folder when a preset is turned off, and lists monitor
' setup files for the renderer options. It also fills the home preset and logbook panels with "No
' Data" text and reruns their scans when a panel is clicked. PRESET_OFF reads which preset menu
' item is checked and moves files between Config and Config\Presets before stopping
' MASTER_SIM_TIMER. SearchFile and DelExtension are small string and file helpers, and
' MONITOR_SETUP_SCAN uses DelExtension to turn file names into combo box entries.
Imports System.IO

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Each checked preset item gets its own block, and the blocks run in order from the default
    ''' item down to VR. For a numbered or VR preset, the swap happens only if a Default Options.lua
    ''' is waiting under Config\Presets\Default. The live Config\Options.lua is moved into that
    ''' preset's folder, and the default copy is moved back into Config. The timer is stopped
    ''' whether or not the swap ran.
    ''' </summary>
    Private Sub PRESET_OFF()
        ' With the default item checked, nothing is moved; the sim timer is only stopped.
        If PRESETS_MENU_PRESET_DEF.Checked Then
            MASTER_SIM_TIMER.Stop()
        End If
        If PRESETS_MENU_PRESET_01.Checked Then
            ' When Default\Options.lua is missing, the log line and both moves are skipped, and
            ' only the timer is stopped.
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #1" & " ( Name: " & PRESETS_MENU_PRESET_01.Text & ")")
                ' MoveFile without an overwrite flag throws if the destination already exists, so
                ' Preset01\Options.lua must be absent. Config\Options.lua must also exist, or this
                ' call throws before the default file is restored.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua")
                ' This second move must follow the first: it fills the Config\Options.lua path
                ' that the line above has just freed.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            MASTER_SIM_TIMER.Stop()
        End If
        ' If more than one item were checked, the first swap would already have moved the Default
        ' file away. A later block would then find no file and only stop the timer.
        If PRESETS_MENU_PRESET_02.Checked Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #2" & " ( Name: " & PRESETS_MENU_PRESET_02.Text & ")")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            MASTER_SIM_TIMER.Stop()
        End If

        If PRESETS_MENU_PRESET_03.Checked Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #3" & " ( Name: " & PRESETS_MENU_PRESET_03.Text & ")")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            MASTER_SIM_TIMER.Stop()
        End If
        If PRESETS_MENU_PRESET_04.Checked Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #4" & " ( Name: " & PRESETS_MENU_PRESET_04.Text & ")")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            MASTER_SIM_TIMER.Stop()
        End If
        If PRESETS_MENU_PRESET_05.Checked Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #5" & " ( Name: " & PRESETS_MENU_PRESET_05.Text & ")")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset05\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            MASTER_SIM_TIMER.Stop()
        End If
        ' The VR preset follows the same two-step swap as the numbered ones, using the PresetVR
        ' folder.
        If PRESETS_MENU_PRESET_VR.Checked Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset VR" & " ( Name: " & PRESETS_MENU_PRESET_VR.Text & ")")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            MASTER_SIM_TIMER.Stop()
        End If

    End Sub
    ''' <summary>
    ''' Returns the first whole line of the file that contains strSearchTerm, or an empty string if
    ''' no line matches. For example, lines "a=1" and "width=1920" searched for "width" give
    ''' "width=1920". The match is case-sensitive, and an empty term matches the first line.
    ''' </summary>
    Public Shared Function SearchFile(ByVal strFilePath As String, ByVal strSearchTerm As String) As String
        Dim objFileToSearch As System.IO.StreamReader = Nothing
        Try
            ' Any failure, such as a missing file or a Nothing search term, lands in the Catch.
            ' The caller then gets the same empty string as for "not found", so the two cases
            ' can't be told apart.
            objFileToSearch = New System.IO.StreamReader(strFilePath)
            Dim strbuffer As String = String.Empty
            Dim strLineFound As String = String.Empty

            While objFileToSearch.EndOfStream = False
                strbuffer = objFileToSearch.ReadLine()

                If strbuffer.IndexOf(strSearchTerm) > -1 Then
                    strLineFound = strbuffer
                    ' Stops at the first match, so later lines holding the same term are never
                    ' read.
                    Exit While
                End If
            End While
            objFileToSearch.Close()

            Return strLineFound
        Catch ex As Exception
            ' The reader may still be Nothing here if the constructor itself threw, hence the
            ' check before closing.
            If objFileToSearch IsNot Nothing Then objFileToSearch.Close()
            Return String.Empty
        End Try

    End Function
    ''' <summary>
    ''' Cuts the name at its last dot. "options.lua" becomes "options", "a.b.lua" becomes "a.b", a
    ''' name with no dot comes back unchanged, and ".lua" becomes an empty string.
    ''' </summary>
    Function DelExtension(ByVal FileName As String) As String
        Dim I As Integer
        I = FileName.LastIndexOf(".")

        If I < 0 Then
            Return FileName
        Else
            Return FileName.Substring(0, I)
        End If

    End Function
    ''' <summary>
    ''' Build-folder monitor setups are added first, then those from the save folder. Both come
    ''' lowercased and without their extension, in the order GetFiles returns them.
    ''' </summary>
    Private Sub MONITOR_SETUP_SCAN()
        ' The list is cleared on every scan, whether or not the build folder exists.
        OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Items.Clear()
        If My.Computer.FileSystem.DirectoryExists(SELECTED_BUILDPATH & "\Config\MonitorSetup\") Then
            Dim MonitorINFO As New DirectoryInfo(SELECTED_BUILDPATH & "\Config\MonitorSetup\")
            For Each fil As FileInfo In MonitorINFO.GetFiles()
                ' The path is lowercased before the extension is stripped, so ".LUA" and ".lua"
                ' files both lose their extension the same way.
                OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Items.Add(DelExtension(fil.ToString.ToLower))
            Next
        End If
        If My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH & "\Config\MonitorSetup\") Then
            Dim ProfileMonitorINFO As New DirectoryInfo(SELECTED_SAVEGPATH & "\Config\MonitorSetup\")
            ' No duplicate check is made. A file name present in both the build and the save
            ' folder shows twice in the combo box.
            For Each fil As FileInfo In ProfileMonitorINFO.GetFiles()
                OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX.Items.Add(DelExtension(fil.ToString.ToLower))

            Next
        End If

    End Sub

    ''' <summary>
    ''' Clicking the rescan menu item or any of the five home preset panels reruns
    ''' PRESET_EDITOR_SCAN, so the panels double as refresh buttons.
    ''' </summary>
    Private Sub SCAN_PRESET_Click(sender As Object, e As EventArgs) Handles PRESETS_MENU_RESCAN.Click, HOME_PRESET_SCENERY_DATA.Click, HOME_PRESET_RENDERING_DATA.Click, HOME_PRESET_SHADER_DATA.Click, HOME_PRESET_VIRTUALREALITY_DATA.Click, HOME_PRESET_LIGHTING_DATA.Click
        PRESET_EDITOR_SCAN()
    End Sub
    ''' <summary>
    ''' Logs that the scan was skipped, then writes "No Data" into every field of the five home
    ''' preset panels. Each local holds the placeholder so the panel texts below keep the same
    ''' labels and layout as a filled-in panel.
    ''' </summary>
    Private Sub NoPresetData()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "No Preset Data for Home, Skipping Scan")
        Dim MMAGHEIGHT As String = "No Data"
        Dim MMAGWIDTH As String = "No Data"
        Dim MR As String = "No Data"
        Dim MAAR As String = "No Data"
        Dim MAAM As String = "No Data"
        Dim MAAP As String = "No Data"
        Dim MTR As String = "No Data"
        Dim MAO As String = "No Data"
        Dim MSSLR As String = "No Data"
        Dim MATF As String = "No Data"
        Dim MTX As String = "No Data"
        Dim MVSYC As String = "No Data"
        Dim MFS As String = "No Data"
        Dim MDOF As String = "No Data"
        Dim MMB As String = "No Data"
        Dim MHB As String = "No Data"
        Dim MLENS As String = "No Data"
        Dim MDROP As String = "No Data"
        Dim MSHDW As String = "No Data"
        Dim MSSHDW As String = "No Data"
        Dim MTRSHDW As String = "No Data"
        Dim MGI As String = "No Data"
        Dim SCSCNR As String = "No Data"
        Dim SCVLR As String = "No Data"
        Dim SCPRL As String = "No Data"
        Dim SCTERX As String = "No Data"
        Dim SCCVTR As String = "No Data"
        Dim SCATMCL As String = "No Data"
        Dim SCWTR As String = "No Data"
        Dim MREFL As String = "No Data"
        Dim MMIR As String = "No Data"
        Dim VRSPPX As String = "No Data"
        Dim VRSMSK As String = "No Data"
        Dim VRMSKSIZ As String = "No Data"
        Dim VRCIPD As String = "No Data"
        Dim VRIPDDST As String = "No Data"
        Dim VRDCSRM As String = "No Data"
        Dim VRBLM As String = "No Data"
        Dim VRCRP As String = "No Data"
        Dim VRMM As String = "No Data"
        ' Resolution is shown width first ("No Data x No Data"), even though the height local is
        ' declared first.
        HOME_PRESET_RENDERING_DATA.Text = "Profile Rendering Settings" + Environment.NewLine + "     Monitor Profile: " + MTR + Environment.NewLine + "     Primary Resolution: " + MMAGWIDTH + " x " + MMAGHEIGHT + Environment.NewLine _
            + "     Aspect Ratio: " + MAAR + Environment.NewLine + "     Avionics Resolution: " + MR + Environment.NewLine + "     Full Screen Mode: " + MFS + Environment.NewLine + "     Vertical Sync: " + MVSYC + Environment.NewLine + "     Anti-Aliasing Mode: " + MAAM + Environment.NewLine _
            + "     Upscaling AA Mode: " + MAAP + Environment.NewLine + "     Anisotrophic Filtering Mode: " + MATF + Environment.NewLine + "     Texture Quality: " + MTX + Environment.NewLine + "     Render Mirrors: " + MMIR + Environment.NewLine _
            + "     Render Reflections: " + MREFL

        HOME_PRESET_SCENERY_DATA.Text = "Profile Scenery Settings" + Environment.NewLine + "     Scenery Rendering Quality: " + SCSCNR + Environment.NewLine + "     Preload Radius: " + SCPRL + Environment.NewLine + "     Visible Range: " + SCVLR _
        + Environment.NewLine + "     Terrain Textures Setting: " + SCTERX + Environment.NewLine + "     Water Rendering Quality: " + SCWTR + Environment.NewLine + "     Atmosphere / Clouds Quality: " + SCATMCL + Environment.NewLine + "     Civilian Traffic Density: " + SCCVTR

        ' This text ends with a trailing Environment.NewLine, which the other panel texts do not.
        HOME_PRESET_SHADER_DATA.Text = "Profile Shader Settings" + Environment.NewLine + "     Screen Space Ambient Occlusion: " + MAO + Environment.NewLine + "     Screen Space Local Reflections: " + MSSLR + Environment.NewLine _
            + "     Depth of Field Effect: " + MDOF + Environment.NewLine + "     Motion Blur Effect: " + MMB + Environment.NewLine + "     Heatblur Effect: " + MHB + Environment.NewLine + "     Lens Effects: " + MLENS + Environment.NewLine _
            + "     Raindrops On Canopy Effect: " + MDROP + Environment.NewLine
        HOME_PRESET_LIGHTING_DATA.Text = "Profile Lighting and Shadow Settings" + Environment.NewLine + "     Object Shadows Quality: " + MSHDW + Environment.NewLine + "     Secondary Shadows: " + MSSHDW + Environment.NewLine _
        + "     Terrain Object Shadows: " + MTRSHDW + Environment.NewLine + "     Cockpit Global Illumination: " + MGI

        ' The MSAA mask size and the IPD distance share a line with their parent setting,
        ' separated by ", ".
        HOME_PRESET_VIRTUALREALITY_DATA.Text = "Profile VR Settings" + Environment.NewLine + "     Pixel Density: " + VRSPPX + Environment.NewLine + "     VR Bloom: " + VRBLM + Environment.NewLine + "     MSAA Mask: " + VRSMSK + _
            ", Size: " + VRMSKSIZ + Environment.NewLine + "     Custom IPD: " + VRCIPD + ", Distance: " + VRIPDDST + Environment.NewLine + "     VR Mirror Mode: " + VRMM + Environment.NewLine + "     VR Crop: " + VRCRP _
            + Environment.NewLine + "     Use DCS Res. for Mirror: " + VRDCSRM
    End Sub

    ''' <summary>
    ''' Clicking any of the three logbook panels reruns LOGBOOK_SCAN, so they act as refresh buttons
    ''' like the preset panels.
    ''' </summary>
    Private Sub LOGBOOK_DATA_REFRESH_Click(sender As Object, e As EventArgs) Handles HOME_LOGBOOK_PILOT_DATA.Click, HOME_LOGBOOK_FLIGHT_DATA.Click, HOME_LOGBOOK_MISSION_DATA.Click
        LOGBOOK_SCAN()


    End Sub

    ''' <summary>
    ''' Writes fixed "No Data" text into the pilot, flight and mission logbook panels. Unlike
    ''' NoPresetData, it uses no locals and writes no log line.
    ''' </summary>
    Private Sub LOGBOOK_NODATA()
        HOME_LOGBOOK_PILOT_DATA.Text = "Logbook Pilot Information" + Environment.NewLine + "    Pilot Nation: No Data" + Environment.NewLine + "    Pilot Name: No Data" + Environment.NewLine + "    Pilot Callsign: No Data" + Environment.NewLine + "    Pilot Rank: No Data" + Environment.NewLine + "    Pilot Sqn.: No Data" + Environment.NewLine + "    Pilot Commission Date: No Data"
        ' Landings and ejections share one line, split by " / ".
        HOME_LOGBOOK_FLIGHT_DATA.Text = "Logbook Flight Statistics" + Environment.NewLine + "    Total Flight Time (Hrs): No Data" + Environment.NewLine + "    Total Daytime (Hrs): No Data" + Environment.NewLine + "    Total Nighttime (Hrs): No Data" + Environment.NewLine + "    Total Missions Flown: No Data" + Environment.NewLine + "    Total Campaigns Flown: No Data" + Environment.NewLine + "    Successful Aerial Refuels: No Data" + Environment.NewLine + "    Landings: No Data / Ejections: No Data"
        ' Deaths and the kill-to-death ratio share one line, as do air-to-air and air-to-ground
        ' friendly fire.
        HOME_LOGBOOK_MISSION_DATA.Text = "Logbook Mission Statistics" + Environment.NewLine + "    Air To Air Kills: No Data" + Environment.NewLine + "    Air To Ground Kills: No Data" + Environment.NewLine + "    Deaths: No Data / Kill : Death Ratio: No Data" + Environment.NewLine + "    Friendly Fire AA: No Data / AG: No Data"
    End Sub

End Class
