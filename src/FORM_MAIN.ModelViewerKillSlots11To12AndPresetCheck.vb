' Kills model viewer processes that belong to build slot 11, slot 12 or an external source, and
' ticks the preset menu item that matches the preset folders. Each kill handler takes a process
' snapshot and picks processes by name. It then compares the full path of each process's main
' module with paths built from the slot's build path, using a bin and a bin-mt folder, or with the
' stored external path. Matches are logged and killed, and every enumerated Process is disposed.
' Each handler then pauses half a second and calls CHECK_SIM_MODELVIEWER_PROCESSES. With Option
' Compare Text, every = comparison of strings here, names and paths included, ignores case.
Option Compare Text
Imports System.ComponentModel
Imports System.Threading
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ' INIT GLOBAL VARIABLES
    ''' <summary>
    ''' Holds a full executable path, compared whole against a process's main module file name.
    ''' </summary>
    Public EXTERNAL_SRC_MODELVIEWER
    ''' <summary>
    ''' Root folder under which CHECK_SIM_PRESETS looks for
    ''' Config\Presets\&lt;preset&gt;\Options.lua; it must be set before that method runs, and being
    ''' declared without a type it is an Object joined into each path with &amp;.
    ''' </summary>
    Public SELECTED_SCAN_SGPATH
#Disable Warning IDE1006 ' Naming Styles
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
#Enable Warning IDE1006 ' Naming Styles

#Disable Warning IDE1006 ' Naming Styles
    ' PROCESSES_MDL_SLOT11.Click
    Private Sub PROCESSES_MDL_SLOT11_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT11.Click
#Enable Warning IDE1006 ' Naming Styles
        ' SELECTED BUILD ASSOC BUILD MODEL VIEWER LOOP
        ' GET PROCESS LIST
        Dim system_Proccesses() As Process = Process.GetProcesses()
        ' LOOP RUNNING PROCESSES - SEARCH FOR MODEL VIEWER
        For Each single_process As Process In system_Proccesses

            ' The cheap name test comes first, so the module path, whose read can fail, is only
            ' read for candidate viewer processes.
            If PROC_NAME(single_process) = "ModelViewer" Then
                Dim singleProcess_MouduleFileName As String
                ' Modules(0) is the process's main executable; reading another process's modules
                ' can raise Win32Exception, for instance when access is denied or the two
                ' processes differ in bitness.
                Try
                    singleProcess_MouduleFileName = single_process.Modules(0).FileName
                Catch ex As Win32Exception
                    ' The fallback "n/a" never equals a built path, so a process whose path cannot
                    ' be read is left running.
                    singleProcess_MouduleFileName = "n/a"
                End Try

                ' The whole path must match: with SLOT11_BUILDPATH set to C:\Builds\A, only
                ' C:\Builds\A\bin\ModelViewer.exe or C:\Builds\A\bin-mt\ModelViewer.exe qualify,
                ' case ignored, so a viewer from another slot's folder is skipped.
                If singleProcess_MouduleFileName = SLOT11_BUILDPATH + "\bin\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING MODEL VIEWER")
                    ' Kill requests termination and returns without waiting for the process to
                    ' exit.
                    single_process.Kill()
                ElseIf singleProcess_MouduleFileName = SLOT11_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING MODEL VIEWER")
                    single_process.Kill()
                End If

            End If

            ' Each enumerated Process is disposed whether it matched or not, releasing its handle;
            ' the object is not touched after this.
            single_process.Dispose()
        Next


        ' SELECTED BUILD ASSOC BUILD MODEL VIEWER LOOP    (SCANNING 2.7)
        ' GET PROCESS LIST
        Dim sys_Proccesses As Process() = Process.GetProcesses()
        ' LOOP RUNNING PROCESSES - SEARCH FOR MODEL VIEWER
        For Each single_process As Process In sys_Proccesses

            ' Second pass over a fresh snapshot looks for the ModelViewer2 executable in the same
            ' bin and bin-mt folders of this slot.
            If PROC_NAME(single_process) = "ModelViewer2" Then
                Dim singleProcess_MouduleFileName As String
                Try
                    singleProcess_MouduleFileName = single_process.Modules(0).FileName
                Catch ex As Win32Exception
                    singleProcess_MouduleFileName = "n/a"
                End Try
                If singleProcess_MouduleFileName = SLOT11_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING MODEL VIEWER")
                    single_process.Kill()
                ElseIf singleProcess_MouduleFileName = SLOT11_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT11_BUILDNAME & " TERMINATING MODEL VIEWER")
                    single_process.Kill()
                End If

            End If

            single_process.Dispose()
        Next


        ' Because Kill does not wait for exit, this pause gives the killed viewers time to end
        ' before CHECK_SIM_MODELVIEWER_PROCESSES runs; it blocks the form's thread for the half
        ' second.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()

    End Sub
#Disable Warning IDE1006 ' Naming Styles
    ' PROCESSES_MDL_SLOT12.Click
    Private Sub PROCESSES_MDL_SLOT12_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_SLOT12.Click
#Enable Warning IDE1006 ' Naming Styles
        ' SELECTED BUILD ASSOC BUILD MODEL VIEWER LOOP
        ' GET PROCESS LIST
        Dim system_Proccesses() As Process = Process.GetProcesses()
        ' LOOP RUNNING PROCESSES - SEARCH FOR MODEL VIEWER
        For Each single_process As Process In system_Proccesses

            ' Same two-pass logic as the slot 11 handler, with paths and log text built from
            ' SLOT12_BUILDPATH and SLOT12_BUILDNAME.
            If PROC_NAME(single_process) = "ModelViewer" Then
                Dim singleProcess_MouduleFileName As String
                Try
                    singleProcess_MouduleFileName = single_process.Modules(0).FileName
                Catch ex As Win32Exception
                    singleProcess_MouduleFileName = "n/a"
                End Try

                ' Matches only this slot's bin or bin-mt ModelViewer.exe, so viewers started from
                ' slot 11 keep running.
                If singleProcess_MouduleFileName = SLOT12_BUILDPATH + "\bin\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING MODEL VIEWER")
                    single_process.Kill()
                ElseIf singleProcess_MouduleFileName = SLOT12_BUILDPATH + "\bin-mt\ModelViewer.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING MODEL VIEWER")
                    single_process.Kill()
                End If

            End If

            ' Disposed on every iteration, matched or not.
            single_process.Dispose()
        Next


        ' SELECTED BUILD ASSOC BUILD MODEL VIEWER LOOP    (SCANNING 2.7)
        ' GET PROCESS LIST
        Dim sys_Proccesses As Process() = Process.GetProcesses()
        ' LOOP RUNNING PROCESSES - SEARCH FOR MODEL VIEWER
        For Each single_process As Process In sys_Proccesses

            ' ModelViewer2 pass for slot 12, using a new snapshot rather than the disposed
            ' processes of the first loop.
            If PROC_NAME(single_process) = "ModelViewer2" Then
                Dim singleProcess_MouduleFileName As String
                Try
                    singleProcess_MouduleFileName = single_process.Modules(0).FileName
                Catch ex As Win32Exception
                    singleProcess_MouduleFileName = "n/a"
                End Try
                If singleProcess_MouduleFileName = SLOT12_BUILDPATH + "\bin\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING MODEL VIEWER")
                    single_process.Kill()
                ElseIf singleProcess_MouduleFileName = SLOT12_BUILDPATH + "\bin-mt\ModelViewer2.exe" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT12_BUILDNAME & " TERMINATING MODEL VIEWER")
                    single_process.Kill()
                End If

            End If

            single_process.Dispose()
        Next


        ' Pause so killed processes can finish exiting before the process check runs.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()

    End Sub
    ' PROCESSES_MDL_EXTSRC.Click
    Private Sub PROCESSES_MDL_EXTSRC_Click(sender As Object, e As EventArgs) Handles PROCESSES_MDL_EXTSRC.Click
        ' SELECTED BUILD ASSOC BUILD MODEL VIEWER LOOP
        ' GET PROCESS LIST
        Dim system_Proccesses() As Process = Process.GetProcesses()
        ' LOOP RUNNING PROCESSES - SEARCH FOR MODEL VIEWER
        For Each single_process As Process In system_Proccesses


            ' The external source is searched in one pass and only for ModelViewer2 processes.
            If PROC_NAME(single_process) = "ModelViewer2" Then
                Dim singleProcess_MouduleFileName As String
                Try
                    singleProcess_MouduleFileName = single_process.Modules(0).FileName
                Catch ex As Win32Exception
                    singleProcess_MouduleFileName = "n/a"
                End Try

                ' EXTERNAL_SRC_MODELVIEWER is compared as one complete executable path, with no
                ' bin or bin-mt variants built from it.
                If singleProcess_MouduleFileName = EXTERNAL_SRC_MODELVIEWER Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & "EXTERNAL SOURCE" & " TERMINATING MODEL VIEWER")
                    single_process.Kill()
                End If

            End If

            ' Disposed whether killed or not.
            single_process.Dispose()
        Next

        ' Same half-second wait before the process check as in the slot handlers.
        Thread.Sleep(500)
        CHECK_SIM_MODELVIEWER_PROCESSES()

    End Sub
#Disable Warning IDE1006 ' Naming Styles
    ' FUNCTION  CHECK_SIM_PRESETS
    Private Sub CHECK_SIM_PRESETS()
#Enable Warning IDE1006 ' Naming Styles

        ' CHECK PRESET01
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset01\Options.lua") Then
            ' A preset counts as active when its Options.lua is absent; an existing file means not
            ' active, and the GoTo skips only this preset's menu update, not the remaining checks.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 01 not Active")
            GoTo CHECK_PRESET_02
        End If
        ' Setting all seven items leaves only this one ticked, but later checks still run; if
        ' Preset01 and Preset04 both lack the file, both are logged Active and only 04 stays
        ' checked.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 01 Active")
        PRESETS_MENU_PRESET_01.Checked = True
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False
        ' The default item is only ever cleared in this method; if every Options.lua exists, no
        ' menu item's Checked state is changed.
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False

        ' CHECK PRESET02
CHECK_PRESET_02:
        ' Reached both by the skip and by falling through after Preset01's update, so each preset
        ' is tested whatever the earlier results were.
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset02\Options.lua") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 02 not Active")
            GoTo CHECK_PRESET_03
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 02 Active")
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = True
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False

        ' CHECK PRESET03
CHECK_PRESET_03:
        ' Same test for Preset03; a later absent file will override its tick.
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset03\Options.lua") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 03 not Active")
            GoTo CHECK_PRESET_04
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 03 Active")
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = True
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False

        ' CHECK PRESET04
CHECK_PRESET_04:
        ' Same test for Preset04.
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset04\Options.lua") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 04 not Active")
            GoTo CHECK_PRESET_05
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 04 Active")
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = True
        PRESETS_MENU_PRESET_05.Checked = False
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False

        ' CHECK PRESET05
CHECK_PRESET_05:
        ' After Preset05 the jump goes to the VR folder, named PresetVR, not to a numbered preset.
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\Preset05\Options.lua") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 05 not Active")
            GoTo CHECK_PRESET_VR
        End If
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset 05 Active")
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = True
        PRESETS_MENU_PRESET_DEF.Checked = False
        PRESETS_MENU_PRESET_VR.Checked = False

        ' CHECK PRESET VR
CHECK_PRESET_VR:
        ' Last check; when its file exists the method ends with the tick set by the latest active
        ' numbered preset, if any.
        If My.Computer.FileSystem.FileExists(SELECTED_SCAN_SGPATH & "\Config\Presets\PresetVR\Options.lua") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset VR not Active")
            GoTo EXIT_CHECK_PRESET
        End If

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_NFO & "Preset VR Active")
        PRESETS_MENU_PRESET_01.Checked = False
        PRESETS_MENU_PRESET_02.Checked = False
        PRESETS_MENU_PRESET_03.Checked = False
        PRESETS_MENU_PRESET_04.Checked = False
        PRESETS_MENU_PRESET_05.Checked = False
        PRESETS_MENU_PRESET_DEF.Checked = False
        ' Since VR is tested last, an absent PresetVR\Options.lua always wins over any numbered
        ' preset found active before it.
        PRESETS_MENU_PRESET_VR.Checked = True

        ' FINALLY EXIT FUNCTION
EXIT_CHECK_PRESET:
        ' The label needs a statement to mark, and Return ends the Sub just as reaching End Sub
        ' would.
        Return
    End Sub
End Class
