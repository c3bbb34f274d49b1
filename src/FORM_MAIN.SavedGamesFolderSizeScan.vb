' Measures how much disk space a game's saved-games folder and a fixed set of its subfolders use,
' plus a Tacview folder under the user profile, and shows each result in GB and as a percentage on
' the build management panel. One routine walks the folders in a fixed order, reusing the
' form-level fields CurrentFolder and PercentFolder as scratch values and storing per-category
' totals in SG_* fields. It also drives the scan timer, the log textbox and the status labels. At
' the end it hands off to SCAN_USER_DETAILS_CHART.
Imports System.Net.Mail
Imports System.IO
Imports System.IO.MemoryMappedFiles
Imports System.Threading
Imports System.Environment
Imports Microsoft.Win32
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms
Imports MetroSet_UI
Imports MetroSet_UI.Extensions
Imports Newtonsoft.Json
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "SCAN BUILD AND USER DETAILS WITH REPORTING"
    ''' <summary>
    ''' Runs the whole saved-games scan from start to finish. Each folder is measured in its own Try
    ''' block with an empty Catch, so a missing or unreadable folder is skipped silently. When that
    ''' happens, its labels keep their previous text and any field it would set keeps its previous
    ''' value. The whole-folder total must be computed first because every later percentage divides
    ''' by TotalSaveGameFolder.
    ''' </summary>
    Private Sub SCAN_BUILD_DETAILS_SG()

        ' These status labels are set before the timer is started, so the UI shows the scan as
        ' active from the very first step.
        BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning..."
        HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Active"
        HOME_APP_STATUS.Text = "APP STATUS: SCANNING SAVED GAMES"
        Try
            ' Invoke runs TimerEnable(True) through the SCAN_TimerEnable delegate on the form's
            ' thread. If that call throws, the scan still continues and only an error line is
            ' logged.
            Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), True)
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
        End Try
        HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning " & SELECTED_PLATFORM & " Saved Games Folder")

        'TOTAL SAVED GAMES DIR
        Try
            ' Sizes are converted from bytes to GB by dividing by 1073741824 (2^30) and rounding
            ' to two decimals. For example, 3,221,225,472 bytes gives 3 GB, and 5,368,709 bytes
            ' gives 0.005, which rounds to 0 GB.
            Dim get_SavedG = New DirectoryInfo(SELECTED_SAVEGPATH)
            Dim Size As Long = DirectorySize(get_SavedG, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            ' TotalSaveGameFolder is the denominator for every top-level category percentage
            ' below. If this block fails, those percentages are taken against whatever value the
            ' field held from an earlier scan.
            TotalSaveGameFolder = Math.Round(Size / 1073741824, 2)
            BUILD_MANAGEMENT_USER_USR_SIZE.Text = CurrentFolder & " GB"
        Catch ex As Exception

        End Try

        'TOTAL CONFIG DIR
        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Config Folder"
            Dim get_SavedGroot = New DirectoryInfo(SELECTED_SAVEGPATH & "\Config")
            Dim Size As Long = DirectorySize(get_SavedGroot, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            ' Percentages are computed from the already rounded GB values, not from raw bytes. For
            ' example, 1.5 GB of a 30 GB total gives 5%, while a folder under 0.005 GB always
            ' shows 0%.
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_CFG_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_CFG_PER.Text = Math.Round(PercentFolder, 2) & "%"
            SG_CONFIG_SIZE = Math.Round(Size / 1073741824, 2)
        Catch ex As Exception

        End Try

        ' The fxo and metashaders2 folders are both counted as shader data. This block sets
        ' SG_SHADER_SIZE, and the next block adds to it, so the fxo block has to run first.
        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Shader / FXO Folder"
            Dim get_SavedGfxo = New DirectoryInfo(SELECTED_SAVEGPATH & "\fxo")
            Dim Size As Long = DirectorySize(get_SavedGfxo, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_SHD_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_SHD_PER.Text = Math.Round(PercentFolder, 2) & "%"
            SG_SHADER_SIZE = Math.Round(Size / 1073741824, 2)
        Catch ex As Exception

        End Try
        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Shader Meta Folder"
            Dim get_SavedGshadermeta = New DirectoryInfo(SELECTED_SAVEGPATH & "\metashaders2")
            Dim Size As Long = DirectorySize(get_SavedGshadermeta, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_MSH_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_MSH_PER.Text = Math.Round(PercentFolder, 2) & "%"
            ' SG_SHADER_SIZE becomes fxo plus metashaders2, for example 1.2 + 0.3 = 1.5 GB. If the
            ' fxo block failed, the value from a previous scan is added to instead.
            SG_SHADER_SIZE = CurrentFolder + SG_SHADER_SIZE
        Catch ex As Exception

        End Try

        'SAVEDG dir
        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Logs Folder"
            Dim get_SavedGLogs = New DirectoryInfo(SELECTED_SAVEGPATH & "\Logs")
            Dim Size As Long = DirectorySize(get_SavedGLogs, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_LOG_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_LOG_PER.Text = Math.Round(PercentFolder, 2) & "%"
            SG_LOGS_SIZE = Math.Round(Size / 1073741824, 2)
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Liveries Folder"
            Dim get_SavedGLiveries = New DirectoryInfo(SELECTED_SAVEGPATH & "\Liveries")
            Dim Size As Long = DirectorySize(get_SavedGLiveries, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_LIV_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_LIV_PER.Text = Math.Round(PercentFolder, 2) & "%"
            SG_LIVERY_SIZE = Math.Round(Size / 1073741824, 2)
        Catch ex As Exception

        End Try

        'SAVEDG dir
        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Modules Folder"
            ' The Mods total is kept in its own field, TotalSaveGameModsFolder, rather than in
            ' CurrentFolder. This is because the following Mods subfolder blocks use it as their
            ' denominator.
            Dim get_SavedGMods = New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods")
            Dim Size As Long = DirectorySize(get_SavedGMods, True)
            TotalSaveGameModsFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (TotalSaveGameModsFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_MOD_SIZE.Text = TotalSaveGameModsFolder & " GB"
            BUILD_MANAGEMENT_USER_MOD_PER.Text = Math.Round(PercentFolder, 2) & "%"

            SG_USERMODS_SIZE = Math.Round(Size / 1073741824, 2)
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Mods / Aircraft Folder"
            Dim get_SavedGJets = New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\Aircraft")
            Dim Size As Long = DirectorySize(get_SavedGJets, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            ' The Mods subfolders (Aircraft, Terrains, tech, campaigns, Resource, Services) are
            ' shown as a share of Mods, not of the whole saved-games folder. For example, 4 GB of
            ' Aircraft inside 10 GB of Mods shows 40%. These blocks set no SG_* field.
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            BUILD_MANAGEMENT_USER_JET_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_JET_PER.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Mods / Terrains Folder"
            Dim get_SavedGTerrains = New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\Terrains")
            Dim Size As Long = DirectorySize(get_SavedGTerrains, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            BUILD_MANAGEMENT_USER_TRN_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_TRN_PER.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Mods / Tech Folder"
            Dim get_SavedGTech = New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\tech")
            Dim Size As Long = DirectorySize(get_SavedGTech, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            BUILD_MANAGEMENT_USER_TCH_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_TCH_PER.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Mods / Campaigns Folder"
            Dim get_SavedGMCPN = New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\campaigns")
            Dim Size As Long = DirectorySize(get_SavedGMCPN, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            BUILD_MANAGEMENT_USER_CPN_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_CPN_PER.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Mods / Resource Folder"
            Dim get_SavedGMres = New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\Resource")
            Dim Size As Long = DirectorySize(get_SavedGMres, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            BUILD_MANAGEMENT_USER_RSC_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_RSC_PER.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Mods / Services Folder"
            Dim get_SavedGMsvc = New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\Services")
            Dim Size As Long = DirectorySize(get_SavedGMsvc, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            BUILD_MANAGEMENT_USER_SVC_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_SVC_PER.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception

        End Try

        ' Missions, Screenshots and Tracks go back to TotalSaveGameFolder as their denominator,
        ' like the categories scanned before Mods.
        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Missions Folder"
            Dim get_SGMSN = New DirectoryInfo(SELECTED_SAVEGPATH & "\Missions")
            Dim Size As Long = DirectorySize(get_SGMSN, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_MSN_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_MSN_PER.Text = Math.Round(PercentFolder, 2) & "%"
            SG_MISS_SIZE = Math.Round(Size / 1073741824, 2)
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Screenshots Folder"
            Dim get_SavedGScrnsht = New DirectoryInfo(SELECTED_SAVEGPATH & "\Screenshots")
            Dim Size As Long = DirectorySize(get_SavedGScrnsht, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_SCS_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_SCS_PER.Text = Math.Round(PercentFolder, 2) & "%"
            SG_SCRSHT_SIZE = Math.Round(Size / 1073741824, 2)
        Catch ex As Exception

        End Try

        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Tracks Folder"
            Dim get_SavedGTracks = New DirectoryInfo(SELECTED_SAVEGPATH & "\Tracks")
            Dim Size As Long = DirectorySize(get_SavedGTracks, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            BUILD_MANAGEMENT_USER_TRK_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_USER_TRK_PER.Text = Math.Round(PercentFolder, 2) & "%"
            SG_TRACK_SIZE = Math.Round(Size / 1073741824, 2)
        Catch ex As Exception

        End Try

        'TOTAL TACVIEW DIR
        Try
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scanning Tacview Folder"
            ' Tacview is read from the Documents folder under USER_PROFILE_DEF_PATH, not from
            ' SELECTED_SAVEGPATH. For that reason it gets a size but no percentage.
            Dim get_SavedGTacviewG = New DirectoryInfo(USER_PROFILE_DEF_PATH & "\Documents\Tacview\")
            Dim Size As Long = DirectorySize(get_SavedGTacviewG, True)
            CurrentFolder = Math.Round(Size / 1073741824, 2)
            TotalTacviewFolder = Math.Round(Size / 1073741824, 2)
            BUILD_MANAGEMENT_USER_TCV_SIZE.Text = CurrentFolder & " GB"
        Catch ex As Exception

        End Try

        ' In VB, + binds tighter than &, so the three totals are added first and " GB" is appended
        ' afterwards. TotalFolder is not assigned in this routine; its value comes from wherever
        ' else the form sets it.
        BUILD_MANAGEMENT_USER_TTL_SIZE.Text = TotalFolder + TotalSaveGameFolder + TotalTacviewFolder & " GB"


        HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_SCN & "Scan Complete")
        BUILD_MANAGEMENT_USER_PROFILE_STATUS.Text = "Scan Complete..."
        ' T3 is checked here so that finishing this scan does not report IDLE while T3 is still
        ' alive.
        If T3.IsAlive = True Then
            HOME_APP_STATUS.Text = "APP STATUS: SCANNING BUILD"
        Else
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
        End If

        ' The duration is logged from hr_scan, min_scan and sec_scan before MASTER_SCAN_TIMER is
        ' stopped and Timer_SCAN_RESET is called.
        HOME_LOG_TEXTBOX.AppendText(NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))
        MASTER_SCAN_TIMER.Stop()
        Timer_SCAN_RESET()
        ' Blocks the calling thread for two seconds so that "Scan Complete..." stays readable
        ' before the status label is hidden.
        System.Threading.Thread.Sleep(2000)
        BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = False
        ' The chart is built only after all the folder blocks have run, so it sees the SG_* size
        ' fields as this pass left them.
        SCAN_USER_DETAILS_CHART()
        ' The button text is chosen by the same T3 check as the status text above. It reads
        ' "Active" while T3 is alive and "Idle" otherwise.
        If T3.IsAlive = True Then
            HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Active"
        Else
            HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Idle"
        End If

    End Sub
#End Region

End Class
