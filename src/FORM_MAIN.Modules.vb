Imports System.IO

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "MODULE SCAN ENGINE"

    ''' <summary>
    ''' Runs on the calling thread before each module scan. It reads the selected build's version
    ''' into BUILD ("0.0.0.0" when nothing readable is selected) and sets the world flags and the
    ''' install-wide flags the scan and the module handlers read.
    ''' </summary>
    Sub MODULE_SCAN_AND_VERIFY_DCSWORLD_CHECK()
        Try
            BUILD = GetFileVersionInfo(SELECTED_LAUNCHER).ToString()
        Catch ex As Exception
            BUILD = SELECTED_BUILDVERS
        End Try
        If BUILD Is Nothing Then BUILD = "0.0.0.0"

        ' Every module handler parses BUILD, so text that is not a version is replaced.
        Dim DCS_VERSION_CHECK As Version
        Try
            DCS_VERSION_CHECK = New Version(BUILD)
        Catch ex As Exception
            BUILD = "0.0.0.0"
            DCS_VERSION_CHECK = New Version(BUILD)
        End Try
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Checking DCS World Version: " & BUILD)

        ' CompareTo is positive when the chart version is above the build.
        DCS_WORLD_PRE_WORLD_VERSION = New Version(VERSIONS_CHART_SIM_DCS_WORLD).CompareTo(DCS_VERSION_CHECK) > 0
        DCS_WORLD_DX9_VERSION = New Version(VERSIONS_CHART_SIM_DCS_DX9).CompareTo(DCS_VERSION_CHECK) > 0
        DCS_WORLD_EDGE4_VERSION = New Version(VERSIONS_CHART_SIM_DCS_20).CompareTo(DCS_VERSION_CHECK) <= 0
        DCS_WORLD_LEGACY_VERSION = New Version(VERSIONS_CHART_SIM_LEGACYVER).CompareTo(DCS_VERSION_CHECK) >= 0
        DCS_WORLD_MULTI_THREAD_ONLY = New Version(VERSIONS_CHART_SIM_MT_DISC).CompareTo(DCS_VERSION_CHECK) <= 0
        MODULE_SCAN_AND_VERIFY_FLAMINGCLIFFS_CHECK()

        ' The pack and remastered folders are the ones their own tiles use (ModulePDFPATH without
        ' \Doc). A build whose launcher is MAC.exe (found only when DCS.exe is absent) is a MAC
        ' install.
        FC3_INSTALLED = File.Exists(SELECTED_BUILDPATH & "\Mods\Aircraft\Flaming Cliffs\dcs_manifest.bin")
        F5E_REMASTERED = File.Exists(SELECTED_BUILDPATH & "\Mods\Aircraft\F-5E_2024\dcs_manifest.bin")
        DCS_MAC = CStr(SELECTED_LAUNCHER) IsNot Nothing AndAlso CStr(SELECTED_LAUNCHER).EndsWith("\MAC.exe", StringComparison.OrdinalIgnoreCase)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "DCS World 2.0+: " & DCS_WORLD_EDGE4_VERSION & ", Multi-Thread Only: " & DCS_WORLD_MULTI_THREAD_ONLY & ", FC 2024: " & FLAMING_CLIFFS_2024 & ", FC3: " & FC3_INSTALLED & ", MAC: " & DCS_MAC)
    End Sub

    ''' <summary>
    ''' T1's body, also called directly on the UI thread. For each catalogue row it sets the
    ''' SELECTED_MODULE_* fields and flags, runs the version check (tiles with a checkbox and
    ''' install buttons) and the install check, writes IS_INSTALLED or NOT_INSTALLED into the
    ''' tile panel's Tag for the status filters, and counts installed modules per category for
    ''' MODULE_SCAN_CHART. Called from T1, the log, the status texts, both checks, the chart and
    ''' the timer go to the window's thread through Invoke.
    ''' </summary>
    Sub MODULE_SCAN_AND_VERIFY_MULTI_THREAD()
        Try
            Invoke(New MethodInvoker(Sub()
                                         HOME_PROCESS_MODULE_SCANNER_BUTTON.Text = "Module Scan : Active"
                                         HOME_APP_STATUS.Text = "APP STATUS: SCANNING MODULES..."
                                     End Sub))
            WORKER_LOG(CAT_SCN, "Module Scan Started")

            If Not Directory.Exists(SELECTED_BUILDPATH) Then
                WORKER_LOG(CAT_SCN, "No Build Selected, Module Counters Reset")
                If InvokeRequired Then Invoke(New MethodInvoker(AddressOf MODULE_SCAN_ABORTED)) Else MODULE_SCAN_ABORTED()
                MODULE_SCAN_FINISHED()
                Exit Sub
            End If

            Dim COUNT As New Dictionary(Of String, Integer)
            Dim SIZE As New Dictionary(Of String, Double)
            For Each CATEGORY As String In {"JT", "PR", "RW", "CP", "TR", "AP", "TH", "FC", "DC", "UT", "UL"}
                COUNT(CATEGORY) = 0
                SIZE(CATEGORY) = 0
            Next

            MODULE_CATALOGUE_LOAD()
            For Each ROW As MODULE_CATALOGUE_ROW In MODULE_CATALOGUE_ROWS
                ' The helpers read shared fields, so every one of them is set for each module.
                SELECTED_MODULE_NAME = ROW.NAME
                SELECTED_MODULE_BADGES = ROW.NAME
                SELECTED_MODULE_DEVELOPER = ROW.DEVELOPER
                If ROW.ROOT = "SG" Then
                    SELECTED_MODULE_FOLDER = SELECTED_SAVEGPATH & ROW.FOLDER
                Else
                    SELECTED_MODULE_FOLDER = SELECTED_BUILDPATH & ROW.FOLDER
                End If
                SELECTED_MODULE_BINARY = Nothing
                SELECTED_MODULE_BUTTON = ROW.BUTTON
                SELECTED_MODULE_CHECKBOX = ROW.CHECKBOX
                SELECTED_MODULE_INSTALL_BUTTON = ROW.INSTALL_BUTTON
                SELECTED_MODULE_UNINSTALL_BUTTON = ROW.UNINSTALL_BUTTON
                SELECTED_MODULE_MIN_VERS = ROW.MIN_VERS
                SELECTED_MODULE_SIZE = "No Data"
                SELECTED_MODULE_VERSION = "No Data"
                CurrentFolder = 0
                FC3_MODULE = (ROW.FLAG = "FC3")
                FC24_MODULE = False
                REMASTERED_MODULE = (ROW.FLAG = "REMASTERED")
                AJS_REDFLAG = (ROW.FLAG = "AJS_REDFLAG")
                A10C_TEW = (ROW.FLAG = "A10C_TEW")
                A10C_OPFury = (ROW.FLAG = "A10C_OPFURY")
                DCS_3RD_PARTY_MODULE = Not ROW.DEVELOPER.StartsWith("Eagle Dynamics")
                INSTALLED_TAG = "NOT_INSTALLED"

                If ROW.CHECKBOX IsNot Nothing AndAlso ROW.INSTALL_BUTTON IsNot Nothing AndAlso ROW.UNINSTALL_BUTTON IsNot Nothing Then
                    If InvokeRequired Then Invoke(New MethodInvoker(AddressOf MODULE_SCAN_AND_VERIFY_VERSIONING_CHECK)) Else MODULE_SCAN_AND_VERIFY_VERSIONING_CHECK()
                Else
                    SELECTED_MODULE_ELIGIBLE = True
                End If
                If InvokeRequired Then Invoke(New MethodInvoker(AddressOf INDIVIDUAL_MODULE_SCAN_SUBROUTINE)) Else INDIVIDUAL_MODULE_SCAN_SUBROUTINE()

                ' The status word replaces the one the last scan appended to the panel Tag.
                Dim PANEL As Control = ROW.BUTTON.Parent
                If PANEL IsNot Nothing AndAlso PANEL.Name.Contains("MODULES_PANEL_") Then
                    PANEL.Tag = CStr(PANEL.Tag).Replace(", IS_INSTALLED", "").Replace(", NOT_INSTALLED", "") & ", " & INSTALLED_TAG
                End If

                If INSTALLED_TAG = "IS_INSTALLED" Then
                    COUNT(ROW.CATEGORY) += 1
                    SIZE(ROW.CATEGORY) += CDbl(CurrentFolder)
                End If
            Next

            JTMODS = COUNT("JT").ToString : JTMODS_SIZE = SIZE("JT").ToString
            PRMODS = COUNT("PR").ToString : PRMODS_SIZE = SIZE("PR").ToString
            RWMODS = COUNT("RW").ToString : RWMODS_SIZE = SIZE("RW").ToString
            CPMODS = COUNT("CP").ToString : CPMODS_SIZE = SIZE("CP").ToString
            TRMODS = COUNT("TR").ToString : TRMODS_SIZE = SIZE("TR").ToString
            APMODS = COUNT("AP").ToString : APMODS_SIZE = SIZE("AP").ToString
            THMODS = COUNT("TH").ToString : THMODS_SIZE = SIZE("TH").ToString
            FCMACMODS = COUNT("FC").ToString : FCMACMODS_SIZE = SIZE("FC").ToString
            FCPRMODS = "0" : FCPRMODS_SIZE = "0"
            DCMODS = COUNT("DC").ToString : DCMODS_SIZE = SIZE("DC").ToString
            UTMODS = COUNT("UT").ToString : UTMODS_SIZE = SIZE("UT").ToString
            ULMODS = COUNT("UL").ToString : ULMODS_SIZE = SIZE("UL").ToString
            TOTALMODS = COUNT.Values.Sum().ToString

            WORKER_LOG(CAT_SCN, "Modules Installed: " & TOTALMODS)
            If InvokeRequired Then Invoke(New MethodInvoker(AddressOf MODULE_SCAN_CHART)) Else MODULE_SCAN_CHART()
            WORKER_LOG(CAT_SCN, "Module Scan Complete")
            WORKER_LOG(CAT_NFO, "Duration " & String.Format("{0} hr : {1} min : {2} sec", hr_scan, min_scan, sec_scan))
            MODULE_SCAN_FINISHED()

        Catch ex As Threading.ThreadAbortException
            ' Build switching and the scanner button abort T1; the counters are zeroed so the
            ' chart shows no half-finished scan. BeginInvoke lets T1 end without waiting for the
            ' window's thread, which may be starting the next scan.
            BeginInvoke(New MethodInvoker(Sub()
                                              MODULE_SCAN_ABORTED()
                                              HOME_APP_STATUS.Text = "APP STATUS: IDLE"
                                              HOME_PROCESS_MODULE_SCANNER_BUTTON.Text = "Module Scan : Idle"
                                          End Sub))
        Catch ex As Exception When IsDisposed OrElse Not IsHandleCreated
            ' The window has closed, so the last Invoke found no handle: T1 ends with no more writes.
        Catch ex As Exception
            WORKER_LOG(CAT_ERR, "Module Scan Failure: " & ex.Message)
            MODULE_SCAN_FINISHED()
        End Try
    End Sub

    Private Sub MODULE_SCAN_FINISHED()
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf MODULE_SCAN_FINISHED))
            Return
        End If
        Try
            TimerEnable(False)
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
        End Try
        HOME_APP_STATUS.Text = "APP STATUS: IDLE"
        HOME_PROCESS_MODULE_SCANNER_BUTTON.Text = "Module Scan : Idle"
    End Sub

#End Region

#Region "MODULE ACTIONS"

    ''' <summary>
    ''' Starts the selected build's updater with "install" and ModuleID. Callers set ModuleNAME,
    ''' ModuleDEV and ModuleID (with its leading space) first. With the local-source switch on,
    ''' the build's dcs_local_source.txt is rewritten before.
    ''' </summary>
    Private Sub MODULE_INSTALL()
        MODULE_LOCAL_SOURCE_WRITE()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Installing " & ModuleNAME)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            Dim PROC As New Process
            PROC.StartInfo.UseShellExecute = True
            ' The verb has no trailing space; ModuleID brings its own leading one.
            PROC.StartInfo.Arguments = "install" & ModuleID
            PROC.StartInfo.FileName = SELECTED_UPDATER
            PROC.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
            ' Start does not wait for the updater; MASTER_UPD_TIMER watches it.
            PROC.Start()
            PROC.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Installing " & ModuleNAME)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Updater Path")
        End Try

        ' The timer starts even when launching the updater threw.
        MASTER_UPD_TIMER.Start()
        If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
            NOTIFY_ICON_MAIN.BalloonTipText = "Installing Module:" & Environment.NewLine & ModuleNAME & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
            NOTIFY_ICON_MAIN.ShowBalloonTip(500)
        End If
        ' Focus decides the action in the tile handlers, so it leaves the action button.
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub

    ''' <summary>
    ''' Same sequence as MODULE_INSTALL with the "uninstall" verb, without the local-source step.
    ''' </summary>
    Private Sub MODULE_UNINSTALL()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Un-Installing " & ModuleNAME)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            Dim PROC As New Process
            PROC.StartInfo.UseShellExecute = True
            PROC.StartInfo.Arguments = "uninstall" & ModuleID
            PROC.StartInfo.FileName = SELECTED_UPDATER
            PROC.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
            PROC.Start()
            PROC.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Un-Installing " & ModuleNAME)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Check Updater Path")
        End Try

        MASTER_UPD_TIMER.Start()
        If SETTINGS_NOTIFICATIONS_SWITCH.Switched Then
            NOTIFY_ICON_MAIN.BalloonTipText = "Un-Installing Module:" & Environment.NewLine & ModuleNAME & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
            NOTIFY_ICON_MAIN.ShowBalloonTip(500)
        End If
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub

    ''' <summary>
    ''' Opens the module's manual folder under the selected build through the shell. Callers set
    ''' ModuleNAME, ModuleDEV and ModulePDFPATH (leading backslash) first.
    ''' </summary>
    Private Sub MODULE_MANUAL()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening " & ModuleNAME & " Manuals")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
        Try
            ' A missing Doc folder is reported below, like a failed start. Checked first because a
            ' shell that is not Explorer may take a missing path without an error.
            If Not Directory.Exists(SELECTED_BUILDPATH & ModulePDFPATH) Then Throw New DirectoryNotFoundException(SELECTED_BUILDPATH & ModulePDFPATH)
            Process.Start(SELECTED_BUILDPATH & ModulePDFPATH)
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "No Manuals For " & ModuleNAME)
        End Try
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub

    ''' <summary>
    ''' Opens ModulePROD_PAGE in the default browser. The TELDEVIK product buttons set only
    ''' ModuleNAME, ModuleDEV and ModulePROD_PAGE, so nothing else is read here.
    ''' </summary>
    Private Sub MODULE_ED_STORE()
        If (ModulePROD_PAGE <> "") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening " & ModuleNAME & " E-Shop")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Developer: " & ModuleDEV)
            Try
                Process.Start(ModulePROD_PAGE)
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Error Check Network/Browser")
            End Try
            ActiveControl = TAB_CONTROL_MAIN_MODULES
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "No Shop Page For " & ModuleNAME)
        End If
    End Sub

    ''' <summary>
    ''' Installs or un-installs every checked, eligible module tile in one updater call. The
    ''' caller sets Module_INSTALL_MODE ("install"/"uninstall") and Module_INSTALL_TYPE
    ''' ("Installing "/"Un-Installing "). The IDs come from the module catalogue.
    ''' </summary>
    Private Sub MODULE_INSTALL_MULTIPLE()
        Dim MODULE_IDS As String = ""
        Dim MODULE_COUNT As Integer = 0
        MODULE_CATALOGUE_LOAD()
        ' A module scan may reload the list meanwhile, so the loop reads it as it stands now.
        For Each ROW As MODULE_CATALOGUE_ROW In MODULE_CATALOGUE_ROWS.ToArray()
            If ROW.CHECKBOX IsNot Nothing AndAlso ROW.CHECKBOX.Checked AndAlso CStr(ROW.CHECKBOX.Tag) <> "Not Eligible" AndAlso ROW.ID <> "" Then
                MODULE_IDS = MODULE_IDS & ROW.ID
                MODULE_COUNT += 1
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & Module_INSTALL_TYPE & ROW.NAME)
            End If
        Next
        If MODULE_COUNT = 0 Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "No Module(s) Selected")
            Exit Sub
        End If

        MODULE_LOCAL_SOURCE_WRITE()

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & Module_INSTALL_TYPE & MODULE_COUNT & " Module(s)")
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater")
            Dim EXE_INSTALL As New Process
            EXE_INSTALL.StartInfo.UseShellExecute = True
            ' Each ID carries its leading space, so "install" & " A" & " B" gives "install A B".
            EXE_INSTALL.StartInfo.Arguments = Module_INSTALL_MODE & MODULE_IDS
            EXE_INSTALL.StartInfo.FileName = SELECTED_UPDATER
            EXE_INSTALL.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
            EXE_INSTALL.Start()
            EXE_INSTALL.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")
        End Try
        If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
            NOTIFY_ICON_MAIN.BalloonTipText = Module_INSTALL_TYPE & "Selected Modules" & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
            NOTIFY_ICON_MAIN.ShowBalloonTip(500)
        End If
        ' The timer's finish branch unchecks the tiles when the uncheck-after-install switch is on.
        MASTER_UPD_TIMER.Start()
        ActiveControl = TAB_CONTROL_MAIN_MODULES
    End Sub

    ''' <summary>
    ''' With the local-source switch on, rewrites the build's dcs_local_source.txt to hold
    ''' SELECTED_LOCAL_SOURCE (deleted first, because the write appends).
    ''' </summary>
    Private Sub MODULE_LOCAL_SOURCE_WRITE()
        Try
            If ADV_UPD_OPTIONS_LOCALSOURCE.Switched Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\dcs_local_source.txt") Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                    My.Computer.FileSystem.DeleteFile(SELECTED_BUILDPATH & "\dcs_local_source.txt")
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                    My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                    My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\dcs_local_source.txt", SELECTED_LOCAL_SOURCE, True)
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                End If
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
        End Try
    End Sub

#End Region

End Class
