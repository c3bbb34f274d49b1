' Runs a build's updater unattended and switches a build's locale, logging each step to
' HOME_LOG_TEXTBOX. SCHEDULED_UPDATER_MAIN_FUNCTION reads the five SCHEDULED_UPDATER_ fields for
' one slot and rewrites or renames the build's dcs_local_source.txt according to the local-source
' switch. It then starts the updater with "--quiet update" and waits for it to exit while pumping
' window messages. The locale button renames the selected build's Config\lang.cfg to a timestamped
' copy, writes the chosen code in its place and calls LAUNCHDCSREPAIR. CHECK_LOCALIZATION reads
' that same file back and turns its code into a display name.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Untyped, so each is Object, and the main function only reads them, so they must hold one
    ''' slot's values before it runs. Left as Nothing, the concatenations give empty strings, the
    ''' updater check fails and the run logs Empty, Skipping.
    ''' </summary>
    Dim SCHEDULED_UPDATER_SLOT
    ''' <summary>
    ''' Joined with no separator to the updater name but with "\" before file names and "\bin\", so
    ''' it is expected without a trailing backslash.
    ''' </summary>
    Dim SCHEDULED_UPDATER_BUILDPATH
    Dim SCHEDULED_UPDATER_BUILDNAME
    Dim SCHEDULED_UPDATER_UPDATER
    ''' <summary>
    ''' Either a directory path or the text Not Configured, which skips the rewrite even when the
    ''' switch is on.
    ''' </summary>
    Dim SCHEDULED_UPDATER_LOCAL_SOURCE

    Private Sub SCHEDULED_UPDATER_MAIN_FUNCTION()


        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Checking Build " & SCHEDULED_UPDATER_SLOT)

        ' The updater file's presence is the only test of whether the slot holds a build; without
        ' it nothing is written or started.
        If My.Computer.FileSystem.FileExists(SCHEDULED_UPDATER_BUILDPATH & SCHEDULED_UPDATER_UPDATER) = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Auto Updating : " & SCHEDULED_UPDATER_BUILDNAME)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Auto Updating : " & SCHEDULED_UPDATER_BUILDPATH)
            Try
                ' With the switch on, the source directory is written into the build's
                ' dcs_local_source.txt; with it off, any existing copy is renamed aside instead.
                If ADV_UPD_OPTIONS_LOCALSOURCE.Switched = True Then

                    If (Not (SCHEDULED_UPDATER_LOCAL_SOURCE = "Not Configured")) Then
                        ' A directory that no longer exists is never written; an existing file is
                        ' handed to BACKUP_LOCAL_SOURCE instead.
                        If My.Computer.FileSystem.DirectoryExists(SCHEDULED_UPDATER_LOCAL_SOURCE) Then

                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")

                            If My.Computer.FileSystem.FileExists(SCHEDULED_UPDATER_BUILDPATH & "\" & "dcs_local_source.txt") Then

                                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Detected")
                                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Deleting File")
                                My.Computer.FileSystem.DeleteFile(SCHEDULED_UPDATER_BUILDPATH & "\" & "dcs_local_source.txt")


                                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Writing File")
                                ' The file was just deleted, so append mode creates it afresh and
                                ' it holds only the source path.
                                My.Computer.FileSystem.WriteAllText(SCHEDULED_UPDATER_BUILDPATH & "\" & "dcs_local_source.txt", SCHEDULED_UPDATER_LOCAL_SOURCE, True)
                                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Local Source TXT Generated")
                                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SCHEDULED_UPDATER_LOCAL_SOURCE)


                            Else

                                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Writing File")
                                My.Computer.FileSystem.WriteAllText(SCHEDULED_UPDATER_BUILDPATH & "\" & "dcs_local_source.txt", SCHEDULED_UPDATER_LOCAL_SOURCE, True)
                                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source TXT Generated")

                            End If
                        Else
                            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Local Source Directly Doesnt Exist")
                            If My.Computer.FileSystem.FileExists(SCHEDULED_UPDATER_BUILDPATH & "\" & "dcs_local_source.txt") Then

                                BACKUP_LOCAL_SOURCE()

                            End If
                        End If
                    End If
                Else

                    If My.Computer.FileSystem.FileExists(SCHEDULED_UPDATER_BUILDPATH & "\" & "dcs_local_source.txt") Then

                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking Build Local Source File")
                        ' Backed up as BACKUP_LOCAL_SOURCE does, but in the build this run updates.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing up old Local Source File")
                        ' Rename moves the file to a name stamped with month, day, four-digit
                        ' year, then 24-hour hour, minute and second, so backups made in different
                        ' seconds sit side by side.
                        Rename(SCHEDULED_UPDATER_BUILDPATH & "\" & "dcs_local_source.txt", SCHEDULED_UPDATER_BUILDPATH & "\" & "dcs_local_source_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".txt")

                    End If

                End If
                ' Reached whenever the block above raised nothing, including when the source was
                ' Not Configured and no file was touched.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Local Source File Updated")
            Catch ex As Exception

                ' Any failure checking, deleting, writing or renaming lands here and is only
                ' logged; the updater below still runs.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "dcs_local_source.txt is Missing Or Corrupt")

            End Try

            ' Launched through the shell with bin as the working directory, using the same
            ' build-path-plus-updater string tested above.
            Dim p As New Process
            p.StartInfo.UseShellExecute = True
            p.StartInfo.Arguments = "--quiet update"
            p.StartInfo.FileName = SCHEDULED_UPDATER_BUILDPATH & SCHEDULED_UPDATER_UPDATER
            p.StartInfo.WorkingDirectory = SCHEDULED_UPDATER_BUILDPATH & "\bin\"
            p.Start()

            ' Gives the new process half a second to appear before CHECK_SIM_UPDATER_PROCESSES
            ' reads the process list; a failure there is logged and does not stop the wait.
            Threading.Thread.Sleep(500)

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SCHEDULED_UPDATER_SLOT & " Reading Processes")

            Try
                CHECK_SIM_UPDATER_PROCESSES()
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Read Processes")
            End Try


            ' Waits with no timeout, so "Update Complete" is logged only after the updater exits. The
            ' run is on the window's thread, so the wait keeps its messages (timers, paint) moving.
            Do Until p.WaitForExit(200)
                Application.DoEvents()
            Loop
            p.Dispose()
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SCHEDULED_UPDATER_SLOT & " Update Complete")
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & SCHEDULED_UPDATER_SLOT & " Empty, Skipping")
        End If
    End Sub
    ''' <summary>
    ''' Backs up, rewrites and then repairs the build at SELECTED_BUILDPATH; the two logged names
    ''' come from the locale labels and are not checked against the file.
    ''' </summary>
    Private Sub Button_APPLY_LOCAL_CHANGE_Click(sender As Object, e As EventArgs) Handles ADV_UPD_OPTIONS_APPLY_LOCAL_CHANGE_BUTTON.Click

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Changing Localizations")

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Current Locale: " & ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Selected Locale: " & ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_NAME.Text)
        If My.Computer.FileSystem.FileExists(SELECTED_BUILDPATH & "\Config\lang.cfg") = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Backing Up lang.cfg")
            Dim ORIG_OPTION_FILENAME As String
            ORIG_OPTION_FILENAME = "lang.cfg"
            ' For example, lang.cfg becomes lang_ plus the month-day-year_hour-minute-second stamp
            ' plus .cfg.
            ORIG_OPTION_FILENAME = ORIG_OPTION_FILENAME.Replace(".cfg", "_" & DateTime.Now.ToString("MMddyyyy_HHmmss") & ".cfg")
            Rename(SELECTED_BUILDPATH & "\Config\lang.cfg", SELECTED_BUILDPATH & "/Config/" & ORIG_OPTION_FILENAME)
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Creating New lang.cfg")
        ' Append is False, so the file holds exactly the code text in ASCII with no newline, the
        ' form CHECK_LOCALIZATION compares against.
        My.Computer.FileSystem.WriteAllText(SELECTED_BUILDPATH & "\Config\lang.cfg", ADV_UPD_OPTIONS_CHANGETO_BUILD_LOCALE_CODE.Text, False, System.Text.Encoding.ASCII)

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Downloading New Locale Files")

        ' Called only after the new lang.cfg is written, so it runs with the chosen locale code in
        ' place.
        LAUNCHDCSREPAIR()

    End Sub

    ''' <summary>
    ''' The whole file text becomes the code label, and the name label is set only on an exact match
    ''' with one of ten codes written in all upper or all lower case.
    ''' </summary>
    Private Sub CHECK_LOCALIZATION()

        Dim lang_Current As String = My.Computer.FileSystem.ReadAllText(SELECTED_BUILDPATH & "\Config\lang.cfg")

        ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = lang_Current

        ' Each test is separate, but the codes differ, so at most one sets the name; a mixed-case
        ' code such as En, or one with trailing whitespace or a newline, matches none and leaves
        ' the previous name showing.
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "EN" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "English Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "RU" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Russian Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "CN" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Chinese Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "CS" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Czech Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "DE" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "German Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "ES" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Spanish Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "FR" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "French Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "JP" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Japanese Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "KO" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Korean Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "PL" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Polish Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "en" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "English Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "ru" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Russian Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "cn" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Chinese Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "cs" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Czech Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "de" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "German Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "es" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Spanish Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "fr" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "French Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "jp" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Japanese Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "ko" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Korean Localization"
        End If
        If ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_CODE.Text = "pl" Then
            ADV_UPD_OPTIONS_CURRENT_BUILD_LOCALE_NAME.Text = "Polish Localization"
        End If
    End Sub

End Class
