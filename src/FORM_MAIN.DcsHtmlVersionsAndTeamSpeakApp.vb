' Fetches the DCS version page from the configured host, strips its markup and pulls the release
' and updater versions from fixed lines of the remaining text. It then logs them and writes them
' into the update-option buttons and the home summary. The same file handles the external-apps
' menu for TeamSpeak and TrackIR: browse and clear handlers set a user path and call the check
' routine. The TeamSpeak check fills the shared PATH, LAUNCHER and DETECTED fields, the button
' icon and the menu state. The menu toggles and launch routines then rebuild the executable path
' as PATH & LAUNCHER.
Imports System.Management
Imports Microsoft
Imports System.Net.WebRequestMethods
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Imports System.Runtime
Imports System.Text.RegularExpressions
Imports System.Math

Imports System.Reflection


Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm


    Public Sub DCS_HTML_VERSIONS_CHECK()
        Try
            ' The request targets the host root over plain http; any failure from Create to the
            ' line reads lands in the single Catch below, and the method still goes on to format
            ' and display whatever the version fields hold.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Retrieving DCS Versions")
            Dim FORUM_MAIN_PAGE As String = "http://" & My.Settings.NETWORK_EDMASTER_HOST
            Dim FORUM_MAIN_VERSIONS As String = ""

            Dim DCSVRSNRequest As System.Net.WebRequest = System.Net.WebRequest.Create(FORUM_MAIN_PAGE)
            HOME_HTML_CLEAN_STG1_TEXTBOX.Text = "Extracting..." & Environment.NewLine

            Dim DCSVRSNResponse As System.Net.WebResponse = DCSVRSNRequest.GetResponse()


            ' The whole response body is read into memory; the raw text is shown in the stage-one
            ' box before cleaning so the unprocessed page can be inspected.
            Using DCSVRSNSr As StreamReader = New StreamReader(DCSVRSNResponse.GetResponseStream())
                FORUM_MAIN_VERSIONS = DCSVRSNSr.ReadToEnd()
                DCSVRSNSr.Close()
            End Using

            HOME_HTML_CLEAN_STG1_TEXTBOX.Text = FORUM_MAIN_VERSIONS

            ' Each pass deletes markup in turn: declarations starting with <!, element tags
            ' beginning with a letter, comments, then script and style blocks. Text between tags
            ' is kept with its newlines, which matters because the versions are later picked by
            ' line position.
            FORUM_MAIN_VERSIONS = Regex.Replace(FORUM_MAIN_VERSIONS, "<!(.|\s)*?>", "")
            FORUM_MAIN_VERSIONS = Regex.Replace(FORUM_MAIN_VERSIONS, "</?[a-z][a-z0-9]*[^<>]*>", "")
            FORUM_MAIN_VERSIONS = Regex.Replace(FORUM_MAIN_VERSIONS, "<!--(.|\s)*?-->", "")
            FORUM_MAIN_VERSIONS = Regex.Replace(FORUM_MAIN_VERSIONS, "<script.*?</script>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            FORUM_MAIN_VERSIONS = Regex.Replace(FORUM_MAIN_VERSIONS, "<style.*?</style>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

            ' Loading the cleaned text into the stage-two box lets its Lines property split it
            ' into lines for the fixed-index reads below.
            HOME_HTML_CLEAN_STG2_TEXTBOX.Text = FORUM_MAIN_VERSIONS
            Dim LNES As Integer = HOME_HTML_CLEAN_STG2_TEXTBOX.Lines.Length
            ' With zero lines the loop body never runs and both version fields keep their previous
            ' values.
            For a = 0 To LNES - 1

                ' Indexes are zero-based, so these read the 52nd and 57th lines of the cleaned
                ' text. If the page has fewer lines, IndexOutOfRangeException is thrown and
                ' handled by the Catch, which only logs.
                VERSIONS_CHART_SIM_DCS_REL_VER_A = HOME_HTML_CLEAN_STG2_TEXTBOX.Lines(51).ToString
                VERSIONS_CHART_SIM_DCS_UPD_VER_A = HOME_HTML_CLEAN_STG2_TEXTBOX.Lines(56).ToString

            Next
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Exception Unable to Access DCS Versions")
        End Try
        ' Runs after the Try, so it also applies to values left over from an earlier run. For
        ' example "Latest stable version is X" becomes "X". The prefixes contain no regex
        ' metacharacters, so they match literally.
        VERSIONS_CHART_SIM_DCS_REL_VER_A = Regex.Replace(VERSIONS_CHART_SIM_DCS_REL_VER_A, "Latest stable version is ", "")
        ' The open beta version is a fixed string, not read from the page.
        VERSIONS_CHART_SIM_DCS_OPB_VER_A = "2.9.2.49940"
        VERSIONS_CHART_SIM_DCS_UPD_VER_A = Regex.Replace(VERSIONS_CHART_SIM_DCS_UPD_VER_A, "Latest released DCS_updater is ", "")

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "DCS Version Checks Complete")

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Release: " & VERSIONS_CHART_SIM_DCS_REL_VER_A)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Open Beta: " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " (Discontinued)")
        ' The alpha field is not assigned in this method, so whatever value it already holds is
        ' shown.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Alpha: " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " (Discontinued)")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater: " & VERSIONS_CHART_SIM_DCS_UPD_VER_A)

        ' Each update button gets a three-line label with the version in parentheses; the
        ' user-build button always shows "Version Not Set" here.
        ADV_UPD_OPTIONS_UPDATE_REL.Text = "UPDATE" & Environment.NewLine & "TO THE LATEST RELEASE BUILD" & Environment.NewLine & "( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
        ADV_UPD_OPTIONS_UPDATE_BETA.Text = "UPDATE" & Environment.NewLine & "TO THE LATEST OPEN BETA BUILD" & Environment.NewLine & "( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
        ADV_UPD_OPTIONS_UPDATE_ALPHA.Text = "UPDATE" & Environment.NewLine & "TO THE LATEST OPEN ALPHA BUILD" & Environment.NewLine & "( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
        ADV_UPD_OPTIONS_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "( Version Not Set )"


        ' One multi-line summary lists the active release and updater versions first, then the
        ' inactive beta and alpha branches with their fixed notes.
        HOME_VERSIONS_DATA.Text = "Latest Active DCS World Versions: " & Environment.NewLine & ">> DCS World: " & VERSIONS_CHART_SIM_DCS_REL_VER_A & Environment.NewLine & Environment.NewLine & "Latest Active DCS Updater Versions: " & Environment.NewLine & ">> DCS Updater 64-Bit Version: " & VERSIONS_CHART_SIM_DCS_UPD_VER_A & Environment.NewLine & Environment.NewLine & "Latest Inactive DCS World Versions:" & Environment.NewLine & ">> DCS World Beta: " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & Environment.NewLine & "       ( Branch Moved to Inactive on 12/28/2023 )" & Environment.NewLine & Environment.NewLine & ">> DCS World Alpha: " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & Environment.NewLine & "       ( Branch Moved to Inactive on 01/05/2018 )"
    End Sub

    Private Sub SETTINGS_MANAGE_EXT_APPS_BUTTON_Click(ByVal Sender As System.Object, ByVal E As System.EventArgs) Handles SETTINGS_MANAGE_EXT_APPS_BUTTON.Click

        ' The menu is opened and closed once before the anchored Show, which opens it at offset
        ' 10,10 from the button's top-left corner.
        EXTERNAL_APPS_MENU.Show()
        EXTERNAL_APPS_MENU.Hide()
        EXTERNAL_APPS_MENU.Show(SETTINGS_MANAGE_EXT_APPS_BUTTON, New Point(10, 10))
    End Sub

    ''' <summary>
    ''' Same menu display sequence as the settings-page button, anchored to this button instead.
    ''' </summary>
    Private Sub APP_SETTINGS_MANAGE_EXT_APPS_BUTTON_Click(ByVal Sender As System.Object, ByVal E As System.EventArgs) Handles APP_SETTINGS_MANAGE_EXT_APPS_BUTTON.Click
        EXTERNAL_APPS_MENU.Show()
        EXTERNAL_APPS_MENU.Hide()
        EXTERNAL_APPS_MENU.Show(APP_SETTINGS_MANAGE_EXT_APPS_BUTTON, New Point(10, 10))
    End Sub

    Private Sub EXTERNAL_APPS_MENU_TEAMSPEAK_Click(ByVal Sender As System.Object, ByVal E As System.EventArgs) Handles EXTERNAL_APPS_MENU_TEAMSPEAK.Click
        ' Checking is allowed only when the file at PATH & LAUNCHER exists. Unchecking always
        ' succeeds. A failed check leaves the item unchecked and logs that TeamSpeak was not
        ' detected.
        If Not EXTERNAL_APPS_MENU_TEAMSPEAK.Checked Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TEAMSPEAK_PATH & EXTERNAL_APPS_TEAMSPEAK_LAUNCHER) Then
                EXTERNAL_APPS_MENU_TEAMSPEAK.Checked = True
            ElseIf Not My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TEAMSPEAK_PATH & EXTERNAL_APPS_TEAMSPEAK_LAUNCHER) Then
                EXTERNAL_APPS_MENU_TEAMSPEAK.Checked = False
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Team Speak Not Detected")
            End If
        ElseIf EXTERNAL_APPS_MENU_TEAMSPEAK.Checked Then
            EXTERNAL_APPS_MENU_TEAMSPEAK.Checked = False
        End If
    End Sub

    Private Sub EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE.Click
        ' The shared dialog is preset with the expected executable name and an .exe filter. On OK
        ' the chosen file becomes the user path and the check reruns to apply it.
        FILE_DIALOG_MAIN.FileName = "ts3client_win64.exe"
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe"
        If FILE_DIALOG_MAIN.ShowDialog() = DialogResult.OK Then
            EXTERNAL_APPS_TEAMSPEAKUSERPATH = FILE_DIALOG_MAIN.FileName
            EXTERNAL_APPS_TEAMSPEAK_CHECK()
        End If
        ' Reset whether or not the user confirmed, so the next use of the shared dialog does not
        ' inherit these values.
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub


    Private Sub EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EXTERNAL_APPS_MENU_TEAMSPEAK_CLEAR.Click
        ' The empty user path fails the existence test in the check, so unless the default install
        ' exists, the launch button is hidden and the menu icon removed.
        EXTERNAL_APPS_TEAMSPEAKUSERPATH = ""
        EXTERNAL_APPS_TEAMSPEAK_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Teamspeak Folder Cleared")
    End Sub

    Private Sub EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching TeamSpeak")
        Try
            ' Shell execution starts the program from its own folder so files relative to it
            ' resolve. Disposing the Process object afterwards releases only the handle; the
            ' started program keeps running.
            Dim SHELLAPP_TEAMSPEAK As New System.Diagnostics.Process()
            SHELLAPP_TEAMSPEAK.StartInfo.UseShellExecute = True
            SHELLAPP_TEAMSPEAK.StartInfo.FileName = EXTERNAL_APPS_TEAMSPEAK_PATH & EXTERNAL_APPS_TEAMSPEAK_LAUNCHER
            SHELLAPP_TEAMSPEAK.StartInfo.WorkingDirectory = EXTERNAL_APPS_TEAMSPEAK_PATH
            SHELLAPP_TEAMSPEAK.Start()
            SHELLAPP_TEAMSPEAK.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch TeamSpeak")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub

    Private Sub EXTERNAL_APPS_TEAMSPEAK_CHECK()
        ' Fixed location of a default 64-bit install. It is always tested first, so an existing
        ' default install wins over any browsed user path.
        Dim EXTERNAL_APPS_TEAMSPEAKDEFAULTPATH As String = "C:\Program Files\TeamSpeak 3 Client\ts3client_win64.exe"
        ' Function to Check if TeamSpeak Installed
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for TeamSpeak Client")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")
        ' This must be set before the default-path Replace below, because it is the text it strips
        ' from the full path.
        EXTERNAL_APPS_TEAMSPEAK_LAUNCHER = "ts3client_win64.exe"
        Try
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TEAMSPEAKDEFAULTPATH) Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TeamSpeak Client Installed")
                EXTERNAL_APPS_TEAMSPEAKDETECTED = True
                ' Removing the launcher name leaves the folder with its trailing backslash,
                ' "C:\Program Files\TeamSpeak 3 Client\", so PATH & LAUNCHER rebuilds the full
                ' file path.
                EXTERNAL_APPS_TEAMSPEAK_PATH = EXTERNAL_APPS_TEAMSPEAKDEFAULTPATH.Replace(EXTERNAL_APPS_TEAMSPEAK_LAUNCHER, "")
                EXTERNAL_APPS_MENU_TEAMSPEAK.Tag = "Eligible"
                EXTERNAL_APPS_TEAMSPEAKLAUNCHPATH = EXTERNAL_APPS_TEAMSPEAKDEFAULTPATH
                ' The icon is read from the executable itself. ToBitmap makes separate bitmaps for
                ' the button and menu, so the icon can be disposed once both are set.
                Dim EXTERNAL_APPS_TEAMSPEAKLAUNCHICONCODE As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_TEAMSPEAK_PATH & EXTERNAL_APPS_TEAMSPEAK_LAUNCHER)
                HOME_TS_LAUNCH.Enabled = True
                HOME_TS_LAUNCH.Visible = True
                HOME_TS_LAUNCH.BackgroundImage = Nothing
                ' The old image is disposed before being replaced, so repeated checks do not hold
                ' earlier bitmaps.
                If HOME_TS_LAUNCH.Image IsNot Nothing Then HOME_TS_LAUNCH.Image.Dispose()
                HOME_TS_LAUNCH.Image = EXTERNAL_APPS_TEAMSPEAKLAUNCHICONCODE.ToBitmap()
                HOME_TS_LAUNCH.Text = "Teamspeak"
                EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE.ToolTipText = "Current Program Directory: " & EXTERNAL_APPS_TEAMSPEAK_PATH & EXTERNAL_APPS_TEAMSPEAK_LAUNCHER
                If EXTERNAL_APPS_MENU_TEAMSPEAK.Image IsNot Nothing Then EXTERNAL_APPS_MENU_TEAMSPEAK.Image.Dispose()
                EXTERNAL_APPS_MENU_TEAMSPEAK.Image = EXTERNAL_APPS_TEAMSPEAKLAUNCHICONCODE.ToBitmap()
                EXTERNAL_APPS_TEAMSPEAKLAUNCHICONCODE.Dispose()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
                ' Reached only when the default path is absent. An empty or cleared user path
                ' makes FileExists return False and falls to the not-installed branch.
                If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TEAMSPEAKUSERPATH) Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TeamSpeak Client Installed")
                    EXTERNAL_APPS_TEAMSPEAKDETECTED = True
                    ' The launcher name is taken from the browsed file, so PATH & LAUNCHER names
                    ' the selected executable whatever it is called.
                    EXTERNAL_APPS_TEAMSPEAK_LAUNCHER = Path.GetFileName(EXTERNAL_APPS_TEAMSPEAKUSERPATH)
                    ' For a pick of "D:\Apps\TS\ts3client_win64.exe", LAUNCHER is
                    ' "ts3client_win64.exe" and this leaves PATH as "D:\Apps\TS\".
                    EXTERNAL_APPS_TEAMSPEAK_PATH = EXTERNAL_APPS_TEAMSPEAKUSERPATH.Replace(EXTERNAL_APPS_TEAMSPEAK_LAUNCHER, "")
                    EXTERNAL_APPS_MENU_TEAMSPEAK.Tag = "Eligible"
                    EXTERNAL_APPS_TEAMSPEAKLAUNCHPATH = EXTERNAL_APPS_TEAMSPEAKUSERPATH
                    Dim EXTERNAL_APPS_TEAMSPEAKLAUNCHICONCODE As Icon = Icon.ExtractAssociatedIcon(EXTERNAL_APPS_TEAMSPEAK_PATH & EXTERNAL_APPS_TEAMSPEAK_LAUNCHER)
                    HOME_TS_LAUNCH.Enabled = True
                    HOME_TS_LAUNCH.Visible = True
                    HOME_TS_LAUNCH.BackgroundImage = Nothing
                    If HOME_TS_LAUNCH.Image IsNot Nothing Then HOME_TS_LAUNCH.Image.Dispose()
                    HOME_TS_LAUNCH.Image = EXTERNAL_APPS_TEAMSPEAKLAUNCHICONCODE.ToBitmap()
                    EXTERNAL_APPS_TEAMSPEAKLAUNCHICONCODE.Dispose()
                    HOME_TS_LAUNCH.Text = "Teamspeak"
                Else
                    ' Not found at either path: the flag, tag, button and menu icon are all reset
                    ' so no launch is offered.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TeamSpeak Client Not Installed")
                    EXTERNAL_APPS_TEAMSPEAKDETECTED = False
                    EXTERNAL_APPS_MENU_TEAMSPEAK.Tag = "Not Eligible"
                    HOME_TS_LAUNCH.Enabled = False
                    HOME_TS_LAUNCH.Visible = False
                    HOME_TS_LAUNCH.BackgroundImage = Nothing
                    If HOME_TS_LAUNCH.Image IsNot Nothing Then HOME_TS_LAUNCH.Image.Dispose()
                    HOME_TS_LAUNCH.Image = Nothing
                    HOME_TS_LAUNCH.Text = "Teamspeak"
                    EXTERNAL_APPS_MENU_TEAMSPEAK_BROWSE.ToolTipText = "Current Program Directory: Not Set"
                    If EXTERNAL_APPS_MENU_TEAMSPEAK.Image IsNot Nothing Then EXTERNAL_APPS_MENU_TEAMSPEAK.Image.Dispose()
                    EXTERNAL_APPS_MENU_TEAMSPEAK.Image = Nothing
                End If
            End If
        Catch ex As Exception
            ' Exceptions from icon extraction or the file checks end here with only a log line,
            ' leaving whatever fields and controls were already set.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub
    Private Sub EXTERNAL_APPS_MENU_TRACKIR_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles EXTERNAL_APPS_MENU_TRACKIR.Click
        ' Same toggle rule as TeamSpeak, based on the TrackIR PATH & LAUNCHER fields.
        If Not EXTERNAL_APPS_MENU_TRACKIR.Checked Then
            If My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TRACKIR_PATH & EXTERNAL_APPS_TRACKIR_LAUNCHER) Then
                EXTERNAL_APPS_MENU_TRACKIR.Checked = True
            ElseIf Not My.Computer.FileSystem.FileExists(EXTERNAL_APPS_TRACKIR_PATH & EXTERNAL_APPS_TRACKIR_LAUNCHER) Then
                EXTERNAL_APPS_MENU_TRACKIR.Checked = False
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TrackIR Not Detected")
            End If
        ElseIf EXTERNAL_APPS_MENU_TRACKIR.Checked Then
            EXTERNAL_APPS_MENU_TRACKIR.Checked = False
        End If
    End Sub

    Private Sub EXTERNAL_APPS_MENU_TRACKIR_BROWSE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EXTERNAL_APPS_MENU_TRACKIR_BROWSE.Click
        ' Same shared-dialog pattern as the TeamSpeak browse: preset, run the TrackIR check on OK,
        ' then reset the dialog whatever the result.
        FILE_DIALOG_MAIN.FileName = "TrackIR5.exe"
        FILE_DIALOG_MAIN.Filter = "Executable|*.exe"
        If FILE_DIALOG_MAIN.ShowDialog() = DialogResult.OK Then
            EXTERNAL_APPS_TRACKIRUSERPATH = FILE_DIALOG_MAIN.FileName
            EXTERNAL_APPS_TRACKIR_CHECK()
        End If
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""
    End Sub

    Private Sub EXTERNAL_APPS_MENU_TRACKIR_CLEAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EXTERNAL_APPS_MENU_TRACKIR_CLEAR.Click
        ' Clearing the user path and rerunning the check lets the check decide what TrackIR state
        ' remains without a user path.
        EXTERNAL_APPS_TRACKIRUSERPATH = ""
        EXTERNAL_APPS_TRACKIR_CHECK()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User TrackIR Folder Cleared")
    End Sub

    Private Sub EXTERNAL_APPS_TRACK_IR_LAUNCH()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching TrackIR 5")
        Try
            ' Same launch pattern as TeamSpeak. Start failures such as a missing file or folder
            ' are caught and logged as two lines.
            Dim SHELLAPP_TRACKIR5 As New System.Diagnostics.Process()
            SHELLAPP_TRACKIR5.StartInfo.UseShellExecute = True
            SHELLAPP_TRACKIR5.StartInfo.FileName = EXTERNAL_APPS_TRACKIR_PATH & EXTERNAL_APPS_TRACKIR_LAUNCHER
            SHELLAPP_TRACKIR5.StartInfo.WorkingDirectory = EXTERNAL_APPS_TRACKIR_PATH
            SHELLAPP_TRACKIR5.Start()
            SHELLAPP_TRACKIR5.Dispose()
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch TrackIR 5")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub
End Class
