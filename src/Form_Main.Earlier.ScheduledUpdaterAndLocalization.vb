' Prepares a build for a scheduled update and then runs its updater, and also switches and reads a
' build's language setting. The scheduled routine reads the SCHEDULED_UPDATER_* form fields. It
' first rewrites, backs up or leaves alone the build's dcs_local_source.txt according to the
' local-source switch, then starts the build's updater with "--quiet update" and waits for it to
' exit. The locale button backs up and rewrites Config\lang.cfg under SELECTED_BUILDPATH before
' calling LAUNCHDCSREPAIR, and CHECK_LOCALIZATION reads that same file back to fill the locale
' labels. Every step reports progress by appending a line to TextBox_LOG_NEWUI.
Imports System.IO
Imports System.Threading
Imports System.Security.Permissions
Imports System.Text
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Expects SCHEDULED_UPDATER_BUILDPATH, SCHEDULED_UPDATER_UPDATER, SCHEDULED_UPDATER_SLOT and
    ''' SCHEDULED_UPDATER_LOCAL_SOURCE to be set for the slot being processed before it is called.
    ''' The whole run is synchronous, so the caller resumes only after the updater has exited.
    ''' </summary>
    Private Sub SCHEDULED_UPDATER_MAIN_FUNCTION()
        TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Checking Build " & SCHEDULED_UPDATER_SLOT)
        ' The updater executable must exist at build path plus updater name; otherwise the slot is
        ' logged as empty and nothing on disk is touched.
        If My.Computer.FileSystem.FileExists(SCHEDULED_UPDATER_BUILDPATH & SCHEDULED_UPDATER_UPDATER) Then
            TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Auto Updating : " & SCHEDULED_UPDATER_BUILDNAME)
            TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Auto Updating : " & SCHEDULED_UPDATER_BUILDPATH)

            Try
                ' With the switch on, the file is synced to the configured folder; with it off,
                ' any existing file is set aside under a timestamped name.
                If MetroSetSwitch_LOCALSOURCE.Switched = True Then
                    ' When the source is "Not Configured", no branch below runs, yet the "Local
                    ' Source File Updated" line further down is still logged.
                    If Not SCHEDULED_UPDATER_LOCAL_SOURCE = "Not Configured" Then
                        If My.Computer.FileSystem.DirectoryExists(SCHEDULED_UPDATER_LOCAL_SOURCE) Then
                            TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                            ' The existing file is deleted before writing, so the append flag
                            ' passed to WriteAllText ends up creating a fresh file that holds only
                            ' the folder path.
                            If My.Computer.FileSystem.FileExists(SCHEDULED_UPDATER_BUILDPATH & "\dcs_local_source.txt") Then
                                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")

                                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                                My.Computer.FileSystem.DeleteFile(SCHEDULED_UPDATER_BUILDPATH & "\dcs_local_source.txt")

                                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                                My.Computer.FileSystem.WriteAllText(SCHEDULED_UPDATER_BUILDPATH & "\dcs_local_source.txt", SCHEDULED_UPDATER_LOCAL_SOURCE, True)
                                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & SCHEDULED_UPDATER_LOCAL_SOURCE)
                            Else
                                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                                My.Computer.FileSystem.WriteAllText(SCHEDULED_UPDATER_BUILDPATH & "\dcs_local_source.txt", SCHEDULED_UPDATER_LOCAL_SOURCE, True)
                                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")
                            End If
                        Else
                            ' A configured folder that no longer exists leaves the build's file in
                            ' place only if it is absent; an existing file is handed to
                            ' BACKUP_LOCAL_SOURCE.
                            TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                            If My.Computer.FileSystem.FileExists(SCHEDULED_UPDATER_BUILDPATH & "\dcs_local_source.txt") Then
                                BACKUP_LOCAL_SOURCE()
                            End If
                        End If
                    End If
                Else
                    If My.Computer.FileSystem.FileExists(SCHEDULED_UPDATER_BUILDPATH & "\dcs_local_source.txt") Then
                        ' Backed up as BACKUP_LOCAL_SOURCE does, but in the build this run updates.
                        TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing up old Local Source File")
                        ' The new name takes the pattern dcs_local_source_MMddyyyy_HHmmss.txt. Two
                        ' backups made in the same second would get the same name, and a failing
                        ' Rename is caught by the handler below.
                        Rename(SCHEDULED_UPDATER_BUILDPATH & "\dcs_local_source.txt", SCHEDULED_UPDATER_BUILDPATH & "\dcs_local_source_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".txt")
                    End If
                End If
                ' Reached whenever the branches above finish without throwing, including the cases
                ' where nothing was written.
                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")
            End Try

            Dim _SCHEDULED_UPDATER_SLOT As New Process()
            ' UseShellExecute lets the updater start as its own shell process. Its working
            ' directory is the build's bin folder, not the folder that holds the updater.
            _SCHEDULED_UPDATER_SLOT.StartInfo.UseShellExecute = True
            _SCHEDULED_UPDATER_SLOT.StartInfo.Arguments = "--quiet update"
            _SCHEDULED_UPDATER_SLOT.StartInfo.FileName = SCHEDULED_UPDATER_BUILDPATH & SCHEDULED_UPDATER_UPDATER
            _SCHEDULED_UPDATER_SLOT.StartInfo.WorkingDirectory = SCHEDULED_UPDATER_BUILDPATH & "\bin\"
            _SCHEDULED_UPDATER_SLOT.Start()
            ' Pauses half a second after Start before CHECK_SIM_UPDATER_PROCESSES runs, and a
            ' failure in that check is only logged.
            Thread.Sleep(500)
            TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & SCHEDULED_UPDATER_SLOT & " Reading Processes")
            Try
                CHECK_SIM_UPDATER_PROCESSES()
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Read Processes")
            End Try
            ' WaitForExit blocks this thread until the updater process ends; the process object is
            ' disposed only after that.
            _SCHEDULED_UPDATER_SLOT.WaitForExit()
            _SCHEDULED_UPDATER_SLOT.Dispose()

            TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & SCHEDULED_UPDATER_SLOT & " Update Complete")
        Else
            TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & SCHEDULED_UPDATER_SLOT & " Empty, Skipping")
        End If
    End Sub

    ''' <summary>
    ''' Writes the chosen locale into lang.cfg and then calls LAUNCHDCSREPAIR. The "Current Locale"
    ''' logged here is whatever name CHECK_LOCALIZATION last set.
    ''' </summary>
    Private Sub Button_APPLY_LOCAL_CHANGE_Click(sender As Object, e As EventArgs) Handles Button_APPLY_LOCAL_CHANGE.Click
        TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Changing Localizations")
        TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Current Locale: " & MetroSetLabel_LOCALIZATION_NAME.Text)
        TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Selected Locale: " & MetroSetLabel_CHANGETO_LOCALE_NAME.Text)
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\Config\lang.cfg") Then
            TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing Up lang.cfg")
            Dim BACKUP_FILENAME As String = "lang.cfg"
            ' The timestamp replaces ".cfg", so the backup takes the pattern
            ' lang_MMddyyyy_HHmmss.cfg and sits next to the original in the Config folder.
            BACKUP_FILENAME = BACKUP_FILENAME.Replace(".cfg", "" & "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".cfg")
            Rename(SELECTED_BUILDPATH & "\Config\lang.cfg", SELECTED_BUILDPATH & "/Config/" & BACKUP_FILENAME)
        End If
        TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Creating New lang.cfg")
        ' Append is False and the encoding is ASCII, so the file holds only the label text, for
        ' example "DE", with no line ending. That is the exact form CHECK_LOCALIZATION compares
        ' against.
        My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\Config\lang.cfg", MetroSetLabel_CHANGETO_LOCALE.Text, False, Encoding.ASCII)
        TextBox_LOG_NEWUI.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Downloading New Locale Files")
        ' Runs only after the new lang.cfg is written, so the repair step sees the new locale.
        Call LAUNCHDCSREPAIR()
    End Sub

    ''' <summary>
    ''' ReadAllText throws if lang.cfg is missing; this method does not catch that.
    ''' </summary>
    Private Sub CHECK_LOCALIZATION()
        ' The whole file text is compared as-is, so a trailing newline or stray spaces leave it
        ' matching no code.
        Dim LOCALIZATIONREAD As String = My.Computer.FileSystem.ReadAllText(SELECTED_BUILDPATH & "\Config\lang.cfg")
        MetroSetLabel_LOCALIZATION_VAL.Text = LOCALIZATIONREAD
        ' Each code is checked separately in all-uppercase and all-lowercase form only. Mixed case
        ' such as "De", or any unknown code, matches nothing and leaves
        ' MetroSetLabel_LOCALIZATION_NAME at its previous text.
        If MetroSetLabel_LOCALIZATION_VAL.Text = "EN" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "English Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "RU" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Russian Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "CN" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Chinese Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "CS" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Czech Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "DE" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "German Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "ES" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Spanish Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "FR" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "French Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "JP" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Japanese Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "KO" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Korean Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "PL" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Polish Localization"
        End If
        ' The lowercase checks map to the same names as the uppercase ones, so "ru" and "RU" both
        ' show "Russian Localization".
        If MetroSetLabel_LOCALIZATION_VAL.Text = "en" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "English Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "ru" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Russian Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "cn" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Chinese Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "cs" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Czech Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "de" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "German Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "es" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Spanish Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "fr" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "French Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "jp" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Japanese Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "ko" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Korean Localization"
        End If
        If MetroSetLabel_LOCALIZATION_VAL.Text = "pl" Then
            MetroSetLabel_LOCALIZATION_NAME.Text = "Polish Localization"
        End If
    End Sub

End Class
