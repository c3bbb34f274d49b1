' Finds, shows and starts several external programs from the main form: the TRACKIR, TACVIEW, SRS
' and OpenXR groups each keep a detection flag, a full launch path and a folder plus
' executable-name pair. Each CHECK routine resolves where the executable is. TRACKIR and TACVIEW
' try a fixed install path first and then the user-chosen file, while SRS uses only the
' user-chosen file. On success it fills the folder and name fields, enables the group's checkbox
' and home button, and puts the file's icon on the button. Browse and clear handlers change the
' user path and rerun the check. The LAUNCH routines rely on the folder and name pair that an
' earlier successful check left behind.
Imports System.Management
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' These fields have no As clause, so they are Object; the DETECTED ones receive Boolean values
    ''' and the LAUNCHPATH ones receive the full path of the executable that was found.
    ''' </summary>
    Dim TRACKIRDETECTED
    Dim TRACKIRLAUNCHPATH

    Dim TACVIEWDETECTED
    Dim TACVIEWLAUNCHPATH
    ''' <summary>
    ''' Full path picked in the browse dialog, or an empty string after a clear; it is consulted
    ''' only when the default install path does not exist.
    ''' </summary>
    Dim TACVIEWUSERPATH
    ''' <summary>
    ''' Folder (ending in a backslash) and executable name that TACVIEW_LAUNCH joins back into the
    ''' file to start.
    ''' </summary>
    Dim TACVIEW_PATH As String
    Dim TACVIEW_LAUNCHER As String

    Dim SRSDETECTED
    Dim SRSLAUNCHPATH
    Dim SRSUSERPATH
    Dim SRS_PATH As String
    Dim SRS_LAUNCHER As String


    ''' <summary>
    ''' OpenXRUSERPATH holds the full file chosen by browse, while OpenXR_USERPATH is a separate
    ''' field that OPEN_COMPOSITE_LAUNCH treats as a folder; the browse handler writes only the
    ''' first.
    ''' </summary>
    Dim OpenXRUSERPATH
    Dim OpenXR_LAUNCHER As String
    Dim OpenXR_USERPATH As String


    ''' <summary>
    ''' Sets the TRACKIR fields and controls from whichever file is found first: the fixed install
    ''' path, then TRACKIRUSERPATH. Every step is logged to the UI text box.
    ''' </summary>
    Sub TRACKIR_CHECK()

        Dim TRACKIRINSTALLPATH As String = "C:\Program Files (x86)\NaturalPoint\TrackIR5\TrackIR5.exe"
        ' Set before the test so that the Replace on the default path strips exactly this name;
        ' the user-path branch overwrites it with the chosen file's name.
        TRACKIR_LAUNCHER = "TrackIR5.exe"

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for TrackIR Software")

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")

        Try
            ' The default path wins: when it exists, a user-chosen path is ignored even if one is
            ' set.
            If My.Computer.FileSystem.FileExists(TRACKIRINSTALLPATH) Then

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TrackIR Software Installed")
                TRACKIRDETECTED = True

                ' "C:\Program Files (x86)\NaturalPoint\TrackIR5\TrackIR5.exe" becomes "C:\Program
                ' Files (x86)\NaturalPoint\TrackIR5\".
                TRACKIR_PATH = TRACKIRINSTALLPATH.Replace(TRACKIR_LAUNCHER, "")

                CheckBox_TRACKIR.Visible = True
                CheckBox_TRACKIR.Enabled = True

                TRACKIRLAUNCHPATH = TRACKIRINSTALLPATH
                TRACKIR_LAUNCHER = "TrackIR5.exe"
                ' The icon is read from the re-joined path, so the split above must give back the
                ' exact file that was checked.
                Dim ICON_TIR As System.Drawing.Icon = Icon.ExtractAssociatedIcon(TRACKIR_PATH & TRACKIR_LAUNCHER)
                Button_HOME_TIR_LAUNCH.Enabled = True
                Button_HOME_TIR_LAUNCH.BackgroundImage = Nothing
                Button_HOME_TIR_LAUNCH.Image = ICON_TIR.ToBitmap
                Button_HOME_TIR_LAUNCH.Text = "Track IR"

            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")

                If My.Computer.FileSystem.FileExists(TRACKIRUSERPATH) Then

                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TrackIR Software Installed")
                    TRACKIRDETECTED = True

                    ' The folder keeps its trailing backslash and the launcher takes the chosen
                    ' file's own name, whatever it is called.
                    TRACKIR_LAUNCHER = Path.GetFileName(CStr(TRACKIRUSERPATH))
                    ' For example, "D:\Games\TrackIR\TrackIR5.exe" is 29 characters and the name
                    ' is 12, so Substring(0, 17) gives "D:\Games\TrackIR\".
                    TRACKIR_PATH = CStr(TRACKIRUSERPATH).Substring(0, CStr(TRACKIRUSERPATH).Length - CStr(TRACKIR_LAUNCHER).Length)

                    CheckBox_TRACKIR.Visible = True
                    CheckBox_TRACKIR.Enabled = True

                    TRACKIRLAUNCHPATH = TRACKIRUSERPATH
                    Dim ICON_TIR As System.Drawing.Icon = Icon.ExtractAssociatedIcon(TRACKIR_PATH & TRACKIR_LAUNCHER)
                    Button_HOME_TIR_LAUNCH.Enabled = True
                    Button_HOME_TIR_LAUNCH.BackgroundImage = Nothing
                    Button_HOME_TIR_LAUNCH.Image = ICON_TIR.ToBitmap
                Else
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "TrackIR Software Not Installed")
                    TRACKIRDETECTED = False
                    ' The checkbox is unchecked and disabled but stays visible, and the button's
                    ' image is cleared.
                    CheckBox_TRACKIR.Checked = False
                    CheckBox_TRACKIR.Enabled = False
                    Button_HOME_TIR_LAUNCH.BackgroundImage = Nothing
                    Button_HOME_TIR_LAUNCH.Image = Nothing

                End If
            End If
        Catch ex As Exception
            ' This catches any exception in the block, including icon extraction; fields assigned
            ' before the failing step keep their new values.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try

    End Sub

    ''' <summary>
    ''' The shared dialog is preset with the expected file name and an .exe filter; only an OK
    ''' result stores the path and reruns detection.
    ''' </summary>
    Private Sub Button_BROWSE_TACVIEW_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_TACVIEW_1.Click
        OpenFileDialog1.FileName = "Tacview64.exe"
        OpenFileDialog1.Filter = "Executable|*.exe"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TACVIEWUSERPATH = OpenFileDialog1.FileName
            TACVIEW_CHECK()
        End If
        ' Both settings are reset even after a cancel, so the next browse handler that uses
        ' OpenFileDialog1 starts from blank values.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    ''' <summary>
    ''' Clearing only removes the user path; if the default install path exists, the recheck still
    ''' finds Tacview there.
    ''' </summary>
    Private Sub Button_CLEAR_TACVIEW_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_TACVIEW_1.Click
        TACVIEWUSERPATH = ""
        TACVIEW_CHECK()
    End Sub

    ''' <summary>
    ''' Starts the executable at TACVIEW_PATH &amp; TACVIEW_LAUNCHER, as set by the last successful
    ''' TACVIEW_CHECK.
    ''' </summary>
    Sub TACVIEW_LAUNCH()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Tacview")

        Try
            Dim TacviewSTART As New Process()
            ' Shell execute lets the OS start the file as if opened from Explorer, not as a
            ' redirected child process.
            TacviewSTART.StartInfo.UseShellExecute = True
            TacviewSTART.StartInfo.FileName = TACVIEW_PATH & TACVIEW_LAUNCHER
            ' The working directory is the program's own folder, so relative files it opens
            ' resolve beside the executable.
            TacviewSTART.StartInfo.WorkingDirectory = TACVIEW_PATH
            TacviewSTART.Start()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch Tacview")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub


    ''' <summary>
    ''' Same order and UI updates as TRACKIR_CHECK, but with no Try block, so an exception here goes
    ''' back to the caller.
    ''' </summary>
    Sub TACVIEW_CHECK()

        Dim TACVIEWINSTALLPATH As String = "C:\Program Files (x86)\Tacview\Tacview64.exe"
        TACVIEW_LAUNCHER = "Tacview64.exe"

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for Tacview Software")

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Default Path")

        If My.Computer.FileSystem.FileExists(TACVIEWINSTALLPATH) Then

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Software Installed")
            TACVIEWDETECTED = True

            ' This uses the same folder derivation as the default path in TRACKIR_CHECK, so the
            ' file must be named exactly Tacview64.exe.
            TACVIEW_PATH = TACVIEWINSTALLPATH.Replace(TACVIEW_LAUNCHER, "")

            CheckBox_TACVIEW.Visible = True
            CheckBox_TACVIEW.Enabled = True

            TACVIEWLAUNCHPATH = TACVIEWINSTALLPATH
            Dim ICON_TACVIEW As System.Drawing.Icon = Icon.ExtractAssociatedIcon(TACVIEW_PATH & TACVIEW_LAUNCHER)
            Button_HOME_TV_LAUNCH.Enabled = True
            Button_HOME_TV_LAUNCH.BackgroundImage = Nothing
            Button_HOME_TV_LAUNCH.Image = ICON_TACVIEW.ToBitmap
            Button_HOME_TV_LAUNCH.Text = "Tacview"
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")
            If My.Computer.FileSystem.FileExists(TACVIEWUSERPATH) Then

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Software Installed")
                TACVIEWDETECTED = True

                TACVIEW_LAUNCHER = Path.GetFileName(CStr(TACVIEWUSERPATH))
                ' Substring cuts only the trailing file name, so a folder whose name contains the
                ' same text stays intact, which Replace would not guarantee.
                TACVIEW_PATH = CStr(TACVIEWUSERPATH).Substring(0, CStr(TACVIEWUSERPATH).Length - TACVIEW_LAUNCHER.Length)

                CheckBox_TACVIEW.Visible = True
                CheckBox_TACVIEW.Enabled = True

                TACVIEWLAUNCHPATH = TACVIEWUSERPATH
                Dim ICON_TACVIEW As System.Drawing.Icon = Icon.ExtractAssociatedIcon(TACVIEW_PATH & TACVIEW_LAUNCHER)
                Button_HOME_TV_LAUNCH.Enabled = True
                Button_HOME_TV_LAUNCH.BackgroundImage = Nothing
                Button_HOME_TV_LAUNCH.Image = ICON_TACVIEW.ToBitmap
                Button_HOME_TV_LAUNCH.Text = "Tacview"
            Else
                ' TACVIEW_PATH is not reset here, so it keeps the folder from the last successful
                ' check; the button text is restored because its image is removed.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Tacview Software Not Installed")
                TACVIEWDETECTED = False
                CheckBox_TACVIEW.Checked = False
                CheckBox_TACVIEW.Enabled = False
                Button_HOME_TV_LAUNCH.BackgroundImage = Nothing
                Button_HOME_TV_LAUNCH.Image = Nothing
                Button_HOME_TV_LAUNCH.Text = "Tacview"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the Tacview browse handler: preset the name, filter to executables, store
    ''' the path on OK, then rerun SRS_CHECK.
    ''' </summary>
    Private Sub Button_BROWSE_SRS_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_SRS_1.Click
        OpenFileDialog1.FileName = "SR-ClientRadio.exe"
        OpenFileDialog1.Filter = "Executable|*.exe"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SRSUSERPATH = OpenFileDialog1.FileName
            SRS_CHECK()
        End If
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    Private Sub Button_CLEAR_SRS_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_SRS_1.Click
        SRSUSERPATH = ""
        SRS_CHECK()
    End Sub

    Sub SRS_LAUNCH()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching SRS For DCS")

        Try
            Dim SRSSSTART As New Process()
            SRSSSTART.StartInfo.UseShellExecute = True
            SRSSSTART.StartInfo.FileName = SRS_PATH & SRS_LAUNCHER
            SRSSSTART.StartInfo.WorkingDirectory = SRS_PATH
            SRSSSTART.Start()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch SRS For DCS")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub

    ''' <summary>
    ''' Has no default install path: detection depends only on SRSUSERPATH, so nothing is found
    ''' until a file has been browsed.
    ''' </summary>
    Sub SRS_CHECK()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking for SRS Software")

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking User Path")

        ' Default name, which a successful check replaces with the chosen file's actual name.
        SRS_LAUNCHER = "SR-ClientRadio.exe"
        Try
            ' After a clear, SRSUSERPATH is an empty string, and the not-installed branch runs
            ' unless the check throws.
            If My.Computer.FileSystem.FileExists(SRSUSERPATH) Then

                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SRS Software Installed")
                SRSDETECTED = True

                ' The folder keeps its trailing backslash and the launcher takes the chosen
                ' file's own name, whatever it is called.
                SRS_LAUNCHER = Path.GetFileName(CStr(SRSUSERPATH))
                SRS_PATH = CStr(SRSUSERPATH).Substring(0, CStr(SRSUSERPATH).Length - SRS_LAUNCHER.Length)

                CheckBox_SRS.Visible = True
                CheckBox_SRS.Enabled = True

                SRSLAUNCHPATH = SRSUSERPATH
                Dim ICON_SRS As System.Drawing.Icon = Icon.ExtractAssociatedIcon(SRS_PATH & SRS_LAUNCHER)
                Button_HOME_SRS_LAUNCH.Enabled = True
                Button_HOME_SRS_LAUNCH.BackgroundImage = Nothing
                Button_HOME_SRS_LAUNCH.Image = ICON_SRS.ToBitmap
                Button_HOME_SRS_LAUNCH.Text = "S.R.S."
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "SRS Software Not Installed")
                ' SRS_PATH is left as it was, while the launcher name has just been reset to the
                ' default above.
                SRSDETECTED = False
                CheckBox_SRS.Checked = False
                CheckBox_SRS.Enabled = False
                Button_HOME_SRS_LAUNCH.BackgroundImage = Nothing
                Button_HOME_SRS_LAUNCH.Image = Nothing
                Button_HOME_SRS_LAUNCH.Text = "S.R.S."
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Path or File Not Found Exception")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the full chosen file in OpenXRUSERPATH and reruns OPENXR_CHECK; the dialog is reset
    ''' afterwards as in the other browse handlers.
    ''' </summary>
    Private Sub Button_BROWSE_OPENXR_Click(sender As Object, e As EventArgs) Handles Button_BROWSE_OPENXR_1.Click
        OpenFileDialog1.FileName = "OpenComposite.exe"
        OpenFileDialog1.Filter = "Executable|*.exe"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            OpenXRUSERPATH = OpenFileDialog1.FileName
            OPENXR_CHECK()
        End If
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = ""
    End Sub

    Private Sub Button_CLEAR_OPENXR_Click(sender As Object, e As EventArgs) Handles Button_CLEAR_OPENXR_1.Click
        OpenXRUSERPATH = ""
        OPENXR_CHECK()
    End Sub

    ''' <summary>
    ''' Starts OpenXR_USERPATH &amp; OpenXR_LAUNCHER with shell execute; any failure, including
    ''' empty path pieces, is logged instead of thrown.
    ''' </summary>
    Sub OPEN_COMPOSITE_LAUNCH()

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching OpenComposite")

        Try
            Dim OpenXRSTART As New Process()
            OpenXRSTART.StartInfo.UseShellExecute = True
            ' OpenXR_USERPATH must end in a backslash, because the name is appended with no
            ' separator.
            OpenXRSTART.StartInfo.FileName = OpenXR_USERPATH & OpenXR_LAUNCHER
            OpenXRSTART.StartInfo.WorkingDirectory = OpenXR_USERPATH
            OpenXRSTART.Start()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Launch OpenComposite")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "File, Param, Working Path or Path Missing")
        End Try

    End Sub


End Class
