' Measures the disk size of the selected game build folder and several of its subfolders, converts
' each byte total to gigabytes, and writes sizes and percentage shares into form labels and
' form-level fields. SCAN_BUILD_DETAILS works through the folders in a fixed order: the whole
' build first, then three core folders, then Mods and four of its subfolders, then the metacache
' and shadercache folders of each listed terrain, which it sums into TERRAIN_SHADER_CACHE. Each
' measurement goes through DirectorySize inside its own Try block with an empty Catch. A folder
' that throws leaves its fields unchanged, and the scan carries on. The scan timer is enabled at
' the start and stopped and reset at the end, after its duration has been logged, and
' SCAN_BUILD_DETAILS_CHART is called last.
Imports System.IO
Imports System.Threading
Imports Newtonsoft.Json
Imports System.Management
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs the whole scan in one pass and returns nothing. Its results reach other code only
    ''' through labels and form fields such as TotalFolder, TotalModulesFolder,
    ''' BUILD_TOTAL_CORE_SIZE, the BUILD_TOTAL_* module fields and TERRAIN_SHADER_CACHE. Later
    ''' blocks read fields that earlier blocks set, so the block order below must be kept.
    ''' </summary>
    Private Sub SCAN_BUILD_DETAILS()
        ' The status texts are set first so the start of the scan is visible.
        ' BUILD_MANAGEMENT_SCAN_STATUS is then updated before each folder and hidden only at the
        ' end.
        BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning... "
        HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Active"
        HOME_APP_STATUS.Text = "APP STATUS: SCANNING BUILD"
        Try
            ' Control.Invoke runs TimerEnable through the SCAN_TimerEnable delegate on the thread
            ' that owns the form's handle, passing True, and waits for it to return. If the call
            ' throws, the failure is only logged and the scan continues regardless.
            Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), True)
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
        End Try
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Scanning " & SELECTED_PLATFORM & " Game Folder")
        Dim dir_EA_Build As System.IO.DirectoryInfo
        Dim dir_EA_BuildSize As Long
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Build Folder... "
            dir_EA_Build = New System.IO.DirectoryInfo(SELECTED_BUILDPATH)
            ' Every folder in this method is measured by DirectorySize with True as its second
            ' argument. All the sizes and percentages below are derived from the byte counts it
            ' returns.
            dir_EA_BuildSize = DirectorySize(dir_EA_Build, True)
            ' Dividing by 1073741824 (2^30) turns bytes into gigabytes rounded to two decimals:
            ' 5368709120 bytes gives 5.0 and 1610612736 bytes gives 1.5. TotalFolder is the
            ' denominator of the core and Mods percentages further down, so this block must run
            ' before them.
            TotalFolder = Math.Round(CDbl(dir_EA_BuildSize) / 1073741824.0, 2)
            BUILD_MANAGEMENT_DCS_INSTALL_SIZE.Text = TotalFolder & " GB"
        Catch ex As Exception
        End Try
        ' The three core folders are measured one at a time. Their rounded sizes are summed and
        ' compared with TotalFolder only after all three blocks have run.
        Dim dir_EA_Build_Coremods As System.IO.DirectoryInfo
        Dim dir_EA_Build_CoremodsSize As Long
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Coremods Folder... "
            dir_EA_Build_Coremods = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\CoreMods\")
            ' CoreMods, CoreFiles and CoreSounds are form fields, not locals. If one of these
            ' blocks throws before its assignment, that field keeps whatever value it already
            ' held, and that value goes into the sum below.
            dir_EA_Build_CoremodsSize = DirectorySize(dir_EA_Build_Coremods, True)
            CoreMods = Math.Round(CDbl(dir_EA_Build_CoremodsSize) / 1073741824.0, 2)
        Catch ex As Exception
        End Try
        Dim dir_EA_Build_CoreFiles As System.IO.DirectoryInfo
        Dim dir_EA_Build_CoreFilesSize As Long
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Core Assets Folder... "
            dir_EA_Build_CoreFiles = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Bazar\")
            dir_EA_Build_CoreFilesSize = DirectorySize(dir_EA_Build_CoreFiles, True)
            CoreFiles = Math.Round(CDbl(dir_EA_Build_CoreFilesSize) / 1073741824.0, 2)
        Catch ex As Exception
        End Try
        Dim dir_EA_Build_SoundsFiles As System.IO.DirectoryInfo
        Dim dir_EA_Build_SoundsFilesSize As Long
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Sounds Folder... "
            dir_EA_Build_SoundsFiles = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Sounds.edc\")
            dir_EA_Build_SoundsFilesSize = DirectorySize(dir_EA_Build_SoundsFiles, True)
            CoreSounds = Math.Round(CDbl(dir_EA_Build_SoundsFilesSize) / 1073741824.0, 2)
            PercentFolder = (((CoreFiles + CoreMods + CoreSounds) / TotalFolder) * 100)
        Catch ex As Exception
        End Try
        ' This block runs even if any of the three core blocks failed, using whatever the three
        ' core fields hold. Example: CoreFiles 20, CoreMods 5 and CoreSounds 3 against TotalFolder
        ' 140 give 28 / 140 * 100 = 20. With Double operands, a TotalFolder of 0 yields infinity
        ' or NaN instead of raising an exception, so the Catch is not reached.
        Try
            PercentFolder = (((CoreFiles + CoreMods + CoreSounds) / TotalFolder) * 100)
            ' The & operator binds more loosely than +, so the three sizes are added first and the
            ' sum is then joined to the unit. The sum is not rounded again.
            BUILD_MANAGEMENT_CORE_FILES_SIZE.Text = CoreFiles + CoreMods + CoreSounds & " GB"
            BUILD_MANAGEMENT_CORE_PERCENT.Text = Math.Round(PercentFolder, 2) & "%"
            ' Keeps the core total in a field so it is still available after the labels have been
            ' filled.
            BUILD_TOTAL_CORE_SIZE = CoreFiles + CoreMods + CoreSounds
        Catch ex As Exception
        End Try
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Modules Folder... "
            Dim dir_EA_Build_Modules As New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\")
            Dim dir_EA_Build_ModulesSize As Long = New Long()
            dir_EA_Build_ModulesSize = DirectorySize(dir_EA_Build_Modules, True)
            ' Both fields get the same Mods size. CurrentFolder is reused as scratch by every
            ' later block, while TotalModulesFolder keeps the Mods total as the denominator for
            ' the four subfolder percentages.
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_ModulesSize) / 1073741824.0, 2)
            TotalModulesFolder = Math.Round(CDbl(dir_EA_Build_ModulesSize) / 1073741824.0, 2)
            ' This share is Mods against the whole build: 60 GB of Mods in a 140 GB build gives
            ' 42.857…, which shows as 42.86%.
            PercentFolder = ((CurrentFolder / TotalFolder) * 100)
            BUILD_MANAGEMENT_MODULES_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_TOTAL_PERCENT.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception
        End Try
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Modules / Aircraft Folder... "
            Dim dir_EA_Build_Modules_Aircraft As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_AircraftSize As Long
            dir_EA_Build_Modules_Aircraft = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\aircraft")
            dir_EA_Build_Modules_AircraftSize = DirectorySize(dir_EA_Build_Modules_Aircraft, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_AircraftSize) / 1073741824.0, 2)
            ' Subfolder shares are taken against TotalModulesFolder, not TotalFolder: 30 GB of
            ' aircraft in a 60 GB Mods folder shows 50%. If the Mods block above threw,
            ' TotalModulesFolder keeps its earlier value.
            PercentFolder = ((CurrentFolder / TotalModulesFolder) * 100)
            BUILD_MANAGEMENT_AC_MODULES_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_AC_PERCENT.Text = Math.Round(PercentFolder, 2) & "%"
            ' This is computed again from the byte count instead of being copied from
            ' CurrentFolder. The result is the same rounded value.
            BUILD_TOTAL_AIRCRAFT = Math.Round(CDbl(dir_EA_Build_Modules_AircraftSize) / 1073741824.0, 2)
        Catch ex As Exception
        End Try
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Modules / Terrain Folder... "
            Dim dir_EA_Build_Modules_Terrains As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_TerrainsSize As Long
            dir_EA_Build_Modules_Terrains = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains")
            dir_EA_Build_Modules_TerrainsSize = DirectorySize(dir_EA_Build_Modules_Terrains, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_TerrainsSize) / 1073741824.0, 2)
            PercentFolder = ((CurrentFolder / TotalModulesFolder) * 100)
            BUILD_MANAGEMENT_TN_MODULES_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_TN_PERCENT.Text = Math.Round(PercentFolder, 2) & "%"
            BUILD_TOTAL_TERRAIN = Math.Round(CDbl(dir_EA_Build_Modules_TerrainsSize) / 1073741824.0, 2)
        Catch ex As Exception
        End Try
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Modules / Tech Folder... "
            Dim dir_EA_Build_Modules_Tech As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_TechSize As Long
            dir_EA_Build_Modules_Tech = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\tech")
            dir_EA_Build_Modules_TechSize = DirectorySize(dir_EA_Build_Modules_Tech, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_TechSize) / 1073741824.0, 2)
            ' Each of the four subfolder blocks overwrites CurrentFolder and PercentFolder. Each
            ' block must therefore write its own labels before the next block runs.
            PercentFolder = ((CurrentFolder / TotalModulesFolder) * 100)
            BUILD_MANAGEMENT_TH_MODULES_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_TH_PERCENT.Text = Math.Round(PercentFolder, 2) & "%"
            BUILD_TOTAL_TECH = Math.Round(CDbl(dir_EA_Build_Modules_TechSize) / 1073741824.0, 2)
        Catch ex As Exception
        End Try
        Try
            BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Modules / Campaigns Folder... "
            Dim dir_EA_Build_Modules_Campaigns As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_CampaignsSize As Long
            dir_EA_Build_Modules_Campaigns = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\campaigns")
            dir_EA_Build_Modules_CampaignsSize = DirectorySize(dir_EA_Build_Modules_Campaigns, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_CampaignsSize) / 1073741824.0, 2)
            PercentFolder = ((CurrentFolder / TotalModulesFolder) * 100)
            BUILD_MANAGEMENT_CP_MODULES_SIZE.Text = CurrentFolder & " GB"
            BUILD_MANAGEMENT_CP_PERCENT.Text = Math.Round(PercentFolder, 2) & "%"
            ' BUILD_TOTAL_CAMPAIGN is the last of the four per-category totals that stay in form
            ' fields after the scan.
            BUILD_TOTAL_CAMPAIGN = Math.Round(CDbl(dir_EA_Build_Modules_CampaignsSize) / 1073741824.0, 2)
        Catch ex As Exception
        End Try
        BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scanning Terrain Shader Cache... "
        ' The field is set to zero before the cache blocks, because each block adds to it. Without
        ' this reset, a second scan would add onto the first scan's total.
        TERRAIN_SHADER_CACHE = 0.0
        ' Each terrain contributes two folders, metacache and shadercache, and each folder has its
        ' own Try, so a failure on one does not stop its partner from being added. Rounding
        ' happens per folder before summing, so a folder under 0.005 GB adds 0.
        Try
            Dim dir_EA_Build_Modules_Terrains_Caucasus_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_CaucasusSize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_Caucasus_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Caucasus\misc\metacache\")
            dir_EA_Build_Modules_Terrains_CaucasusSize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_Caucasus_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_CaucasusSize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Caucasus_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_Caucasus_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_Caucasus_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Caucasus\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_Caucasus_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_Caucasus_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_Caucasus_ShaderCacheSize) / 1073741824.0, 2)
            ' Example: 0.42 GB of metacache followed by 1.37 GB of shadercache leaves
            ' TERRAIN_SHADER_CACHE at 1.79 after the Caucasus pair.
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        ' The terrain names are fixed here. A terrain folder not listed is never counted, and a
        ' listed one adds nothing if DirectorySize throws or returns zero for it.
        Try
            Dim dir_EA_Build_Modules_Terrains_Nevada_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_NevadaSize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_Nevada_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Nevada\misc\metacache\")
            dir_EA_Build_Modules_Terrains_NevadaSize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_Nevada_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_NevadaSize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Nevada_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_Nevada_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_Nevada_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Nevada\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_Nevada_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_Nevada_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_Nevada_ShaderCacheSize) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Normandy_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_NormandySize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_Normandy_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Normandy\misc\metacache\")
            dir_EA_Build_Modules_Terrains_NormandySize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_Normandy_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_NormandySize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Normandy_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_Normandy_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_Normandy_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Normandy\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_Normandy_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_Normandy_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_Normandy_ShaderCacheSize) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        ' Only TERRAIN_SHADER_CACHE carries the running result. CurrentFolder ends up holding the
        ' size of the last cache folder that was measured without an exception.
        Try
            Dim dir_EA_Build_Modules_Terrains_PersianGulf_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_PersianGulfSize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_PersianGulf_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\PersianGulf\misc\metacache\")
            dir_EA_Build_Modules_Terrains_PersianGulfSize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_PersianGulf_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_PersianGulfSize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_PersianGulf_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_PersianGulf_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_PersianGulf_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\PersianGulf\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_PersianGulf_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_PersianGulf_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_PersianGulf_ShaderCacheSize) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_TheChannel_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_TheChannelSize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_TheChannel_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\TheChannel\misc\metacache\")
            dir_EA_Build_Modules_Terrains_TheChannelSize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_TheChannel_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_TheChannelSize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_TheChannel_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_TheChannel_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_TheChannel_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\TheChannel\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_TheChannel_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_TheChannel_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_TheChannel_ShaderCacheSize) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Syria_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_SyriaSize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_Syria_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Syria\misc\metacache\")
            dir_EA_Build_Modules_Terrains_SyriaSize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_Syria_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_SyriaSize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Syria_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_Syria_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_Syria_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Syria\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_Syria_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_Syria_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_Syria_ShaderCacheSize) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_MarianaIslands_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_MarianaIslandsSize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_MarianaIslands_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\MarianaIslands\misc\metacache\")
            dir_EA_Build_Modules_Terrains_MarianaIslandsSize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_MarianaIslands_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_MarianaIslandsSize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_MarianaIslands_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_MarianaIslands_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_MarianaIslands_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\MarianaIslands\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_MarianaIslands_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_MarianaIslands_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_MarianaIslands_ShaderCacheSize) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Falklands_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_FalklandsSize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_Falklands_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Falklands\misc\metacache\")
            dir_EA_Build_Modules_Terrains_FalklandsSize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_Falklands_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_FalklandsSize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Falklands_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_Falklands_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_Falklands_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Falklands\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_Falklands_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_Falklands_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_Falklands_ShaderCacheSize) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        Try
            Dim dir_EA_Build_Modules_Terrains_Sinai_MetaCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_SinaiSize_MetaCache As Long
            dir_EA_Build_Modules_Terrains_Sinai_MetaCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Sinai\misc\metacache\")
            dir_EA_Build_Modules_Terrains_SinaiSize_MetaCache = DirectorySize(dir_EA_Build_Modules_Terrains_Sinai_MetaCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_SinaiSize_MetaCache) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        ' After this block, TERRAIN_SHADER_CACHE holds the sum over at most eighteen folders: nine
        ' terrains with two folders each.
        Try
            Dim dir_EA_Build_Modules_Terrains_Sinai_ShaderCache As System.IO.DirectoryInfo
            Dim dir_EA_Build_Modules_Terrains_Sinai_ShaderCacheSize As Long
            dir_EA_Build_Modules_Terrains_Sinai_ShaderCache = New System.IO.DirectoryInfo(SELECTED_BUILDPATH & "\Mods\terrains\Sinai\misc\shadercache\")
            dir_EA_Build_Modules_Terrains_Sinai_ShaderCacheSize = DirectorySize(dir_EA_Build_Modules_Terrains_Sinai_ShaderCache, True)
            CurrentFolder = Math.Round(CDbl(dir_EA_Build_Modules_Terrains_Sinai_ShaderCacheSize) / 1073741824.0, 2)
            TERRAIN_SHADER_CACHE = CurrentFolder + TERRAIN_SHADER_CACHE
        Catch ex As Exception

        End Try
        ' This line is reached whatever happened above, because every measurement swallows its own
        ' exceptions.
        BUILD_MANAGEMENT_SCAN_STATUS.Text = "Scan Complete.."
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scan Complete ")
        ' hr_scan, min_scan and sec_scan are read here, before MASTER_SCAN_TIMER.Stop and
        ' Timer_SCAN_RESET are called. The log therefore gets their values as they stand at the
        ' end of the scan.
        HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))
        MASTER_SCAN_TIMER.Stop()
        Timer_SCAN_RESET()
        HOME_APP_STATUS.Text = "APP STATUS: IDLE"
        ' Blocks the calling thread for two seconds, keeping "Scan Complete.." on screen before
        ' the status label is hidden.
        Thread.Sleep(2000)
        BUILD_MANAGEMENT_SCAN_STATUS.Visible = False
        ' The terrain cache total was complete once the last cache block finished, but it is
        ' written to its label only here, after the pause.
        BUILD_MANAGEMENT_TERRAIN_CACHE_SIZE.Text = TERRAIN_SHADER_CACHE & " GB"
        BUILD_MANAGEMENT_USER_TTL_SIZE.Text = TotalFolder
        ' The user total adds TotalSaveGameFolder and TotalTacviewFolder, which this method does
        ' not set, so it uses whatever those fields hold at this point. For example, 140 + 2.5 +
        ' 0.75 shows as 143.25 GB.
        BUILD_MANAGEMENT_USER_TTL_SIZE.Text = TotalFolder + TotalSaveGameFolder + TotalTacviewFolder & " GB"
        ' Called only after every field this method assigns has received its final value for this
        ' scan.
        SCAN_BUILD_DETAILS_CHART()
        ' The button text goes back to idle only after the chart call returns.
        HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Idle"
    End Sub

End Class
