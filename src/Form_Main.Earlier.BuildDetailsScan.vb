' Measures how much disk space the selected build folder and its subfolders use, converts each
' byte count to gigabytes rounded to two places, and writes the sizes and percentages into the
' stat labels and form-level fields. Each folder is scanned in its own Try block with an empty
' Catch, so a folder that fails to scan leaves its field at its previous value and its label
' unchanged, and the remaining steps still run. The order of the steps matters. TotalFolder must
' be set before the core and Mods percentages. TotalModulesFolder must be set before the aircraft,
' terrain, tech and campaign percentages. At the end the method stops the scan timer, logs the
' duration, fills the totals and calls SCAN_BUILD_DETAILS_CHART.
Imports System.IO
Imports System.Management
Imports Newtonsoft.Json
Imports System.Threading

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Status labels and the button caption are set first, so the user sees the scan is active
    ''' before the first folder is measured.
    ''' </summary>
    Private Sub SCAN_BUILD_DETAILS()

        MetroSetLabel_SCAN_STATUS.Text = "Scanning... "
        Me.Button_BUILD_SCANNER.Text = "Build Scanner : Active"
        Label_APP_STATUS.Text = "APP STATUS: SCANNING BUILD"
        Try
            ' Invoke runs TimerEnable with True on the thread that owns the form. If the call
            ' throws, the failure is only written to the log and the scan carries on without the
            ' timer.
            Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), True)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
        End Try
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Scanning " & SELECTED_PLATFORM & " Game Folder")
        'FOR EACH SELECTED PLATFOMR, SCAN FOLDER AND SUBFOLDER SIZE
        'Using SCAN ROUTINE
        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Build Folder... "
            'DCS = SCAN(CORE + MODULES)
            Dim directory As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH)
            ' DirectorySize is called with True here and in every scan below, so all sizes in this
            ' method are measured the same way.
            Dim dirSize = DirectorySize(directory, True)
            ' 1073741824 is 2^30 bytes, one binary gigabyte, and the result is rounded to two
            ' decimals. For example, 1,610,612,736 bytes becomes 1.5.
            TotalFolder = Math.Round(dirSize / 1073741824.0, 2)
            ' The label is the number joined to " GB". If the scan above throws, this line is
            ' skipped and the label keeps its old text.
            MetroSetLabel_STATS_DCSTOTAL.Text = TotalFolder & " GB"
        Catch ex As Exception

        End Try
        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Coremods Folder... "
            'core ( sounds, core mods, core files)
            Dim DirectoryM As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\CoreMods\")
            ' The CoreMods, Bazar and Sounds.edc sizes are kept in separate fields because the
            ' core total and percentage below are built from all three.
            Dim DIRSizeM = DirectorySize(DirectoryM, True)
            CoreMods = Math.Round(DIRSizeM / 1073741824.0, 2)
        Catch ex As Exception

        End Try
        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Core Assets Folder... "
            Dim DirectoryF As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Bazar\")
            Dim dirSizeF = DirectorySize(DirectoryF, True)
            CoreFiles = Math.Round(dirSizeF / 1073741824.0, 2)
        Catch ex As Exception

        End Try
        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Sounds Folder... "
            Dim DirectorySO As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Sounds.edc\")
            Dim dirSizeSO = DirectorySize(DirectorySO, True)
            CoreSounds = Math.Round(dirSizeSO / 1073741824.0, 2)
            ' The same percentage is computed again in the next block, so the core figures are
            ' still shown if only the sounds scan fails.
            PercentFolder = ((CoreFiles + CoreMods + CoreSounds) / TotalFolder) * 100
        Catch ex As Exception

        End Try

        Try
            ' Core share of the whole build. For example, 10 + 2 + 3 GB of a 60 GB build gives
            ' 25%. If an earlier scan failed, the stale field value is used in the sum.
            PercentFolder = ((CoreFiles + CoreMods + CoreSounds) / TotalFolder) * 100
            ' In VB, + binds tighter than &, so the three sizes are added before " GB" is
            ' appended. For example, 10 + 2 + 3 gives "15 GB".
            MetroSetLabel_STATS_CORE.Text = CoreFiles + CoreMods + CoreSounds & " GB"
            MetroSetLabel_STATS_CORE_PER.Text = Math.Round(PercentFolder, 2) & "%"
            ' The unrounded sum of the three already-rounded parts is kept for use outside this
            ' method.
            BUILD_TOTAL_CORE_SIZE = CoreFiles + CoreMods + CoreSounds
        Catch ex As Exception

        End Try

        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Modules Folder... "

            Dim DirectoryMOD As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\")
            Dim DIRSizeMOD = DirectorySize(DirectoryMOD, True)
            ' CurrentFolder is scratch storage reused by every later block. TotalModulesFolder
            ' keeps the Mods size as the denominator for the four subfolder percentages.
            CurrentFolder = Math.Round(DIRSizeMOD / 1073741824.0, 2)
            TotalModulesFolder = Math.Round(DIRSizeMOD / 1073741824.0, 2)
            ' This percentage is the Mods share of the whole build, not of the core. For example,
            ' 40 GB of 60 GB is shown as 66.67%.
            PercentFolder = (CurrentFolder / TotalFolder) * 100
            MetroSetLabel_STATS_TOT_MOD.Text = CurrentFolder & " GB"
            MetroSetLabel_STATS_TOTAL_PER.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception

        End Try
        'detailed scanning of each module (...)
        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Modules / Aircraft Folder... "
            Dim DirectoryMODA As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\aircraft")
            Dim DirsizeMODA = DirectorySize(DirectoryMODA, True)
            CurrentFolder = (Math.Round(DirsizeMODA / 1073741824.0, 2))
            ' Each Mods subfolder is shown as a share of Mods, not of the build. For example, 12
            ' GB of aircraft inside 40 GB of Mods gives 30%.
            PercentFolder = (CurrentFolder / TotalModulesFolder) * 100

            MetroSetLabel_STATS_AIRCRAFT.Text = CurrentFolder & " GB"
            MetroSetLabel_STATS_AIRC_PER.Text = Math.Round(PercentFolder, 2) & "%"
            ' This recomputes the same rounded value already held in CurrentFolder, and stores it
            ' for use outside this method.
            BUILD_TOTAL_AIRCRAFT = Math.Round(DirsizeMODA / 1073741824.0, 2)
        Catch ex As Exception
        End Try

        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Modules / Terrain Folder... "
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))
            ' This uses the same denominator as the aircraft block, so the four subfolder
            ' percentages are comparable and sum to at most about 100%, apart from rounding.
            PercentFolder = (CurrentFolder / TotalModulesFolder) * 100

            MetroSetLabel_STATS_TERRAIN.Text = CurrentFolder & " GB"
            MetroSetLabel_STATS_TERRAIN_PER.Text = Math.Round(PercentFolder, 2) & "%"
            BUILD_TOTAL_TERRAIN = Math.Round(DirsizeMODT / 1073741824.0, 2)
        Catch ex As Exception
        End Try

        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Modules / Tech Folder... "
            Dim DirectoryMODTC As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\tech")
            Dim DirsizeMODTC = DirectorySize(DirectoryMODTC, True)
            CurrentFolder = (Math.Round(DirsizeMODTC / 1073741824.0, 2))
            ' If the tech folder scan throws, BUILD_TOTAL_TECH keeps whatever value it had before
            ' this scan.
            PercentFolder = (CurrentFolder / TotalModulesFolder) * 100

            MetroSetLabel_STATS_TECH.Text = CurrentFolder & " GB"
            MetroSetLabel_STATS_TECH_PER.Text = Math.Round(PercentFolder, 2) & "%"
            BUILD_TOTAL_TECH = Math.Round(DirsizeMODTC / 1073741824.0, 2)
        Catch ex As Exception
        End Try

        Try
            MetroSetLabel_SCAN_STATUS.Text = "Scanning Modules / Campaigns Folder... "
            Dim DirectoryMODCP As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\campaigns")
            Dim DirsizeMODCP = DirectorySize(DirectoryMODCP, True)
            CurrentFolder = (Math.Round(DirsizeMODCP / 1073741824.0, 2))
            ' This is the last use of TotalModulesFolder in this method.
            PercentFolder = (CurrentFolder / TotalModulesFolder) * 100

            MetroSetLabel_STATS_CAMP.Text = CurrentFolder & " GB"
            MetroSetLabel_STATS_CAMP_PER.Text = Math.Round(PercentFolder, 2) & "%"
            BUILD_TOTAL_CAMPAIGN = Math.Round(DirsizeMODCP / 1073741824.0, 2)
        Catch ex As Exception
        End Try

        ' This status line is set outside any Try, unlike the other status updates.
        MetroSetLabel_SCAN_STATUS.Text = "Scanning Terrain Shader Cache... "

        ' Resetting the field to zero stops a repeated scan from adding on top of the previous
        ' run's cache total.
        TERRAIN_SHADER_CACHE = 0.0
        'CAUCASUS
        Try
            ' Each terrain contributes two blocks, one for metacache and one for shadercache. Nine
            ' terrains give eighteen blocks, each adding its rounded size to the running total.
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Caucasus\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            ' Sizes are rounded before they are summed, so small caches can vanish from the total.
            ' For example, two 0.004 GB folders each round to 0, whereas their sum would round to
            ' 0.01.
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            ' CurrentFolder is assigned before this addition, so if DirectorySize throws the
            ' terrain adds nothing to the total.
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try
        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Caucasus\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        'NEVADA
        Try
            ' This block follows the same pattern as the Caucasus pair. Adding another terrain
            ' means copying a pair of blocks with its folder name.
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Nevada\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Nevada\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        'NORMANDY
        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Normandy\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Normandy\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try


        'PERSIAN GULF

        Try
            ' The path uses the folder name PersianGulf with no space, exactly as written.
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\PersianGulf\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\PersianGulf\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try


        'CHANNEL
        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\TheChannel\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\TheChannel\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try


        'SYRIA
        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Syria\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Syria\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        'MARIANA

        Try
            ' The folder name used here is MarianaIslands.
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\MarianaIslands\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\MarianaIslands\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        'FALKLANDS

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Falklands\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Falklands\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try


        'SINAI

        Try
            ' The Sinai pair is the last contribution to TERRAIN_SHADER_CACHE before the label is
            ' written.
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Sinai\misc\metacache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        Try
            Dim DirectoryMODT As DirectoryInfo = New DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Sinai\misc\shadercache\")
            Dim DirsizeMODT = DirectorySize(DirectoryMODT, True)
            CurrentFolder = (Math.Round(DirsizeMODT / 1073741824.0, 2))

            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception
        End Try

        MetroSetLabel_SCAN_STATUS.Text = "Scan Complete.."
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scan Complete ")
        ' hr_scan, min_scan and sec_scan are read here while the timer is still running, before it
        ' is stopped and reset below.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " &
                                 String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))

        'BUILD TIMERS
        Timer_SCAN.Stop()
        ' The reset runs after the duration has been logged, so the logged figures come from this
        ' scan.
        Timer_SCAN_RESET()
        Label_APP_STATUS.Text = "APP STATUS: IDLE"
        ' The two-second sleep blocks the calling thread, which keeps "Scan Complete.." on screen
        ' before the label is hidden. If this runs on the UI thread, the form does not respond
        ' during the wait.
        Thread.Sleep(2000)
        MetroSetLabel_SCAN_STATUS.Visible = False

        'BUILD DISPLAY FOR TERRAIN CACHE
        MetroSetLabel_STATS_TRNSHDR.Text = TERRAIN_SHADER_CACHE & " GB"

        'BUILD DISPLAY FOR TOTALS CALULCATION
        MetroSetLabel_SIZE_TOTALS.Text = TotalFolder

        ' This overwrites the text just set from TotalFolder. The three folder totals are added
        ' before " GB" is appended, for example 60 + 1.2 + 0.8 gives "62 GB". The save-game and
        ' Tacview totals are whatever values those fields already hold.
        MetroSetLabel_SIZE_TOTALS.Text = TotalFolder + TotalSaveGameFolder + TotalTacviewFolder & " GB"

        ' The chart is drawn only after every size field above has been updated. The button
        ' caption returns to idle once the chart call returns.
        SCAN_BUILD_DETAILS_CHART()
        Me.Button_BUILD_SCANNER.Text = "Build Scanner : Idle"
    End Sub
End Class
