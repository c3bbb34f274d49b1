' Handles the eighth build slot on the home screen by copying its stored name, branch, version,
' paths, updater, platform and parameters into the shared MASTER_BUILD_SELECTION_* and SELECTED_*
' fields that other form code reads. A press on the slot button decides whether the
' embedded-launcher entry may show, then runs the local source check. A right press captions the
' context menu with the slot name and opens it at the cursor. A left press selects the build,
' first aborting any live scan thread T1 to T6. Clicking the update-available label repeats the
' copy, picks a quiet or normal update mode and starts the update.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'MASTER BUILD MENU VARIABLE
    Public SLOT08_PARAMS As String 'User Parameters / Arguments
    '-----------

    Public SLOT08_AUTO_PROFILE


    ''' <summary>
    ''' Both buttons run the same slot copy, version test and local source check first. The button
    ''' pressed then chooses between opening the build menu and selecting the build.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT08_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT8_BUTTON.MouseDown
        ' These assignments must come before any other step, because the version test, the menu
        ' captions and MASTER_BUILD_MENU_BUILD_SELECT all read the shared selection fields, not
        ' the SLOT8_* values.
        MASTER_BUILD_SELECTION = "SLOT-08"
        MASTER_BUILD_SELECTION_NAME = SLOT8_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT8_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT8_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT8_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT8_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT8_BUILDPATH
        ' Every caption in the right-click menu starts with this prefix, as in "SLOT #08 | Set Sim
        ' Path".
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #08"
        MASTER_BUILD_SELECTION_UPDATER = SLOT8_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT8_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT8_PLATFORM
        'SLOT Specific Code Section Local Source
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT8"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT8_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT8_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT8_MODELVIEWER
        ' The slot parameters go into the shared field here so launch code can read them without
        ' knowing which slot is active.
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT08_PARAMS
        'This command is invoked everytime we want to set a new selected build.
        'THIS IS USED TO POPULATE THE SIM / UPDATER INFORMATION WITHOUT NEEDING TO BE HARD CODED
        'BE SURE TO USE THIS IN YOUR UPDATE FUNCTIONS
        If Not SELECTED_BUILDVERSION_NOW = "Not Detected" Then
            '----------------------------
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            'Split SELECT_BUILD_MAJOR_VERSION With "." Delimiter
            Dim STR = SELECTED_BUILDVERSION_NOW
            Dim SEG1 As String = Split(STR, ".")(0) '3
            Dim SEG2 As String = Split(STR, ".")(1) '3 OR 1
            Dim SEG3 As String = Split(STR, ".")(2) '0
            Dim SEG4 As String = Split(STR, ".")(3) '168

            Dim SELECTED_BUILDVERSION_NOW_VER_PNTS_CMP = SEG1 + "." + SEG2 + "." + SEG3 + "." + SEG4

            ' System.Version compares numerically part by part, so "2.10" ranks above "2.9". Plain
            ' string comparison would rank them the other way.
            Dim SELECTED_VER_NUMP As Version = New Version(SELECTED_BUILDVERSION_NOW_VER_PNTS_CMP)
            Dim VERSIONS_CHART_SIM_LAUNCHER_NUMP As Version = New Version(VERSIONS_CHART_SIM_LAUNCHER)

            If VERSIONS_CHART_SIM_LAUNCHER_NUMP.CompareTo(SELECTED_VER_NUMP) <= 0 Then
                'UPGRADED SLOTS THAT CAN HANDLE A NEW CHANGES PATCH.DAT
                If Not MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") Then
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True
                Else
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
                End If
                'OUTDATED SLOTS THAT CANT HANDLE A NEW CHANGES PATCH.DAT
            Else
                MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
            End If
            '----------------------------
        Else
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If
        ' This runs for every button. When the version is "Not Detected", the launcher entry is
        ' hidden above.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")

            ' The captions are rebuilt on each right press, because the one shared menu serves
            ' every slot and still shows whatever the last slot wrote.
            MASTER_BUILD_MENU_NAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & MASTER_BUILD_SELECTION_NAME
            MASTER_BUILD_MENU_VERSION.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & MASTER_BUILD_SELECTION_BRANCH & ", Version: " & MASTER_BUILD_SELECTION_VERSION
            MASTER_BUILD_MENU_SIM_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Sim Folder In New Window"
            MASTER_BUILD_MENU_PROFILE_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Saved Games Folder In New Window"

            Try
                ' A stored value that cannot be converted to Boolean throws here. The Catch then
                ' leaves the auto-profile item unchecked instead of leaving the menu half built.
                If SLOT08_AUTO_PROFILE = True Then
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try

            MASTER_BUILD_MENU_RENAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Rename Slot"
            MASTER_BUILD_MENU_RESTORE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Restore Default Name"
            MASTER_BUILD_MENU_LAUNCH_VRON.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in VR Mode"
            MASTER_BUILD_MENU_LAUNCH_VROFF.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in 2D Mode"
            MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Selected ModelViewer"
            MASTER_BUILD_MENU_LAUNCH_SERVER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server Mode"
            MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server GUI"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Parameters / Arguments"
            ' This item shows the bare parameter string with no slot prefix, so the user sees and
            ' edits exactly what will be passed.
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT08_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The release, beta and alpha captions add the branch versions from the version chart,
            ' so the menu shows which version each conversion targets.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' The menu opens at the current screen cursor position, not at a point relative to the
            ' button.
            MASTER_BUILD_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' Or does not short-circuit, so all six threads are checked. Selection runs only when
            ' none of them is alive.
            If Not (T1.IsAlive Or T2.IsAlive Or T3.IsAlive Or T4.IsAlive Or T5.IsAlive Or T6.IsAlive) Then
                ' A missing sim folder only adds a log line. The build is then not selected, and
                ' the shared fields keep this slot's values.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        ' Any exception from the selection is reported with its own message.
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                ' When a scan is running, the click cancels it and then selects the build, so the
                ' user does not have to click twice.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")
                'Shut Down Threads Bug
                If T1.IsAlive = True Then
                    T1.Abort()
                End If
                If T2.IsAlive = True Then
                    T2.Abort()
                End If
                If T3.IsAlive = True Then
                    T3.Abort()
                End If
                If T4.IsAlive = True Then
                    T4.Abort()
                End If
                If T5.IsAlive = True Then
                    T5.Abort()
                End If
                If T6.IsAlive = True Then
                    T6.Abort()
                End If
                ' Update repaints the form before the selection work starts, so the log lines
                ' written so far are visible.
                Me.Update()
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' The " - SWITCH" suffix tells this failure apart from the one in the
                        ' no-scan branch.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' This handler also fills the SELECTED_* path, updater, local source and platform fields that
    ''' the update launch reads. It does not set the model viewer.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_08_INFO(Sender As Object, E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT08.Click
        MASTER_BUILD_SELECTION = "SLOT-08"
        MASTER_BUILD_SELECTION_NAME = SLOT8_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT8_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT8_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT8_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT8_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT8_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #08"
        MASTER_BUILD_SELECTION_UPDATER = SLOT8_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT8_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT8_PLATFORM

        SELECTED_SLOT_LOCAL_SOURCE = "SLOT8"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT8_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT8_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT08_PARAMS
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM


        ' With the silent option switched on, the updater gets "--quiet update". Otherwise it gets
        ' "update".
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If

        ' The call comes last, because the update launch reads the UPDATE_MODE and SELECTED_*
        ' values set above.
        LAUNCHDCSUPDATE_NOW()
    End Sub

End Class
