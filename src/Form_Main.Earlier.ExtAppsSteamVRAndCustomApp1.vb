' Detects installed VR runtimes and wires up the controls for custom app slot #1 on the main form,
' keeping results in shared form fields rather than return values. OCULUS_CHECK and STEAMVR_CHECK
' probe fixed install folders first and a user-chosen folder second. They then store the launch
' folder and executable name, set the detection flags, and enable or disable the matching checkbox
' and home launch button with the executable's icon. STEAM_VR_LAUNCH starts whatever
' STEAMLAUNCHPATH and STEAMVR_LAUNCHER hold, so it depends on STEAMVR_CHECK having run first. The
' browse, clear, rename and parameter handlers each update one stored value and then re-run the
' matching check so the UI follows it.
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "OCULUS VR CHECK"
    ''' <summary>
    ''' Runs two independent probes: the client executable decides the Oculus checkbox and launch
    ''' button, then the diagnostics mirror decides OCULUSDETECTED, the mirror button and the render
    ''' combo boxes. Each probe has its own Try, so a failure in the first still lets the second
    ''' run.
    ''' </summary>
    Public Sub OCULUS_CHECK()
        DEFAULTOCULUSPATH = "C:\Program Files\Oculus\"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking For Oculus Software")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")
        Try
            ' The default folder wins; OCULUSUSERPATH is consulted only when the client is absent
            ' here.
            If My.Computer.FileSystem.FileExists(DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus VR Installed")
                CheckBox_OCULUS.Enabled = True
                OCULUSLAUNCHPATH = DEFAULTOCULUSPATH & "\Support\oculus-client\"
                OCULUSVR_LAUNCHER = "OculusClient.exe"
                ' ExtractAssociatedIcon throws if the file is gone by now, and the Catch below
                ' then logs an error while the button keeps its previous state.
                Dim Icon4 As Icon = Icon.ExtractAssociatedIcon(DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe")
                Button_HOME_OVR_LAUNCH.Enabled = True
                ' Clearing the background leaves only the extracted icon bitmap drawn on the
                ' button.
                Button_HOME_OVR_LAUNCH.BackgroundImage = Nothing
                Button_HOME_OVR_LAUNCH.Image = Icon4.ToBitmap
                Button_HOME_OVR_LAUNCH.Text = "Oculus VR"
            Else
                'DEFAULT PATH NOT FOUND
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
                ' The user folder must have the same layout as the install root, with
                ' Support\oculus-client beneath it.
                If My.Computer.FileSystem.FileExists(OCULUSUSERPATH & "\Support\oculus-client\OculusClient.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus VR Installed")
                    CheckBox_OCULUS.Enabled = True
                    OCULUSLAUNCHPATH = OCULUSUSERPATH & "\Support\oculus-client\"
                    OCULUSVR_LAUNCHER = "OculusClient.exe"
                    Dim Icon4 As Icon = Icon.ExtractAssociatedIcon(OCULUSUSERPATH & "\Support\oculus-client\OculusClient.exe")
                    Button_HOME_OVR_LAUNCH.Enabled = True
                    Button_HOME_OVR_LAUNCH.BackgroundImage = Nothing
                    Button_HOME_OVR_LAUNCH.Image = Icon4.ToBitmap
                    Button_HOME_OVR_LAUNCH.Text = "Oculus VR"
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus VR Not Detected")
                    ' Unchecking as well as disabling stops a previously ticked checkbox from
                    ' staying selected once the client is gone.
                    CheckBox_OCULUS.Enabled = False
                    CheckBox_OCULUS.Checked = False
                    Button_HOME_OVR_LAUNCH.Enabled = False
                    Button_HOME_OVR_LAUNCH.BackgroundImage = Nothing
                    Button_HOME_OVR_LAUNCH.Image = Nothing
                    Button_HOME_OVR_LAUNCH.Text = "Oculus VR"
                End If
            End If

        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try

        'DIAGNOSTICS
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Oculus Diagnostics")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")
        Try
            ' OCULUSDETECTED follows the mirror, not the client: a machine with the client but no
            ' diagnostics ends with it False.
            If My.Computer.FileSystem.FileExists(DEFAULTOCULUSPATH & "\Support\oculus-diagnostics\OculusMirror.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Diagnostics Installed")
                OCULUSMIRRORPATH = DEFAULTOCULUSPATH & "\Support\oculus-diagnostics\"
                OCULUSMIRROR_LAUNCHER = "OculusMirror.exe"
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Mirror Enabled")
                OCULUSDETECTED = True
                ' The icon comes from OculusClient.exe under the default folder, so this branch
                ' also needs the client there. If only the mirror exists, the call throws and the
                ' Catch logs it. OCULUSMIRRORPATH and OCULUSDETECTED are already set by then, but
                ' the mirror button and combo boxes keep their earlier state.
                Dim Icon4 As Icon = Icon.ExtractAssociatedIcon(DEFAULTOCULUSPATH & "\Support\oculus-client\OculusClient.exe")
                MetroSetComboBox_RENDER_API.Enabled = True
                MetroSetComboBox_RENDER_MODE.Enabled = True
                MetroSetComboBox_RENDER_SIZE.Enabled = True
                Button_HOME_MIR_LAUNCH.Enabled = True
                Button_HOME_MIR_LAUNCH.BackgroundImage = Nothing

                Button_HOME_MIR_LAUNCH.Image = Icon4.ToBitmap
                Button_HOME_MIR_LAUNCH.Text = "Oculus Mirror"
            Else
                'DEFAULT PATH NOT FOUND
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
                ' Unlike the client lookup, the user path here must point straight at the folder
                ' holding OculusMirror.exe, not at an install root.
                If My.Computer.FileSystem.FileExists(OCULUSUSERPATH & "\OculusMirror.exe") Then
                    OCULUSMIRRORPATH = OCULUSUSERPATH & "\"
                    OCULUSMIRROR_LAUNCHER = "OculusMirror.exe"
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Diagnostics Installed")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Mirror Enabled")
                    OCULUSDETECTED = True
                    ' The icon is taken from the mirror found in the user folder in this user-path
                    ' branch.
                    Dim Icon4 As Icon = Icon.ExtractAssociatedIcon(OCULUSUSERPATH & "\OculusMirror.exe")
                    MetroSetComboBox_RENDER_API.Enabled = True
                    MetroSetComboBox_RENDER_MODE.Enabled = True
                    MetroSetComboBox_RENDER_SIZE.Enabled = True
                    Button_HOME_MIR_LAUNCH.Enabled = True
                    Button_HOME_MIR_LAUNCH.BackgroundImage = Nothing

                    Button_HOME_MIR_LAUNCH.Image = Icon4.ToBitmap
                    Button_HOME_MIR_LAUNCH.Text = "Oculus Mirror"
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Diagnostics Not Installed")
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Oculus Mirror Disabled")
                    OCULUSDETECTED = False
                    ' The render combo boxes are enabled in all three branches, so they stay
                    ' usable without a mirror; only the mirror button is disabled.
                    MetroSetComboBox_RENDER_API.Enabled = True
                    MetroSetComboBox_RENDER_MODE.Enabled = True
                    MetroSetComboBox_RENDER_SIZE.Enabled = True
                    Button_HOME_MIR_LAUNCH.Enabled = False
                    Button_HOME_MIR_LAUNCH.BackgroundImage = Nothing
                    Button_HOME_MIR_LAUNCH.Image = Nothing
                    Button_HOME_MIR_LAUNCH.Text = "Oculus Mirror"
                End If
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

#End Region

#Region "STEAM VR CHECK"
    Private Sub Button_BROWSE_STEAMVR_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_STEAMVR_1.Click
        ' Cancelling the dialog leaves STEAMUSERPATH and the current detection state untouched.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            STEAMUSERPATH = FolderBrowserDialog1.SelectedPath
            ' The chosen folder only matters if both default folders lack SteamVR, because
            ' STEAMVR_CHECK tries them first.
            STEAMVR_CHECK()
        End If
    End Sub

    Private Sub Button_CLEAR_STEAM_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_STEAM_1.Click
        ' Clearing only changes the result when SteamVR was found through the user folder; with a
        ' default install the re-check still detects it.
        STEAMUSERPATH = ""
        STEAMVR_CHECK()
    End Sub
    ''' <summary>
    ''' Probes in order Program Files (x86), Program Files, then STEAMUSERPATH, and the first folder
    ''' with vrmonitor.exe under steamapps\common\SteamVR\bin\win64 sets STEAMLAUNCHPATH. For
    ''' example, with Steam in both Program Files folders, the x86 copy is used and the user path is
    ''' never logged as checked.
    ''' </summary>
    Private Sub STEAMVR_CHECK()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for SteamVR Software")

        Dim checkpath_x86 As String = "C:\Program Files (x86)\Steam\"
        Dim checkpath As String = "C:\Program Files\Steam\"

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Paths")
        Try
            If My.Computer.FileSystem.FileExists(checkpath_x86 & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe") Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SteamVR Software Installed")
                STEAMDETECTED = True
                CheckBox_STEAMVR.Visible = True
                CheckBox_STEAMVR.Enabled = True
                STEAMLAUNCHPATH = checkpath_x86 & "\steamapps\common\SteamVR\bin\win64\"
                STEAMVR_LAUNCHER = "vrmonitor.exe"
                Dim Icon4 As Icon = Icon.ExtractAssociatedIcon(checkpath_x86 & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe")
                Button_HOME_SVR_LAUNCH.Enabled = True
                Button_HOME_SVR_LAUNCH.BackgroundImage = Nothing
                Button_HOME_SVR_LAUNCH.Image = Icon4.ToBitmap
                Button_HOME_SVR_LAUNCH.Text = "Steam VR"

            Else
                If My.Computer.FileSystem.FileExists(checkpath & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe") Then
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SteamVR Software Installed")
                    STEAMDETECTED = True
                    CheckBox_STEAMVR.Visible = True
                    CheckBox_STEAMVR.Enabled = True
                    STEAMLAUNCHPATH = checkpath & "\steamapps\common\SteamVR\bin\win64\"
                    STEAMVR_LAUNCHER = "vrmonitor.exe"
                    Dim Icon4 As Icon = Icon.ExtractAssociatedIcon(checkpath & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe")
                    Button_HOME_SVR_LAUNCH.Enabled = True
                    Button_HOME_SVR_LAUNCH.BackgroundImage = Nothing
                    Button_HOME_SVR_LAUNCH.Image = Icon4.ToBitmap
                    Button_HOME_SVR_LAUNCH.Text = "Steam VR"
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
                    ' STEAMUSERPATH is treated as a Steam root; the same fixed subpath is appended
                    ' to it as to the defaults.
                    If My.Computer.FileSystem.FileExists(STEAMUSERPATH & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe") Then
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SteamVR Software Installed")
                        STEAMDETECTED = True
                        CheckBox_STEAMVR.Visible = True
                        CheckBox_STEAMVR.Enabled = True
                        STEAMLAUNCHPATH = STEAMUSERPATH & "\steamapps\common\SteamVR\bin\win64\"
                        STEAMVR_LAUNCHER = "vrmonitor.exe"
                        Dim Icon4 As Icon = Icon.ExtractAssociatedIcon(STEAMUSERPATH & "\steamapps\common\SteamVR\bin\win64\vrmonitor.exe")
                        Button_HOME_SVR_LAUNCH.Enabled = True
                        Button_HOME_SVR_LAUNCH.BackgroundImage = Nothing
                        Button_HOME_SVR_LAUNCH.Image = Icon4.ToBitmap
                        Button_HOME_SVR_LAUNCH.Text = "Steam VR"
                    Else
                        ' This branch unchecks and disables the checkbox but does not hide it, so
                        ' it stays visible after an earlier detection.
                        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SteamVR Software Not Detected")
                        STEAMDETECTED = False
                        CheckBox_STEAMVR.Checked = False
                        CheckBox_STEAMVR.Enabled = False
                        Button_HOME_SVR_LAUNCH.Enabled = False
                        Button_HOME_SVR_LAUNCH.BackgroundImage = Nothing
                        Button_HOME_SVR_LAUNCH.Image = Nothing
                        Button_HOME_SVR_LAUNCH.Text = "Steam VR"
                    End If
                End If
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub
    ''' <summary>
    ''' Relies on STEAMVR_CHECK having filled STEAMLAUNCHPATH and STEAMVR_LAUNCHER. The file name is
    ''' their plain concatenation, so the folder must end with a separator, as every detecting
    ''' branch sets it.
    ''' </summary>
    Private Sub STEAM_VR_LAUNCH()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SteamVR")
        Try
            Dim SteamVR_PROC = New Process()
            ' The shell starts the file, and the working directory is the bin folder so
            ' vrmonitor.exe runs from its own folder.
            SteamVR_PROC.StartInfo.UseShellExecute = True
            SteamVR_PROC.StartInfo.FileName = STEAMLAUNCHPATH & STEAMVR_LAUNCHER
            SteamVR_PROC.StartInfo.WorkingDirectory = STEAMLAUNCHPATH
            SteamVR_PROC.Start()
        Catch ex As Exception
            ' Any start failure, including empty or stale launch values from a failed detection,
            ' is logged here and not rethrown.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch SteamVR")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub

#End Region

#Region "CUSTOM START"

    Private Sub Button_BROWSE_CUS_01_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_CUS_01_1.Click

        ' FileName and Filter are reset before showing so no earlier name is prefilled, and reset
        ' again afterwards so the next use of OpenFileDialog1 starts without this filter.
        OpenFileDialog1.FileName = ""
        ' Label and pattern alternate, giving three choices with executables listed first.
        OpenFileDialog1.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only OK stores a path; cancelling keeps the previous CUS_01_FILEPATH.
            CUS_01_FILEPATH = OpenFileDialog1.FileName
            CUS_01_CHECK()
        End If

        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""

    End Sub

    Private Sub Button_RENAME_CUS_01_Click(sender As Object, e As EventArgs) Handles Button_RENAME_CUS_01_1.Click

        ' Turning an empty name into the default first lets the next test treat a never-named slot
        ' like a default-named one.
        If CUS_01_APPNAME = "" Then
            CUS_01_APPNAME = "Custom App #1"
        End If

        If CUS_01_APPNAME = "Custom App #1" Then
            ' Cancelling the prompt returns an empty string, which the check below turns back into
            ' the default name.
            CUS_01_APPNAME = InputBox("Enter a App Name for Slot #1", "Custom App #1 Name", "Custom App #1")
        Else
            Dim NEWNAME As String = InputBox("Enter a App Name For Slot #1", "Custom App #1 Name", CUS_01_APPNAME)
            ' For a custom name, a blank or cancelled entry keeps the old one: "Tools" stays
            ' "Tools" if the user cancels.
            If NEWNAME <> "" Then CUS_01_APPNAME = NEWNAME
        End If

        If CUS_01_APPNAME = "" Then
            CUS_01_APPNAME = "Custom App #1"
        End If

        CUS_01_CHECK()

    End Sub

    Private Sub Button_CLEAR_CUS_01_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_CUS_01_1.Click
        ' The empty path is passed to CUS_01_CHECK, the same as after a browse.
        CUS_01_FILEPATH = ""
        CUS_01_CHECK()
    End Sub

    Public Sub Button_CUS_01_PARAMS_Click(sender As Object, e As EventArgs) Handles Button_CUS_01_PARAMS_1.Click
        ' Both branches prompt alike, prefilled with the current parameter. Unlike the rename,
        ' cancelling or blanking stores an empty string and so clears any earlier parameter.
        If CUS_01_PARAM = "" Then
            CUS_01_PARAM = InputBox("Enter a Parameter for Custom App #1", "Custom App #1 Parameter", "")
        Else
            CUS_01_PARAM = InputBox("Enter a Parameter for Custom App #1", "Custom App #1 Parameter", CUS_01_PARAM)
        End If
        ' The tooltip shows the parameter after "Parameters: " and ends up with just that label
        ' after a clear.
        ToolTip1.SetToolTip(Button_CUS_01_PARAMS_1, "Parameters: " & CUS_01_PARAM)
        CUS_01_CHECK()

    End Sub

#End Region

End Class
