' Handles slot two's home button and its "update available" label. Both handlers copy slot two's
' stored settings into the shared MASTER_BUILD_SELECTION_* and SELECTED_* fields, so those fields
' hold whichever slot was chosen last. A mouse-down first decides whether the embedded-launcher
' menu item is shown and runs the local source check. A right click then relabels and opens the
' build context menu, and a left click selects the build, stopping any live scan threads first. A
' click on the update label copies the same settings plus the current-path fields, picks a quiet
' or normal update mode and starts the updater.
Imports System.IO
Imports System.Net.WebClient

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    '##########################################-SCANNER-THREADS-#################################################################################
    '##########################################-SCANNER-THREADS-END-#############################################################################

    '##########################################-SCAN----------------------------------------------------------------------------------------------
    '##########################################-SCAN----------------------------------------------------------------------------------------------
    '##########################################-SLOT-MANAGER-------------------------------------------------------------------------------
    '--SLOT-2--
    Public SLOT02_PARAMS As String
    '--SLOT-2--
    '##################################################################################################################################
    '##########################################-RENAMER---------------------------------------------------------------------------------
    '##########################################-RENAMER---------------------------------------------------------------------------------
    '##########################################-LDCSU-CORE--------------------------------------------------------------------------------
    '##########################################-LDCSU-CORE--------------------------------------------------------------------------------
    '##################################################################################################################################
    '##########################################-MASTER_BUILD_MENU------------------------------------------------------------------------

    '##########################################-MASTER_BUILD_MENU------------------------------------------------------------------------
    '##########################################-MASTER_BUILD_MENU------------------------------------------------------------------------    
    Public SLOT02_AUTO_PROFILE
    ''' <summary>
    ''' Runs on any mouse button over the slot two button. The launcher visibility and local source
    ''' check below happen before the button is tested, so they run for a left, right or middle
    ''' press alike, and only right and left go further.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT02_INFO(ByVal sender As Object, ByVal e As MouseEventArgs) Handles HOME_SLOT2_BUTTON.MouseDown

        ' Everything from here to the parameter copy overwrites shared selection state, so it must
        ' finish before any later step reads the MASTER_BUILD_SELECTION_* or SELECTED_* fields.
        MASTER_BUILD_SELECTION = "SLOT-02" '--SELECT SIM BUILD FROM SLOT--
        MASTER_BUILD_SELECTION_NAME = SLOT2_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT2_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT2_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT2_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT2_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT2_BUILDPATH '--NOT USING YET--
        ' This label is the prefix of every menu item text built on a right click, giving entries
        ' such as "SLOT #02 | Set Sim Path".
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #02"
        MASTER_BUILD_SELECTION_UPDATER = SLOT2_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT2_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT2_PLATFORM '--SELECT SIM BUILD FROM SLOT--
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT2"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT2_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT2_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT2_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT02_PARAMS
        ' When the version is "Not Detected", this block is skipped and the launcher item is
        ' hidden.
        If Not SELECTED_BUILDVERSION_NOW = "Not Detected" Then
            ' The version text is parsed only when it is not "Not Detected", so that placeholder
            ' never reaches the Split and Version calls below.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            '----CHECK HOW NEW SIM EXECUTABLE--------------------------------------------------------------------------------------------------
            Dim SIM_VERSION_TEXT = SELECTED_BUILDVERSION_NOW
            Dim ARRAY_MAJOR = Split(SIM_VERSION_TEXT, ".")(0)
            Dim ARRAY_MINOR = Split(SIM_VERSION_TEXT, ".")(1)
            Dim ARRAY_BUILD = Split(SIM_VERSION_TEXT, ".")(2)
            Dim ARRAY_REVISION = Split(SIM_VERSION_TEXT, ".")(3)
            Dim SIM_CONVERTED_VERSION = ARRAY_MAJOR & "." & ARRAY_MINOR & "." & ARRAY_BUILD & "." & ARRAY_REVISION
            ' Version requires each part to be a non-negative integer, so a part such as "123b"
            ' makes this constructor throw.
            Dim SIM_CONVERTED_VERSION_BUILD = New Version(SIM_CONVERTED_VERSION)
            '----CHECK HOW NEW SIM EXECUTABLE--------------------------------------------------------------------------------------------------
            '----CHECK HOW NEW SIM LAUNCHER EXECUTABLE-----------------------------------------------------------------------------------------
            Dim SIM_LAUNCHER_CONVERTED_VERSION_BUILD = New Version(VERSIONS_CHART_SIM_LAUNCHER)
            '----CHECK HOW NEW SIM LAUNCHER EXECUTABLE-----------------------------------------------------------------------------------------
            '----COMPARE HOW NEW LAUNCHER EXECUTABLE AND DISABLE LAUNCH OPTION----------------------------------------------------------------- 
            If SIM_LAUNCHER_CONVERTED_VERSION_BUILD.CompareTo(SIM_CONVERTED_VERSION_BUILD) <= 0 Then
                ' Contains is a case-sensitive ordinal match, so only a branch text holding
                ' exactly "Dedicated Server" hides the launcher item here.
                If MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") = False Then
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True
                Else
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
                End If
            Else
                MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
            End If
            '----COMPARE HOW NEW LAUNCHER EXECUTABLE AND DISABLE LAUNCH OPTION-----------------------------------------------------------------       
        Else
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If
        ' Called after the selection fields are filled, so it sees slot two's local source path
        ' and the "SLOT2" tag.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        If e.Button = Windows.Forms.MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")
            ' The texts are rebuilt on every right click because the same menu items are shared
            ' with the other slots and still carry the last slot's labels.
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
                ' SLOT02_AUTO_PROFILE has no declared type, so this comparison is late-bound. A
                ' value that cannot be compared with True throws and falls into the Catch, which
                ' leaves the item unchecked.
                If SLOT02_AUTO_PROFILE = True Then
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
            ' Shows the stored parameter text itself rather than a slot-prefixed label.
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT02_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The branch version strings come from the shared version chart fields, so they show
            ' whatever was last loaded there, and an unloaded value shows up empty inside the
            ' brackets.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' Cursor.Position is in screen coordinates, which is what this Show overload takes, so
            ' the menu opens where the click happened.
            MASTER_BUILD_MENU.Show(Cursor.Position)
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            ' Or evaluates every operand, so each of T1 to T6 must already be a Thread object. A
            ' Nothing in any of them throws here rather than being skipped.
            If Not (T1.IsAlive Or T2.IsAlive Or T3.IsAlive Or T4.IsAlive Or T5.IsAlive Or T6.IsAlive) Then
                ' A missing or empty sim path skips selection and only logs a warning.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        ' The Try keeps a failed selection from escaping the mouse handler.
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' Any exception from the build select is logged with its own message.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                ' Each live scan thread is aborted before the build is selected, so a scan cannot
                ' keep working while the selection changes.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")
                If T1.IsAlive Then
                    T1.Abort()
                End If
                If T2.IsAlive Then
                    T2.Abort()
                End If
                If T3.IsAlive Then
                    T3.Abort()
                End If
                If T4.IsAlive Then
                    T4.Abort()
                End If
                If T5.IsAlive Then
                    T5.Abort()
                End If
                If T6.IsAlive Then
                    T6.Abort()
                End If
                ' Repaints the form so the log line and any changes from the stopped scans show
                ' before selection starts.
                Me.Update()
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' The " - SWITCH" suffix marks failures that came after scans were
                        ' stopped, separating them in the log from the plain path at the earlier
                        ' catch.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the same selection fields as the mouse-down handler except the model viewer, then
    ''' starts the updater straight away, with no version check or menu.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_02_INFO(ByVal Sender As Object, ByVal E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT02.Click
        MASTER_BUILD_SELECTION = "SLOT-02"
        MASTER_BUILD_SELECTION_NAME = SLOT2_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT2_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT2_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT2_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT2_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT2_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #02"
        MASTER_BUILD_SELECTION_UPDATER = SLOT2_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT2_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT2_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT2"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT2_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT2_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT02_PARAMS
        ' These four copies read the MASTER_BUILD_SELECTION_* fields set just above, so they must
        ' stay after those assignments or they would carry the previous slot's values.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' The silent-updater switch picks the argument text. On is "--quiet update" and off is
        ' plain "update".
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If
        ' Runs after UPDATE_MODE and every selection field are set, so it starts with slot two's
        ' values and the chosen mode.
        LAUNCHDCSUPDATE_NOW()
    End Sub
    '##########################################-MASTER_BUILD_MENU------------------------------------------------------------------------
    '################################################################################################################################################
    '################################################################################################################################################
End Class
