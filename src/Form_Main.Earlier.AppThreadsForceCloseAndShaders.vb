' Reports whether the form's worker threads are running, force-closes external simulator, server,
' updater and model-viewer processes by name, switches the build-management buttons on or off, and
' starts shader deletion on a worker thread. Every log line is built the same way: a new line,
' then CUR_DATE, TIME and a category prefix (CAT_CHK, CAT_APP or CAT_ERR), then the message. Each
' force-close routine tries each process name in its own Try block, so an absent process does not
' stop the next attempt, and then calls a matching CHECK_*_RUNNING routine. DELETE_ALL_SHADERS
' stores its new thread in T10, which CHECK_APP_THREADS later tests with IsAlive.
Imports System.IO.Compression
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Web.Script.Serialization
Imports MetroSet_UI.Forms
Imports System.Media
Imports System.Threading
Imports System.Threading.Thread
Imports Newtonsoft
Imports MetroSet_UI.TitlePanel

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'Declarations for App Category and App Logging
    'AppThreads
    'Time Elements

    Private Sub CHECK_APP_THREADS()
        ' Each status starts as "Idle" and changes to "Active" only when its IsAlive test
        ' succeeds, so a thread that has finished or never started reads as Idle. Fields T1
        ' through T11 must all hold Thread objects, since calling IsAlive on Nothing raises
        ' NullReferenceException.
        Dim ThrdStsMain_UI As String = "Idle"
        Dim ThrdStsModuleScan As String = "Idle"
        Dim ThrdStsSimScan As String = "Idle"
        Dim ThrdStsBuildDtls_Tran As String = "Idle"
        Dim ThrdStsUsrProfDtls_Tran As String = "Idle"
        Dim ThrdStsUsrProfBUp_Tran As String = "Idle"
        Dim ThrdStsUsrProfDel As String = "Idle"
        Dim ThrdStsDrvDtls_Tran As String = "Idle"
        Dim ThrdStsSimInit As String = "Idle"
        Dim ThrdStsPresetHrdwrDtls_Tran As String = "Idle"
        Dim ThrdStsAppUpdAll As String = "Idle"

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "Checking App Memory Address Threads")
        ' The main UI entry is written as Active without any check.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 00: Main UI Thread: Active")
        ' IsAlive is True from Start until the thread's method returns, so a worker that has
        ' already finished its job is logged as Idle.
        If T1.IsAlive Then
            ThrdStsMain_UI = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 01: Module Scan Engine: " & ThrdStsMain_UI)
        If T2.IsAlive Then
            ThrdStsModuleScan = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 02: Sim Scan Engine: " & ThrdStsModuleScan)
        If T3.IsAlive Then
            ThrdStsSimScan = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 03: Build Details Engine: " & ThrdStsSimScan)
        If T4.IsAlive Then
            ThrdStsBuildDtls_Tran = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 04: User Details Engine: " & ThrdStsBuildDtls_Tran)
        If T5.IsAlive Then
            ThrdStsUsrProfDtls_Tran = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 05: User Profile Backup Engine: " & ThrdStsUsrProfDtls_Tran)
        If T6.IsAlive Then
            ThrdStsUsrProfBUp_Tran = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 06: User Profile Delete Engine: " & ThrdStsUsrProfBUp_Tran)
        If T7.IsAlive Then
            ThrdStsUsrProfDel = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 07: Device Driver Details Engine: " & ThrdStsUsrProfDel)
        If T8.IsAlive Then
            ThrdStsDrvDtls_Tran = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 08: Sim Initializer Engine: " & ThrdStsDrvDtls_Tran)
        If T9.IsAlive Then
            ThrdStsSimInit = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 09: Preset Hardware Engine: " & ThrdStsSimInit)
        If T10.IsAlive Then
            ThrdStsPresetHrdwrDtls_Tran = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 10: Shaders Purge Engine: " & ThrdStsPresetHrdwrDtls_Tran)
        If T11.IsAlive Then
            ThrdStsAppUpdAll = "Active"
        End If
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Thread 11: App Update All Engine: " & ThrdStsAppUpdAll)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "App Memory Address Thread Check Complete")
    End Sub

    Private Sub FORCE_CLOSE_DCSW()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating ED Sim Processes")
        Try
            ' GetProcessesByName returns an empty array when no process has that name, so reading
            ' element 0 throws IndexOutOfRangeException and control jumps to the Catch. When
            ' several instances exist, only the first is killed.
            Dim DcsInstance As Process() = Process.GetProcessesByName("DCS")
            DcsInstance(0).Kill()
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating DCS World Process")
            ' The balloon appears only while the notifications switch is on, and its text shows
            ' the captions of the build and preset buttons, which name the current selection.
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                Me.NotifyIcon1.BalloonTipText = "Force Terminating DCS Process" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                Me.NotifyIcon1.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            ' Every exception ends up here, including a Kill that fails on a process that exits or
            ' cannot be opened, and each one is logged with the same not-running message.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "DCS World Process Is Not Running")
        End Try
        ' This is a separate Try block, so the second process is still tried after the first was
        ' absent or failed.
        Try
            Dim MACInstance As Process() = Process.GetProcessesByName("MAC")
            MACInstance(0).Kill()
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating Modern Air Combat Process")
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                Me.NotifyIcon1.BalloonTipText = "Force Terminating DCS Process" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                Me.NotifyIcon1.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Modern Air Combat Process Is Not Running")
        End Try
        ' This runs after both attempts, whatever their outcome.
        CHECK_DCS_RUNNING()
    End Sub

    Private Sub FORCE_CLOSE_DCS_SERVER()
        Try
            'STOP DCS WORLD DED SERVER APP
            Dim DcsServerInstance As Process() = Process.GetProcessesByName("DCS_server")
            ' Only the first dedicated-server instance is ended. If none exists, the empty array
            ' makes this index throw, which sends control to the Catch.
            DcsServerInstance(0).Kill()
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating DCS Dedicated Server Process")
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                Me.NotifyIcon1.BalloonTipText = "Force Terminating DCS Ded. Server Process" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                Me.NotifyIcon1.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "DCS World Process Is Not Running")
        End Try
        ' This is called whether or not the kill succeeded.
        CHECK_SERVER_RUNNING()
    End Sub

    Private Sub FORCE_CLOSE_DCSW_UPDATER()
        Try
            'STOP DCS WORLD OPEN BETA UPDATE APP
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating DCS Updater Process")
            ' Unlike the other force-close routines, the log entry and balloon come before the
            ' process lookup. They therefore appear even when no updater is running, and the Catch
            ' then adds a not-running line.
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                Me.NotifyIcon1.BalloonTipText = "Force Terminating ED Updater Process" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                Me.NotifyIcon1.ShowBalloonTip(500)
            End If
            Dim DCSUpdateInstance As Process() = Process.GetProcessesByName("DCS_Updater")
            DCSUpdateInstance(0).Kill()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "DCS Updater Process Not Running")
        End Try
        Try
            'STOP DCS WORLD UPDATE APP
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating ED Updater Process")
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                Me.NotifyIcon1.BalloonTipText = "Force Terminating ED Updater Process" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                Me.NotifyIcon1.ShowBalloonTip(500)
            End If
            ' This is a different process name from DCS_Updater, so it needs its own lookup and
            ' its own Try block.
            Dim EDUpdateInstance As Process() = Process.GetProcessesByName("ED_Updater")
            EDUpdateInstance(0).Kill()
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED Updater Process Not Running")
        End Try
        ' This is called once, after both updater names have been tried.
        CHECK_UPDATER_RUNNING()
    End Sub

    Private Sub FORCE_CLOSE_DCSW_MODELVIEWER2()
        Try
            'STOP DCS WORLD MODELVIEWER APP
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating ED ModelViewer 1.0 Process")
            ' GetProcessesByName matches the whole process name without the .exe extension.
            ' "ModelViewer" therefore does not match ModelViewer2, and each viewer needs its own
            ' lookup.
            Dim EDViewerInstance As Process() = Process.GetProcessesByName("ModelViewer")
            EDViewerInstance(0).Kill()
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                Me.NotifyIcon1.BalloonTipText = "Force Terminating Model Viewer Process" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                Me.NotifyIcon1.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer 1.0 Process is Not Running")
        End Try
        Try
            'STOP DCS WORLD MODELVIEWER APP
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Terminating ED ModelViewer 2.0 Process")
            Dim EDViewerInstance As Process() = Process.GetProcessesByName("ModelViewer2")
            ' The balloon below is raised only after a successful Kill, so a viewer that is not
            ' running produces only the error log line.
            EDViewerInstance(0).Kill()
            If MetroSetSwitch_NOTIFICATIONS.Switched = True Then
                Me.NotifyIcon1.BalloonTipText = "Force Terminating Model Viewer Process" & Environment.NewLine & "Selected Build: " & Button_BUILDS.Text & Environment.NewLine & "Selected Preset: " & Button_PRESETS.Text
                Me.NotifyIcon1.ShowBalloonTip(500)
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "ED ModelViewer 2.0 Process is Not Running")
        End Try
        ' This runs after both viewer attempts, whatever their outcome.
        CHECK_MDL_VWR_RUNNING()
    End Sub

    Sub BUILD_MANAGER_ENABLE()
        ' Only direct children of the tab control are visited, so buttons inside a nested panel or
        ' group box on that tab are left unchanged. The TypeOf test skips other control types, so
        ' the CType cast cannot fail.
        For Each ctl As Control In TAB_CONTROL_MAIN_BUILD_MANAGE.Controls
            If TypeOf ctl Is MetroSet_UI.Controls.MetroSetDefaultButton Then CType(ctl, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = True
        Next
    End Sub

    Sub BUILD_MANAGER_DISABLE()
        ' This covers the same controls as BUILD_MANAGER_ENABLE. A disable followed by an enable
        ' leaves every such button enabled, including one that was disabled beforehand.
        For Each ctl As Control In TAB_CONTROL_MAIN_BUILD_MANAGE.Controls
            If TypeOf ctl Is MetroSet_UI.Controls.MetroSetDefaultButton Then CType(ctl, MetroSet_UI.Controls.MetroSetDefaultButton).Enabled = False
        Next
    End Sub

    'MOVED TO THREAD
    Private Sub DELETE_ALL_SHADERS()
        ' Each call replaces T10 with a new Thread, because a Thread object cannot be started a
        ' second time. Start returns at once, so the caller continues while
        ' DELETE_ALL_SHADERS_MULTI_THREAD runs, and CHECK_APP_THREADS tests this newest thread
        ' through T10.IsAlive.
        T10 = New Thread(AddressOf DELETE_ALL_SHADERS_MULTI_THREAD)
        T10.Start()
    End Sub

End Class
