' Runs a scheduled update of six build slots, but only when none of seven named simulator, updater
' or model viewer processes is running. The routine counts those processes and logs each count. If
' the total is zero, it visits slots 1 to 6 in fixed order. For each slot whose updater file
' exists, it copies that slot's settings into the shared SCHEDULED_UPDATER_* fields, calls
' SCHEDULED_UPDATER_MAIN_FUNCTION, and optionally calls DELETE_ALL_SHADERS_MULTI_THREAD. Progress
' is shown in Label_APP_STATUS and the log box, and SCHEDULED_UPDATER_ALL_STATUS is set to False
' only after all six slots have been visited.
Imports System.Management
Imports System.Threading.Thread
Imports System.IO
Imports System.IO.Compression
Imports System.Net.Mail
Imports Newtonsoft.Json
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Takes no arguments and returns nothing; all input comes from the SLOTn_* fields and the
    ''' clear-cache switch, and all output goes to the shared fields, the status label and the log.
    ''' </summary>
    Private Sub CHECK_AND_UPDATE_ALL_SCHEDULED_FUNCTION_SUB_FUNCTION_NEW()
        Label_APP_STATUS.Text = "APP STATUS: START SCHEDULED UPDATE ALL"
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Running Scheduled Automatic Update of all Builds.")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Checking for Running ED Processes.")
        ' Process.GetProcessesByName matches names without the .exe extension and returns an empty
        ' array when nothing matches, so each count below is zero or more.
        Dim DCS2 As Process() = Process.GetProcessesByName("DCS")
        Dim MAC2 As Process() = Process.GetProcessesByName("MAC")
        Dim DCS_Updater As Process() = Process.GetProcessesByName("DCS_Updater")
        Dim MAC_Updater As Process() = Process.GetProcessesByName("MAC_Updater")
        Dim ED_Updater As Process() = Process.GetProcessesByName("ED_Updater")
        Dim ModelViewer1 As Process() = Process.GetProcessesByName("ModelViewer")
        Dim ModelViewer2 As Process() = Process.GetProcessesByName("ModelViewer2")
        ' Example: one DCS process and one ModelViewer2 process give PROC_TOTAL = 1 + 0 + 0 + 0 +
        ' 0 + 0 + 1 = 2, which sends control to the skip branch at the end.
        Dim PROC_TOTAL = (DCS2.Count + MAC2.Count + DCS_Updater.Count + MAC_Updater.Count + ED_Updater.Count + ModelViewer1.Count + ModelViewer2.Count)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "DCS Sim Processes Running: " & DCS2.Count.ToString)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "MAC Sim Processes Running: " & MAC2.Count.ToString)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "DCS Updater Processes Running: " & DCS_Updater.Count.ToString)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "MAC Updater Processes Running: " & MAC_Updater.Count.ToString)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "ED Updater Processes Running: " & ED_Updater.Count.ToString)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "ED ModelViewer 1 Processes Running: " & ModelViewer1.Count.ToString)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "ED ModelViewer 2 Processes Running: " & ModelViewer2.Count.ToString)
        ' A single running process of any of the seven names blocks the update of every slot, not
        ' just the slot it belongs to.
        If PROC_TOTAL = 0 Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Auto Updating Routine Running")
            ' The label is updated before the file check, so it steps through "1 Of 6" to "6 Of 6"
            ' even when a slot is skipped.
            Label_APP_STATUS.Text = "APP STATUS: SCHEDULED UPDATE ALL (1 Of 6)"
            ' The build path and updater name are joined with no separator added, so this check
            ' passes only if SLOT1_BUILDPATH already ends in one or SLOT1_UPDATER begins with one.
            If My.Computer.FileSystem.FileExists(SLOT1_BUILDPATH & SLOT1_UPDATER) Then
                Try
                    ' All six shared fields must be assigned before
                    ' SCHEDULED_UPDATER_MAIN_FUNCTION is called. Each slot overwrites the values
                    ' left by the previous slot, so a field missed here would carry over the
                    ' earlier slot's value.
                    SCHEDULED_UPDATER_SLOT = "SLOT #1"
                    SCHEDULED_UPDATER_BUILDPATH = SLOT1_BUILDPATH
                    SCHEDULED_UPDATER_BUILDNAME = SLOT1_BUILDNAME
                    SCHEDULED_UPDATER_UPDATER = SLOT1_UPDATER
                    SCHEDULED_UPDATER_SAVEDGAMES = SLOT1_SGPATH
                    SCHEDULED_UPDATER_LOCAL_SOURCE = SLOT1_LOCAL_SOURCE_PATH
                    SCHEDULED_UPDATER_MAIN_FUNCTION()
                    ' The switch is read again for every slot, so toggling it while the run is in
                    ' progress changes the behaviour for the remaining slots.
                    If MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = True Then
                        DELETE_ALL_SHADERS_MULTI_THREAD()
                    End If
                Catch ex As Exception
                    ' The exception is caught and its details are discarded. Only the slot number
                    ' is logged, and control moves on to slot 2. A failure in the cache step lands
                    ' here as well.
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Updating Slot #1")
                End Try
            Else
                ' This branch runs whenever the updater file is missing, not only when the path is
                ' empty.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Slot #1 Path Empty, Skipping")
            End If
            ' Slots 2 to 6 repeat the slot 1 sequence exactly, differing only in which SLOTn_*
            ' fields they read and in the slot number shown in labels and log text.
            Label_APP_STATUS.Text = "APP STATUS: SCHEDULED UPDATE ALL (2 Of 6)"
            If My.Computer.FileSystem.FileExists(SLOT2_BUILDPATH & SLOT2_UPDATER) Then
                Try
                    SCHEDULED_UPDATER_SLOT = "SLOT #2"
                    SCHEDULED_UPDATER_BUILDPATH = SLOT2_BUILDPATH
                    SCHEDULED_UPDATER_BUILDNAME = SLOT2_BUILDNAME
                    SCHEDULED_UPDATER_UPDATER = SLOT2_UPDATER
                    SCHEDULED_UPDATER_SAVEDGAMES = SLOT2_SGPATH
                    SCHEDULED_UPDATER_LOCAL_SOURCE = SLOT2_LOCAL_SOURCE_PATH
                    SCHEDULED_UPDATER_MAIN_FUNCTION()
                    If MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = True Then
                        DELETE_ALL_SHADERS_MULTI_THREAD()
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Updating Slot #2")
                End Try
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Slot #2 Path Empty, Skipping")
            End If
            Label_APP_STATUS.Text = "APP STATUS: SCHEDULED UPDATE ALL (3 Of 6)"
            ' As with slot 1, a missing file skips the slot without affecting the slots after it.
            If My.Computer.FileSystem.FileExists(SLOT3_BUILDPATH & SLOT3_UPDATER) Then
                Try
                    SCHEDULED_UPDATER_SLOT = "SLOT #3"
                    SCHEDULED_UPDATER_BUILDPATH = SLOT3_BUILDPATH
                    SCHEDULED_UPDATER_BUILDNAME = SLOT3_BUILDNAME
                    SCHEDULED_UPDATER_UPDATER = SLOT3_UPDATER
                    SCHEDULED_UPDATER_SAVEDGAMES = SLOT3_SGPATH
                    SCHEDULED_UPDATER_LOCAL_SOURCE = SLOT3_LOCAL_SOURCE_PATH
                    SCHEDULED_UPDATER_MAIN_FUNCTION()
                    If MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = True Then
                        DELETE_ALL_SHADERS_MULTI_THREAD()
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Updating Slot #3")
                End Try
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Slot #3 Path Empty, Skipping")
            End If
            Label_APP_STATUS.Text = "APP STATUS: SCHEDULED UPDATE ALL (4 Of 6)"
            ' Failures are isolated per slot by their own Try block, so slot 4 still runs after an
            ' error in slot 3.
            If My.Computer.FileSystem.FileExists(SLOT4_BUILDPATH & SLOT4_UPDATER) Then
                Try
                    SCHEDULED_UPDATER_SLOT = "SLOT #4"
                    SCHEDULED_UPDATER_BUILDPATH = SLOT4_BUILDPATH
                    SCHEDULED_UPDATER_BUILDNAME = SLOT4_BUILDNAME
                    SCHEDULED_UPDATER_UPDATER = SLOT4_UPDATER
                    SCHEDULED_UPDATER_SAVEDGAMES = SLOT4_SGPATH
                    SCHEDULED_UPDATER_LOCAL_SOURCE = SLOT4_LOCAL_SOURCE_PATH
                    SCHEDULED_UPDATER_MAIN_FUNCTION()
                    If MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = True Then
                        DELETE_ALL_SHADERS_MULTI_THREAD()
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Updating Slot #4")
                End Try
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Slot #4 Path Empty, Skipping")
            End If
            Label_APP_STATUS.Text = "APP STATUS: SCHEDULED UPDATE ALL (5 Of 6)"
            If My.Computer.FileSystem.FileExists(SLOT5_BUILDPATH & SLOT5_UPDATER) Then
                Try
                    SCHEDULED_UPDATER_SLOT = "SLOT #5"
                    SCHEDULED_UPDATER_BUILDPATH = SLOT5_BUILDPATH
                    SCHEDULED_UPDATER_BUILDNAME = SLOT5_BUILDNAME
                    SCHEDULED_UPDATER_UPDATER = SLOT5_UPDATER
                    SCHEDULED_UPDATER_SAVEDGAMES = SLOT5_SGPATH
                    SCHEDULED_UPDATER_LOCAL_SOURCE = SLOT5_LOCAL_SOURCE_PATH
                    SCHEDULED_UPDATER_MAIN_FUNCTION()
                    If MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = True Then
                        DELETE_ALL_SHADERS_MULTI_THREAD()
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Updating Slot #5")
                End Try
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Slot #5 Path Empty, Skipping")
            End If
            Label_APP_STATUS.Text = "APP STATUS: SCHEDULED UPDATE ALL (6 Of 6)"
            ' Slot 6 is the last slot; adding a seventh would need a new block and a change to the
            ' "Of 6" totals in every label text.
            If My.Computer.FileSystem.FileExists(SLOT6_BUILDPATH & SLOT6_UPDATER) Then
                Try
                    SCHEDULED_UPDATER_SLOT = "SLOT #6"
                    SCHEDULED_UPDATER_BUILDPATH = SLOT6_BUILDPATH
                    SCHEDULED_UPDATER_BUILDNAME = SLOT6_BUILDNAME
                    SCHEDULED_UPDATER_UPDATER = SLOT6_UPDATER
                    SCHEDULED_UPDATER_SAVEDGAMES = SLOT6_SGPATH
                    SCHEDULED_UPDATER_LOCAL_SOURCE = SLOT6_LOCAL_SOURCE_PATH
                    ' The shared fields remain set to slot 6's values after this call, since
                    ' nothing resets them when the run finishes.
                    SCHEDULED_UPDATER_MAIN_FUNCTION()
                    If MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE.Switched = True Then
                        DELETE_ALL_SHADERS_MULTI_THREAD()
                    End If
                Catch ex As Exception
                    TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Error Updating Slot #6")
                End Try
            Else
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Slot #6 Path Empty, Skipping")
            End If
            ' This is reached whether each slot succeeded, failed or was skipped; the label does
            ' not show any per-slot outcome.
            Label_APP_STATUS.Text = "APP STATUS: FINISH SCHEDULED UPDATE ALL"
            ' This flag is cleared only on the path where the update ran. When the process check
            ' skips the run, it keeps whatever value it had before the call.
            SCHEDULED_UPDATER_ALL_STATUS = False

        ElseIf PROC_TOTAL > 0 Then
            ' The counts can never be negative, so this branch covers every case where PROC_TOTAL
            ' is not zero. The status label is left at "START SCHEDULED UPDATE ALL" here.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "An ED Process is Running, Skipping Scheduled Update All")
        End If
    End Sub
End Class
