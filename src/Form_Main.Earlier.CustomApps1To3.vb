' Manages three user-configured "custom app" slots on the main form, each described by a file
' path, display name, optional parameters and working directory held in form fields. Click
' handlers fill those fields from file or folder dialogs or InputBox prompts. After a path, name
' or parameter change they call the slot's CHECK routine, which tests the path and redraws the
' home launch button, the slot checkbox and the browse tooltip to match. The LAUNCH routines read
' the same fields to start the program through the shell and log any failure. Working-directory
' changes only update a tooltip and are read again at the next launch.
Imports System.Management
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports Newtonsoft.Json
Imports System.Security.AccessControl

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "Forms Code"

    'CUSTOM APP FIELDS
    Private CUS_01_FILEPATH, CUS_02_FILEPATH, CUS_03_FILEPATH As Object
    ''' <summary>
    ''' Display name per slot. The rename handlers never leave it empty and reset it to "Custom App
    ''' #N", and CHECK copies it onto the launch button and, when the file exists, the checkbox.
    ''' </summary>
    Private CUS_01_APPNAME, CUS_02_APPNAME, CUS_03_APPNAME As Object
    ''' <summary>
    ''' Declared as String, so an unset value is Nothing, which VB compares equal to "". That is why
    ''' the param handlers' = "" tests also catch a slot that has never been set.
    ''' </summary>
    Private CUS_01_PARAM, CUS_02_PARAM, CUS_03_PARAM As String
    ''' <summary>
    ''' Working directory per slot. The clear handlers set it to "", and launch passes it straight
    ''' to ProcessStartInfo.WorkingDirectory.
    ''' </summary>
    Private CUS_01_WORKDIR, CUS_02_WORKDIR, CUS_03_WORKDIR As Object


#End Region

#Region "CUSTOM UI ITEMS #1"

#Region "BROWSE BTN"
    ''' <summary>
    ''' If the folder dialog is cancelled, the user can type a path instead. Cancelling that
    ''' InputBox too returns "", which leaves the working directory empty rather than unchanged.
    ''' </summary>
    Sub Button_CUS_01_WORKDIR_Click(sender As Object, e As EventArgs) Handles Button_CUS_01_WORKDIR.Click
        'This is the button that allows you to change Current Working Directory.
        Dim MYTEXT As String
        If (FolderBrowserDialog1.ShowDialog = DialogResult.OK) Then
            CUS_01_WORKDIR = FolderBrowserDialog1.SelectedPath
        Else
            MYTEXT = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            CUS_01_WORKDIR = MYTEXT
        End If
        ' Only the tooltip is refreshed. CHECK is not called, because the working directory does
        ' not affect the button state and is read again at launch.
        ToolTip1.SetToolTip(Button_CUS_01_WORKDIR, "Current Working Directory: " & CUS_01_WORKDIR)
    End Sub
    Sub Button_CUS_01_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles Button_CUS_01_WORKDIR_CLR.Click
        'This is the button that resets the Current Working Directory.
        CUS_01_WORKDIR = ""
        ToolTip1.SetToolTip(Button_CUS_01_WORKDIR, "Current Working Directory: " & CUS_01_WORKDIR)
    End Sub


    Private Sub Button_HOME_C01_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_C01_LAUNCH.Click
        CUS_01_LAUNCH()
    End Sub
    ''' <summary>
    ''' Launches slot 1 through the shell with the stored path, parameters and working directory.
    ''' Any exception from Process.Start, such as a missing file, is caught and reported as two log
    ''' lines instead of reaching the UI.
    ''' </summary>
    Private Sub CUS_01_LAUNCH()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & CUS_01_APPNAME)
        Try
            Dim DIR As Object = CUS_01_WORKDIR
            Dim PATH As Object = CUS_01_FILEPATH
            ' A space is always prepended, so a parameter of "-x" becomes " -x" and an unset one
            ' becomes " ".
            Dim PARAM As String = " " & CUS_01_PARAM
            Dim startInfo As New ProcessStartInfo()
            With startInfo
                ' Shell execute lets the path be any registered file type, such as a .bat chosen
                ' in browse, not only an .exe. An empty WorkingDirectory then means the current
                ' directory is used.
                .UseShellExecute = True
                .Arguments = PARAM
                .FileName = CUS_01_FILEPATH
                .WorkingDirectory = DIR
            End With
            Process.Start(startInfo)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & CUS_01_APPNAME)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub
    ''' <summary>
    ''' Re-syncs slot 1's UI with its current path and name. It must run after any change to either
    ''' field, or the home button and checkbox show stale values.
    ''' </summary>
    Private Sub CUS_01_CHECK()
        'Runs a series of checks to determine if the app is installed and configure the back end for proper operations.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #1")
        ' Enabled up front so that only the not-found branch below turns it off again.
        CheckBox_CUS_01.Enabled = True
        Try
            'Check to see if the file path is correct.
            'Format the Text on the buttons based on existence of things.
            If My.Computer.FileSystem.FileExists(CUS_01_FILEPATH) = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")
                ' The icon is read from the file itself, so this runs only after the existence
                ' test has passed.
                Dim FILEICON As Icon = Icon.ExtractAssociatedIcon(CUS_01_FILEPATH)
                'Code for Homescreen Launch Button
                Button_HOME_C01_LAUNCH.Enabled = True
                Button_HOME_C01_LAUNCH.BackgroundImage = Nothing
                ' The old bitmap is captured before it is replaced and disposed only afterwards.
                ' The button therefore never points at a disposed image while each refresh frees
                ' the previous one.
                Dim OLDIMAGE As Image = Button_HOME_C01_LAUNCH.Image
                Button_HOME_C01_LAUNCH.Image = FILEICON.ToBitmap
                ' ToBitmap makes its own copy, so the icon handle can be released right away.
                FILEICON.Dispose()
                If OLDIMAGE IsNot Nothing Then OLDIMAGE.Dispose()
                Button_HOME_C01_LAUNCH.Text = CUS_01_APPNAME
                'Code for Checkbox
                CheckBox_CUS_01.Visible = True
                CheckBox_CUS_01.Enabled = True
                ' The checkbox shows the user's name only when the file exists; otherwise it falls
                ' back to the fixed slot label below.
                CheckBox_CUS_01.Text = CUS_01_APPNAME
                'Code for Tool Tips
                ToolTip1.SetToolTip(Button_BROWSE_CUS_01_1, "Current Program Directory: " & CUS_01_FILEPATH)
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                'Code for Homepage Launch Button
                Button_HOME_C01_LAUNCH.BackgroundImage = Nothing
                Button_HOME_C01_LAUNCH.Image = Nothing
                ' The button keeps the chosen name even when the file is missing, while the
                ' checkbox reverts to "Custom App #1".
                Button_HOME_C01_LAUNCH.Text = CUS_01_APPNAME
                'Code for Checkbox
                CheckBox_CUS_01.Text = "Custom App #1"
                CheckBox_CUS_01.Visible = True
                ' Unchecked and disabled together, so a slot without a valid file cannot stay
                ' selected.
                CheckBox_CUS_01.Checked = False
                CheckBox_CUS_01.Enabled = False
                'Code for Tool Tips
                ToolTip1.SetToolTip(Button_BROWSE_CUS_01_1, "Current Program Directory: " & CUS_01_FILEPATH)
            End If
        Catch ex As Exception
            ' An exception here, for example from icon extraction, can leave the UI half updated,
            ' since some controls may already have changed before the throw.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub
#End Region

#Region "BROWSE BTN"
    ''' <summary>
    ''' The dialog is shared, so its name and filter are cleared before and after use. CHECK runs
    ''' only on OK, which means cancelling keeps the previous path and UI.
    ''' </summary>
    Private Sub Button_BROWSE_CUS_02_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_CUS_02_1.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        If (OpenFileDialog1.ShowDialog = DialogResult.OK) Then
            CUS_02_FILEPATH = OpenFileDialog1.FileName
            CUS_02_CHECK()
        End If
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub
#End Region

#Region "RENAME BTN"
    Private Sub Button_RENAME_CUS_02_Click(sender As Object, e As EventArgs) Handles Button_RENAME_CUS_02_1.Click
        ' An empty name is first normalised to the default so that the next test sends it down the
        ' default path.
        If CUS_02_APPNAME = "" Then
            CUS_02_APPNAME = "Custom App #2"
        End If

        ' For a default name, the prompt result is taken as is. Cancel gives "", which the block
        ' below turns back into "Custom App #2".
        If CUS_02_APPNAME = "Custom App #2" Then
            CUS_02_APPNAME = InputBox("Enter a App Name for Slot #2", "Custom App #2 Name", "Custom App #2")
        Else
            Dim NEWNAME As String = InputBox("Enter a App Name for Slot #2", "Custom App #2 Name", CUS_02_APPNAME)
            ' For a custom name such as "Editor", Cancel returns "" and is ignored, so "Editor"
            ' stays.
            If NEWNAME <> "" Then CUS_02_APPNAME = NEWNAME
        End If

        ' InputBox returns "" on Cancel. A default name stays the default; a name of the user's
        ' own is kept above.
        If CUS_02_APPNAME = "" Then
            CUS_02_APPNAME = "Custom App #2"
        End If

        CUS_02_CHECK()
    End Sub
#End Region

#Region "CLEAR BTN"
    ''' <summary>
    ''' Setting the path to "" makes CHECK take its not-found branch, blanking the button image and
    ''' unchecking and disabling the checkbox.
    ''' </summary>
    Private Sub Button_CLEAR_CUS_02_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_CUS_02_1.Click
        CUS_02_FILEPATH = ""
        CUS_02_CHECK()
    End Sub
#End Region


#Region "ADDITIONAL PARAMS"
    ''' <summary>
    ''' Both branches prefill the prompt with the current value (empty when unset). Cancel returns
    ''' "" and so clears any stored parameter.
    ''' </summary>
    Sub Button_CUS_02_PARAMS_Click(sender As Object, e As EventArgs) Handles Button_CUS_02_PARAMS_1.Click
        'Retrieve Optional Parameters for Custom App
        If CUS_02_PARAM = "" Then
            CUS_02_PARAM = InputBox("Enter a Parameter for Custom App #2", "Custom App #2 Parameter", "")
        Else
            CUS_02_PARAM = InputBox("Enter a Parameter for Custom App #2", "Custom App #2 Parameter", CUS_02_PARAM)
        End If
        ToolTip1.SetToolTip(Button_CUS_02_PARAMS_1, "Parameters: " & CUS_02_PARAM)
        ' Parameters do not change the button state, but CHECK is called anyway and writes a fresh
        ' set of check lines to the log.
        CUS_02_CHECK()
    End Sub
#End Region

#Region "WORK DIR BTN"
    ''' <summary>
    ''' Same as slot 1: a cancelled folder dialog falls back to a typed path, and a cancelled
    ''' InputBox leaves "".
    ''' </summary>
    Sub Button_CUS_02_WORKDIR_Click(sender As Object, e As EventArgs) Handles Button_CUS_02_WORKDIR.Click
        Dim MYTEXT As String
        If (FolderBrowserDialog1.ShowDialog = DialogResult.OK) Then
            CUS_02_WORKDIR = FolderBrowserDialog1.SelectedPath
        Else
            MYTEXT = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            CUS_02_WORKDIR = MYTEXT
        End If
        ToolTip1.SetToolTip(Button_CUS_02_WORKDIR, "Current Working Directory: " & CUS_02_WORKDIR)
    End Sub
    Sub Button_CUS_02_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles Button_CUS_02_WORKDIR_CLR.Click
        CUS_02_WORKDIR = ""
        ToolTip1.SetToolTip(Button_CUS_02_WORKDIR, "Current Working Directory: " & CUS_02_WORKDIR)
    End Sub
#End Region


#Region "LAUNCH BTN"
    Private Sub Button_HOME_C02_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_C02_LAUNCH.Click
        CUS_02_LAUNCH()
    End Sub
    ''' <summary>
    ''' Same launch steps as slot 1 using slot 2's fields. The leading space on the arguments and
    ''' shell execute apply here too.
    ''' </summary>
    Private Sub CUS_02_LAUNCH()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & CUS_02_APPNAME)
        Try
            Dim DIR As Object = CUS_02_WORKDIR
            Dim PATH As Object = CUS_02_FILEPATH
            Dim PARAM As String = " " & CUS_02_PARAM
            Dim startInfo As New ProcessStartInfo()
            With startInfo
                .UseShellExecute = True
                .Arguments = PARAM
                .FileName = CUS_02_FILEPATH
                .WorkingDirectory = DIR
            End With
            Process.Start(startInfo)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & CUS_02_APPNAME)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub
#End Region

#Region "CHECK / FORMATTING"
    ''' <summary>
    ''' Slot 2's version of the re-sync. Unlike slot 1, it does not enable the checkbox before the
    ''' existence test, so in the found branch it is enabled only at the checkbox step.
    ''' </summary>
    Private Sub CUS_02_CHECK()
        'Runs a series of checks to determine if the app is installed and configure the back end for proper operations.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #2")
        Try
            'Check to see if the file path is correct.
            'Format the Text on the buttons based on existence of things.
            If My.Computer.FileSystem.FileExists(CUS_02_FILEPATH) = True Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")
                Dim FILEICON As Icon = Icon.ExtractAssociatedIcon(CUS_02_FILEPATH)
                'Code for Homescreen Launch Button
                Button_HOME_C02_LAUNCH.Enabled = True
                Button_HOME_C02_LAUNCH.BackgroundImage = Nothing
                ' The same order as slot 1 applies: take the old image, assign the new bitmap,
                ' then dispose both the icon and the old image.
                Dim OLDIMAGE As Image = Button_HOME_C02_LAUNCH.Image
                Button_HOME_C02_LAUNCH.Image = FILEICON.ToBitmap
                FILEICON.Dispose()
                If OLDIMAGE IsNot Nothing Then OLDIMAGE.Dispose()
                Button_HOME_C02_LAUNCH.Text = CUS_02_APPNAME
                'Code for Checkbox
                CheckBox_CUS_02.Visible = True
                CheckBox_CUS_02.Enabled = True
                CheckBox_CUS_02.Text = CUS_02_APPNAME
                'Code for Tool Tips
                ToolTip1.SetToolTip(Button_BROWSE_CUS_02_1, "Current Program Directory: " & CUS_02_FILEPATH)
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                'Code for Homepage Launch Button
                Button_HOME_C02_LAUNCH.BackgroundImage = Nothing
                Button_HOME_C02_LAUNCH.Image = Nothing
                Button_HOME_C02_LAUNCH.Text = CUS_02_APPNAME
                'Code for Checkbox
                CheckBox_CUS_02.Text = "Custom App #2"
                CheckBox_CUS_02.Visible = True
                ' A missing file leaves the slot unchecked and disabled, with the checkbox reset
                ' to "Custom App #2".
                CheckBox_CUS_02.Checked = False
                CheckBox_CUS_02.Enabled = False
                'Code for Tool Tips
                ToolTip1.SetToolTip(Button_BROWSE_CUS_02_1, "Current Program Directory: " & CUS_02_FILEPATH)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub
#End Region

#End Region

#Region "CUSTOM UI #3"
#Region "BROWSE 03"
    ''' <summary>
    ''' Slot 3 browse works like slot 2: the shared dialog is reset on both sides, and CHECK runs
    ''' only on OK.
    ''' </summary>
    Private Sub Button_BROWSE_CUS_03_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_CUS_03_1.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        If (OpenFileDialog1.ShowDialog = DialogResult.OK) Then
            CUS_03_FILEPATH = OpenFileDialog1.FileName
            CUS_03_CHECK()
        End If
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub
#End Region

#Region "OPTIONS 03"
    ''' <summary>
    ''' As with slot 2, Cancel in this prompt empties the stored parameter before CHECK refreshes
    ''' the UI.
    ''' </summary>
    Sub Button_CUS_03_PARAMS_Click(sender As Object, e As EventArgs) Handles Button_CUS_03_PARAMS_1.Click
        'Retrieve Optional Parameters for Custom App
        If CUS_03_PARAM = "" Then
            CUS_03_PARAM = InputBox("Enter a Parameter for Customer App #3", "Custom App #3 Parameter", "")
        Else
            CUS_03_PARAM = InputBox("Enter a Parameter for Customer App #3", "Custom App #3 Parameter", CUS_03_PARAM)
        End If
        ToolTip1.SetToolTip(Button_CUS_03_PARAMS_1, "Parameters: " & CUS_03_PARAM)
        CUS_03_CHECK()
    End Sub
    ''' <summary>
    ''' Falls back to a typed working path when the folder dialog is not confirmed. The tooltip is
    ''' the only UI that changes.
    ''' </summary>
    Sub Button_CUS_03_WORKDIR_Click(sender As Object, e As EventArgs) Handles Button_CUS_03_WORKDIR.Click
        Dim MYTEXT As String
        If (FolderBrowserDialog1.ShowDialog = DialogResult.OK) Then
            CUS_03_WORKDIR = FolderBrowserDialog1.SelectedPath
        Else
            MYTEXT = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            CUS_03_WORKDIR = MYTEXT
        End If
        ToolTip1.SetToolTip(Button_CUS_03_WORKDIR, "Current Working Directory: " & CUS_03_WORKDIR)
    End Sub
    Sub Button_CUS_03_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles Button_CUS_03_WORKDIR_CLR.Click
        CUS_03_WORKDIR = ""
        ToolTip1.SetToolTip(Button_CUS_03_WORKDIR, "Current Working Directory: " & CUS_03_WORKDIR)
    End Sub
#End Region

#Region "LAUNCH 03"
    Private Sub Button_HOME_C03_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_C03_LAUNCH.Click
        CUS_03_LAUNCH()
    End Sub
    ''' <summary>
    ''' Mirrors the other launch routines. A bad path or directory is logged as an error plus a
    ''' warning rather than thrown.
    ''' </summary>
    Private Sub CUS_03_LAUNCH()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & CUS_03_APPNAME)
        Try
            Dim DIR As Object = CUS_03_WORKDIR
            Dim PATH As Object = CUS_03_FILEPATH
            Dim PARAM As String = " " & CUS_03_PARAM
            Dim startInfo As New ProcessStartInfo()
            With startInfo
                .UseShellExecute = True
                .Arguments = PARAM
                .FileName = CUS_03_FILEPATH
                .WorkingDirectory = DIR
            End With
            Process.Start(startInfo)
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & CUS_03_APPNAME)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub
#End Region

#Region "RENAME 03"
    ''' <summary>
    ''' Same rules as slot 2: empty becomes "Custom App #3", a default name takes the prompt result,
    ''' a custom name survives Cancel, and an empty result is reset to the default.
    ''' </summary>
    Private Sub Button_RENAME_CUS_03_Click(sender As Object, e As EventArgs) Handles Button_RENAME_CUS_03_1.Click
        If CUS_03_APPNAME = "" Then
            CUS_03_APPNAME = "Custom App #3"
        End If

        If CUS_03_APPNAME = "Custom App #3" Then
            CUS_03_APPNAME = InputBox("Enter a App Name for Slot #3", "Custom App #3 Name", "Custom App #3")
        Else
            Dim NEWNAME As String = InputBox("Enter a App Name For Slot #3", "Custom App #3 Name", CUS_03_APPNAME)
            If NEWNAME <> "" Then CUS_03_APPNAME = NEWNAME
        End If

        If CUS_03_APPNAME = "" Then
            CUS_03_APPNAME = "Custom App #3"
        End If

        CUS_03_CHECK()
    End Sub
#End Region

#Region "CLEAR 03"
    ''' <summary>
    ''' Clearing the path sends CHECK into its not-found branch, which removes the icon and disables
    ''' and unchecks slot 3's checkbox.
    ''' </summary>
    Private Sub Button_CLEAR_CUS_03_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_CUS_03_1.Click
        CUS_03_FILEPATH = ""
        CUS_03_CHECK()
    End Sub
#End Region

#End Region

End Class
