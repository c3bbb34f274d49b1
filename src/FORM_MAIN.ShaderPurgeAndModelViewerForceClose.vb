' Kills running model viewer processes, switches the build-management buttons on or off, and
' purges terrain and user-profile shader caches. The purge runs on a background thread and sends
' each cache folder to the Recycle Bin, optionally followed by the updater in repair mode. The
' worker marshals timer, process-check, notification and rescan calls onto the UI thread with
' Me.Invoke. Shared fields tell a scheduled run apart from a manual one and track purge progress
' for the rest of the form.
Imports MetroSet_UI.Controls
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Saved-games path that replaces SELECTED_SAVEGPATH when a scheduled run triggers the purge.
    ''' </summary>
    Dim SCHEDULED_UPDATER_SAVEDGAMES
    ''' <summary>
    ''' When True, the purge takes its paths from the scheduled-updater fields and skips both the
    ''' updater launch and the final folder rescan.
    ''' </summary>
    Dim SCHEDULED_UPDATER_ALL_STATUS

    ''' <summary>
    ''' Set to "RUNNING" when the purge worker starts and "Idle" once it finishes, so other form
    ''' code can see whether a purge is in progress.
    ''' </summary>
    Dim RECOMPILE_STATUS

    ''' <summary>
    ''' Tries each viewer executable independently, so a missing first viewer does not stop the
    ''' attempt on the second.
    ''' </summary>
    Private Sub FORCE_CLOSE_DCS_MODELVIEWER2()
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating ED ModelViewer 1.0 Process")
            ' GetProcessesByName returns an empty array when nothing matches, so (0) throws and
            ' the catch logs "not running"; when several instances exist only the first is killed.
            System.Diagnostics.Process.GetProcessesByName("ModelViewer")(0).Kill()
            ' The balloon is shown only after a successful Kill, because a throw skips straight to
            ' the catch.
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                NOTIFY_ICON_MAIN.BalloonTipText = "Force Terminating Model Viewer Process" & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer 1.0 Process is Not Running")
        End Try
        Try
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating ED ModelViewer 2.0 Process")
            System.Diagnostics.Process.GetProcessesByName("ModelViewer2")(0).Kill()
            If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                NOTIFY_ICON_MAIN.BalloonTipText = "Force Terminating Model Viewer Process" & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                NOTIFY_ICON_MAIN.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer 2.0 Process is Not Running")
        End Try
        ' Runs after both attempts regardless of outcome, so the form's viewer-running state is
        ' refreshed even when nothing was killed.
        CHECK_MDL_VWR_RUNNING()
    End Sub

    ''' <summary>
    ''' Touches only buttons that are direct children of the tab; buttons nested inside panels or
    ''' group boxes are not in this Controls collection and keep their state.
    ''' </summary>
    Sub BUILD_MANAGER_ENABLE()
        For Each obj As Control In TAB_CONTROL_MAIN_BUILD_MANAGE.Controls
            If TypeOf obj Is MetroSetDefaultButton Then
                DirectCast(obj, MetroSetDefaultButton).Enabled = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mirror of BUILD_MANAGER_ENABLE with the same direct-children limit.
    ''' </summary>
    Sub BUILD_MANAGER_DISABLE()
        For Each obj As Control In TAB_CONTROL_MAIN_BUILD_MANAGE.Controls
            If TypeOf obj Is MetroSetDefaultButton Then
                DirectCast(obj, MetroSetDefaultButton).Enabled = False
            End If
        Next
    End Sub

    Private Sub DELETE_ALL_SHADERS()
        ' The thread is kept in the T10 field; the method returns immediately while the purge
        ' continues in the background.
        Me.T10 = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf DELETE_ALL_SHADERS_MULTI_THREAD))
        T10.Start()
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so every control or timer access goes through Me.Invoke, while
    ''' WORKER_LOG handles its own logging.
    ''' </summary>
    Private Sub DELETE_ALL_SHADERS_MULTI_THREAD()
        RECOMPILE_STATUS = "RUNNING"
        ' The timer is started on the UI thread because it belongs to the form.
        Me.Invoke(New MethodInvoker(AddressOf MASTER_RPR_TIMER.Start))
        WORKER_LOG(CAT_APP, "Preparing to Purge Shader Files")
        ' This overwrites the shared SELECTED_ paths, so they keep the scheduled values after the
        ' run ends.
        If SCHEDULED_UPDATER_ALL_STATUS = True Then
            SELECTED_BUILDPATH = SCHEDULED_UPDATER_BUILDPATH
            SELECTED_SAVEGPATH = SCHEDULED_UPDATER_SAVEDGAMES
        End If
        ' If the build folder is absent, every terrain deletion is skipped and only the failure
        ' message is logged.
        If My.Computer.FileSystem.DirectoryExists(SELECTED_BUILDPATH) Then
            WORKER_LOG(CAT_APP, "Attempting to Send Terrain Shaders to the Recycle Bin")

            ' Each folder gets its own Try so that a missing terrain, a locked file or a cancelled
            ' dialog skips only that folder; the empty Catch discards the error.
            Try
                ' AllDialogs shows the shell progress and confirmation UI, and a user cancel
                ' raises an exception that lands in the empty Catch.
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Caucasus\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Caucasus\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try

            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Nevada\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Nevada\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try

            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Normandy\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Normandy\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try

            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\PersianGulf\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\PersianGulf\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try

            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\TheChannel\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\TheChannel\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try

            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Syria\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Syria\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try

            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\MarianaIslands\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\MarianaIslands\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try

            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Falklands\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Falklands\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try

            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Sinai\misc\metacache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_BUILDPATH & "\Mods\terrains\Sinai\misc\shadercache\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            ' Logged whenever the build folder exists, even if some or all of the deletions above
            ' failed.
            WORKER_LOG(CAT_APP, "Terrain Shaders Purged")
        Else
            WORKER_LOG(CAT_APP, "Simulator Folder path missing or corrupt")
        End If
        ' Checked independently of the build path, so profile caches are still purged when the
        ' build folder is missing.
        If My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH) Then
            WORKER_LOG(CAT_APP, "Attempting to Send User Profile Shaders to the Recycle Bin")
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_SAVEGPATH & "\fxo\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_SAVEGPATH & "\metashaders2\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            WORKER_LOG(CAT_APP, "User Profile Shaders Purged")
        Else
            WORKER_LOG(CAT_APP, "User Profile Folder Missing or corrupt")
        End If
        ' Scheduled runs never launch the updater from here.
        If SCHEDULED_UPDATER_ALL_STATUS = False Then
            If ADV_UPD_OPTIONS_RECOMPILE_SHADERS.Switched Then
                Try
                    WORKER_LOG(CAT_APP, "Launching Updater to Recompile Shaders")
                    Dim proc1 As New Process
                    ' Shell execution starts the updater the same way a double-click would, with
                    ' the "repair" argument and the build's bin folder as its working directory.
                    proc1.StartInfo.UseShellExecute = True
                    proc1.StartInfo.Arguments = "repair"
                    proc1.StartInfo.FileName = SELECTED_UPDATER
                    proc1.StartInfo.WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                    proc1.Start()
                    ' Starts the timer a second time; the first start happened at the top of the
                    ' worker.
                    Me.Invoke(New MethodInvoker(AddressOf MASTER_RPR_TIMER.Start))
                    ' Blocks only this worker thread until the updater exits, so the UI stays
                    ' responsive.
                    proc1.WaitForExit()
                    proc1.Dispose()
                    ' Short pause after exit before the updater-process check runs on the UI
                    ' thread.
                    Threading.Thread.Sleep(500)
                    Me.Invoke(New MethodInvoker(AddressOf CHECK_SIM_UPDATER_PROCESSES))
                    ' The lambda reads switch and combo text, so it must run through Invoke rather
                    ' than on the worker.
                    Me.Invoke(New MethodInvoker(Sub()
                                                    If SETTINGS_NOTIFICATIONS_SWITCH.Switched = True Then
                                                        NOTIFY_ICON_MAIN.BalloonTipText = "Repairing " & SELECTED_PLATFORM & Environment.NewLine & "Selected Build: " & HOME_BUILDS.Text & Environment.NewLine & "Selected Preset: " & HOME_PRESETS.Text
                                                        NOTIFY_ICON_MAIN.ShowBalloonTip(500)
                                                    End If
                                                End Sub))
                Catch ex As Exception
                    ' Reached when Start fails, for example when SELECTED_UPDATER does not point
                    ' to a runnable file; the purge itself has already finished.
                    WORKER_LOG(CAT_ERR, "#### EXCEPTION ####")
                    WORKER_LOG(CAT_WRN, "DCS_Updater.EXE is Missing Or Corrupt")
                End Try
            End If
            ' Logged on every manual run, whether or not the recompile switch was on.
            WORKER_LOG(CAT_APP, "All Shaders Purged, Launching Repair to Recompile Shaders")
        End If
        ' Set before the rescan is queued, so the rescan sees the purge as finished.
        RECOMPILE_STATUS = "Idle"
        If SCHEDULED_UPDATER_ALL_STATUS = False Then
            ' Manual runs end with a folder rescan on the UI thread; scheduled runs leave that
            ' step out.
            Me.Invoke(New MethodInvoker(AddressOf FOLDER_SCAN_AND_VERIFY))
        End If
    End Sub

    ''' <summary>
    ''' Only forwards the click to SCAN_BUILD_DETAILS_INTERPOSER.
    ''' </summary>
    Private Sub Button_SCAN_DETAILS_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGE_SCAN_DETAILS.Click
        SCAN_BUILD_DETAILS_INTERPOSER()
    End Sub

End Class
