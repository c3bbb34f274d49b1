' Two event handlers copy slot 4's stored settings into the shared MASTER_BUILD_SELECTION_* and
' SELECTED_* fields and then act on them. The methods they call take no arguments, so this copying
' has to come first. A mouse press on the slot button compares the installed version with a remote
' chart version to decide whether the embedded launcher item is shown. It then refreshes the local
' source state and either fills and opens the context menu (right button) or selects the build
' (left button). If any of T1 to T6 is alive, each live one is aborted before selecting. A click
' on the update label copies the same settings plus the current-selection fields, picks the
' updater mode from the silent switch and starts the update.
Imports System.IO
Imports System.Management
Imports System.Threading
Imports Microsoft.VisualBasic.Devices
Imports Microsoft.Win32
Imports MetroSet_UI.Controls
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Launch parameters for this slot; copied into SELECTED_BUILDVERSION_NOW_PARAMS on each
    ''' selection and shown as the parameters value item's text when the menu opens.
    ''' </summary>
    Public SLOT04_PARAMS As String

    ''' <summary>
    ''' Typed As Object, so any assigned value passes straight into
    ''' MASTER_BUILD_SELECTION_LOCALSOURCE_PATH and SELECTED_LOCAL_SOURCE_NOW unchanged.
    ''' </summary>
    Public SLOT4_LOCAL_SOURCE_PATH As Object
    ''' <summary>
    ''' Compared with True through late binding when the menu opens; a value that cannot convert
    ''' throws there, and the Try around that test treats it as unchecked.
    ''' </summary>
    Public SLOT04_AUTO_PROFILE As Object
    ''' <summary>
    ''' Holds "--quiet update" or "update", set by the update label handler just before
    ''' LAUNCHDCSUPDATE_NOW runs.
    ''' </summary>
    Private UPDATE_MODE As Object

    Private Sub MASTER_BUILD_MENU_SLOT04_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT4_BUTTON.MouseDown
        ' Runs on any mouse button, so the shared selection always points at slot 4 before the
        ' launcher check, the menu or the build selection reads it.
        MASTER_BUILD_SELECTION = "SLOT-04"
        MASTER_BUILD_SELECTION_NAME = SLOT4_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT4_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT4_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT4_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT4_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT4_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #04"
        MASTER_BUILD_SELECTION_UPDATER = SLOT4_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT4_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT4_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT4"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT4_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT4_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT4_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT04_PARAMS

        ' A slot whose version reads "Not Detected" skips the check below. The launcher item is
        ' then hidden.
        If Not (SELECTED_BUILDVERSION_NOW = "Not Detected") Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            ' The indexes below need at least four dot-separated parts; only the first four are
            ' kept, so "2.9.1.12345.7" is rebuilt as "2.9.1.12345" before Version parses it.
            Dim INSTALLED_VER_PARTS As String() = SELECTED_BUILDVERSION_NOW.Split(".")
            Dim INSTALLED_VER_PART_1 As String = INSTALLED_VER_PARTS(0)
            Dim INSTALLED_VER_PART_2 As String = INSTALLED_VER_PARTS(1)
            Dim INSTALLED_VER_PART_3 As String = INSTALLED_VER_PARTS(2)
            Dim INSTALLED_VER_PART_4 As String = INSTALLED_VER_PARTS(3)
            Dim INSTALLED_VER_TEXT As String = INSTALLED_VER_PART_1 + "." + INSTALLED_VER_PART_2 + "." + INSTALLED_VER_PART_3 + "." + INSTALLED_VER_PART_4
            Dim INSTALLED_VER As Version = New Version(INSTALLED_VER_TEXT)
            Dim REMOTE_VER As Version = New Version(VERSIONS_CHART_SIM_LAUNCHER)
            If REMOTE_VER.CompareTo(INSTALLED_VER) <= 0 Then

                ' Branch names containing "Dedicated Server" never get the launcher item, whatever
                ' the versions.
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


        ' Runs for every button, after the launcher item's visibility is settled and before the
        ' menu texts are built.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")
            ' Every item's text is prefixed with "SLOT #04", so the menu shared by all slots names
            ' the slot it is acting on.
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
                ' A checked auto-profile item means SLOT04_AUTO_PROFILE compared equal to True;
                ' any other value, or a failed comparison, leaves it unchecked.
                If SLOT04_AUTO_PROFILE = True Then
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
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT04_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The release, beta and alpha items show the remote chart version each would convert
            ' to.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " + VERSIONS_CHART_SIM_DCS_REL_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " + VERSIONS_CHART_SIM_DCS_OPB_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " + VERSIONS_CHART_SIM_DCS_ALP_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' Opens at the cursor's screen position, where the button was pressed.
            MASTER_BUILD_MENU.Show(Cursor.Position)

        ElseIf e.Button = MouseButtons.Left Then
            ' The build is selected straight away only when none of T1 to T6 reports IsAlive;
            ' otherwise the Else branch aborts the live ones first.
            If Not (T1.IsAlive = True Or T2.IsAlive = True Or T3.IsAlive = True Or T4.IsAlive = True Or T5.IsAlive = True Or T6.IsAlive = True) Then
                ' A sim path that is empty or points to a missing folder only logs a warning; no
                ' selection is tried.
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
                If T1.IsAlive Then T1.Abort()
                If T2.IsAlive Then T2.Abort()
                If T3.IsAlive Then T3.Abort()
                If T4.IsAlive Then T4.Abort()
                If T5.IsAlive Then T5.Abort()
                If T6.IsAlive Then T6.Abort()
                ' Repaints the form so the abort message in the log shows before the selection
                ' starts.
                Update()
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        ' Same selection as the branch above; the failure message adds " - SWITCH"
                        ' so the log shows which path failed.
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
    ''' Copies the same slot settings as the MouseDown handler, except SELECTED_MODELVIEWER_NOW,
    ''' which it leaves as it was. It also fills the four SELECTED_*_NOW fields below.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_04_INFO(sender As Object, e As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT04.Click
        MASTER_BUILD_SELECTION = "SLOT-04"
        MASTER_BUILD_SELECTION_NAME = SLOT4_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT4_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT4_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT4_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT4_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT4_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #04"

        MASTER_BUILD_SELECTION_UPDATER = SLOT4_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT4_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT4_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT4"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT4_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT4_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT04_PARAMS
        ' These read the MASTER_BUILD_SELECTION_* fields just assigned, so they must stay after
        ' them.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' When the silent-update switch is on, the quiet argument is chosen; otherwise the plain
        ' "update" argument is used.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then UPDATE_MODE = "--quiet update" Else UPDATE_MODE = "update"
        ' Takes no arguments, so the update acts on the slot 4 values copied above and on
        ' UPDATE_MODE.
        LAUNCHDCSUPDATE_NOW()
    End Sub

End Class
