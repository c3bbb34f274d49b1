' Handles three jobs on the main form: it puts the default Options.lua back when a preset session
' ends, it lists monitor setup files, and it shows the pilot logbook or placeholder text in
' labels. PRESET_OFF swaps files under the saved-games Config folder and stops Timer_SIM.
' MONITOR_SETUP_SCAN fills a combo box from two MonitorSetup folders. LOGBOOK_SCAN resets the
' form's LOGBOOK_ fields, turns logbook.lua's indentation into quoted stage markers, appends the
' result to logbook_temp.lua and then calls LOGBOOK_SCAN_DETAILS. A failure anywhere on that path
' logs a warning to TextBox_LOG_NEWUI and falls back to the "No Data" label layout that
' LOGBOOK_NODATA also writes.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Management
Imports MetroSet_UI.Controls

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Checks the preset menu items in the order default, 01, 02, 03, 04, VR, and each block runs
    ''' on its own, so more than one can run. The first block that moves the default file back into
    ''' Config leaves no Default\Options.lua for the blocks after it, so they only stop the timer.
    ''' No Try wraps the moves, so a failing MoveFile passes its exception to the caller.
    ''' </summary>
    Private Sub PRESET_OFF()
        ' The default item has no file of its own to swap, so ending it only stops the timer.
        If PRESET_DF_MenuItem.Checked = True Then
            Timer_SIM.Stop()
        End If

        If PRESET_01_MenuItem.Checked = True Then
            ' The swap happens only when a stashed default copy exists. Without one, the active
            ' Options.lua stays in Config and the block just stops the timer.
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #1" & " ( Name: " & PRESET_01_MenuItem.Text & ")")
                ' The active file must leave Config before the default comes back, so that
                ' Config\Options.lua is free for the next move. MoveFile without overwrite throws
                ' if its target already exists, and that includes an Options.lua already in the
                ' preset folder.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset01\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            ' Timer_SIM stops for a checked preset whether or not any file was moved.
            Timer_SIM.Stop()
        End If

        If PRESET_02_MenuItem.Checked = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #2" & " ( Name: " & PRESET_02_MenuItem.Text & ")")
                ' Same swap as Preset #1, with Preset02 as the folder that receives the active
                ' file.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset02\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            Timer_SIM.Stop()
        End If

        If PRESET_03_MenuItem.Checked = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #3" & " ( Name: " & PRESET_03_MenuItem.Text & ")")
                ' Same swap, with Preset03 as the destination folder.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset03\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            Timer_SIM.Stop()
        End If

        If PRESET_04_MenuItem.Checked = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset #4" & " ( Name: " & PRESET_04_MenuItem.Text & ")")
                ' Same swap, with Preset04 as the destination folder.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\Preset04\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            Timer_SIM.Stop()
        End If

        If PRESET_VR_MenuItem.Checked = True Then
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Preset to Preset VR" & " ( Name: " & PRESET_VR_MenuItem.Text & ")")
                ' Same swap, with PresetVR as the destination folder.
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Options.lua", SELECTED_SAVEGPATH & "\Config\Presets\PresetVR\Options.lua")
                My.Computer.FileSystem.MoveFile(SELECTED_SAVEGPATH & "\Config\Presets\Default\Options.lua", SELECTED_SAVEGPATH & "\Config\Options.lua")
            End If
            Timer_SIM.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Reads the file line by line and returns the first line that contains strSearchTerm, using a
    ''' case-sensitive IndexOf. It returns String.Empty when no line matches, when the file is
    ''' empty, or when anything throws, such as a missing file or a null term. For lines "a = 1" and
    ''' "b = 2", searching "b" returns "b = 2". An empty term matches the first line, because
    ''' IndexOf of an empty string is 0.
    ''' </summary>
    Public Shared Function SearchFile(ByVal strFilePath As String,
    ByVal strSearchTerm As String) As String

        ' Declared outside the Try so the Catch can close a reader that opened before the failure.
        Dim FileReader As System.IO.StreamReader = Nothing

        Try
            'Create a New StreamReader Object To Read Our File
            FileReader = New System.IO.StreamReader(strFilePath)

            'Define Some Variables
            Dim strReadLine As String = String.Empty
            ' Stays String.Empty unless a line matches, and that empty value is what callers get
            ' for "not found".
            Dim strTempData As String = String.Empty

            'Read Each Line Of Text From File Until The End Of The File Is Reached.
            Do Until FileReader.EndOfStream
                strReadLine = FileReader.ReadLine()

                'Check To See If The Current Line Of Text Contains Our Search Term
                If strReadLine.IndexOf(strSearchTerm) > -1 Then
                    'String Matched - Store Line Of Text And Exit Loop
                    strTempData = strReadLine
                    ' Leaves the loop at the first match, so later matching lines are never
                    ' returned.
                    Exit Do
                End If
            Loop

            'Close The StreamReader Object
            FileReader.Close()

            'Return The Results To The Calling Function
            Return strTempData

        Catch ex As Exception
            ' On the error path the normal Close below the loop never runs, so the reader is
            ' closed here instead.
            If FileReader IsNot Nothing Then FileReader.Close()
            Return String.Empty
        End Try

    End Function


    ''' <summary>
    ''' Cuts the name at its last dot. "Main.Monitor.lua" gives "Main.Monitor", and "Readme" with no
    ''' dot comes back unchanged. ".lua" gives an empty string, because its dot sits at index 0.
    ''' </summary>
    Public Function DelExtension(ByVal FileName As String) As String
        Dim Ans As Integer = FileName.LastIndexOf(".")
        If Ans < 0 Then Return FileName
        Return FileName.Substring(0, Ans)
    End Function

    ''' <summary>
    ''' Lists install-folder entries first and saved-games entries after them, each lowercased with
    ''' its extension removed. A missing folder is skipped. A name found in both folders is added
    ''' twice, because nothing removes duplicates.
    ''' </summary>
    Private Sub MONITOR_SETUP_SCAN()
        ' The list is cleared on every scan, whether or not the install folder exists.
        MetroSetComboBox_USER_MONITOR.Items.Clear()
        If My.Computer.FileSystem.DirectoryExists(SELECTED_BUILDPATH & "\Config\MonitorSetup\") Then

            Dim VR_BF_MS As New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Config\MonitorSetup\")

            For Each ms As System.IO.FileInfo In VR_BF_MS.GetFiles()
                DelExtension(ms.Name)

                ' Lowercasing happens before the extension is stripped, so names differing only in
                ' letter case end up as the same entry text.
                Dim vrbfms_Name As String = ms.ToString().ToLower()
                MetroSetComboBox_USER_MONITOR.Items.Add(DelExtension(vrbfms_Name))
            Next
        End If

        ' Saved-games entries are appended after the install entries, so they always follow them
        ' in the combo list.
        If My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH & "\Config\MonitorSetup\") Then
            Dim VR_SF_MS As New System.IO.DirectoryInfo(SELECTED_SAVEGPATH & "\Config\MonitorSetup\")

            For Each ms As System.IO.FileInfo In VR_SF_MS.GetFiles()
                DelExtension(ms.Name)

                Dim vrbfms_Name As String = ms.ToString().ToLower()
                MetroSetComboBox_USER_MONITOR.Items.Add(DelExtension(vrbfms_Name))
            Next
        End If
    End Sub
    Private Sub Button_SCAN_PRESET_Click(sender As Object, e As EventArgs) Handles Button_SCAN_PRESET.Click
        PRESET_EDITOR_SCAN()
    End Sub
    ''' <summary>
    ''' Logs a scan message and fills the five graphics labels with "No Data" in every slot. The
    ''' Pre_ values are locals, so no form field changes, and every call produces the same text.
    ''' </summary>
    Private Sub NoPresetData()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "No Preset Data for Home")
        Dim Pre_DS_YRES As String = "No Data"
        Dim Pre_DS_XRES As String = "No Data"
        Dim Pre_MFD_RES As String = "No Data"
        Dim Pre_DS_ASPC As String = "No Data"
        Dim Pre_MS_AA As String = "No Data"
        Dim Pre_MS_USCL As String = "No Data"
        Dim Pre_MS_SSAO As String = "No Data"
        Dim Pre_MS_SSLR As String = "No Data"
        Dim Pre_MS_ANIF As String = "No Data"
        Dim Pre_MS_VSYNC As String = "No Data"
        Dim Pre_DS_PROF As String = "No Data"
        Dim Pre_MS_FSCR As String = "No Data"
        Dim Pre_MS_TXQ As String = "No Data"
        Dim Pre_MS_SHSEC As String = "No Data"
        Dim Pre_MS_SHOBJ As String = "No Data"
        Dim Pre_MS_DOF As String = "No Data"
        Dim Pre_MS_MB As String = "No Data"
        Dim Pre_MS_HB As String = "No Data"
        Dim Pre_MS_LNSFX As String = "No Data"
        Dim Pre_MS_RDCP As String = "No Data"
        Dim Pre_MS_TO As String = "No Data"
        Dim Pre_LS_CGI As String = "No Data"
        Dim Pre_SC_VRANGE As String = "No Data"
        Dim Pre_SC_PRLOAD As String = "No Data"
        Dim Pre_SC_CTD As String = "No Data"
        Dim Pre_SC_WR As String = "No Data"
        Dim Pre_SC_AC As String = "No Data"
        Dim Pre_SC_TT As String = "No Data"
        Dim Pre_MS_REFL As String = "No Data"
        Dim Pre_MS_MIR As String = "No Data"
        Dim Pre_DS_VRP As String = "No Data"
        Dim Pre_DS_VRDPS As String = "No Data"
        Dim Pre_DS_VRBLM As String = "No Data"
        Dim Pre_DS_VRIPD As String = "No Data"
        Dim Pre_DS_VRIPDV As String = "No Data"
        Dim Pre_DS_VRMSAA As String = "No Data"
        Dim Pre_DS_VRMSAAV As String = "No Data"
        Dim Pre_DS_VRMIR As String = "No Data"
        Dim Pre_DS_VRCRP As String = "No Data"

        MetroSetLabel_GRAPHICS_01.Text = "Profile Rendering Settings" & Environment.NewLine &
            "     Monitor Profile: " & Pre_DS_PROF & Environment.NewLine &
            "     Primary Resolution: " & Pre_DS_XRES & " x " & Pre_DS_YRES & Environment.NewLine &
            "     Aspect Ratio: " & Pre_DS_ASPC & Environment.NewLine &
            "     Avionics Resolution: " & Pre_MFD_RES & Environment.NewLine &
            "     Full Screen Mode: " & Pre_MS_FSCR & Environment.NewLine &
            "     Vertical Sync: " & Pre_MS_VSYNC & Environment.NewLine &
            "     Anti-Aliasing Mode: " & Pre_MS_AA & Environment.NewLine &
            "     Upscaling AA Mode: " & Pre_MS_USCL & Environment.NewLine &
            "     Anisotrophic Filtering Mode: " & Pre_MS_ANIF & Environment.NewLine &
            "     Texture Quality: " & Pre_MS_TXQ & Environment.NewLine &
            "     Render Mirrors: " & Pre_MS_MIR & Environment.NewLine &
            "     Render Reflections: " & Pre_MS_REFL
        ' Unlike the other four labels, this label's text ends with a trailing line break.
        MetroSetLabel_GRAPHICS_02.Text = "Profile Shader Settings" & Environment.NewLine &
            "     Screen Space Ambient Occlusion: " & Pre_MS_SSAO & Environment.NewLine &
            "     Screen Space Local Reflections: " & Pre_MS_SSLR & Environment.NewLine &
            "     Depth of Field Effect: " & Pre_MS_DOF & Environment.NewLine &
            "     Motion Blur Effect: " & Pre_MS_MB & Environment.NewLine &
            "     Heat Blur Effect: " & Pre_MS_HB & Environment.NewLine &
            "     Lens Effects: " & Pre_MS_LNSFX & Environment.NewLine &
            "     Raindrops On Canopy Effect: " & Pre_MS_RDCP & Environment.NewLine
        MetroSetLabel_GRAPHICS_03.Text = "Profile Lighting and Shadow Settings" & Environment.NewLine &
            "     Object Shadows Quality: " & Pre_MS_SHOBJ & Environment.NewLine &
            "     Secondary Shadows: " & Pre_MS_SHSEC & Environment.NewLine &
            "     Terrain Object Shadows: " & Pre_MS_TO & Environment.NewLine &
            "     Cockpit Global Illumination: " & Pre_LS_CGI
        MetroSetLabel_GRAPHICS_04.Text = "Profile Scenery Settings" & Environment.NewLine &
            "     Terrain Textures Setting: " & Pre_SC_TT & Environment.NewLine &
            "     Visible Range: " & Pre_SC_VRANGE & Environment.NewLine &
            "     Preload Radius: " & Pre_SC_PRLOAD & Environment.NewLine &
            "     Civilian Traffic Density: " & Pre_SC_CTD & Environment.NewLine &
            "     Atmosphere / Clouds Quality: " & Pre_SC_AC & Environment.NewLine &
            "     Water Rendering Quality: " & Pre_SC_WR
        MetroSetLabel_GRAPHICS_05.Text = "Profile VR Settings" & Environment.NewLine &
            "     Pixel Density: " & Pre_DS_VRP & Environment.NewLine &
            "     VR Bloom: " & Pre_DS_VRBLM & Environment.NewLine &
            "     MSAA Mask: " & Pre_DS_VRMSAA & ", Size: " & Pre_DS_VRMSAAV & Environment.NewLine &
            "     Custom IPD: " & Pre_DS_VRIPD & ", Distance: " & Pre_DS_VRIPDV & Environment.NewLine &
            "     VR Mirror Mode: " & Pre_DS_VRMIR & Environment.NewLine &
            "     VR Crop: " & Pre_DS_VRCRP & Environment.NewLine &
            "     Use DCS Res. for Mirror: " & Pre_DS_VRDPS
    End Sub
    Private Sub Button_LOGBOOK_REFRESH_Click(sender As Object, e As EventArgs) Handles Button_LOGBOOK_REFRESH.Click
        LOGBOOK_SCAN()
    End Sub
    ''' <summary>
    ''' Writes the three logbook labels with "No Data" in every slot. It changes only label text and
    ''' leaves alone the LOGBOOK_ fields that LOGBOOK_SCAN resets.
    ''' </summary>
    Private Sub LOGBOOK_NODATA()
        MetroSetLabel_PILOT_LOGBOOK_01.Text = "Pilot Information" & Environment.NewLine &
            "    Pilot Nation: " & "No Data" & Environment.NewLine &
            "    Pilot Name: " & "No Data" & Environment.NewLine &
            "    Pilot Callsign: " & "No Data" & Environment.NewLine &
            "    Pilot Rank: " & "No Data" & Environment.NewLine &
            "    Pilot Sqn.: " & "No Data" & Environment.NewLine &
            "    Pilot Commission Date: " & "No Data"
        MetroSetLabel_PILOT_LOGBOOK_02.Text = "Flight Statistics" & Environment.NewLine &
            "    Total Flight Time (Hrs): " & "No Data" & Environment.NewLine &
            "    Total Daytime (Hrs): " & "No Data" & Environment.NewLine &
            "    Total Nighttime (Hrs): " & "No Data" & Environment.NewLine &
            "    Total Missions Flown: " & "No Data" & Environment.NewLine &
            "    Total Campaigns Flown: " & "No Data" & Environment.NewLine &
            "    Successful Aerial Refuels: " & "No Data" & Environment.NewLine &
            "    Landings: " & "No Data" & " / " & "Ejections: " & "No Data"
        MetroSetLabel_PILOT_LOGBOOK_03.Text = "Mission Statistics" & Environment.NewLine &
            "    Air To Air Kills: " & "No Data" & Environment.NewLine &
            "    Air To Ground Kills: " & "No Data" & Environment.NewLine &
            "    Deaths: " & "No Data" & Environment.NewLine &
            "    Kill : Death Ratio: " & "No Data" & Environment.NewLine &
            "    Friendly Fire AA: " & "No Data" & Environment.NewLine &
            "    Friendly Fire AG: " & "No Data"

    End Sub

    ''' <summary>
    ''' Resets every LOGBOOK_ field to "No Data" before reading. Any field this scan does not fill
    ''' then shows "No Data" instead of a value from an earlier logbook. The labels are filled
    ''' either by LOGBOOK_SCAN_DETAILS or by one of the fallback paths below.
    ''' </summary>
    Private Sub LOGBOOK_SCAN()
        LOGBOOK_NAME = "No Data"
        LOGBOOK_NATION = "No Data"
        LOGBOOK_CALLSIGN = "No Data"
        LOGBOOK_RANK = "No Data"
        LOGBOOK_SQN = "No Data"
        LOGBOOK_COMMISSIONED = "No Data"
        LOGBOOK_FLT_TIME = "No Data"
        LOGBOOK_FLT_TIME_RND = "No Data"
        LOGBOOK_FLT_TIME_DAY = "No Data"
        LOGBOOK_FLT_TIME_DAY_RND = "No Data"
        LOGBOOK_FLT_TIME_NIGHT = "No Data"
        LOGBOOK_FLT_TIME_NIGHT_RND = "No Data"
        LOGBOOK_FLT_AAREFUELS = "No Data"
        LOGBOOK_FLT_MISSIONS = "No Data"
        LOGBOOK_FLT_CAMPAIGNS = "No Data"
        LOGBOOK_FLT_LANDINGS = "No Data"
        LOGBOOK_FLT_EJECTIONS = "No Data"
        LOGBOOK_FLT_AAKILLS = "No Data"
        LOGBOOK_FLT_AGKILLS = "No Data"
        LOGBOOK_FLT_DEATHS = "No Data"
        LOGBOOK_FLT_KDRATIO = "No Data"
        LOGBOOK_FLT_FAAKILLS = "No Data"
        LOGBOOK_FLT_FAGKILLS = "No Data"

        Try
            ' A missing or unreadable logbook.lua lands in the outer Catch. That Catch writes,
            ' inline, the same label text as LOGBOOK_NODATA.
            RichTextBox_LOGBOOK.Text = File.ReadAllText(SELECTED_SAVEGPATH & "\MissionEditor\logbook.lua")
            ' Failures after the logbook has been read are logged, and the labels show the empty
            ' layout.
            Try
                ' Runs of spaces are replaced longest first, so each indentation level becomes a
                ' single quoted marker. With 20 spaces, this order gives one "Stage5", while doing
                ' 12 first would leave "Stage3" followed by 8 spaces. Replace works left to right
                ' without overlap, so 16 spaces give "Stage4" and 24 give "Stage5" plus 4 leftover
                ' spaces.
                RichTextBox_LOGBOOK.Text = RichTextBox_LOGBOOK.Text.Replace("                    ", """Stage5""")
                RichTextBox_LOGBOOK.Text = RichTextBox_LOGBOOK.Text.Replace("                ", """Stage4""")
                RichTextBox_LOGBOOK.Text = RichTextBox_LOGBOOK.Text.Replace("            ", """Stage3""")
                ' The append flag is True, so each scan adds the rewritten text to the end of any
                ' existing logbook_temp.lua instead of replacing its contents.
                My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", RichTextBox_LOGBOOK.Text, True)
                Try
                    ' LOGBOOK_SCAN_DETAILS runs only after the temp file has been written. Its own
                    ' exceptions are caught here, so they are reported apart from write failures.
                    LOGBOOK_SCAN_DETAILS()
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Scan logbook.lua Details")
                    LOGBOOK_NODATA()
                End Try

            Catch ex2 As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Write logbook_temp.lua File")
                LOGBOOK_NODATA()
            End Try

        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read logbook.lua File")
            MetroSetLabel_PILOT_LOGBOOK_01.Text = "Pilot Information" & Environment.NewLine &
            "    Pilot Nation: " & "No Data" & Environment.NewLine &
            "    Pilot Name: " & "No Data" & Environment.NewLine &
            "    Pilot Callsign: " & "No Data" & Environment.NewLine &
            "    Pilot Rank: " & "No Data" & Environment.NewLine &
            "    Pilot Sqn.: " & "No Data" & Environment.NewLine &
            "    Pilot Commission Date: " & "No Data"
            MetroSetLabel_PILOT_LOGBOOK_02.Text = "Flight Statistics" & Environment.NewLine &
            "    Total Flight Time (Hrs): " & "No Data" & Environment.NewLine &
            "    Total Daytime (Hrs): " & "No Data" & Environment.NewLine &
            "    Total Nighttime (Hrs): " & "No Data" & Environment.NewLine &
            "    Total Missions Flown: " & "No Data" & Environment.NewLine &
            "    Total Campaigns Flown: " & "No Data" & Environment.NewLine &
            "    Successful Aerial Refuels: " & "No Data" & Environment.NewLine &
            "    Landings: " & "No Data" & " / " & "Ejections: " & "No Data"
            MetroSetLabel_PILOT_LOGBOOK_03.Text = "Mission Statistics" & Environment.NewLine &
            "    Air To Air Kills: " & "No Data" & Environment.NewLine &
            "    Air To Ground Kills: " & "No Data" & Environment.NewLine &
            "    Deaths: " & "No Data" & Environment.NewLine &
            "    Kill : Death Ratio: " & "No Data" & Environment.NewLine &
            "    Friendly Fire AA: " & "No Data" & Environment.NewLine &
            "    Friendly Fire AG: " & "No Data"
        End Try

    End Sub

End Class
