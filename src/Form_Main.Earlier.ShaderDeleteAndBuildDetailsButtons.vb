' Purges cached shader folders for every listed terrain of the simulator build and for the user
' profile, optionally relaunches the updater in repair mode, and starts the build-details scan on
' a separate thread. DELETE_ALL_SHADERS_MULTI_THREAD sends every UI update through Me.Invoke, so
' it can run off the UI thread. It marks the shared RECOMPILE_STATUS as "RUNNING" and later
' "Idle". When the scheduled-updater flag is set, it takes both paths from the scheduled-updater
' fields and skips the repair and the final folder scan. SCAN_BUILD_DETAILS_INTERPOSER starts a
' new scan thread only when the one held in T3 has finished.
Imports System.IO
Imports System.Threading
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json

Partial Public Class Form_Main
    Inherits MetroSetForm

    ''' <summary>
    ''' Work runs in a fixed order: terrain caches under the build path, then the profile caches,
    ''' then the optional repair launch, then the status reset and rescan. Me.Invoke blocks until
    ''' the UI thread has run each delegate, so log lines appear in step with the deletions.
    ''' </summary>
    Private Sub DELETE_ALL_SHADERS_MULTI_THREAD()

        RECOMPILE_STATUS = "RUNNING"

        ' The timer is started through Invoke so the start runs on the UI thread. It is started
        ' again after the updater is launched.
        Me.Invoke(New MethodInvoker(AddressOf Timer_REPAIR_CLEAN.Start))
        Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Preparing to Purge Shader Files")))
        'Clear Terrain Shaders
        If SCHEDULED_UPDATER_ALL_STATUS = True Then
            ' These assignments overwrite the shared selection fields, so after a scheduled run
            ' the chosen build and saved-games paths stay replaced after this method returns.
            SELECTED_BUILDPATH = SCHEDULED_UPDATER_BUILDPATH
            SELECTED_SAVEGPATH = SCHEDULED_UPDATER_SAVEDGAMES
        End If

        ' A missing build folder skips all terrain deletions and only logs a message. The profile
        ' purge below still runs.
        If My.Computer.FileSystem.DirectoryExists(SELECTED_BUILDPATH) Then
            Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Attempting to Send Terrain Shaders to the Recycle Bin")))
            ' Each folder has its own Try with an empty Catch, so a folder that does not exist or
            ' a cancelled recycle dialog does not stop the remaining deletions. With AllDialogs, a
            ' cancel raises an exception that is dropped here. For a build path of D:\Sim, this
            ' targets D:\Sim\Mods\terrains\Caucasus\misc\metacache\.
            Try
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

            ' The nine terrains each get a metacache and a shadercache pair, 18 folders in all.
            ' Adding a terrain means adding both blocks.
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

            ' Logged whenever the build folder existed, even if every deletion above failed,
            ' because the exceptions are discarded.
            Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terrain Shaders Purged")))
        Else
            Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Simulator Folder path missing or corrupt")))
        End If

        ' Checked independently of the build path, so profile caches are purged even when the
        ' simulator folder is missing.
        If My.Computer.FileSystem.DirectoryExists(SELECTED_SAVEGPATH) Then
            Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Attempting to Send User Profile Shaders to the Recycle Bin")))
            Try
                ' The separator is appended explicitly. A profile path of C:\Profile\Sim becomes
                ' C:\Profile\Sim\fxo\.
                My.Computer.FileSystem.DeleteDirectory(SELECTED_SAVEGPATH & "\fxo" & "\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Try
                My.Computer.FileSystem.DeleteDirectory(SELECTED_SAVEGPATH & "\metashaders2" & "\", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
            Catch ex As Exception
            End Try
            Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Profile Shaders Purged")))
        Else
            Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Profile Folder Missing or corrupt")))
        End If
        ' Only interactive runs reach the repair launch and the closing log line. Scheduled runs
        ' fall straight through to the status reset.
        If SCHEDULED_UPDATER_ALL_STATUS = False Then
            If MetroSetSwitch_RECOMPILE_SHADERS.Switched = True Then
                'Relaunch Updater to recompile Shaders
                Try
                    Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Launching Updater to Recompile Shaders")))
                    ' The updater is started with the single argument "repair" from the bin folder
                    ' under the selected build path. With UseShellExecute it goes through the
                    ' Windows shell.
                    Dim Process_parameter As New Process With {
                    .StartInfo = New ProcessStartInfo With {
                        .UseShellExecute = True,
                        .Arguments = "repair",
                        .FileName = SELECTED_UPDATER,
                        .WorkingDirectory = SELECTED_BUILDPATH & "\bin\"
                        }
                    }
                    ' If SELECTED_UPDATER is empty or not found, Start throws, and the Catch below
                    ' logs that the updater executable is missing.
                    Process_parameter.Start()
                    Me.Invoke(New MethodInvoker(AddressOf Timer_REPAIR_CLEAN.Start))
                    ' WaitForExit blocks this thread until the updater closes, so the process
                    ' check, the balloon and the status reset all happen only after the repair
                    ' ends.
                    Process_parameter.WaitForExit()
                    Process_parameter.Dispose()
                    ' Leaves a half-second gap between the updater exiting and
                    ' CHECK_SIM_UPDATER_PROCESSES running on the UI thread.
                    Thread.Sleep(500)
                    Me.Invoke(New MethodInvoker(AddressOf CHECK_SIM_UPDATER_PROCESSES))
                    Me.Invoke(New MethodInvoker(Sub()
                                                    ' The balloon is shown only when the notifications
                                                    ' switch is on. Its text names the platform plus the
                                                    ' current build and preset button captions.
                                                    If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                                                        NotifyIcon1.BalloonTipText = "Repairing " & SELECTED_PLATFORM & Environment.NewLine &
                                                            "Selected Build: " & Button_BUILDS.Text & Environment.NewLine &
                                                            "Selected Preset: " & Button_PRESETS.Text
                                                        NotifyIcon1.ShowBalloonTip(500)
                                                    End If
                                                End Sub))
                Catch exc As Exception 'ERROR EXCEPTION TEXT
                    ' Two log lines are written, the exception marker and then the warning. The
                    ' exception message itself is not logged.
                    Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "#### EXCEPTION ####")))
                    Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "DCS_Updater.EXE is Missing Or Corrupt")))
                End Try
            End If
            ' This line is written on every non-scheduled run, even when the recompile switch is
            ' off or the updater failed to start.
            Me.Invoke(New MethodInvoker(Sub() TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "All Shaders Purged, Launching Repair to Recompile Shaders")))

        End If
        ' Reset after the purge and any repair have finished, including when the repair path threw
        ' and was caught.
        RECOMPILE_STATUS = "Idle"

        If SCHEDULED_UPDATER_ALL_STATUS = False Then
            ' The folder rescan runs on the UI thread and only for interactive runs, after the
            ' status is back to "Idle".
            Me.Invoke(New MethodInvoker(AddressOf FOLDER_SCAN_AND_VERIFY))
        End If
    End Sub
    ''' <summary>
    ''' The click handler only delegates, so the thread guard in SCAN_BUILD_DETAILS_INTERPOSER
    ''' applies to button presses as well.
    ''' </summary>
    Private Sub Button_SCAN_DETAILS_Click(sender As Object, e As EventArgs) Handles Button_SCAN_DETAILS.Click
        SCAN_BUILD_DETAILS_INTERPOSER()
    End Sub

    Private Sub Button_MANAGE_Click(sender As Object, e As EventArgs) Handles Button_MANAGE.Click
        ' The outer tab is selected first so the modules tab page is showing when its inner
        ' control switches to the home tab.
        MetroSetTabControl_MAIN.SelectedTab = TAB_CONTROL_MAIN_MODULES
        MetroSetTabControl_MODULES.SelectedTab = TAB_CONTROL_MODULE_HOME
    End Sub

    ''' <summary>
    ''' T3 must already hold a Thread object, because IsAlive is read before any assignment. A
    ''' thread that has ended reports False and is replaced with a new one.
    ''' </summary>
    Public Sub SCAN_BUILD_DETAILS_INTERPOSER()
        ' The statistics chart is hidden before each scan request, including when a scan is
        ' already running and none is started.
        Chart_BUILD_STATS.Hide()

        If T3.IsAlive = False Then
            T3 = New Thread(AddressOf SCAN_BUILD_DETAILS)
            ' Timer_SCAN_RESET runs before the thread starts, so the scan thread never starts
            ' ahead of the reset.
            Call Timer_SCAN_RESET()
            T3.Start()
            MetroSetLabel_SCAN_STATUS.Visible = True
        Else
            ' These log writes do not use Invoke, so this method must be called on the UI thread,
            ' as the click handler does.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Build Details Scan Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for scan to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub
End Class
