' Wires buttons on the main form to web pages, a DirectX diagnostics report, the render-API choice
' and the steps run before the sim starts. The link buttons each log a line to TextBox_LOG_NEWUI
' and hand a web address to the shell, and a failure only logs a message. The diagnostics button
' checks T7 before starting it, and DXDIAG_MULTI_THREAD writes the report under APP_UserP, waits
' for it, then opens it. LAUNCH_EXTERNAL_APPS reads the switches and checkboxes, starts the chosen
' helpers, writes autoexec.cfg and runs the custom batch file. ADV_LAUNCH_SCAN fills the two
' editor boxes from those same files, and the render-API handler sets VR_MODE.
Imports System.IO
Imports System.Management
Imports System.Net.WebRequestMethods
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DCS_Updater_GUI_Utility.LogoObject
Imports DCS_Updater_GUI_Utility.MODIDstructure
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports MetroSet_UI
Imports System.ServiceProcess

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' Passing a web address to Process.Start lets the shell open it in the default browser. The
    ''' same pattern repeats in the next four handlers, with only the log text and the address
    ''' changing.
    ''' </summary>
    Private Sub Button_ED_BETA_CHANGELOGS_Click(sender As Object, e As EventArgs) Handles Button_ED_BETA_CHANGELOGS.Click


        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Open Beta Branch Changelogs in Browser")
            ' If no browser or handler can take the address, Process.Start throws and the Catch
            ' only logs a line, so the click never shows an error dialog.
            System.Diagnostics.Process.Start("https://www.digitalcombatsimulator.com/en/news/changelog/openbeta/")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try


    End Sub
    Private Sub Button_ACTIVE_BUILDS_Click(sender As Object, e As EventArgs) Handles Button_ACTIVE_BUILDS.Click


        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Supported Versions List in Browser")
            System.Diagnostics.Process.Start("https://forums.eagle.ru/topic/94816-guide-info-dcs-updater-usage-version-numbers-module-ids/?do=findComment&comment=2341687")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub
    Private Sub Button_LEGACY_BUILDS_Click(sender As Object, e As EventArgs) Handles Button_LEGACY_BUILDS.Click

        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Legacy Versions List in Browser")
            System.Diagnostics.Process.Start("https://forums.eagle.ru/topic/94816-guide-info-dcs-updater-usage-version-numbers-module-ids/?do=findComment&comment=2432660")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub
    Private Sub Button_MODULE_IDS_Click(sender As Object, e As EventArgs) Handles Button_MODULE_IDS.Click

        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Supported Versions List in Browser")
            System.Diagnostics.Process.Start("https://forum.dcs.world/topic/94816-guide-info-dcs-updater-usage-version-numbers-module-ids/?do=findComment&comment=2621546")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try
    End Sub
    Private Sub Button_ED_INSTALLERS_Click(sender As Object, e As EventArgs) Handles Button_ED_INSTALLERS.Click

        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching ED Sim Installers / Updaters in Browser")
            System.Diagnostics.Process.Start("https://updates.digitalcombatsimulator.com/")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Browser / Network Exception")
        End Try

    End Sub

    Private Sub Button_DXDIAG_GEN_Click(Sender As Object, e As EventArgs) Handles Button_DXDIAG_GEN.Click
        DXDIAG()
    End Sub
    ''' <summary>
    ''' Allows only one report at a time. While T7 is alive, a click only logs a wait notice;
    ''' otherwise Timer_SCAN_RESET runs first and then T7 is started.
    ''' </summary>
    Private Sub DXDIAG()
        If T7.IsAlive = False Then
            Timer_SCAN_RESET()
            T7.Start()
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "DXDiag File is Being Generated")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for Process to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub
    ''' <summary>
    ''' Builds the diagnostics report as a text file under APP_UserP and then opens it, updating
    ''' Label_APP_STATUS at each stage.
    ''' </summary>
    Private Sub DXDIAG_MULTI_THREAD()
        Dim DXDIAG_PATH As Object = APP_UserP
        Dim ARGUMENTS As String = " /t "
        Dim DXDIAGLOC As New Process()
        ' Deleting the previous report first means the file opened later can only be the one this
        ' run wrote, not a leftover.
        If My.Computer.FileSystem.FileExists(DXDIAG_PATH & "\dxdiag.txt") Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Deleting old DXDIAG file")
            My.Computer.FileSystem.DeleteFile(DXDIAG_PATH & "\dxdiag.txt")
        End If
        Label_APP_STATUS.Text = "APP STATUS: GENERATING DXDIAG FILE"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Generating DXDIAG file")
        DXDIAGLOC.StartInfo.UseShellExecute = True
        ' The /t switch makes dxdiag save a text report to the given path. The surrounding quotes
        ' keep a path containing spaces together as one argument.
        DXDIAGLOC.StartInfo.Arguments = ARGUMENTS & """" & DXDIAG_PATH & "\dxdiag.txt"""
        DXDIAGLOC.StartInfo.FileName = "dxdiag"
        DXDIAGLOC.Start()
        ' WaitForExit blocks here until dxdiag has finished writing, so the Process.Start below
        ' finds a complete file. The status label shows GENERATING for that whole time.
        DXDIAGLOC.WaitForExit()
        Label_APP_STATUS.Text = "APP STATUS: OPENING DXDIAG FILE"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening DXDIAG file")
        ' Starting a .txt path opens it with whatever program the shell associates with text
        ' files.
        Process.Start(DXDIAG_PATH & "\dxdiag.txt")
        Label_APP_STATUS.Text = "APP STATUS: IDLE"
    End Sub
    Private Sub Button_MANAGE_EXT_APPS_Click(Sender As Object, e As EventArgs) Handles Button_MANAGE_EXT_APPS.Click
        MetroSetTabControl_MAIN.SelectedTab = TAB_CONTROL_MAIN_APP_SETTINGS
    End Sub
    ''' <summary>
    ''' Runs the pre-launch steps in a fixed order: optional helper apps, then autoexec.cfg, then
    ''' the custom batch file. Each step is gated by its own switch, so any of them can be turned
    ''' off on its own.
    ''' </summary>
    Private Sub LAUNCH_EXTERNAL_APPS()
        If MetroSetSwitch_EXTAPPS.Switched = True Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching External Apps")
            ' Each checkbox is tested separately, so any mix of the eleven helpers, from none to
            ' all, is started in the order listed.
            If CheckBox_TRACKIR.Checked Then
                TRACK_IR_LAUNCH()
            End If

            If CheckBox_TEAMSPEAK.Checked Then
                TEAMSPEAK_LAUNCH()
            End If

            If CheckBox_TACVIEW.Checked Then
                TACVIEW_LAUNCH()
            End If

            If CheckBox_SRS.Checked Then
                SRS_LAUNCH()
            End If

            If CheckBox_OpenComposite.Checked Then
                OPEN_COMPOSITE_LAUNCH()
            End If

            If CheckBox_OPENXR_TOOLKIT.Checked Then
                OPENXRTOOLKIT_LAUNCH()
            End If

            If CheckBox_CUS_01.Checked Then
                CUS_01_LAUNCH()
            End If
            If CheckBox_CUS_02.Checked Then
                CUS_02_LAUNCH()
            End If
            If CheckBox_CUS_03.Checked Then
                CUS_03_LAUNCH()
            End If
            If CheckBox_CUS_04.Checked Then
                CUS_04_LAUNCH()
            End If
            If CheckBox_CUS_05.Checked Then
                CUS_05_LAUNCH()
            End If
            ' The modal box holds this method until the user presses OK, giving the helpers time
            ' to start before the remaining steps run.
            MetroSet_UI.Forms.MetroSetMessageBox.Show(Me, "Please wait for all external apps to load before launching the sim." & Environment.NewLine & "Press OK to Launch the Sim", "Notice:", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        If MetroSetSwitch_LAUNCH_AUTOEXEC.Switched = True Then
            ' Overwrites autoexec.cfg under SELECTED_SAVEGPATH with the editor text as ASCII
            ' (append is False). No Try wraps this write, so an I/O error propagates to the
            ' caller.
            My.Computer.FileSystem.WriteAllText(SELECTED_SAVEGPATH & "\Config\autoexec.cfg", TextBox_LAUNCH_AUTOEXEC.Text, False, System.Text.Encoding.ASCII)
        End If

        If MetroSetSwitch_LAUNCH_SCRIPTS.Switched = True Then
            Try
                ' The editor text is saved before running, so the batch file that executes is
                ' exactly what the box shows.
                My.Computer.FileSystem.WriteAllText(APP_UserP & "\DCS Updater Custom Scripts.bat", TextBox_LAUNCH_SCRIPTS.Text, False, System.Text.Encoding.ASCII)
                Dim LAUNCH_SCRIPTS As New Process With {
                    .StartInfo = New ProcessStartInfo With {
                        .UseShellExecute = True,
                        .FileName = APP_UserP & "\DCS Updater Custom Scripts.bat",
                        .WorkingDirectory = APP_UserP
                    }
                }
                LAUNCH_SCRIPTS.Start()
                ' The launch continues only after the script exits, so a script that never exits
                ' holds this method here.
                LAUNCH_SCRIPTS.WaitForExit()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Custom Script Error, Script Skipped")
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Maps the render-API choice onto the command-line flags stored in VR_MODE. Each block tests
    ''' SelectedItem on its own, and an item matching none of them leaves VR_MODE unchanged.
    ''' </summary>
    Private Sub MetroSetComboBox_RENDER_API_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroSetComboBox_RENDER_API.SelectedIndexChanged

        If MetroSetComboBox_RENDER_API.SelectedItem = "Oculus VR API" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Oculus VR")
            ' Builds below OculusVR get only the generic enable flag, and builds at or above it
            ' also get --force_oculus_VR. For example, if OculusVR were 5, build 4 would give
            ' --force_enable_VR and build 5 would give both flags.
            If SELECTED_BUILDVERS < OculusVR Then
                VR_MODE = "--force_enable_VR"
            ElseIf SELECTED_BUILDVERS >= OculusVR Then
                VR_MODE = "--force_enable_VR --force_oculus_VR"
            End If
        End If
        If MetroSetComboBox_RENDER_API.SelectedItem = "Steam VR API" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Steam VR")
            VR_MODE = "--force_enable_VR --force_steam_VR"
        End If
        If MetroSetComboBox_RENDER_API.SelectedItem = "Open XR API" Then
            ' This branch compares BUILD, not SELECTED_BUILDVERS, against OpenXR. Below that value
            ' it uses the Steam VR flags while still logging Open XR.
            If BUILD >= OpenXR Then
                VR_MODE = "--force_enable_VR --force_OpenXR"
            Else
                VR_MODE = "--force_enable_VR --force_steam_VR"
            End If
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Open XR")
        End If

        If MetroSetComboBox_RENDER_API.SelectedItem = "Windows Default" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Windows Default")
            ' Windows Default and an empty selection both produce only --force_enable_VR. The
            ' empty case below also writes Windows Default back into the combo box so that the
            ' choice is visible.
            MetroSetComboBox_RENDER_API.SelectedItem = "Windows Default"
            VR_MODE = "--force_enable_VR"
        End If

        If MetroSetComboBox_RENDER_API.SelectedItem = "" Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SET & "VR Rendering Driver Set to Windows Default")
            MetroSetComboBox_RENDER_API.SelectedItem = "Windows Default"
            VR_MODE = "--force_enable_VR"
        End If

    End Sub
    ''' <summary>
    ''' Loads autoexec.cfg and the custom batch file into their editor boxes, so
    ''' LAUNCH_EXTERNAL_APPS and the save button write back what the user last had.
    ''' </summary>
    Private Sub ADV_LAUNCH_SCAN()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning for User Autoexec.cfg")
        Dim AUTOEXECPATH As Object = SELECTED_SAVEGPATH & "\Config\autoexec.cfg"
        Try
            ' When the file is absent, the box keeps its current text and the Loaded line is still
            ' logged. Only an exception during the read logs the warning.
            If My.Computer.FileSystem.FileExists(AUTOEXECPATH) Then
                Dim sr As New StreamReader(CStr(AUTOEXECPATH))
                TextBox_LAUNCH_AUTOEXEC.Text = sr.ReadToEnd()
                sr.Close()
            End If
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "User DCS Autoexec.cfg Loaded")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Autoexec.cfg File")
        End Try

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning for User DCS Updater Custom Scripts.bat")
        Dim SCRIPTSPATH As Object = APP_UserP & "\DCS Updater Custom Scripts.bat"
        Try
            ' Same rule as for autoexec.cfg: a missing batch file leaves TextBox_LAUNCH_SCRIPTS as
            ' it was but still logs Loaded.
            If My.Computer.FileSystem.FileExists(SCRIPTSPATH) Then
                Dim sr As New StreamReader(CStr(SCRIPTSPATH))
                TextBox_LAUNCH_SCRIPTS.Text = sr.ReadToEnd()
                sr.Close()
            End If
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "User DCS Updater Custom Scripts.bat Loaded")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Scripts.Bat File")
        End Try


    End Sub

    ''' <summary>
    ''' Saves the batch editor without running it, overwriting the file as ASCII. ", Done" is
    ''' appended to the same log line only when the write succeeds.
    ''' </summary>
    Private Sub Button_SCRIPTS_SAVE_Click(sender As Object, e As EventArgs) Handles Button_SCRIPTS_SAVE.Click
        Try
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving/Updating Launch Scripts.cfg")
            My.Computer.FileSystem.WriteAllText(APP_UserP & "\DCS Updater Custom Scripts.bat", TextBox_LAUNCH_SCRIPTS.Text, False, System.Text.Encoding.ASCII)
            TextBox_LOG_NEWUI.AppendText(", Done")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save Script File, Check Path/File")
        End Try
    End Sub


End Class
