' Routes home-screen and system-tray button presses to the main form's launch, update, repair and
' process-control routines. Each sim launch handler stores a launch mode in SIM_LAUNCH_MODE. It
' then hands off to the external-apps launch sequence when that option is checked, or otherwise
' starts the sim directly, but only when a build is selected. The update button keeps a two-state
' mode in UPDATE_MASTER_MODE, which right-clicks toggle and left-clicks act on. Process buttons
' force-close on left-click, while right-click refreshes state and opens a menu at the cursor; the
' scanner buttons abort background threads that are still alive.
Imports MetroSet_UI.Forms
Imports System.IO
Imports System.Threading

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'Global Variables
    ''' <summary>
    ''' SIM_LAUNCH_MODE is set by this file to "LAUNCH DCS MAIN", "LAUNCH VR ON", "LAUNCH VR OFF" or
    ''' "DEDICATED SERVER". UPDATE_MASTER_MODE moves between "NORMAL" and "UPDATE ALL".
    ''' </summary>
    Public SIM_LAUNCH_MODE As Object

    ''' <summary>
    ''' Shared by the home button and its tray menu item. The mode is stored before branching, so it
    ''' is set on both paths. When the external-apps launch option is checked, BUILD_SELECTED is not
    ''' tested here.
    ''' </summary>
    Private Sub HOME_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_LAUNCH.Click, SYSTEM_TRAY_LAUNCH_SIM.Click
        SIM_LAUNCH_MODE = "LAUNCH DCS MAIN"
        If EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then
            EXTERNAL_APPS_LAUNCH_NEW()
        Else
            ' Only when BUILD_SELECTED equals "True" does the launch go ahead; any other value
            ' logs a refusal and starts nothing.
            If BUILD_SELECTED = "True" Then
                LAUNCHDCSMAIN()
            Else
                ' Each log entry begins with a line break, then the date, time and category
                ' prefixes, so entries stack one per line in the home log.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the main launch handler, differing only in the stored mode and the direct
    ''' launch routine.
    ''' </summary>
    Private Sub HOME_LAUNCH_VR_ON_Click(sender As Object, e As EventArgs) Handles HOME_LAUNCH_VR_ON.Click, SYSTEM_TRAY_LAUNCH_SIM_VR_ON.Click
        SIM_LAUNCH_MODE = "LAUNCH VR ON"
        If EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then
            EXTERNAL_APPS_LAUNCH_NEW()
        Else
            If BUILD_SELECTED = "True" Then
                LAUNCHDCSVRON()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow again, storing "LAUNCH VR OFF" and calling the VR-off launch routine when no
    ''' external-apps sequence is used.
    ''' </summary>
    Private Sub HOME_LAUNCH_VR_OFF_Click(sender As Object, e As EventArgs) Handles HOME_LAUNCH_VR_OFF.Click, SYSTEM_TRAY_LAUNCH_SIM_VR_OFF.Click
        SIM_LAUNCH_MODE = "LAUNCH VR OFF"
        If EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then
            EXTERNAL_APPS_LAUNCH_NEW()
        Else
            If BUILD_SELECTED = "True" Then
                LAUNCHDCSVROFF()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow, storing "DEDICATED SERVER" before either the external-apps sequence or the direct
    ''' server launch.
    ''' </summary>
    Private Sub HOME_DEDICATEDSERVER_Click(sender As Object, e As EventArgs) Handles HOME_LAUNCH_DED_SERVER_MODE.Click, SYSTEM_TRAY_DEDICATED_SERVER_MODE.Click
        SIM_LAUNCH_MODE = "DEDICATED SERVER"
        If EXTERNAL_APPS_LAUNCH_SETTINGS_LAUNCH_ENABLE.Checked = True Then
            EXTERNAL_APPS_LAUNCH_NEW()
        Else
            If BUILD_SELECTED = "True" Then
                LAUNCHDEDSERV()
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Sim, No Build Selected")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the launch handlers, this sets no launch mode and never goes through the
    ''' external-apps sequence; it only needs a selected build.
    ''' </summary>
    Private Sub HOME_DEDICATEDSERVER_GUI_Click(sender As Object, e As EventArgs) Handles HOME_LAUNCH_DED_SERVER_GUI.Click, SYSTEM_TRAY_DEDICATED_SERVER_GUI.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHWEBGUI()
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch GUI, No Build Selected")
        End If
    End Sub

    ''' <summary>
    ''' Handles MouseDown rather than Click, so the handler can tell which button was pressed: left
    ''' acts on the current update mode, right toggles it, and any other button does nothing.
    ''' </summary>
    Private Sub HOME_UPDATE_Click(sender As Object, e As MouseEventArgs) Handles HOME_LAUNCH_UPDATE.MouseDown
        If e.Button = MouseButtons.Left Then
            ' In UPDATE ALL mode the scheduled check-and-update routine runs without
            ' BUILD_SELECTED being tested.
            If UPDATE_MASTER_MODE = "UPDATE ALL" Then
                CHECK_AND_UPDATE_ALL_SCHEDULED()
                Exit Sub
            ElseIf UPDATE_MASTER_MODE = "NORMAL" Then
                If BUILD_SELECTED = "True" Then
                    LAUNCHDCSUPDATE()
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
                End If
                Exit Sub
            End If
        End If
        If e.Button = MouseButtons.Right Then
            ' Any value other than NORMAL, including an unexpected one, is set to NORMAL by a
            ' right click, so the toggle always lands on one of the two known states.
            If UPDATE_MASTER_MODE = "NORMAL" Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATER MASTER MODE SET TO UPDATE ALL")
                UPDATE_MASTER_MODE = "UPDATE ALL"
                HOME_LAUNCH_UPDATE.Text = "UPDATE ALL"
                ' The mini form's button label is kept in step with the main button, so both show
                ' the same mode.
                FORM_MINI.MINI_HOME_UPDATE_BUTTON.Text = "UPDATE ALL"
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "UPDATER MASTER MODE SET TO NORMAL")
                UPDATE_MASTER_MODE = "NORMAL"
                HOME_LAUNCH_UPDATE.Text = "UPDATE"
                FORM_MINI.MINI_HOME_UPDATE_BUTTON.Text = "UPDATE"
            End If
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Repair, clean and model viewer all use the same gate: they run only with a selected build
    ''' and otherwise log a refusal.
    ''' </summary>
    Private Sub HOME_REPAIR_Click(sender As Object, e As EventArgs) Handles HOME_LAUNCH_REPAIR.Click, SYSTEM_TRAY_UPDATER_REPAIR.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSREPAIR()
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
        End If
    End Sub

    Private Sub HOME_CLEAN_Click(sender As Object, e As EventArgs) Handles HOME_LAUNCH_CLEAN.Click, SYSTEM_TRAY_UPDATER_CLEAN.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSCLEAN()
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch Updater, No Build Selected")
        End If
    End Sub

    Private Sub HOME_MODELVIEWER_Click(sender As Object, e As EventArgs) Handles HOME_LAUNCH_MODELVIEWER.Click, SYSTEM_TRAY_MODELVIEWER.Click
        If BUILD_SELECTED = "True" Then
            LAUNCHDCSMODELVIEWER()
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Launch ModelViewer, No Build Selected")
        End If
    End Sub

    ''' <summary>
    ''' The helper-app buttons from here down call their launch routines with no build check and no
    ''' change to the launch mode.
    ''' </summary>
    Private Sub Button_HOME_MIR_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_OCULUS_MIR_LAUNCH.Click
        LAUNCHOCULUSMIRROR()
    End Sub

    Private Sub Button_HOME_TS_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_TS_LAUNCH.Click
        EXTERNAL_APPS_TEAMSPEAK_LAUNCH()
    End Sub

    Private Sub Button_HOME_TIR_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_TIR_LAUNCH.Click
        EXTERNAL_APPS_TRACK_IR_LAUNCH()
    End Sub

    Private Sub Button_HOME_TV_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_TV_LAUNCH.Click
        EXTERNAL_APPS_TACVIEW_LAUNCH()
    End Sub

    Private Sub Button_HOME_OLYMPUS_LAUNCH_Click(Sender As Object, e As EventArgs) Handles HOME_OLYMPUS_LAUNCH.Click
        EXTERNAL_APPS_OLYMPUS_CLIENT_LAUNCH()
    End Sub

    Private Sub Button_HOME_SRS_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_SRS_LAUNCH.Click
        EXTERNAL_APPS_SRS_LAUNCH()
    End Sub

    Private Sub Button_HOME_OVR_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_OVR_LAUNCH.Click
        EXTERNAL_APPS_OCULUS_VR_LAUNCH()
    End Sub

    Private Sub Button_HOME_OPENCOMPOSITE_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_OPENCOMPOSITE_LAUNCH.Click
        EXTERNAL_APPS_OPEN_COMPOSITE_LAUNCH()
    End Sub

    Private Sub Button_HOME_OPENXR_TOOLKIT_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_OPENXR_TOOLKIT_LAUNCH.Click
        EXTERNAL_APPS_OPENXRTOOLKIT_LAUNCH()
    End Sub

    Private Sub Button_HOME_SVR_LAUNCH_Click(sender As Object, e As EventArgs) Handles HOME_STEAMVR_LAUNCH.Click
        EXTERNAL_APPS_STEAM_VR_LAUNCH()
    End Sub

    ''' <summary>
    ''' Version labels act as buttons: a click runs the matching ping routine with no other checks.
    ''' </summary>
    Private Sub HOME_VERSIONS_DATA_Click(sender As Object, e As EventArgs) Handles HOME_VERSIONS_DATA.Click
        PING_ED_MASTER()
    End Sub

    Private Sub HOME_SZS_VERSIONS_DATA_Click(sender As Object, e As EventArgs) Handles HOME_TELDEVIK_VERSIONS_DATA.Click
        PING_SZS_SERVER()
    End Sub

    ''' <summary>
    ''' The four process checks run in order between a start and a complete log line, so the log
    ''' brackets the scan; the thread check follows with its own pair of log lines.
    ''' </summary>
    Private Sub SCAN_DCS_PROCESSES_Click(sender As Object, e As EventArgs)
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning for DCS Processes")
        CHECK_DCS_RUNNING()
        CHECK_UPDATER_RUNNING()
        CHECK_MDL_VWR_RUNNING()
        CHECK_SERVER_RUNNING()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning for DCS Processes Complete")
        'Thread Scan
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning App Threads / Memory Addresses")
        CHECK_APP_THREADS()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Scanning App Threads / Memory Addresses Complete")
    End Sub

    ''' <summary>
    ''' Left click force-closes the sim; right click refreshes its running state and shows the
    ''' process menu at the pointer. PROCESSES_MANUAL_CHECK is True for the whole handler and False
    ''' again at the end, so routines called from either branch run while it is True.
    ''' </summary>
    Private Sub HOME_PROCESS_DCS_BUTTON_Click(sender As Object, e As MouseEventArgs) Handles HOME_PROCESS_DCS_BUTTON.MouseDown
        PROCESSES_MANUAL_CHECK = True
        If e.Button = MouseButtons.Left Then
            FORCE_CLOSE_DCS()
        ElseIf e.Button = MouseButtons.Right Then
            CHECK_DCS_RUNNING()
            ' The menu is shown and hidden once before the final Show at Cursor.Position, which is
            ' the call that places it at the pointer. The running check comes first, so anything
            ' it updates is already in place when the menu appears.
            PROCESSES_SIM_MENU.Show()
            PROCESSES_SIM_MENU.Hide()
            PROCESSES_SIM_MENU.Show(Cursor.Position)
        End If
        PROCESSES_MANUAL_CHECK = False
    End Sub

    ''' <summary>
    ''' Same left/right pattern as the sim button, but without setting PROCESSES_MANUAL_CHECK.
    ''' </summary>
    Private Sub HOME_PROCESS_UPD_BUTTON_Click(sender As Object, e As MouseEventArgs) Handles HOME_PROCESS_UPD_BUTTON.MouseDown
        If e.Button = MouseButtons.Left Then
            FORCE_CLOSE_DCS_UPDATER()
        ElseIf e.Button = MouseButtons.Right Then
            CHECK_UPDATER_RUNNING()
            PROCESSES_UPD_MENU.Show()
            PROCESSES_UPD_MENU.Hide()
            PROCESSES_UPD_MENU.Show(Cursor.Position)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the model viewer process: left click force-closes, right click checks and
    ''' then shows its menu.
    ''' </summary>
    Private Sub HOME_PROCESS_MDL_BUTTON_Click(sender As Object, e As MouseEventArgs) Handles HOME_PROCESS_MDL_BUTTON.MouseDown
        If e.Button = MouseButtons.Left Then
            FORCE_CLOSE_DCS_MODELVIEWER2()
        ElseIf e.Button = MouseButtons.Right Then
            CHECK_MDL_VWR_RUNNING()
            PROCESSES_MDL_MENU.Show()
            PROCESSES_MDL_MENU.Hide()
            PROCESSES_MDL_MENU.Show(Cursor.Position)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the server process, with its own check and menu.
    ''' </summary>
    Private Sub Button_PROCESS_DCS_SERVER_Click(sender As Object, e As MouseEventArgs) Handles HOME_PROCESS_DCS_SERVER_BUTTON.MouseDown
        If e.Button = MouseButtons.Left Then
            FORCE_CLOSE_DCS_SERVER()
        ElseIf e.Button = MouseButtons.Right Then
            CHECK_SERVER_RUNNING()
            PROCESSES_SRV_MENU.Show()
            PROCESSES_SRV_MENU.Hide()
            PROCESSES_SRV_MENU.Show(Cursor.Position)
        End If
    End Sub

    Private Sub Button_MODULE_SCANNER_Click(sender As Object, e As EventArgs) Handles HOME_PROCESS_MODULE_SCANNER_BUTTON.Click
        ' Abort is attempted only while T1 reports alive; otherwise nothing is logged.
        If T1.IsAlive = True Then
            Try
                T1.Abort()
                ' Reached only when Abort does not throw. On failure the catch logs instead, and
                ' MODULE_SCAN_ABORTED is not called.
                MODULE_SCAN_ABORTED()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Module Scan Aborted")
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Abort Module Scan")
            End Try
        End If
    End Sub

    Private Sub Button_BUILD_SCANNER_Click(sender As Object, e As EventArgs) Handles HOME_PROCESS_BUILD_SCANNER_BUTTON.Click
        ' Each of the three is checked and aborted on its own, so a failure, or one that is not
        ' alive, does not stop attempts on the others.
        If T2.IsAlive = True Then
            Try
                T2.Abort()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Build Scan (Sim Scan Engine) Aborted")
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Abort Build Scan")
            End Try
        End If

        If T3.IsAlive = True Then
            Try
                T3.Abort()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Build Scan (Build Management) Aborted")
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Abort Build Scan")
            End Try
        End If

        If T4.IsAlive = True Then
            Try
                T4.Abort()
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "User Profile Scan Aborted")
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Unable to Abort Build Scan")
            End Try
        End If
    End Sub

    Private Sub HOME_PROCESS_APP_THREADS_Click(sender As Object, e As MouseEventArgs) Handles HOME_PROCESS_APP_THREADS.MouseDown
        ' Left click does nothing; only a right click refreshes and shows the thread menu.
        If e.Button = MouseButtons.Left Then
        ElseIf e.Button = MouseButtons.Right Then
            CHECK_APP_THREADS()
            ' Thread 00 is always labelled Active. The other twelve labels append the strings
            ' Thread01 through Thread12 as they stand after CHECK_APP_THREADS returns.
            PROCESSES_APP_THREADS_MENU_THREAD_00.Text = "Thread 00 : App Master UI and Director :: Status: Active"
            PROCESSES_APP_THREADS_MENU_THREAD_01.Text = "Thread 01 : Sim Module Scan Engine :: Status: " & Thread01
            PROCESSES_APP_THREADS_MENU_THREAD_02.Text = "Thread 02 : Sim Directory Scan Engine :: Status: " & Thread02
            PROCESSES_APP_THREADS_MENU_THREAD_03.Text = "Thread 03 : Sim Build Details Scan Engine :: Status: " & Thread03
            PROCESSES_APP_THREADS_MENU_THREAD_04.Text = "Thread 04 : Sim User Profile Scan Engine :: Status: " & Thread04
            PROCESSES_APP_THREADS_MENU_THREAD_05.Text = "Thread 05 : Sim User Profile Backup Engine :: Status: " & Thread05
            PROCESSES_APP_THREADS_MENU_THREAD_06.Text = "Thread 06 : Sim User Profile Delete Engine :: Status: " & Thread06
            PROCESSES_APP_THREADS_MENU_THREAD_07.Text = "Thread 07 : Sim DirectX Diagnostic Engine :: Status: " & Thread07
            PROCESSES_APP_THREADS_MENU_THREAD_08.Text = "Thread 08 : Sim Custom Installer Engine :: Status: " & Thread08
            PROCESSES_APP_THREADS_MENU_THREAD_09.Text = "Thread 09 : Sim Calculate Preset Engine :: Status: " & Thread09
            PROCESSES_APP_THREADS_MENU_THREAD_10.Text = "Thread 10 : Sim Shader Purge Engine :: Status: " & Thread10
            PROCESSES_APP_THREADS_MENU_THREAD_11.Text = "Thread 11 : Sim Update All Builds Engine :: Status: " & Thread11
            PROCESSES_APP_THREADS_MENU_THREAD_12.Text = "Thread 12 : App UI Update Controls Engine (Disabled) :: Status: " & Thread12
            ' Same show, hide, then positioned show sequence as the process menus.
            PROCESSES_APP_THREADS_MENU.Show()
            PROCESSES_APP_THREADS_MENU.Hide()
            PROCESSES_APP_THREADS_MENU.Show(Cursor.Position)
        End If
    End Sub

End Class
