' Stops the model viewer processes that belong to the slot 6 build, and reads or resets the sim's
' option presets under SELECTED_SCAN_SGPATH. The slot 6 handler scans the running processes twice,
' once for each executable name. It kills only those whose main module path lies in
' SLOT6_BUILDPATH's bin or bin-mt folder, logs each kill, then waits and calls
' CHECK_SIM_MODELVIEWER_PROCESSES. CHECK_SIM_PRESETS treats a preset folder with no Options.lua as
' the active preset and mirrors that in the preset menu checks. RESTORE_SIM_PRESETS parks the live
' Options.lua in any preset folder that lacks one and puts the Default copy in its place.
Imports System.ComponentModel
Imports System.Threading

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    'ELEMENTS DEFINED STARTUP
    'DEFINE VARS
    'SCAN_SIM
#Region "SLOT 6 MOD MPREL EDITOR"
    ''' <summary>
    ''' Handles both the form button and the tray menu entry, so either route runs the same kill and
    ''' recheck.
    ''' </summary>
    Private Sub PROCESSES_MDL_SLOT6_Click(sender As Object, e As EventArgs) Handles _
        PROCESSES_MDL_SLOT6.Click, SYSTRAY_MODELVIEWER_SLOT6_ToolStripMenuItem.Click
        ' GetProcesses returns a snapshot, so a viewer started after this call is not seen; this
        ' pass only examines processes named exactly ModelViewer.
        Dim runingProcesses As Process() = System.Diagnostics.Process.GetProcesses()
        For Each myProcess As Process In runingProcesses
            If myProcess.ProcessName = "ModelViewer" Then
                Dim BUILD_PATH As String
                Try
                    ' Modules(0) is the main executable module, and its FileName is the full path
                    ' compared below. Reading it can raise Win32Exception, and the n/a value then
                    ' matches neither build path, so that process is left running.
                    BUILD_PATH = myProcess.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    BUILD_PATH = "n/a"
                End Try
                ' A viewer counts as slot 6's only if its path equals one of the two build paths
                ' in full. For example, with SLOT6_BUILDPATH C:\B only C:\B\bin\ModelViewer.exe or
                ' C:\B\bin-mt\ModelViewer.exe is killed, and a viewer from any other folder
                ' survives.
                If BUILD_PATH = SLOT6_BUILDPATH & "\bin\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(
                        Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING MODEL VIEWER")
                    myProcess.Kill()
                ElseIf BUILD_PATH = SLOT6_BUILDPATH & "\bin-mt\ModelViewer.exe" Then
                    TextBox_LOG_NEWUI.AppendText(
                        Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING MODEL VIEWER")
                    myProcess.Kill()
                End If
            End If
        Next
        ' Takes a fresh snapshot for the second executable name, ModelViewer2, and checks it
        ' against the same two folders with the same rules.
        Dim runingProcesses2 As Process() = System.Diagnostics.Process.GetProcesses()
        For Each myProcess2 As Process In runingProcesses2
            If myProcess2.ProcessName = "ModelViewer2" Then
                Dim BUILD_PATH As String
                Try
                    BUILD_PATH = myProcess2.Modules(0).FileName
                Catch ex As System.ComponentModel.Win32Exception
                    BUILD_PATH = "n/a"
                End Try
                If BUILD_PATH = SLOT6_BUILDPATH & "\bin\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(
                        Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING MODEL VIEWER")
                    myProcess2.Kill()
                ElseIf BUILD_PATH = SLOT6_BUILDPATH & "\bin-mt\ModelViewer2.exe" Then
                    TextBox_LOG_NEWUI.AppendText(
                        Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING MODEL VIEWER")
                    myProcess2.Kill()
                End If
            End If
        Next
        ' Kill returns without waiting for the process to end, so the half-second pause gives the
        ' killed viewers time to exit before CHECK_SIM_MODELVIEWER_PROCESSES runs.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()
    End Sub
#End Region
    ''' <summary>
    ''' A preset counts as active when its folder under \Config\Presets has no Options.lua. The five
    ''' checks run in the order 01, 02, 03, 04, VR, and each missing file resets the whole menu, so
    ''' the last missing one wins. With Preset02 and PresetVR both missing, only VR ends checked. If
    ''' every file exists, the menu items keep whatever state they had before.
    ''' </summary>
    Private Sub CHECK_SIM_PRESETS()
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 01 not Active")
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 01 Active")
            PRESET_01_MenuItem.Checked = True
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False
            ' PRESET_DF is only ever cleared in this method, and no file check here can select it.
            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = False
        End If
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 02 not Active")
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 02 Active")
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = True
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False
            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = False
        End If
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 03 not Active")
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 03 Active")
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = True
            PRESET_04_MenuItem.Checked = False
            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = False
        End If
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 04 not Active")
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 04 Active")
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = True
            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = False
        End If
        ' This is the final check, so a missing VR file overrides any numbered preset chosen
        ' above.
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset VR not Active")
        Else
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset VR Active")
            PRESET_01_MenuItem.Checked = False
            PRESET_02_MenuItem.Checked = False
            PRESET_03_MenuItem.Checked = False
            PRESET_04_MenuItem.Checked = False
            PRESET_DF_MenuItem.Checked = False
            PRESET_VR_MenuItem.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Puts the Default options in place while saving the live Options.lua into a preset folder
    ''' that lacks one. Nothing happens unless \Config\Options\Presets\Default\Options.lua exists.
    ''' </summary>
    Private Sub RESTORE_SIM_PRESETS()
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua") Then
            ' For a preset folder without Options.lua, the live Options.lua is parked there first.
            ' Then Default is copied into place. This order matters: neither call overwrites,
            ' so Default cannot go into \Config while the live file is still there.
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset01\Options.lua") _
                Then
                ' \Config\Options.lua must exist here, since MoveFile raises an exception when its
                ' source file is missing.
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset01\Options.lua")
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            ' The checks chain together. After the first empty folder takes the original live
            ' file, the live file is a copy of Default, so each later empty folder receives a
            ' Default copy. For example, with Preset01 and Preset03 empty, Preset01 gets the
            ' original, Preset03 gets Default, and \Config\Options.lua ends as Default.
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset02\Options.lua") _
                Then
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset02\Options.lua")
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset03\Options.lua") _
                Then
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset03\Options.lua")
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset04\Options.lua") _
                Then
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Preset04\Options.lua")
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
            ' This is the last folder checked. If no preset folder was empty, the live Options.lua
            ' is left unchanged.
            If Not My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\PresetVR\Options.lua") _
                Then
                My.Computer.FileSystem.MoveFile(SELECTED_SCAN_SGPATH & "\Config\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options\Presets\PresetVR\Options.lua")
                My.Computer.FileSystem.CopyFile(SELECTED_SCAN_SGPATH & "\Config\Options\Presets\Default\Options.lua",
                                                SELECTED_SCAN_SGPATH & "\Config\Options.lua")
            End If
        End If
    End Sub
End Class
