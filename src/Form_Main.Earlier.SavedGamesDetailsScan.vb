' Measures how much disk space the selected platform's saved-games folder uses, along with its
' main subfolders, the Mods subfolders and the user's Tacview documents folder, and shows each as
' gigabytes and as a percentage on the main form. Each folder is sized through DirectorySize,
' converted from bytes to GB rounded to two decimals, and written to its pair of labels. Several
' results are also kept in form fields. The root total is measured first because every top-level
' percentage divides by it, and the Mods total comes before its subfolders for the same reason.
' Afterwards the scan logs its duration, stops and resets the scan timer, and hands off to
' SCAN_USER_DETAILS_CHART.
Imports System.IO
Imports System.Threading
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Runs the whole scan top to bottom in one pass. Each folder block has its own Try with an
    ''' empty Catch, so a missing or unreadable folder leaves that block's labels and fields at
    ''' their earlier values, and the scan moves on to the next folder.
    ''' </summary>
    Private Sub SCAN_BUILD_DETAILS_SG()
        '############################### Save Game Scanning Routine ############################

        '################ Scanning for Saved Games ###############
        MetroSetLabel_SCANSG_STATUS.Text = ("Scanning...")
        Button_BUILD_SCANNER.Text = ("Build Scanner : Active")
        Label_APP_STATUS.Text = ("APP STATUS: SCANNING SAVED GAMES")

        Try
            ' Starts the scan timer through Invoke, which runs TimerEnable on the thread that owns
            ' the form. If that fails, only a log line is written and the scan still continues.
            Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), True)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning " & SELECTED_PLATFORM & " Saved Games Folder")

        'THE ROOT PROFILE FOLDER
        Try
            Dim PROF_DIR As New DirectoryInfo(SELECTED_SAVEGPATH)
            Dim PROF_DIR_SIZE As Long = DirectorySize(PROF_DIR, True)
            ' Bytes are divided by 1024^3 and rounded to two decimals, so 10737418240 bytes
            ' becomes 10 GB and 1610612736 bytes becomes 1.5 GB.
            CurrentFolder = Math.Round(PROF_DIR_SIZE / (1024 ^ 3), 2)
            ' TotalSaveGameFolder is the divisor for every top-level percentage below and feeds
            ' the grand total, so this block must run before them.
            TotalSaveGameFolder = Math.Round(PROF_DIR_SIZE / (1024 ^ 3), 2)
            MetroSetLabel_SIZE_USRPROF_TOT.Text = CurrentFolder & " GB"
        Catch ex As Exception
        End Try

        ' SCAN FOLDER CONFIG FOLDER
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Config Folder")
            Dim SG_CONFIG As New DirectoryInfo(SELECTED_SAVEGPATH & "\Config")
            Dim SG_CONFIG_SIZE1 As Long = DirectorySize(SG_CONFIG, True)
            CurrentFolder = Math.Round(SG_CONFIG_SIZE1 / (1024 ^ 3), 2)
            ' The percentage is taken from already-rounded GB values: a 1 GB Config folder in a 10
            ' GB tree shows 10%, while folders under about 5 MB round to 0 GB and so show 0%.
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            MetroSetLabel_SIZE_CFG.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_CFG.Text = Math.Round(PercentFolder, 2) & "%"

            ' SG_CONFIG_SIZE, like the other SG_*_SIZE fields, keeps the rounded GB figure after
            ' this method returns.
            SG_CONFIG_SIZE = Math.Round(SG_CONFIG_SIZE1 / (1024 ^ 3), 2)
        Catch ex As Exception
        End Try

        '#################### Scanning Shaders and Meta Data ################

        ' SCAN CONFIG SHADER FOLDER
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Shader / FXO Folder")
            Dim SG_FXO As New DirectoryInfo(SELECTED_SAVEGPATH & "\fxo")
            Dim SG_FXO_SIZE1 As Long = DirectorySize(SG_FXO, True)
            CurrentFolder = Math.Round(SG_FXO_SIZE1 / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            MetroSetLabel_SIZE_SHADER.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_SHADERS.Text = Math.Round(PercentFolder, 2) & "%"
            ' SG_SHADER_SIZE is first set from the fxo folder here, and the next block adds the
            ' metashaders2 size onto it, so these two blocks must keep this order.
            SG_SHADER_SIZE = Math.Round(SG_FXO_SIZE1 / (1024 ^ 3), 2)
        Catch ex As Exception
        End Try

        'scan shader folder
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Shader Meta Folder")
            Dim SG_MS2 As New DirectoryInfo(SELECTED_SAVEGPATH & "\metashaders2")
            Dim SG_MS2_SIZE As Long = DirectorySize(SG_MS2, True)
            CurrentFolder = Math.Round(SG_MS2_SIZE / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            MetroSetLabel_SIZE_METASHADERS.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_METASHDER.Text = Math.Round(PercentFolder, 2) & "%"

            ' Adds onto whatever SG_SHADER_SIZE already holds. For example, 1.25 GB of fxo plus
            ' 0.5 GB of metashaders2 gives 1.75. If the fxo block threw, the addition starts from
            ' the value left by an earlier run.
            SG_SHADER_SIZE = CurrentFolder + SG_SHADER_SIZE
        Catch ex As Exception
        End Try
        '#############################################################################

        ' SCAN LOG FOLDER
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Logs Folder")
            Dim SG_LOGS As New DirectoryInfo(SELECTED_SAVEGPATH & "\Logs")
            Dim SG_LOGS_SIZE1 As Long = DirectorySize(SG_LOGS, True)
            CurrentFolder = Math.Round(SG_LOGS_SIZE1 / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            MetroSetLabel_SIZE_LOGS.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_LOGS.Text = Math.Round(PercentFolder, 2) & "%"
            SG_LOGS_SIZE = Math.Round(SG_LOGS_SIZE1 / (1024 ^ 3), 2)
        Catch ex As Exception
        End Try

        ' SCAN LIVERIES FOLDER
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Liveries Folder")
            Dim SG_LIVERIES As New DirectoryInfo(SELECTED_SAVEGPATH & "\Liveries")
            Dim SG_LIVERIES_SIZE As Long = DirectorySize(SG_LIVERIES, True)
            CurrentFolder = Math.Round(SG_LIVERIES_SIZE / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            Me.MetroSetLabel_USER_LIVERIES_SIZE.Text = CurrentFolder & " GB"
            Me.MetroSetLabel_USER_LIVERIES_PERCENT.Text = Math.Round(PercentFolder, 2) & "%"
            SG_LIVERY_SIZE = Math.Round(SG_LIVERIES_SIZE / (1024 ^ 3), 2)
        Catch ex As Exception
        End Try

        '################ Scanning Mods Folder and its Sub Folders ###############

        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Modules Folder")
            Dim SG_MODS As New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods")
            Dim SG_MODS_SIZE As Long = DirectorySize(SG_MODS, True)
            ' The Mods total goes into its own field because the five Mods subfolder blocks below
            ' divide by it rather than by the saved-games total. The Mods folder itself is still
            ' shown as a share of the whole tree.
            TotalSaveGameModsFolder = Math.Round(SG_MODS_SIZE / (1024 ^ 3), 2)
            PercentFolder = (TotalSaveGameModsFolder / TotalSaveGameFolder) * 100
            MetroSetLabel_SIZE_USERMODS.Text = TotalSaveGameModsFolder & " GB"
            MetroSetLabel_PERCENT_USERMODS.Text = Math.Round(PercentFolder, 2) & "%"
            SG_USERMODS_SIZE = Math.Round(SG_MODS_SIZE / (1024 ^ 3), 2)
        Catch ex As Exception
        End Try

        ' SCAN AIRCRAFT FOLDER
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Mods / Aircraft Folder")
            Dim SG_AC As New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\Aircraft")
            Dim SG_AC_SIZE As Long = DirectorySize(SG_AC, True)
            CurrentFolder = Math.Round(SG_AC_SIZE / (1024 ^ 3), 2)
            ' Share of the Mods folder, not of the whole tree: 2 GB of aircraft in a 4 GB Mods
            ' folder shows 50%. If the Mods block failed, the divisor is the Mods total left from
            ' an earlier run.
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            MetroSetLabel_SIZE_AIRCRAFT.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_USERAC.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception
        End Try

        ' SCAN TERRAIN FOLDER
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Mods / Terrains Folder")
            Dim SG_TER As New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\Terrains")
            Dim SG_TER_SIZE As Long = DirectorySize(SG_TER, True)
            CurrentFolder = Math.Round(SG_TER_SIZE / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            MetroSetLabel_SIZE_TRRN.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_USERTRRN.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception
        End Try

        ' SCAN TECH
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Mods / Tech Folder")
            Dim SG_TECH As New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\tech")
            Dim SG_TECH_SIZE As Long = DirectorySize(SG_TECH, True)
            CurrentFolder = Math.Round(SG_TECH_SIZE / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            MetroSetLabel_SIZE_TECH.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_USERTECH.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception
        End Try

        ' SCAN CAMPAIGN FOLDER
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Mods / Campaigns Folder")
            Dim SG_CAMP As New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\campaigns")
            Dim SG_CAMP_SIZE As Long = DirectorySize(SG_CAMP, True)
            CurrentFolder = Math.Round(SG_CAMP_SIZE / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            MetroSetLabel_SIZE_CAMP.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_USERCAMP.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception
        End Try

        ' SCAN RESOURCE
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Mods / Resource Folder")
            Dim SG_RESC As New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\Resource")
            Dim SG_RESC_SIZE As Long = DirectorySize(SG_RESC, True)
            CurrentFolder = Math.Round(SG_RESC_SIZE / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            MetroSetLabel_SIZE_RESR.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_USERRESRC.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception
        End Try

        ' SCAN SERVICE
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Mods / Services Folder")
            Dim SG_SERV As New DirectoryInfo(SELECTED_SAVEGPATH & "\Mods\Services")
            Dim SG_SERV_SIZE As Long = DirectorySize(SG_SERV, True)
            CurrentFolder = Math.Round(SG_SERV_SIZE / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameModsFolder) * 100
            MetroSetLabel_SIZE_SERV.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_USERSVCMOD.Text = Math.Round(PercentFolder, 2) & "%"
        Catch ex As Exception
        End Try

        '###################################################################

        'SCAN MISSION FOLDERS
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Missions Folder")
            ' Missions, Screenshots and Tracks go back to dividing by the saved-games total
            ' instead of the Mods total.
            Dim SG_MISS As New DirectoryInfo(SELECTED_SAVEGPATH & "\Missions")
            Dim SG_MISS_SIZE1 As Long = DirectorySize(SG_MISS, True)
            CurrentFolder = Math.Round(SG_MISS_SIZE1 / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            MetroSetLabel_SIZE_MISSIONS.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_MISSION.Text = Math.Round(PercentFolder, 2) & "%"
            SG_MISS_SIZE = Math.Round(SG_MISS_SIZE1 / (1024 ^ 3), 2)
        Catch ex As Exception
        End Try

        '###################################################################

        ' SCAN SCREENSHOTS FOLDERS
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Screenshots Folder")
            Dim SG_SCRSHT As New DirectoryInfo(SELECTED_SAVEGPATH & "\Screenshots")
            Dim SG_SCRSHT_SIZE1 As Long = DirectorySize(SG_SCRSHT, True)
            CurrentFolder = Math.Round(SG_SCRSHT_SIZE1 / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            MetroSetLabel_SIZE_SCREENSHOTS.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_SCRSHOTS.Text = Math.Round(PercentFolder, 2) & "%"
            SG_SCRSHT_SIZE = Math.Round(SG_SCRSHT_SIZE1 / (1024 ^ 3), 2)
        Catch ex As Exception
        End Try

        ' SCAN TRACK FOLDERS
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Tracks Folder")
            Dim SG_TRACK As New DirectoryInfo(SELECTED_SAVEGPATH & "\Tracks")
            Dim SG_TRACK_SIZE1 As Long = DirectorySize(SG_TRACK, True)
            CurrentFolder = Math.Round(SG_TRACK_SIZE1 / (1024 ^ 3), 2)
            PercentFolder = (CurrentFolder / TotalSaveGameFolder) * 100
            MetroSetLabel_SIZE_TRACKS.Text = CurrentFolder & " GB"
            MetroSetLabel_PERCENT_TRACKS.Text = Math.Round(PercentFolder, 2) & "%"
            SG_TRACK_SIZE = Math.Round(SG_TRACK_SIZE1 / (1024 ^ 3), 2)
        Catch ex As Exception
        End Try

        'SCAN TACVIEW FOLDER
        Try
            MetroSetLabel_SCANSG_STATUS.Text = ("Scanning Tacview Folder")
            ' Tacview is measured outside the saved-games path, under the profile path held in
            ' UserP. It gets no percentage because it belongs to neither divisor used above.
            Dim TACV_ROOT As New DirectoryInfo(UserP & "\Documents\Tacview\")
            Dim TACV_ROOT_SIZE As Long = DirectorySize(TACV_ROOT, True)
            CurrentFolder = Math.Round(TACV_ROOT_SIZE / (1024 ^ 3), 2)
            ' TotalTacviewFolder is one of the three values summed into the grand total label just
            ' before the completion log line.
            TotalTacviewFolder = Math.Round(TACV_ROOT_SIZE / (1024 ^ 3), 2)
            MetroSetLabel_SIZE_TACVIEW.Text = CurrentFolder & " GB"
        Catch ex As Exception
        End Try

        '###################################################################
        MetroSetLabel_SIZE_TOTALS.Text = TotalFolder + TotalSaveGameFolder + TotalTacviewFolder & " GB"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scan Complete")

        MetroSetLabel_SCANSG_STATUS.Text = ("Scan Complete...")

        ' A T3 thread that is still running keeps the status on build scanning instead of
        ' reporting idle.
        If T3.IsAlive Then
            Label_APP_STATUS.Text = ("APP STATUS: SCANNING BUILD")
        Else
            Label_APP_STATUS.Text = ("APP STATUS: IDLE")
        End If


        ' hr_scan, min_scan and sec_scan are read here, before the timer is stopped and reset, so
        ' the log shows the elapsed scan time.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))
        Timer_SCAN.Stop()
        ' The reset comes after the duration has been logged. Swapping these lines would log the
        ' reset values instead.
        Timer_SCAN_RESET()
        ' Pauses the calling thread for two seconds before the status label is hidden and charting
        ' starts.
        Thread.Sleep(2000)
        MetroSetLabel_SCANSG_STATUS.Visible = False
        ' Charting starts only after every folder block has finished and the timer has been torn
        ' down.
        SCAN_USER_DETAILS_CHART()

        'ENABLE UI ELEMENTS
        If T3.IsAlive Then
            ' Uses the same T3 check as the status label. When no build thread is running, this
            ' replaces the Active text set at the start with Idle.
            Button_BUILD_SCANNER.Text = ("Build Scanner : Active")
        Else
            Button_BUILD_SCANNER.Text = ("Build Scanner : Idle")
        End If

    End Sub
End Class
