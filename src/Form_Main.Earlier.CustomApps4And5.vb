' Lets the user set up and launch custom application slots 4 and 5 on the main form, and refreshes
' slot 3 in the same way. Each slot keeps its file path, display name, argument string and working
' directory in form fields. The browse, clear, rename and parameter handlers store a value and
' then call the slot's CHECK routine, which tests whether the file exists and redraws the home
' launch button, the slot checkbox and the browse tooltip from those fields. The working-directory
' handlers update only their tooltip. The launch routine reads the same fields and starts the file
' through the shell, and every step writes a line to the log textbox.
Imports Newtonsoft.Json
Imports System.Management
Imports System.IO
Imports Microsoft.Win32
Imports System.Drawing
Imports System.Threading.Thread
Imports MetroSet_UI
Imports System.Net.Mail

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' These slot fields are declared without a type, so they hold Object and stay Nothing until a
    ''' handler assigns them.
    ''' </summary>
    Dim CUS_04_FILEPATH
    Dim CUS_05_FILEPATH
    Dim CUS_04_APPNAME
    Dim CUS_05_APPNAME
    ''' <summary>
    ''' The parameter fields are typed String. VB string comparison treats Nothing as equal to "",
    ''' so the first parameter prompt opens with an empty default.
    ''' </summary>
    Dim CUS_04_PARAM As String
    Dim CUS_05_PARAM As String
    Dim CUS_04_WORKDIR
    Dim CUS_05_WORKDIR


    ''' <summary>
    ''' Same refresh as CUS_04_CHECK and CUS_05_CHECK, but for slot 3. The not-installed branch
    ''' never sets the launch button's Enabled property, so the button keeps whatever state it had
    ''' before.
    ''' </summary>
    Private Sub CUS_03_CHECK()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #3")
        Try
            ' An empty path fails this test, which is how a cleared slot ends up in the
            ' not-installed branch.
            If My.Computer.FileSystem.FileExists(CUS_03_FILEPATH) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")
                ' The icon is extracted before any control is touched. If extraction throws, the
                ' catch below only logs, and the controls keep their previous look.
                Dim iconFromFilePath As Icon = Icon.ExtractAssociatedIcon(CUS_03_FILEPATH)
                Button_HOME_C03_LAUNCH.Enabled = True
                Button_HOME_C03_LAUNCH.BackgroundImage = Nothing
                Button_HOME_C03_LAUNCH.Image = iconFromFilePath.ToBitmap
                Button_HOME_C03_LAUNCH.Text = CUS_03_APPNAME
                CheckBox_CUS_03.Visible = True
                CheckBox_CUS_03.Enabled = True
                CheckBox_CUS_03.Text = CUS_03_APPNAME
                ToolTip1.SetToolTip(Button_BROWSE_CUS_03_1, "Current Program Directory: " & CUS_03_FILEPATH)
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                Button_HOME_C03_LAUNCH.BackgroundImage = Nothing
                Button_HOME_C03_LAUNCH.Image = Nothing
                Button_HOME_C03_LAUNCH.Text = CUS_03_APPNAME
                ' A slot without a file goes back to the default checkbox label and is unchecked
                ' and disabled, so it cannot stay selected. The launch button still shows the
                ' stored name.
                CheckBox_CUS_03.Text = "Custom App #3"
                CheckBox_CUS_03.Visible = True
                CheckBox_CUS_03.Checked = False
                CheckBox_CUS_03.Enabled = False
                ToolTip1.SetToolTip(Button_BROWSE_CUS_03_1, "Current Program Directory: " & CUS_03_FILEPATH)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    ''' <summary>
    ''' The shared file dialog's FileName and Filter are reset before and after use, so other
    ''' dialogs do not inherit this filter. Cancelling leaves the old path in place and skips the
    ''' refresh.
    ''' </summary>
    Private Sub Button_BROWSE_CUS_04_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_CUS_04_1.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            CUS_04_FILEPATH = OpenFileDialog1.FileName
            CUS_04_CHECK()
        End If
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    ''' <summary>
    ''' An empty path sends CUS_04_CHECK into its not-installed branch, which resets the checkbox.
    ''' </summary>
    Private Sub Button_CLEAR_CUS_04_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_CUS_04_1.Click
        CUS_04_FILEPATH = ""
        CUS_04_CHECK()
    End Sub

    ''' <summary>
    ''' Both prompt branches pre-fill the box with the current name, because a blank name is first
    ''' replaced by the default. InputBox returns "" on Cancel, so cancelling does not keep the old
    ''' name. For example, "Editor" followed by Cancel becomes "" and then "Custom App #4".
    ''' </summary>
    Private Sub Button_RENAME_CUS_04_Click(sender As Object, e As EventArgs) Handles Button_RENAME_CUS_04_1.Click
        If CUS_04_APPNAME = "" Then
            CUS_04_APPNAME = "Custom App #4"
        End If
        If CUS_04_APPNAME = "Custom App #4" Then
            CUS_04_APPNAME = InputBox("Enter a App Name for Slot #4", "Custom App #4 Name", "Custom App #4")
        Else
            CUS_04_APPNAME = InputBox("Enter a App Name For Slot #4", "Custom App #4 Name", CUS_04_APPNAME)
        End If
        If CUS_04_APPNAME = "" Then
            CUS_04_APPNAME = "Custom App #4"
        End If
        CUS_04_CHECK()
    End Sub

    ''' <summary>
    ''' InputBox returns "" on Cancel, so cancelling this prompt clears any parameter already
    ''' stored. The tooltip is set before the refresh so that it shows the value just entered.
    ''' </summary>
    Public Sub Button_CUS_04_PARAMS_Click(sender As Object, e As EventArgs) Handles Button_CUS_04_PARAMS_1.Click
        If (CUS_04_PARAM = "") Then
            CUS_04_PARAM = InputBox("Enter a Parameter for Custom App #4", "Custom App #4 Parameter")
        Else
            CUS_04_PARAM = InputBox("Enter a Parameter for Custom App #4", "Custom App #4 Parameter", CUS_04_PARAM)
        End If
        ToolTip1.SetToolTip(Button_CUS_04_PARAMS_1, "Parameters: " & CUS_04_PARAM)
        CUS_04_CHECK()
    End Sub

    ''' <summary>
    ''' A new working directory only changes the tooltip. It is read again the next time
    ''' CUS_04_LAUNCH runs, and no CHECK call is needed.
    ''' </summary>
    Public Sub Button_CUS_04_WORKDIR_Click(sender As Object, e As EventArgs) Handles Button_CUS_04_WORKDIR.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            CUS_04_WORKDIR = FolderBrowserDialog1.SelectedPath
        Else
            ' Cancelling the folder dialog opens this prompt. The old folder is kept if the prompt
            ' is cancelled, left blank or left at its default text.
            Dim NewWorkingPath As String = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            If NewWorkingPath <> "" AndAlso NewWorkingPath <> "Not Configured" Then
                CUS_04_WORKDIR = NewWorkingPath
            End If
        End If
        ToolTip1.SetToolTip(Button_CUS_04_WORKDIR, "Current Working Directory: " & CUS_04_WORKDIR)
    End Sub

    ''' <summary>
    ''' With an empty working directory, the launched process starts in this program's current
    ''' directory.
    ''' </summary>
    Public Sub Button_CUS_04_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles Button_CUS_04_WORKDIR_CLR.Click
        CUS_04_WORKDIR = ""
        ToolTip1.SetToolTip(Button_CUS_04_WORKDIR, "Current Working Directory: " & CUS_04_WORKDIR)
    End Sub

    Private Sub Button_HOME_C04_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_C04_LAUNCH.Click
        CUS_04_LAUNCH()
    End Sub

    ''' <summary>
    ''' There is no existence test before starting. An empty or missing path makes Start throw, and
    ''' the catch logs the failure instead.
    ''' </summary>
    Private Sub CUS_04_LAUNCH()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & CUS_04_APPNAME)
        Try
            Dim WorkingPath As Object
            Dim File As Object
            Dim Param As String
            WorkingPath = CUS_04_WORKDIR
            File = CUS_04_FILEPATH
            ' The leading space is always added. With no parameter stored, Nothing concatenates as
            ' "", so the arguments become a single space.
            Param = " " & CUS_04_PARAM
            Dim Unnoticed As New Process()
            With Unnoticed
                ' Shell execution lets .bat files and other non-executables open through their
                ' file associations as well as .exe files.
                .StartInfo.UseShellExecute = True
                .StartInfo.Arguments = Param
                .StartInfo.FileName = (File)
                .StartInfo.WorkingDirectory = (WorkingPath)
                .Start()
                ' Dispose only releases this Process object's handle. The started application
                ' keeps running on its own.
                .Dispose()
            End With
        Catch ex As Exception
            ' Any failure lands here: an empty path, a missing file, a bad working directory, or a
            ' file with no associated handler.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & CUS_04_APPNAME)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub

    ''' <summary>
    ''' Runs after every browse, clear, rename and parameter change for slot 4. It logs the check
    ''' and repaints the slot's controls from CUS_04_FILEPATH and CUS_04_APPNAME.
    ''' </summary>
    Private Sub CUS_04_CHECK()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #4")
        Try
            If My.Computer.FileSystem.FileExists(CUS_04_FILEPATH) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")
                Dim iconFromFilePath As Icon = Icon.ExtractAssociatedIcon(CUS_04_FILEPATH)
                Button_HOME_C04_LAUNCH.Enabled = True
                Button_HOME_C04_LAUNCH.BackgroundImage = Nothing
                ' When the file exists, the background image is cleared so that the file's own
                ' icon shows on the home launch button.
                Button_HOME_C04_LAUNCH.Image = iconFromFilePath.ToBitmap
                Button_HOME_C04_LAUNCH.Text = CUS_04_APPNAME
                CheckBox_CUS_04.Visible = True
                CheckBox_CUS_04.Enabled = True
                CheckBox_CUS_04.Text = CUS_04_APPNAME
                ToolTip1.SetToolTip(Button_BROWSE_CUS_04_1, "Current Program Directory: " & CUS_04_FILEPATH)
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                Button_HOME_C04_LAUNCH.BackgroundImage = Nothing
                Button_HOME_C04_LAUNCH.Image = Nothing
                Button_HOME_C04_LAUNCH.Text = CUS_04_APPNAME
                ' The checkbox returns to its default label, while the launch button keeps the
                ' custom name set on the line above.
                CheckBox_CUS_04.Text = "Custom App #4"
                CheckBox_CUS_04.Visible = True
                CheckBox_CUS_04.Checked = False
                CheckBox_CUS_04.Enabled = False
                ToolTip1.SetToolTip(Button_BROWSE_CUS_04_1, "Current Program Directory: " & CUS_04_FILEPATH)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    ''' <summary>
    ''' Slot-5 counterpart of the slot-4 browse handler, with the same dialog reset before and after
    ''' and the same cancel behaviour.
    ''' </summary>
    Private Sub Button_BROWSE_CUS_05_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_CUS_05_1.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Executable|*.exe|Batch File|*.bat|All Files|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            CUS_05_FILEPATH = OpenFileDialog1.FileName
            CUS_05_CHECK()
        End If
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    ''' <summary>
    ''' Works like the slot-4 rename: Cancel or a blank entry resets the name to "Custom App #5"
    ''' before the refresh.
    ''' </summary>
    Private Sub Button_RENAME_CUS_05_Click(sender As Object, e As EventArgs) Handles Button_RENAME_CUS_05_1.Click
        If CUS_05_APPNAME = "" Then
            CUS_05_APPNAME = "Custom App #5"
        End If
        If CUS_05_APPNAME = "Custom App #5" Then
            CUS_05_APPNAME = InputBox("Enter a App Name for Slot #5", "Custom App #5 Name", "Custom App #5")
        Else
            CUS_05_APPNAME = InputBox("Enter a App Name For Slot #5", "Custom App #5 Name", CUS_05_APPNAME)
        End If
        If CUS_05_APPNAME = "" Then
            CUS_05_APPNAME = "Custom App #5"
        End If
        CUS_05_CHECK()
    End Sub

    ''' <summary>
    ''' Clearing the path makes CUS_05_CHECK uncheck and disable the slot-5 checkbox.
    ''' </summary>
    Private Sub Button_CLEAR_CUS_05_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_CUS_05_1.Click
        CUS_05_FILEPATH = ""
        CUS_05_CHECK()
    End Sub

    ''' <summary>
    ''' Cancelling this prompt clears the stored slot-5 parameter, because InputBox returns "" on
    ''' Cancel.
    ''' </summary>
    Public Sub Button_CUS_05_PARAMS_Click(sender As Object, e As EventArgs) Handles Button_CUS_05_PARAMS_1.Click
        If (CUS_05_PARAM = "") Then
            CUS_05_PARAM = InputBox("Enter a Parameter for Custom App #5", "Custom App #5 Parameter")
        Else
            CUS_05_PARAM = InputBox("Enter a Parameter for Custom App #5", "Custom App #5 Parameter", CUS_05_PARAM)
        End If
        ToolTip1.SetToolTip(Button_CUS_05_PARAMS_1, "Parameters: " & CUS_05_PARAM)
        CUS_05_CHECK()
    End Sub


    ''' <summary>
    ''' Cancelling the folder dialog opens a text prompt. A blank entry or the untouched default
    ''' text keeps the previous working directory.
    ''' </summary>
    Public Sub Button_CUS_05_WORKDIR_Click(sender As Object, e As EventArgs) Handles Button_CUS_05_WORKDIR.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            CUS_05_WORKDIR = FolderBrowserDialog1.SelectedPath
        Else
            Dim NewWorkingPath As String = InputBox("Enter a New Working Path For the App", "New Working Path Alternate Entry", "Not Configured")
            If NewWorkingPath <> "" AndAlso NewWorkingPath <> "Not Configured" Then
                CUS_05_WORKDIR = NewWorkingPath
            End If
        End If
        ToolTip1.SetToolTip(Button_CUS_05_WORKDIR, "Current Working Directory: " & CUS_05_WORKDIR)
    End Sub

    ''' <summary>
    ''' The next slot-5 launch then starts in this program's current directory.
    ''' </summary>
    Public Sub Button_CUS_05_WORKDIR_CLR_Click(sender As Object, e As EventArgs) Handles Button_CUS_05_WORKDIR_CLR.Click
        CUS_05_WORKDIR = ""
        ToolTip1.SetToolTip(Button_CUS_05_WORKDIR, "Current Working Directory: " & CUS_05_WORKDIR)
    End Sub


    Private Sub Button_HOME_C05_LAUNCH_Click(sender As Object, e As EventArgs) Handles Button_HOME_C05_LAUNCH.Click
        CUS_05_LAUNCH()
    End Sub

    ''' <summary>
    ''' Starts slot 5 in the same way as CUS_04_LAUNCH, reading the slot-5 fields at the moment of
    ''' the click.
    ''' </summary>
    Private Sub CUS_05_LAUNCH()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching " & CUS_05_APPNAME)
        Try
            Dim WorkingPath As Object
            Dim File As Object
            Dim Param As String
            WorkingPath = CUS_05_WORKDIR
            File = CUS_05_FILEPATH
            ' A single space is always prepended, so an empty parameter becomes the argument
            ' string " ".
            Param = " " & CUS_05_PARAM
            Dim Unnoticed As New Process()
            With Unnoticed
                .StartInfo.UseShellExecute = True
                .StartInfo.Arguments = Param
                .StartInfo.FileName = (File)
                .StartInfo.WorkingDirectory = (WorkingPath)
                .Start()
                ' Disposing here does not end the launched application.
                .Dispose()
            End With
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch " & CUS_05_APPNAME)
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try
    End Sub

    ''' <summary>
    ''' Refresh routine for slot 5. The found branch enables the launch button and the slot-5
    ''' checkbox, and the missing branch resets the checkbox to its default label, unchecked and
    ''' disabled.
    ''' </summary>
    Private Sub CUS_05_CHECK()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Custom Application")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path - Slot #5")
        Try
            If My.Computer.FileSystem.FileExists(CUS_05_FILEPATH) Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Installed")
                ' Icon extraction comes first, so a failure here leaves the slot-5 controls as
                ' they were and only logs the error.
                Dim iconFromFilePath As Icon = Icon.ExtractAssociatedIcon(CUS_05_FILEPATH)
                Button_HOME_C05_LAUNCH.Enabled = True
                Button_HOME_C05_LAUNCH.BackgroundImage = Nothing
                Button_HOME_C05_LAUNCH.Image = iconFromFilePath.ToBitmap
                Button_HOME_C05_LAUNCH.Text = CUS_05_APPNAME
                CheckBox_CUS_05.Visible = True
                CheckBox_CUS_05.Enabled = True
                CheckBox_CUS_05.Text = CUS_05_APPNAME
                ToolTip1.SetToolTip(Button_BROWSE_CUS_05_1, "Current Program Directory: " & CUS_05_FILEPATH)
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Custom Application Not Installed")
                Button_HOME_C05_LAUNCH.BackgroundImage = Nothing
                Button_HOME_C05_LAUNCH.Image = Nothing
                Button_HOME_C05_LAUNCH.Text = CUS_05_APPNAME
                CheckBox_CUS_05.Text = "Custom App #5"
                CheckBox_CUS_05.Visible = True
                CheckBox_CUS_05.Checked = False
                CheckBox_CUS_05.Enabled = False
                ToolTip1.SetToolTip(Button_BROWSE_CUS_05_1, "Current Program Directory: " & CUS_05_FILEPATH)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

End Class
