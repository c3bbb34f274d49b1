' Handles the third build slot's home button and its "update available" label. Both handlers first
' copy the SLOT3_* settings into the shared MASTER_BUILD_SELECTION_* and SELECTED_* fields that
' the rest of the form reads, so those copies must happen before any routine is called. A mouse
' press on the button decides whether the embedded launcher menu item is shown. A right press then
' opens the slot's context menu, while a left press selects the build, first aborting any of T1 to
' T6 that is still alive. A click on the label also fills the SELECTED_*_NOW path fields, picks
' the updater mode from the silent switch, and starts the update.
Imports System.Management

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Holds the slot's launch arguments. It is copied into SELECTED_BUILDVERSION_NOW_PARAMS and
    ''' shown as the value of the parameters menu item.
    ''' </summary>
    Public SLOT03_PARAMS                    As String

    ''' <summary>
    ''' Declared without a type, so it holds whatever value is assigned. It is only compared with
    ''' True inside a Try, and any value that cannot be compared leaves the auto-profile item
    ''' unchecked.
    ''' </summary>
    Public SLOT03_AUTO_PROFILE

    ''' <summary>
    ''' Runs on any mouse button press on the slot 3 button. It copies the slot into the shared
    ''' selection, sets the launcher item's visibility, and runs the local source check. Then it
    ''' branches on the button: right opens the menu, left selects the build, and other buttons stop
    ''' after the shared steps.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT03_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT3_BUTTON.MouseDown
        ' These assignments overwrite whichever slot was selected before, so every later step and
        ' every menu action acts on slot 3.
        MASTER_BUILD_SELECTION                      = "SLOT-03"
        MASTER_BUILD_SELECTION_NAME                 = SLOT3_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH               = SLOT3_BRANCH
        MASTER_BUILD_SELECTION_VERSION              = SLOT3_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH             = SLOT3_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH         = SLOT3_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH          = SLOT3_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME   = "SLOT #03"
        MASTER_BUILD_SELECTION_UPDATER              = SLOT3_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH     = SLOT3_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM             = SLOT3_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE                  = "SLOT3"

        ' These SELECTED_* values are only loaded here, and the menu actions that follow read
        ' them.
        SELECTED_SIM_LAUNCHER_MT_MODE               = SLOT3_MT_MODE
        SELECTED_BUILDVERSION_NOW                   = SLOT3_BUILDVERSION
        SELECTED_MODELVIEWER_NOW                    = SLOT3_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS            = SLOT03_PARAMS

        ' When no version is detected the check is skipped and the launcher item is hidden.
        If Not SELECTED_BUILDVERSION_NOW = "Not Detected" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            Dim VerNumStringL       As Object = SELECTED_BUILDVERSION_NOW
            ' The version string is split on dots and only the first four parts are rejoined. For
            ' example, "2.9.3.51704.1" becomes "2.9.3.51704", so Version receives at most four
            ' components.
            Dim First               As String = Split(VerNumStringL, ".")(0)
            Dim Second              As String = Split(VerNumStringL, ".")(1)
            Dim Third               As String = Split(VerNumStringL, ".")(2)
            Dim Fourth              As String = Split(VerNumStringL, ".")(3)
            Dim VERC_LOCAL_1a       As String = First & "." & Second & "." & Third & "." & Fourth
            Dim VERS_LOCAL          As New Version(VERC_LOCAL_1a)
            Dim VERS_CLOUD          As New Version(VERSIONS_CHART_SIM_LAUNCHER)

            Dim VERC_RESULT         As Integer = VERS_CLOUD.CompareTo(VERS_LOCAL)

            If VERC_RESULT <= 0 Then
                ' A branch name containing "Dedicated Server" always hides the launcher item, even
                ' when the version check passes.
                If Not MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") Then
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True
                Else
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
                End If
            Else
                MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
            End If
        Else
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If

        ' This is called for every button, before the button branch, so the local source state is
        ' set before the menu is shown or a build is selected.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        ' Every menu caption is rebuilt on each right press, prefixed with "SLOT #03", because the
        ' same menu is shared with the other slots.
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")
            MASTER_BUILD_MENU_NAME.Text                         = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & MASTER_BUILD_SELECTION_NAME
            MASTER_BUILD_MENU_VERSION.Text                      = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & MASTER_BUILD_SELECTION_BRANCH & ", Version: " & MASTER_BUILD_SELECTION_VERSION
            MASTER_BUILD_MENU_SIM_PATH.Text                     = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text               = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text            = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Sim Folder In New Window"
            MASTER_BUILD_MENU_PROFILE_PATH.Text                 = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text           = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text            = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text        = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Saved Games Folder In New Window"
            ' The comparison is wrapped because SLOT03_AUTO_PROFILE is untyped. Any exception from
            ' the comparison falls back to an unchecked item.
            Try
                If SLOT03_AUTO_PROFILE = True Then
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try
            MASTER_BUILD_MENU_RENAME.Text                       = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Rename Slot"
            MASTER_BUILD_MENU_RESTORE.Text                      = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Restore Default Name"
            MASTER_BUILD_MENU_LAUNCH_VRON.Text                  = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in VR Mode"
            MASTER_BUILD_MENU_LAUNCH_VROFF.Text                 = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in 2D Mode"
            MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text                = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Selected ModelViewer"
            MASTER_BUILD_MENU_LAUNCH_SERVER.Text                = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server Mode"
            MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text            = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server GUI"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text            = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Parameters / Arguments"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text      = SLOT03_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text           = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text               = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The release, beta and alpha captions show the version text from
            ' VERSIONS_CHART_SIM_DCS_*_VER_A as it stands when the menu opens.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text               = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text                  = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text                 = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text                = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text                        = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' The menu opens at the screen position of the pointer, not relative to the button.
            MASTER_BUILD_MENU.Show(Cursor.Position)

        ElseIf e.Button = MouseButtons.Left Then
            ' Or does not short-circuit, so all six IsAlive properties are read. Build selection
            ' runs directly only when none of them is alive.
            If Not (T1.IsAlive Or T2.IsAlive Or T3.IsAlive Or T4.IsAlive Or T5.IsAlive Or T6.IsAlive) Then
                ' A missing or unconfigured sim folder skips selection with a warning instead of
                ' calling MASTER_BUILD_MENU_BUILD_SELECT.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")
                ' Each of T1 to T6 that is alive is aborted one after another before selection
                ' continues. Ones that are not alive are left untouched.
                If T1.IsAlive = True Then T1.Abort()
                If T2.IsAlive = True Then T2.Abort()
                If T3.IsAlive = True Then T3.Abort()
                If T4.IsAlive = True Then T4.Abort()
                If T5.IsAlive = True Then T5.Abort()
                If T6.IsAlive = True Then T6.Abort()
                ' This forces the form to repaint, so the log line above is visible before the
                ' build selection work starts.
                Update()
                ' This repeats the path guard from the direct branch. Only the log suffix differs,
                ' so the two paths can be told apart in the log.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the slot's update label goes straight to updating. It first makes slot 3 the shared
    ''' selection, in the same way as the button handler.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_03_INFO(Sender As Object, E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT03.Click
        MASTER_BUILD_SELECTION                      = "SLOT-03"
        MASTER_BUILD_SELECTION_NAME                 = SLOT3_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH               = SLOT3_BRANCH
        MASTER_BUILD_SELECTION_VERSION              = SLOT3_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH             = SLOT3_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH         = SLOT3_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH          = SLOT3_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME   = "SLOT #03"
        MASTER_BUILD_SELECTION_UPDATER              = SLOT3_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH     = SLOT3_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM             = SLOT3_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE                  = "SLOT3"
        SELECTED_SIM_LAUNCHER_MT_MODE               = SLOT3_MT_MODE
        SELECTED_BUILDVERSION_NOW                   = SLOT3_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS            = SLOT03_PARAMS
        ' Unlike the button handler, this one also fills the SELECTED_*_NOW path, updater, local
        ' source and platform fields before starting the update.
        SELECTED_BUILDPATH_NOW                      = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW                        = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW                   = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW                       = MASTER_BUILD_SELECTION_PLATFORM
        ' The silent switch chooses the mode string. On, it is "--quiet update"; off, it is
        ' "update". UPDATE_MODE must be set before LAUNCHDCSUPDATE_NOW is called.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If

        ' Runs without the path check and thread checks that the button's left-press branch
        ' performs.
        LAUNCHDCSUPDATE_NOW()
    End Sub

End Class
