' Generates a DxDiag text report, turns the render API combo selection into VR command-line flags
' held in VR_MODE, and loads, saves and backs up the user's autoexec.cfg and custom scripts .bat
' under SELECTED_SAVEGPATH. Each step writes a line to HOME_LOG_TEXTBOX, built as CUR_DATE & TIME
' & a category prefix & a message. ADV_LAUNCH_SCAN fills the two editor textboxes that the save
' buttons later write back whole. Because saving overwrites the file with whatever the textbox
' holds, the scan has to run for the current path before a save, or the file can be replaced with
' empty or stale text.
Imports System.Management
Imports System.IO
Imports MetroSet_UI.Forms
Imports Microsoft.VisualBasic.FileIO
Imports MetroSet_UI
Imports System.Text
Imports System.Security.Cryptography
Imports MetroSet_UI.Controls
Imports System.Runtime.CompilerServices

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Declared without a type, so it holds an Object. It stays Nothing until the render API
    ''' handler runs, and it keeps its last value whenever the selection matches none of that
    ''' handler's branches.
    ''' </summary>
    Dim VR_MODE

    Friend WithEvents HOME_APP_STATUS As Label
    Friend WithEvents ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX As TextBox
    Friend WithEvents ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX As TextBox


    ''' <summary>
    ''' Runs dxdiag with /t so it writes a plain-text report into the user app folder, waits for it
    ''' to finish, then opens the report through its shell file association. WaitForExit blocks the
    ''' calling thread for the whole time dxdiag runs, and the status label is reset to IDLE only
    ''' after the report has been opened.
    ''' </summary>
    Private Sub DXDIAG_MULTI_THREAD()
        Dim DXDIAG_USER_APP_PATH = USER_PROFILE_APP_PATH
        Dim DXDIAG_SWITCH = " /t "
        Dim PROCESS_DXDIAG As New Process
        ' Deleting the old report first means the file opened at the end is never a stale report
        ' left over from an earlier run.
        If My.Computer.FileSystem.FileExists(DXDIAG_USER_APP_PATH & "\dxdiag.txt") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Deleting old DXDIAG file")
            My.Computer.FileSystem.DeleteFile(DXDIAG_USER_APP_PATH & "\dxdiag.txt")
        End If
        HOME_APP_STATUS.Text = "APP STATUS: GENERATING DXDIAG FILE"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Generating DXDIAG file")
        PROCESS_DXDIAG.StartInfo.UseShellExecute = True
        ' With an app path of C:\Users\Name\App, the arguments become ` /t
        ' "C:\Users\Name\App\dxdiag.txt"`. The quotes keep a path that contains spaces together as
        ' one argument.
        PROCESS_DXDIAG.StartInfo.Arguments = DXDIAG_SWITCH & """" & DXDIAG_USER_APP_PATH & "\dxdiag.txt" & """"
        PROCESS_DXDIAG.StartInfo.FileName = "dxdiag"
        PROCESS_DXDIAG.Start()
        PROCESS_DXDIAG.WaitForExit()
        HOME_APP_STATUS.Text = "APP STATUS: OPENING DXDIAG FILE"
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening DXDIAG file")
        Process.Start(DXDIAG_USER_APP_PATH & "\dxdiag.txt")
        HOME_APP_STATUS.Text = "APP STATUS: IDLE"
    End Sub

    ''' <summary>
    ''' Each If is tested on its own, in order, against the exact item text, and the branch that
    ''' matches overwrites VR_MODE. New Version(BUILD) throws if BUILD is not a parseable version
    ''' string, and that happens before any branch runs.
    ''' </summary>
    Private Sub ADV_LAUNCH_OPTIONS_RENDER_API_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ADV_LAUNCH_OPTIONS_RENDER_API.SelectedIndexChanged
        Dim BUILD_VERSION As New Version(BUILD)

        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Oculus VR Runtimes" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Oculus VR")
            Dim VERSIONS_CHART_SIM_RESULT As New Version(VERSIONS_CHART_OPTIONS_OCULUSVR)
            ' CompareTo returns <= 0 when the chart version is at or below the running build. With
            ' a chart value of 2.7.0 and a BUILD of 2.8.1, it returns -1, so the Oculus flag is
            ' added. With a BUILD of 2.5.6, it returns 1, and only --force_enable_VR is used.
            If VERSIONS_CHART_SIM_RESULT.CompareTo(BUILD_VERSION) <= 0 Then
                VR_MODE = "--force_enable_VR --force_oculus_VR"
            Else
                VR_MODE = "--force_enable_VR"
            End If
        End If

        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Steam VR Runtimes" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Steam VR")
            Dim VERSIONS_CHART_SIM_RESULT As New Version(VERSIONS_CHART_SIM_STEAMVR)
            If VERSIONS_CHART_SIM_RESULT.CompareTo(BUILD_VERSION) <= 0 Then
                VR_MODE = "--force_enable_VR --force_steam_VR"
            Else
                VR_MODE = "--force_enable_VR"
            End If

        End If

        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Open XR Runtimes" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Open XR")
            Dim VERSIONS_CHART_OPTIONS_RESULT As New Version(VERSIONS_CHART_OPTIONS_OPENXR)
            ' Builds older than the OpenXR threshold fall back to the Steam VR flag here rather
            ' than to the bare enable flag that the other runtimes use.
            If VERSIONS_CHART_OPTIONS_RESULT.CompareTo(BUILD_VERSION) <= 0 Then
                VR_MODE = "--force_enable_VR --force_OpenXR"
            Else
                VR_MODE = "--force_enable_VR --force_steam_VR"
            End If

        End If

        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Windows Default" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Windows Default")
            ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Windows Default"
            VR_MODE = "--force_enable_VR"
        End If

        ' An empty selection is treated like Windows Default, and the combo is set to show that
        ' item.
        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Windows Default")
            ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Windows Default"
            VR_MODE = "--force_enable_VR"

        End If

        ' This branch and the ones below it can only match while the debug switch has added their
        ' items to the combo.
        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Varjo VR Runtimes" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Varjo VR Runtimes")
            VR_MODE = "--force_enable_VR --force_varjo_VR"
        End If


        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Fake VR Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Fake VR Mode")
            VR_MODE = "--force_enable_VR --force_fake_VR"
        End If

        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Fake VR-4 Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Fake VR-4 Mode")
            VR_MODE = "--force_enable_VR --force_fake_VR_4"
        End If

        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "VRG 2 Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to VRG 2 Mode")
            VR_MODE = "--force_enable_VR --force_VRG_2"
        End If

        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "VRG 4 Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to VRG 4 Mode")
            VR_MODE = "--force_enable_VR --force_VRG_4"
        End If

        If ADV_LAUNCH_OPTIONS_RENDER_API.SelectedItem = "Primary Stereo Mode" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Primary Stereo Mode")
            VR_MODE = "--force_enable_VR --primary_stereo"
        End If

    End Sub

    ''' <summary>
    ''' Switching on appends the six experimental entries to the end of the list. Switching off
    ''' removes them again by their text, which hides the matching branches of the render API
    ''' handler.
    ''' </summary>
    Sub ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES_Switched(ByVal Sender As System.Object) Handles ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.SwitchedChanged

        If ADV_LAUNCH_OPTIONS_RENDER_API_DEBUG_MODES.Switched = True Then
            'Varjo Experimental Setting
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Add("Varjo VR Runtimes")

            'Other Experimental Settings
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Add("Fake VR Mode")
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Add("Fake VR-4 Mode")
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Add("VRG 2 Mode")
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Add("VRG 4 Mode")
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Add("Primary Stereo Mode")
        Else
            'Varjo Experimental Setting
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Remove("Varjo VR Runtimes")

            'Other Experimental Settings
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Remove("Fake VR Mode")
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Remove("Fake VR-4 Mode")
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Remove("VRG 2 Mode")
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Remove("VRG 4 Mode")
            ADV_LAUNCH_OPTIONS_RENDER_API.Items.Remove("Primary Stereo Mode")
        End If
    End Sub


    ''' <summary>
    ''' Each file is read in its own Try, so a failure on autoexec.cfg does not stop the scripts
    ''' file from being scanned. The ElseIf re-checks existence, so it acts as a plain Else.
    ''' </summary>
    Private Sub ADV_LAUNCH_SCAN()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning for User Autoexec.cfg")
        Dim USER_AUTOEXEC_CONFIG_PATH = SELECTED_SAVEGPATH & "\Config\autoexec.cfg"
        Try
            If My.Computer.FileSystem.FileExists(USER_AUTOEXEC_CONFIG_PATH) Then
                ' Clearing before the read means that if the read fails, the box is left empty
                ' instead of showing text from a previously scanned path.
                ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Clear()
                Dim sr As New StreamReader(CStr(USER_AUTOEXEC_CONFIG_PATH))
                ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Text = sr.ReadToEnd()
                sr.Close()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "User DCS Autoexec.cfg Loaded")
            ElseIf My.Computer.FileSystem.FileExists(USER_AUTOEXEC_CONFIG_PATH) = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "User DCS Autoexec.cfg Does Not Exist")
                ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Clear()
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Autoexec.cfg File")
        End Try
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning for User DCS Updater Custom Scripts.bat")
        ' The scripts file sits directly in SELECTED_SAVEGPATH, while autoexec.cfg sits in its
        ' Config subfolder. The save buttons use the same two paths.
        Dim USER_GENERAL_FOLDER_SCRIPTS = SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat"
        Try
            If My.Computer.FileSystem.FileExists(USER_GENERAL_FOLDER_SCRIPTS) Then
                ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Clear()
                Dim srScripts As New StreamReader(CStr(USER_GENERAL_FOLDER_SCRIPTS))
                ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text = srScripts.ReadToEnd()
                srScripts.Close()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "User DCS Updater Custom Scripts.bat Loaded")
            ElseIf My.Computer.FileSystem.FileExists(USER_GENERAL_FOLDER_SCRIPTS) = False Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "User DCS Updater Custom Scripts.bat Does Not Exist")
                ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Clear()
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Scripts.Bat File")
            ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Clear()
        End Try
    End Sub


    ''' <summary>
    ''' Overwrites the scripts file (append = False) with the textbox text encoded as ASCII, so any
    ''' non-ASCII character is written as '?'. ", Done" is added to the same log line only when the
    ''' write succeeds.
    ''' </summary>
    Private Sub ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON_Click(sender As Object, e As EventArgs) Handles ADV_LAUNCH_OPTIONS_SCRIPTS_SAVE_BUTTON.Click
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving/Updating Launch Scripts.cfg")
            My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat", ADV_LAUNCH_OPTIONS_LAUNCH_SCRIPTS_TEXTBOX.Text, False, System.Text.Encoding.ASCII)
            HOME_LOG_TEXTBOX.AppendText(", Done")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save Script File, Check Path/File")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current scripts file into the user app folder, not the game folder, under a name
    ''' such as DCS Updater Custom Scripts_MMddyyyy_HHmmss.bat. The timestamp only goes down to the
    ''' second, so two backups made within the same second get the same target name.
    ''' </summary>
    Private Sub ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON_Click(sender As Object, e As EventArgs) Handles ADV_LAUNCH_OPTIONS_SCRIPTS_BACKUP_BUTTON.Click
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Backing up Scripts File")
            Dim cfgfilename As String = "DCS Updater Custom Scripts.bat"
            ' Replace swaps ".bat" for "_" + timestamp + ".bat". The literal name contains ".bat"
            ' only once, so the stamp lands just before the extension.
            cfgfilename = cfgfilename.Replace(".bat", "_" + DateTime.Now.ToString("MMddyyyy_HHmmss") + ".bat")
            FileCopy(SELECTED_SAVEGPATH & "\DCS Updater Custom Scripts.bat", USER_PROFILE_APP_PATH & "\" & cfgfilename)
            HOME_LOG_TEXTBOX.AppendText(", Done")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Backup Scripts File, Check Path/File")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the autoexec textbox to Config\autoexec.cfg with the same overwrite and ASCII rules
    ''' as the scripts save. Any exception, such as a missing folder or a denied write, is logged as
    ''' an error, and no ", Done" is added.
    ''' </summary>
    Private Sub ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON_Click(sender As Object, e As EventArgs) Handles ADV_LAUNCH_OPTIONS_AUTOEXEC_SAVE_BUTTON.Click
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving/Updating Autoexec.cfg")
            My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\Config\autoexec.cfg", ADV_LAUNCH_OPTIONS_LAUNCH_AUTOEXEC_TEXTBOX.Text, False, System.Text.Encoding.ASCII)
            HOME_LOG_TEXTBOX.AppendText(", Done")
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save/Update autoexe.cfg")
        End Try
    End Sub
End Class
