' Lets the user open the application's local data folder, write the current user settings to a
' chosen file as one "name,value" line each, and read such a file back into the settings before
' restarting the application. Export skips a fixed list of names and empty values, and it saves
' the settings only after the whole file has been written. Import applies every line in memory
' first, then saves. If any line fails, it reloads the stored settings so that no partly imported
' set is kept. The two fields hold the setting being handled, so the error log can name the one
' that failed.
Imports System.Configuration
Imports System.Diagnostics.Eventing.Reader
Imports System.IO
Imports System.Net.Mail
Imports System.Net.NetworkInformation
Imports Microsoft.Win32

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Holds the name of the last setting written during export. It is not reset between exports,
    ''' so after a failure the error log can show the last setting that was written.
    ''' </summary>
    Dim ExportSettingsName As String
    ''' <summary>
    ''' Holds the raw line being imported, so the catch block can show the line that failed.
    ''' </summary>
    Dim CurrentSettingImport As String
    Private Sub USER_SETTINGS_MANAGEMENT_FOLDER_Click(sender As Object, e As EventArgs) Handles USER_SETTINGS_MANAGEMENT_FOLDER.Click
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening AppData\Local Folder")
        ' Passing a folder path to Process.Start opens that folder in the Windows shell.
        Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\AppData\Local\ObtaVex\")
    End Sub

    Private Sub Button_APP_SETTINGS_EXPORT_Click(sender As Object, e As EventArgs) Handles USER_SETTINGS_MANAGEMENT_EXPORT.Click

        Dim sw As New SaveFileDialog
        ' The extension is added when the user types a file name without one.
        sw.DefaultExt = ".AppSettings"
        ' The pattern "*AppSettings" matches any file name ending in AppSettings, not only those
        ' with the dotted extension.
        sw.Filter = "Application Settings (*.AppSettings)|*AppSettings"

        If sw.ShowDialog = Windows.Forms.DialogResult.OK Then

            Try
                Using wtr As New System.IO.StreamWriter(sw.FileName)
                    ' Each setting is written as one line of its name, a comma and its value's
                    ' ToString text. This matches the split at the first comma in the import.
                    For Each setting As SettingsPropertyValue In My.Settings.PropertyValues
                        ' The nested checks leave these names out of the file. Import therefore
                        ' never overwrites them, because it only assigns names that appear in the
                        ' file.
                        If setting.Name <> "UpgradeReq" Then
                            If setting.Name <> "SLOT1CHECK" Then
                                If setting.Name <> "SLOT2CHECK" Then
                                    If setting.Name <> "SLOT3CHECK" Then
                                        If setting.Name <> "SLOT4CHECK" Then
                                            If setting.Name <> "SLOT5CHECK" Then
                                                If setting.Name <> "SLOT6CHECK" Then
                                                    If setting.Name <> "MainFormLocation" Then
                                                        If setting.Name <> "DCS_SCRIPTS_TXT" Then
                                                            If setting.Name <> "DCS_SCRIPTS" Then
                                                                If setting.Name <> "DED_SERV_WRITE_TXT" Then
                                                                    If setting.Name <> "User_PARAMS_VALUE" Then
                                                                        ' Settings whose value compares equal to an empty
                                                                        ' string are not written at all, so import leaves
                                                                        ' them unchanged.
                                                                        If Not setting.PropertyValue = "" Then
                                                                            'get setting name as variable
                                                                            ExportSettingsName = setting.Name
                                                                            'output to text log box
                                                                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "EXPORTING SETTING: " & ExportSettingsName)
                                                                            'Write setting to file
                                                                            wtr.WriteLine(setting.Name & "," & setting.PropertyValue.ToString())
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                End Using
            Catch ex As Exception
                '==============================================================================================================================
                'log to home screen textbox
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR &
                                            "UNABLE TO EXPORT SETTING: " & ExportSettingsName)
                ' After an export failure the file may already hold the lines written before the
                ' error.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR &
                                            "UNABLE TO EXPORT APP SETTINGS FILE")
                ' Leaving here skips both the save and the success message.
                Exit Sub
                '==============================================================================================================================
            End Try
            '==============================================================================================================================
            'log to home screen textbox
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "EXPORTING SETTINGS COMPLETED")
            '==============================================================================================================================
            'Save settings
            My.Settings.Save()
            ' This message is shown only when the export above succeeded.
            MessageBox.Show("Settings has been saved to the specified file", "Export Settings", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub
    Private Sub Button_APP_SETTINGS_IMPORT_Click(sender As Object, e As EventArgs) Handles USER_SETTINGS_MANAGEMENT_IMPORT.Click

        Dim sr As New OpenFileDialog
        sr.Filter = "Application Settings (*.AppSettings)|*AppSettings"

        If sr.ShowDialog = Windows.Forms.DialogResult.OK Then

            Try
                Using rdr As New System.IO.StreamReader(sr.FileName)
                    ' Peek returns -1 at the end of the stream, so the loop stops after the last
                    ' line.
                    Do While rdr.Peek > 0
                        Dim setting As String = rdr.ReadLine
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_LOD & "IMPORTING SETTING: " & setting)
                        CurrentSettingImport = setting
                        ' The split has a limit of two, so only the first comma separates the name
                        ' from the value. For example, "Theme,Dark,Blue" gives the name "Theme"
                        ' and the value "Dark,Blue".
                        Dim Params_1 As String() = setting.Split(New Char() {","c}, 2)
                        ' An unknown setting name, or a line with no comma, throws here. For
                        ' example, an empty line has no second element, so the whole import jumps
                        ' to the catch block.
                        My.Settings(Params_1(0)) = Params_1(1)
                        Dim ParamsString_1 As String = Convert.ToString(Params_1)


                    Loop
                End Using

            Catch ex As Exception
                '==============================================================================================================================
                'log to home screen textbox
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR &
                                            "UNABLE TO IMPORT SETTING: " & CurrentSettingImport)
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR &
                                            "UNABLE TO IMPORT APP SETTINGS FILE")
                ' No change has been saved yet, so reloading drops every value assigned by earlier
                ' lines and brings back the last stored settings.
                My.Settings.Reload()
                Exit Sub
                '==============================================================================================================================
            End Try
            ' This runs only when every line of the file was imported.
            Try
                ' If UpdateUI throws, the save on the next line is skipped, but the message and
                ' the restart below still run.
                UpdateUI()
                'Save settings
                My.Settings.Save()

            Catch ex As Exception
                '==============================================================================================================================
                'log to home screen textbox
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR &
                                            "UNABLE TO UPDATE APP SETTINGS / UI")
                '==============================================================================================================================
            End Try

            ' The message is shown even when the UI update or the save has failed and only been
            ' logged.
            MessageBox.Show("Settings has been imported from the specified file," & System.Environment.NewLine & "Application will restart to apply new settings.", "Import Settings", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The application restarts and reads its settings from the saved store, so only values
            ' that reached My.Settings.Save take effect.
            Application.Restart()

        End If
    End Sub
End Class
