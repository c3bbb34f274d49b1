' Handles the two clicks on the tenth build slot: a mouse-down on the slot button and a click on
' its update-available label. Each handler first copies the SLOT10_* values into the shared
' MASTER_BUILD_SELECTION_* and SELECTED_* fields, and only then makes the calls that follow. On
' mouse-down, the slot's version is compared with VERSIONS_CHART_SIM_LAUNCHER to decide whether
' the embedded launcher item is shown, and the local source check runs. A right press then fills
' and opens the build menu. A left press stops any running scan thread before selecting the build.
' The label click also sets UPDATE_MODE from the silent switch and starts the update.
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Threading
Imports System.Net.Mail
Imports System.IO
Imports System.IO.File
Imports System.IO.FileAttributes
Imports System.Security.Cryptography
Imports System.Security.AccessControl
Imports System.Text.Encoding
Imports DCS_Updater_GUI_Utility.UNIT_CONVERT
Imports System.Management
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports DCS_Updater_GUI_Utility.MODELVIEWERS
Imports System.Runtime.InteropServices
Imports DCS_Updater_GUI_Utility.Functions
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ' Slot Variables
    Public SLOT10_BUILDPATH As String : Public SLOT10_SGPATH As String : Public SLOT10_BUILDNAME As String : Public SLOT10_PARAMS As String
    ''' <summary>
    ''' These fields have no As clause, so they are typed as Object and take whatever each slot
    ''' handler assigns to them.
    ''' </summary>
    Public SELECTED_SLOT_LOCAL_SOURCE : Public SELECTED_BUILDPATH_NOW : Public SELECTED_PLATFORM_NOW : Public SELECTED_LOCAL_SOURCE_NOW : Public SELECTED_UPDATER_NOW : Public SELECTED_SIM_LAUNCHER_MT_MODE : Public SELECTED_BUILDVERSION_NOW_PARAMS : Public SELECTED_MODELVIEWER_NOW


    ' Build Selection Variables


    Public SLOT10_AUTO_PROFILE

    ''' <summary>
    ''' Any mouse button runs the copy, the launcher check and the local source check. Only the
    ''' right and left buttons do anything after that; a middle press stops after the local source
    ''' check.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT10_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT10_BUTTON.MouseDown
        ' Sets Master Build Selection Variables
        MASTER_BUILD_SELECTION = "SLOT-10"
        MASTER_BUILD_SELECTION_NAME = SLOT10_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT10_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT10_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT10_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT10_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT10_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #10"
        MASTER_BUILD_SELECTION_UPDATER = SLOT10_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT10_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT10_PLATFORM


        ' This tag has no dash, unlike the "SLOT-10" value stored in MASTER_BUILD_SELECTION.
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT10"

        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT10_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT10_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT10_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT10_PARAMS

        ' Main Launch Menu
        If Not SELECTED_BUILDVERSION_NOW = "Not Detected" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")

            ' The version must have at least four dot-separated parts, and any part after the
            ' fourth is dropped. For example, "2.9.3.51704.1" becomes FULL_VERSION "2.9.3.51704".
            Dim BUILD_VERSION = SELECTED_BUILDVERSION_NOW
            Dim MAJV As String = Split(BUILD_VERSION, ".")(0)
            Dim MINV As String = Split(BUILD_VERSION, ".")(1)
            Dim RELV As String = Split(BUILD_VERSION, ".")(2)
            Dim REVV As String = Split(BUILD_VERSION, ".")(3)
            Dim FULL_VERSION As String = MAJV & "." & MINV & "." & RELV & "." & REVV

            Dim V1 As Version
            ' System.Version needs numeric parts, so a non-numeric part makes this constructor
            ' throw. No Try guards this block.
            V1 = New Version(FULL_VERSION)
            Dim V2 As Version
            V2 = New Version(VERSIONS_CHART_SIM_LAUNCHER)
            If V2.CompareTo(V1) <= 0 Then
                ' Contains is case-sensitive, so only a branch holding the exact text "Dedicated
                ' Server" hides the item.
                If MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") = False Then
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Launch DCS Embedded Launcher"
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True
                Else
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
                End If
            Else
                MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
            End If
        Else
            ' A slot whose version reads "Not Detected" skips the parsing above and never shows
            ' the launcher item.
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If
        ' This runs for every mouse button, before the menu opens or the build is selected.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")
            ' Every menu item is prefixed with "SLOT #10 | ", so the shared menu shows which slot
            ' it is acting on.
            MASTER_BUILD_MENU_NAME.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Build: " & MASTER_BUILD_SELECTION_NAME
            MASTER_BUILD_MENU_VERSION.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Branch: " & MASTER_BUILD_SELECTION_BRANCH & ", Version: " & MASTER_BUILD_SELECTION_VERSION
            MASTER_BUILD_MENU_SIM_PATH.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Set Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Clear Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Open Selected Sim Folder In New Window"
            MASTER_BUILD_MENU_PROFILE_PATH.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Clear User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Auto Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Open Selected Saved Games Folder In New Window"
            Try
                ' If the value cannot be converted for the comparison with True, the catch leaves
                ' the auto-profile item unchecked.
                If SLOT10_AUTO_PROFILE = True Then
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try
            MASTER_BUILD_MENU_RENAME.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Rename Slot"
            MASTER_BUILD_MENU_RESTORE.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Restore Default Name"
            MASTER_BUILD_MENU_LAUNCH_VRON.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Launch Sim in VR Mode"
            MASTER_BUILD_MENU_LAUNCH_VROFF.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Launch Sim in 2D Mode"
            MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Launch Selected ModelViewer"
            MASTER_BUILD_MENU_LAUNCH_SERVER.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Launch Server Mode"
            MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Launch Server GUI"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Launch Parameters / Arguments"
            ' This shows the raw parameter string, with no slot prefix, because the item holds an
            ' editable value rather than a caption.
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT10_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Update this build now"
            ' The release, beta and alpha captions show the current chart versions read when the
            ' menu opens.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = (MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME) & " | " & "Clear and Reset Slot"
            ' The menu opens at the cursor's screen position.
            MASTER_BUILD_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' All six threads must already exist, because And evaluates every IsAlive call. The
            ' build is selected directly when none of T1 to T6 is running. The abort branch is
            ' reached when any of T1 to T6 is running.
            If T1.IsAlive = False And T2.IsAlive = False And T3.IsAlive = False And T4.IsAlive = False And T5.IsAlive = False And T6.IsAlive = False Then
                ' DirectoryExists returns False for an empty or Nothing path, so an unconfigured
                ' slot is logged and skipped.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                    Return
                End If
            Else
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")
                ' Each thread is checked on its own, so only the threads that are still running
                ' are aborted.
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
                ' Repaints the form so the abort log line is drawn before the build is selected.
                Update()
                ' After the aborts, the same directory check and selection run as in the branch
                ' where no scan is active.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' The " - SWITCH" suffix marks a failure that happened after scans were
                        ' aborted, which separates it from the plain failure message.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the same slot values as the mouse-down handler, but does not check the version or the
    ''' scan threads. It also does not set SELECTED_MODELVIEWER_NOW.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_10_INFO(Sender As Object, E As System.EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT10.Click
        ' Sets Master Build Selection Variables
        MASTER_BUILD_SELECTION = "SLOT-10"
        MASTER_BUILD_SELECTION_NAME = SLOT10_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT10_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT10_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT10_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT10_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT10_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #10"
        MASTER_BUILD_SELECTION_UPDATER = SLOT10_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT10_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT10_PLATFORM


        SELECTED_SLOT_LOCAL_SOURCE = "SLOT10"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT10_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT10_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT10_PARAMS
        ' These four are read from the MASTER_BUILD_SELECTION_* fields set just above, so they end
        ' up equal to the slot's own path, updater, local source and platform.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM

        ' Sets Update Mode / Options
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then
            ' When the silent-updater switch is on, the quiet flag is put in front of the update
            ' command.
            UPDATE_MODE = "--quiet update"
        Else
            ' When the switch is off, the plain "update" command is used and the updater is not
            ' told to run quietly.
            UPDATE_MODE = "update"
        End If
        ' Update Now
        LAUNCHDCSUPDATE_NOW()
    End Sub
End Class
