' Handles slot 1 on the home screen. A mouse press on the slot button copies slot 1's stored
' settings into the shared MASTER_BUILD_SELECTION_* and SELECTED_* fields and decides whether the
' embedded launcher item is shown. A right click then fills in and opens the build context menu. A
' left click selects the build, first aborting whichever of T1 to T6 report IsAlive. Clicking the
' slot's update label copies the same settings and starts an update. The shared fields are the
' hand-off between these handlers and the methods they call, so they must be filled before those
' calls.
Imports System.Diagnostics
Imports System.IO
Imports System.Management
Imports System.Media
Imports System.Threading
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    REM //Slot Variables

    Public SLOT01_PARAMS As String


    ''' <summary>
    ''' Tag of the slot being worked on. Both slot-1 handlers set it to "SLOT-01" before anything
    ''' else runs.
    ''' </summary>
    Public MASTER_BUILD_SELECTION As String

    ''' <summary>
    ''' Display prefix such as "SLOT #01". It is put in front of every menu item text the
    ''' right-click branch builds.
    ''' </summary>
    Public MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME As String
    Public MASTER_BUILD_SELECTION_NAME As String
    Public MASTER_BUILD_SELECTION_BRANCH As String
    Public MASTER_BUILD_SELECTION_PLATFORM As String
    Public MASTER_BUILD_SELECTION_SIM_PATH As String
    Public MASTER_BUILD_SELECTION_PROFILE_PATH As String
    Public MASTER_BUILD_SELECTION_UPDATE_PATH As String
    Public MASTER_BUILD_SELECTION_UPDATER As String

    ''' <summary>
    ''' Declared without a type. It is only compared to True inside a Try, so a value that can't be
    ''' compared leaves the auto-profile item unchecked rather than stopping the menu.
    ''' </summary>
    Public SLOT01_AUTO_PROFILE

    Friend WithEvents BUILDS_MENU As System.Windows.Forms.ContextMenuStrip

#Region "Home Menu Button - Edit DCS Builds"

    Private Sub Button_BUILDS_Click(sender As Object, e As EventArgs) Handles HOME_BUILDS.Click

        REM //Load Builds Page on Click

        BUILDS_MENU.Show()
        BUILDS_MENU.Hide()
        BUILDS_MENU.Show(HOME_BUILDS, New Point(10, 10))

    End Sub

#End Region

#Region "Open Slot 01 - Master Build Menu"

    ''' <summary>
    ''' Runs on every mouse press, whatever the button. The copy, the launcher check and the local
    ''' source check always happen. A middle click stops there, without opening the menu or
    ''' selecting the build.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT01_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT1_BUTTON.MouseDown

        MASTER_BUILD_SELECTION = "SLOT-01"

        MASTER_BUILD_SELECTION_NAME = SLOT1_BUILDNAME

        MASTER_BUILD_SELECTION_BRANCH = SLOT1_BRANCH

        MASTER_BUILD_SELECTION_VERSION = SLOT1_BUILDVERSION

        MASTER_BUILD_SELECTION_SIM_PATH = SLOT1_BUILDPATH

        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT1_SGPATH

        ' The update path is the sim path itself, not a separate stored value.
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT1_BUILDPATH

        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #01"

        MASTER_BUILD_SELECTION_UPDATER = SLOT1_UPDATER

        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT1_LOCAL_SOURCE_PATH

        MASTER_BUILD_SELECTION_PLATFORM = SLOT1_PLATFORM

        SELECTED_SLOT_LOCAL_SOURCE = "SLOT1"

        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT1_MT_MODE

        SELECTED_BUILDVERSION_NOW = SLOT1_BUILDVERSION

        SELECTED_MODELVIEWER_NOW = SLOT1_MODELVIEWER

        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT01_PARAMS

        ' This handler hides the launcher item when no version was detected.
        If Not SELECTED_BUILDVERSION_NOW = "Not Detected" Then

            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            ' Only the first four dot-separated parts are kept for the Version parse, so
            ' "2.9.3.51704.1" becomes "2.9.3.51704".
            Dim FirstText As String = Split(SELECTED_BUILDVERSION_NOW, ".")(0)
            Dim SecondText As String = Split(SELECTED_BUILDVERSION_NOW, ".")(1)
            Dim ThirdText As String = Split(SELECTED_BUILDVERSION_NOW, ".")(2)
            Dim Fourthtext As String = Split(SELECTED_BUILDVERSION_NOW, ".")(3)
            Dim NewMergedText As String = FirstText + "." + SecondText + "." + ThirdText + "." + Fourthtext
            Dim builddetected As New Version(NewMergedText)
            Dim currentversion As New Version(VERSIONS_CHART_SIM_LAUNCHER)

            REM Higher Version = 1, Lower version = -1, Same version = 0 
            Select Case currentversion.CompareTo(builddetected)

                Case Is <= 0

                    If Not MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") Then
                        MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
                        MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True
                    Else
                        MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
                    End If

                Case Else

                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False

            End Select

        Else
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If

        ' Called after every selection field is set. This happens whether or not the version check
        ' ran.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        ' Right click: relabel every menu item with the slot prefix and current values, then open
        ' the menu. The launcher item's visibility was already settled above and is not changed
        ' here.
        If e.Button = MouseButtons.Right Then

            REM // OPEN MASTER BUILD MENU
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")

            REM //MENU OPTIONS
            MASTER_BUILD_MENU_NAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & MASTER_BUILD_SELECTION_NAME
            MASTER_BUILD_MENU_VERSION.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & MASTER_BUILD_SELECTION_BRANCH & ", Version: " & MASTER_BUILD_SELECTION_VERSION
            MASTER_BUILD_MENU_SIM_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Sim Folder In New Window"
            MASTER_BUILD_MENU_PROFILE_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Open Selected Saved Games Folder In New Window"


            ' SLOT01_AUTO_PROFILE has no fixed type, so the comparison is wrapped and any
            ' exception falls back to unchecked.
            Try
                If SLOT01_AUTO_PROFILE = True Then
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try

            MASTER_BUILD_MENU_RENAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Rename Slot"
            MASTER_BUILD_MENU_RESTORE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Restore Default Name"
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
            MASTER_BUILD_MENU_LAUNCH_VRON.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in VR Mode"
            MASTER_BUILD_MENU_LAUNCH_VROFF.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in 2D Mode"
            MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Selected ModelViewer"
            MASTER_BUILD_MENU_LAUNCH_SERVER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server Mode"
            MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server GUI"
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Parameters / Arguments"
            ' Shows the raw parameter string stored for slot 1, with no prefix. This is the same
            ' value copied into SELECTED_BUILDVERSION_NOW_PARAMS above.
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT01_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The release, beta and alpha items include the target version taken from the
            ' VERSIONS_CHART_SIM_DCS_*_VER_A values, so the user sees what each conversion would
            ' install.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' Cursor.Position is in screen coordinates, so the menu opens where the click
            ' happened.
            MASTER_BUILD_MENU.Show(Cursor.Position)

        ElseIf e.Button = MouseButtons.Left Then

            ' Left click: if none of T1 to T6 is alive, the build is selected straight away.
            ' Otherwise each live one is aborted first and the same selection steps follow.
            If Not (T1.IsAlive Or T2.IsAlive Or T3.IsAlive Or T4.IsAlive Or T5.IsAlive Or T6.IsAlive) Then

                ' Selection only runs when the sim folder exists. Any exception from
                ' MASTER_BUILD_MENU_BUILD_SELECT is logged with a "- SWITCH" suffix rather than
                ' rethrown.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If

            Else

                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")
                ' Each abort is guarded by IsAlive, so only the ones still running are aborted.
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
                ' Repaints the form's invalidated areas now, so the log text above is drawn before
                ' selection work runs on the UI thread.
                Update()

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
    ''' Starts an update for slot 1 directly from the update label. It copies the same slot settings
    ''' as the mouse handler, except the model viewer, and also fills the SELECTED_*_NOW fields. It
    ''' does no version check and no IsAlive check.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_01_INFO(Sender As Object, E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT01.Click

        MASTER_BUILD_SELECTION = "SLOT-01"

        MASTER_BUILD_SELECTION_NAME = SLOT1_BUILDNAME

        MASTER_BUILD_SELECTION_BRANCH = SLOT1_BRANCH

        MASTER_BUILD_SELECTION_VERSION = SLOT1_BUILDVERSION

        MASTER_BUILD_SELECTION_SIM_PATH = SLOT1_BUILDPATH

        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT1_SGPATH

        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT1_BUILDPATH

        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #01"

        MASTER_BUILD_SELECTION_UPDATER = SLOT1_UPDATER

        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT1_LOCAL_SOURCE_PATH

        MASTER_BUILD_SELECTION_PLATFORM = SLOT1_PLATFORM

        SELECTED_SLOT_LOCAL_SOURCE = "SLOT1"

        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT1_MT_MODE

        SELECTED_BUILDVERSION_NOW = SLOT1_BUILDVERSION

        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT01_PARAMS

        ' These four SELECTED_*_NOW values are read back from the MASTER_BUILD_SELECTION_* fields
        ' set just above. Moving them earlier would copy the previous slot's values.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH

        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER

        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH

        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM

        ' The silent-updater switch picks the argument text: "--quiet update" when it is on, plain
        ' "update" when it is off.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If

        ' Called last, once the selection fields and UPDATE_MODE are in place.
        LAUNCHDCSUPDATE_NOW()

    End Sub

#End Region

End Class
