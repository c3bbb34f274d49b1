' Checks the published versions of the updater utility and of DCS against what is installed, and
' finds and launches the TeamSpeak and TrackIR clients for the main form. CHECKSZSVERSIONS reads a
' three-line text file and compares its version line with the running assembly's version to choose
' the title and header text. DCS_HTML_VERSIONS_CHECK fetches an HTML page, strips its markup
' through two staging text boxes, and takes version text from fixed line positions for labels and
' buttons. The browse and clear handlers set a user path and then rerun the matching check, which
' fills the folder and file-name fields that the launch methods join, so a check must run before a
' launch. Every step reports by appending lines to TextBox_LOG_NEWUI.
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Nothing here catches exceptions, so a failed request or read is passed on to the caller, and
    ''' no label or title is changed.
    ''' </summary>
    Private Sub CHECKSZSVERSIONS()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Latest Application Versions List:")

        Dim url As String = "http://versions.example/DCS%20Updater%20Utility/Updater_Versions.txt"

        Dim request As HttpWebRequest = DirectCast(WebRequest.Create(url), HttpWebRequest)
        ' GetResponse blocks the UI thread until the server answers.
        Dim resp As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)

        Dim sr As StreamReader = New StreamReader(resp.GetResponseStream())

        ' Read the response

        Dim APP_BUILD As String = sr.ReadLine()

        ' The file is read strictly by position: line one is the build, line two is the version
        ' and line three is the changelog. If the file has fewer lines, ReadLine returns Nothing
        ' for the missing ones.
        Dim ED_FULL_VER As String = sr.ReadLine()

        ' Summary section not used in this app
        Dim CHANGELOG As String = sr.ReadLine()

        ' The reader is closed before the response because the reader wraps the response stream.
        ' Both are closed before any UI work begins.
        sr.Close()
        resp.Close()

        ' Kept as a string. The check below parses both strings as version numbers before
        ' comparing them.
        Dim CURRENT_APP_VER As String = Me.[GetType]().Assembly.GetName().Version.ToString()

        ' The installed build comes from GetFileVersionInfo applied to the executable in the
        ' application folder. It is used only for display, never for the comparison.
        Dim CURRENT_APP_BUILD As String = GetFileVersionInfo(My.Application.Info.DirectoryPath & "\" & "DCS Updater GUI Utility.exe").ToString

        ' The raw published strings are shown exactly as read, even when they do not parse as
        ' versions.
        MetroSetLabel_APPLATEST_VERSION.Text = "Latest ED Updater Utility Version: " & ED_FULL_VER

        MetroSetLabel_LATEST_APP_BUILD.Text = "Latest ED Updater Utility Build: " & APP_BUILD

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Latest ED Updater Utility Version: " & ED_FULL_VER)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Latest ED Updater Utility Build: " & APP_BUILD)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Installed ED Updater Utility Version: " & CURRENT_APP_VER)

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Installed ED Updater Utility Build: " & CURRENT_APP_BUILD)

        'SERIES OF IF STATEMENTS TO CHECK INSTALLED APP VERSION VS WEBSITE APP VERSION AND RUN APPROPRIATE ACTION

        Dim PUBLISHED_VER As Version = Nothing
        Dim INSTALLED_VER As Version = Nothing
        If Version.TryParse(ED_FULL_VER, PUBLISHED_VER) AndAlso Version.TryParse(CURRENT_APP_VER, INSTALLED_VER) AndAlso PUBLISHED_VER > INSTALLED_VER Then

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Utility Update Available: " & ED_FULL_VER)

            ' The title and header get the same text, with the latest version added when the
            ' published version is greater.
            Me.Text = "DCS Updater / Launcher GUI Utility, Version: " & Me.[GetType]().Assembly.GetName().Version.ToString() & ", Build: " & GetFileVersionInfo(My.Application.Info.DirectoryPath & "\" & "DCS Updater GUI Utility.exe").ToString & ", * Update Available: Latest Version: " & ED_FULL_VER & " *"

            ' The header label repeats the title text so that both always show the same string.
            MetroSetLabel_HEADER_LABEL.Text = "DCS Updater / Launcher GUI Utility, Version: " & Me.[GetType]().Assembly.GetName().Version.ToString() & ", Build: " & GetFileVersionInfo(My.Application.Info.DirectoryPath & "\" & "DCS Updater GUI Utility.exe").ToString & ", * Update Available: Latest Version: " & ED_FULL_VER & " *"

            Me.Refresh()

        Else

            ' Because this branch also catches parse failures, "Up to date" only means no newer
            ' parsable version was found.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater Utility Up to date: " & CURRENT_APP_VER)

            Me.Text = "DCS Updater / Launcher GUI Utility, Version: " & Me.[GetType]().Assembly.GetName().Version.ToString() & ", Build: " & GetFileVersionInfo(My.Application.Info.DirectoryPath & "\" & "DCS Updater GUI Utility.exe").ToString()

            MetroSetLabel_HEADER_LABEL.Text = "DCS Updater / Launcher GUI Utility, Version: " & Me.[GetType]().Assembly.GetName().Version.ToString() & ", Build: " & GetFileVersionInfo(My.Application.Info.DirectoryPath & "\" & "DCS Updater GUI Utility.exe").ToString()

            Me.Refresh()

        End If

    End Sub

    ''' <summary>
    ''' The three DCS_*_VER_A fields filled here are read after the Try block, and the same values
    ''' also label the update buttons.
    ''' </summary>
    Public Sub DCS_HTML_VERSIONS_CHECK()

        Try

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Retrieving DCS Versions")

            ' The page is fetched over plain HTTP and read whole into one string.
            Dim header_url_download As String = "http://updates.digitalcombatsimulator.com"
            Dim header_string_download As String = ""

            ' Create a request for the URL.    
            Dim request_download As WebRequest = WebRequest.Create(header_url_download)
            ' STG1 shows a placeholder while the request runs and then the raw HTML. STG2 holds
            ' the stripped text that the fixed line indexes below read from.
            TextBox_HTML_CLEAN_STG1.Text = "Extracting..." & Environment.NewLine
            Dim response_download As WebResponse = request_download.GetResponse()
            Using reader As New IO.StreamReader(response_download.GetResponseStream())
                header_string_download = reader.ReadToEnd()
                reader.Close()
            End Using
            TextBox_HTML_CLEAN_STG1.Text = header_string_download

            ' These regexes run in order. The first removes anything from "<!" to the next ">",
            ' and the second removes opening and closing tags that start with a lowercase letter.
            ' Only what remains after those steps is left for the comment, script and style
            ' patterns.
            header_string_download = Regex.Replace(header_string_download, "<!(.|\s)*?>", "")
            header_string_download = Regex.Replace(header_string_download, "</?[a-z][a-z0-9]*[^<>]*>", "")
            header_string_download = Regex.Replace(header_string_download, "<!--(.|\s)*?-->", "")
            header_string_download = Regex.Replace(header_string_download, "<script.*?</script>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            header_string_download = Regex.Replace(header_string_download, "<style.*?</style>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            TextBox_HTML_CLEAN_STG2.Text = header_string_download


            ' Every pass reads the same three lines, so the result is the same as reading them
            ' once. If the cleaned text has no lines, the loop never runs and the fields keep
            ' their old values. If it has between 1 and 59 lines, the indexes go out of range and
            ' the Catch below runs.
            For lineNumber = 0 To TextBox_HTML_CLEAN_STG2.Lines.Length - 1
                DCS_REL_VER_A = TextBox_HTML_CLEAN_STG2.Lines(51).ToString
                '------------------------------------------------
                DCS_OPB_VER_A = TextBox_HTML_CLEAN_STG2.Lines(54).ToString
                '------------------------------------------------
                DCS_UPD_VER_A = TextBox_HTML_CLEAN_STG2.Lines(59).ToString
                '------------------------------------------------
            Next

        Catch ex As Exception
            ' After a failure, the code below still runs with whatever values the three fields
            ' held before.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Exception Unable to Access DCS Versions")
        End Try

        ' Each fixed sentence prefix is removed, so "Latest stable version is X" becomes "X". The
        ' pattern is matched as a regex, and if the prefix is absent the line is kept unchanged.
        DCS_REL_VER_A = Regex.Replace(DCS_REL_VER_A, "Latest stable version is ", "")
        DCS_OPB_VER_A = Regex.Replace(DCS_OPB_VER_A, "Current openbeta is ", "")
        DCS_UPD_VER_A = Regex.Replace(DCS_UPD_VER_A, "Latest released DCS_updater is ", "")

        MetroSetLabel_SETTINGS_LATEST_REL.Text = "Latest Release Version: " & DCS_REL_VER_A
        MetroSetLabel_SETTINGS_LATEST_BETA.Text = "Latest Open Beta Version: " & DCS_OPB_VER_A
        ' The alpha entries use fixed text and are not taken from the page.
        MetroSetLabel_SETTINGS_LATEST_ALPHA.Text = "Latest Open Alpha Version: 2.2.0.12843 (Discontinued)"
        MetroSetLabel_UPDATER_VER.Text = "Latest ED Updater Version: " & DCS_UPD_VER_A

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "DCS Version Checks Complete")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Release: " & DCS_REL_VER_A)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Open Beta: " & DCS_OPB_VER_A)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Alpha: 2.2.0.12843 (Discontinued)")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "ED Updater: " & DCS_UPD_VER_A)

        ' Each button shows the version on its own third line, padded inside brackets: "( X )".
        Button_UPDATE_REL.Text = "UPDATE" & Environment.NewLine & "TO THE LATEST RELEASE BUILD" & Environment.NewLine & "(" & " " & DCS_REL_VER_A & " " & ")"
        Button_UPDATE_BETA.Text = "UPDATE" & Environment.NewLine & "TO THE LATEST OPEN BETA BUILD" & Environment.NewLine & "(" & " " & DCS_OPB_VER_A & " " & ")"
        Button_UPDATE_ALPHA.Text = "UPDATE" & Environment.NewLine & "TO THE LATEST OPEN ALPHA BUILD" & Environment.NewLine & "(" & " 2.2.0.12843 " & ")"
        Button_UPDATE_USER.Text = "UPDATE" & Environment.NewLine & "TO THE USER SPECIFIED BUILD" & Environment.NewLine & "(" & " Version Not Set " & ")"

    End Sub

    'TEAMSPEAK FUNCTION AND UI

    Dim TEAMSPEAKDETECTED
    ''' <summary>
    ''' These fields are declared without a type, so they hold Object values. TEAMSPEAKUSERPATH is
    ''' turned back into a string with CStr where a path is needed.
    ''' </summary>
    Dim TEAMSPEAKLAUNCHPATH
    Dim TEAMSPEAKUSERPATH
    ''' <summary>
    ''' Folder with a trailing backslash, and executable name. TEAMSPEAK_CHECK sets both, and
    ''' TEAMSPEAK_LAUNCH joins them.
    ''' </summary>
    Private TEAMSPEAK_PATH As String
    Private TEAMSPEAK_LAUNCHER As String

    ''' <summary>
    ''' The new image is assigned before the old one is disposed, so the button never holds a
    ''' disposed image. Passing Nothing clears the image and still frees the previous one.
    ''' </summary>
    Private Sub SET_TS_BUTTON_IMAGE(NEW_IMAGE As Image)
        Dim OLD_IMAGE As Image = Button_HOME_TS_LAUNCH.Image
        Button_HOME_TS_LAUNCH.Image = NEW_IMAGE
        If OLD_IMAGE IsNot Nothing Then OLD_IMAGE.Dispose()
    End Sub

    ''' <summary>
    ''' The shared OpenFileDialog1 gets a suggested file name and an exe filter for this pick. Both
    ''' are reset afterwards so the TrackIR browse starts clean.
    ''' </summary>
    Private Sub Button_BROWSE_TEAMSPEAK_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_TEAMSPEAK_1.Click

        OpenFileDialog1.FileName = "ts3client_win64.exe"
        OpenFileDialog1.Filter = "Executable|*.exe"

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' The chosen path only takes effect when the default install path is missing, because
            ' TEAMSPEAK_CHECK tries the default first.
            TEAMSPEAKUSERPATH = OpenFileDialog1.FileName
            TEAMSPEAK_CHECK()
        End If

        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    ''' <summary>
    ''' Clearing the user path and rechecking leaves TeamSpeak detected if the default install still
    ''' exists.
    ''' </summary>
    Private Sub Button_CLEAR_TEAMSPEAK_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_TEAMSPEAK_1.Click
        TEAMSPEAKUSERPATH = ""
        TEAMSPEAK_CHECK()
    End Sub

    Private Sub TEAMSPEAK_LAUNCH()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching TeamSpeak")

        Dim teamspeak_classInstance As New Process() 'Create new instance of the process class.
        With teamspeak_classInstance
            .StartInfo.UseShellExecute = True 'uses the OS shell to start the process.
            ' This depends on TEAMSPEAK_PATH ending in a backslash, which both detection branches
            ' of TEAMSPEAK_CHECK ensure. Before any successful check, both fields are empty or
            ' stale.
            .StartInfo.FileName = TEAMSPEAK_PATH & TEAMSPEAK_LAUNCHER ' Path to the teamspeak executable on your machine.
            .StartInfo.WorkingDirectory = TEAMSPEAK_PATH 'sets the working directory (important).
        End With

        Try
            ' If the file is missing or invalid, Start throws, and the handler below logs the
            ' failure instead of passing it on.
            teamspeak_classInstance.Start() 'starts the teamspeak app.
        Catch ex As Exception

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch TeamSpeak")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")

        End Try

        ' Dispose frees only the Process object. The launched client keeps running.
        teamspeak_classInstance.Dispose()

    End Sub

    ''' <summary>
    ''' Called by both browse and clear. It rebuilds all TeamSpeak state from the default path or,
    ''' failing that, from TEAMSPEAKUSERPATH.
    ''' </summary>
    Private Sub TEAMSPEAK_CHECK()

        Dim TEAMSPEAKDEFAULTPATH As String = "C:\Program Files\TeamSpeak 3 Client\ts3client_win64.exe"

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for TeamSpeak Client")

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")

        ' The launcher name is reset on every call, because the user-path branch may have replaced
        ' it with the chosen file name on an earlier call.
        TEAMSPEAK_LAUNCHER = "ts3client_win64.exe"

        Try

            'CHECK DEFAULT SHORTCUT PATH
            If My.Computer.FileSystem.FileExists(TEAMSPEAKDEFAULTPATH) Then

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TeamSpeak Client Installed")

                TEAMSPEAKDETECTED = True

                ' Removing the file name from the default path leaves "C:\Program Files\TeamSpeak
                ' 3 Client\", including the trailing backslash that TEAMSPEAK_LAUNCH needs.
                TEAMSPEAK_PATH = TEAMSPEAKDEFAULTPATH.Replace(TEAMSPEAK_LAUNCHER, "")

                CheckBox_TEAMSPEAK.Enabled = True
                CheckBox_TEAMSPEAK.Visible = True

                TEAMSPEAKLAUNCHPATH = TEAMSPEAKDEFAULTPATH 'SETS THE VALUE OF THE USER SPECIFIED PATH, WORKING PATH, AND LAUNCH FILENAME FOR SHORTCUTS/LAUNCH

                ' ToBitmap returns a separate bitmap, so the icon can be disposed right after. The
                ' bitmap then belongs to the button through SET_TS_BUTTON_IMAGE.
                Dim TEAMSPEAK_ICON As Icon = Icon.ExtractAssociatedIcon(TEAMSPEAK_PATH & TEAMSPEAK_LAUNCHER) 'ICON
                Button_HOME_TS_LAUNCH.Enabled = True 'TO SET A PARAM TO GET SHORTCUT PATH FOR ALL APPS/ ADD APPS AS OWN - CLICK AND CHECKBOX SUPPORT
                Button_HOME_TS_LAUNCH.BackgroundImage = Nothing 'IMAGE REMOVE
                SET_TS_BUTTON_IMAGE(TEAMSPEAK_ICON.ToBitmap) 'ICON IMAGE
                TEAMSPEAK_ICON.Dispose()
                Button_HOME_TS_LAUNCH.Text = "Teamspeak" 'TEXT

            Else

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")

                'CHECK USER ENTERED PATH AND CORRECT THE LAUNCH FILENAME AND EXE PATH FOR LAUNCH CONTEXT MENU ITEM
                If My.Computer.FileSystem.FileExists(TEAMSPEAKUSERPATH) Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TeamSpeak Client Installed")

                    TEAMSPEAKDETECTED = True

                    ' Same split as for the default path. The folder and file name are taken from
                    ' the chosen path.
                    TEAMSPEAK_PATH = Path.GetDirectoryName(CStr(TEAMSPEAKUSERPATH)) & "\"
                    TEAMSPEAK_LAUNCHER = Path.GetFileName(CStr(TEAMSPEAKUSERPATH))

                    CheckBox_TEAMSPEAK.Enabled = True
                    CheckBox_TEAMSPEAK.Visible = True

                    TEAMSPEAKLAUNCHPATH = TEAMSPEAKUSERPATH 'SETS THE VALUE OF THE USER SPECIFIED PATH, WORKING PATH, AND LAUNCH FILENAME FOR SHORTCUTS/LAUNCH

                    Dim TEAMSPEAK_ICON As Icon = Icon.ExtractAssociatedIcon(TEAMSPEAK_PATH & TEAMSPEAK_LAUNCHER) 'ICON
                    Button_HOME_TS_LAUNCH.Enabled = True 'TO SET A PARAM TO GET SHORTCUT PATH FOR ALL APPS/ ADD APPS AS OWN - CLICK AND CHECKBOX SUPPORT
                    Button_HOME_TS_LAUNCH.BackgroundImage = Nothing 'IMAGE REMOVE
                    SET_TS_BUTTON_IMAGE(TEAMSPEAK_ICON.ToBitmap) 'ICON IMAGE
                    TEAMSPEAK_ICON.Dispose()
                    Button_HOME_TS_LAUNCH.Text = "Teamspeak" 'TEXT

                Else

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TeamSpeak Client Not Installed")

                    TEAMSPEAKDETECTED = False

                    ' The checkbox is unchecked and disabled but its visibility is left unchanged.
                    ' The button image is cleared through SET_TS_BUTTON_IMAGE so the old bitmap is
                    ' freed.
                    CheckBox_TEAMSPEAK.Checked = False
                    CheckBox_TEAMSPEAK.Enabled = False
                    Button_HOME_TS_LAUNCH.BackgroundImage = Nothing 'IMAGE REMOVE
                    SET_TS_BUTTON_IMAGE(Nothing) 'ICON IMAGE
                    Button_HOME_TS_LAUNCH.Text = "Teamspeak" 'TEXT

                End If

            End If

        Catch ex As Exception

            ' Any failure in this method, such as icon extraction, lands here. Changes already
            ' made to the controls stay in place.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")

        End Try

    End Sub

    'TRACKIR FUNCTION AND UI

    Dim TRACKIRUSERPATH
    ''' <summary>
    ''' TRACKIR_LAUNCH joins these two, so the folder must end with a separator.
    ''' </summary>
    Private TRACKIR_PATH As String
    Private TRACKIR_LAUNCHER As String

    ''' <summary>
    ''' Same flow as the TeamSpeak browse: suggest a file name, rerun TRACKIR_CHECK on OK, then
    ''' reset the shared dialog.
    ''' </summary>
    Private Sub Button_BROWSE_TRACKIR_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_TRACKIR_1.Click

        OpenFileDialog1.FileName = "TrackIR5.exe"
        OpenFileDialog1.Filter = "Executable|*.exe"

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            TRACKIRUSERPATH = OpenFileDialog1.FileName
            TRACKIR_CHECK()
        End If

        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    ''' <summary>
    ''' Empties the user path and reruns TRACKIR_CHECK to update the state.
    ''' </summary>
    Private Sub Button_CLEAR_TRACKIR_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_TRACKIR_1.Click
        TRACKIRUSERPATH = ""
        TRACKIR_CHECK()
    End Sub

    Private Sub TRACK_IR_LAUNCH()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching TrackIR 5")

        Dim teamspeak_classInstance As New Process() 'Create new instance of the process class.
        With teamspeak_classInstance
            .StartInfo.UseShellExecute = True 'uses the OS shell to start the process.
            ' Uses whatever TRACKIR_PATH and TRACKIR_LAUNCHER held last. If either is empty, Start
            ' fails and the Catch logs it.
            .StartInfo.FileName = TRACKIR_PATH & TRACKIR_LAUNCHER ' Path to the trackir executable on your machine.
            .StartInfo.WorkingDirectory = TRACKIR_PATH 'sets the working directory (important).
        End With

        Try
            teamspeak_classInstance.Start() 'starts the trackir app.
        Catch ex As Exception

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch TrackIR 5")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")

        End Try

        ' Frees only the Process object. A started TrackIR keeps running.
        teamspeak_classInstance.Dispose()

    End Sub

End Class
