Imports System.Threading
Imports System.IO
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Xml.XPath
Imports System.Linq
Imports System.Management
Imports System.Diagnostics.Process
Imports System.Security
Imports System.Security.Permissions
Imports System.Security.AccessControl
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Globalization.CultureInfo
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Saved Games profile path for slot 11. Each slot 11 handler copies it into
    ''' MASTER_BUILD_SELECTION_PROFILE_PATH, which the menu's profile items read.
    ''' </summary>
    Public SLOT11_SGPATH As String
    ''' <summary>
    ''' Launch parameters for slot 11. The right-click menu shows them in its value box, and they
    ''' are copied into SELECTED_BUILDVERSION_NOW_PARAMS on selection.
    ''' </summary>
    Public SLOT11_PARAMS As String
    ''' <summary>
    ''' Declared without a type, so it holds an Object. The Try block further down absorbs a value
    ''' that cannot be compared with True.
    ''' </summary>
    Public SLOT11_AUTO_PROFILE

    ''' <summary>
    ''' Handles any mouse button on the slot 11 home button. It first copies the slot's stored
    ''' values into the shared selection fields and decides whether the embedded launcher item is
    ''' shown. A right click then labels and opens the build menu, and a left click selects the
    ''' build. Any other button only does the copy and the launcher check.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT11_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT11_BUTTON.MouseDown
        ' The shared MASTER_BUILD_SELECTION_* fields are what the single build menu and its items
        ' act on. They must be filled before the menu opens or before the build is selected, or
        ' those steps would use the previously clicked slot.
        MASTER_BUILD_SELECTION = "SLOT-11"
        MASTER_BUILD_SELECTION_NAME = SLOT11_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT11_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT11_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT11_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT11_SGPATH
        ' The update path is the same folder as the sim path. The updater works on the installed
        ' build in place.
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT11_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #11"
        MASTER_BUILD_SELECTION_UPDATER = SLOT11_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = CStr(SLOT11_LOCAL_SOURCE_PATH)
        MASTER_BUILD_SELECTION_PLATFORM = SLOT11_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT11"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT11_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT11_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT11_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT11_PARAMS
        ' The check is skipped only for the exact text "Not Detected". In that case the embedded
        ' launcher item is hidden.
        If Not SELECTED_BUILDVERSION_NOW = "Not Detected" Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            Dim versionText As Object = SELECTED_BUILDVERSION_NOW
            ' The version text needs at least four dot-separated parts, or this indexing throws.
            ' Parts after the fourth are dropped, so "2.9.10.4321.5" is rebuilt as "2.9.10.4321".
            Dim major As String = Split(CStr(versionText), ".")(0)
            Dim minor As String = Split(CStr(versionText), ".")(1)
            Dim build As String = Split(CStr(versionText), ".")(2)
            Dim revision As String = Split(CStr(versionText), ".")(3)
            Dim fullVersion As String = major & "." & minor & "." & build & "." & revision
            Dim currentVersion As Version = New Version(fullVersion)
            Dim launcherVersion As Version = New Version(VERSIONS_CHART_SIM_LAUNCHER)
            If launcherVersion.CompareTo(currentVersion) <= 0 Then
                ' Builds whose branch text contains "Dedicated Server" never get the embedded
                ' launcher item, even when the version passes.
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
        ' This check runs for every button before the right/left split, so the local source state
        ' is current whether the menu opens or the build is selected.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()
        ' The right-click path only relabels the shared menu items with this slot's name and
        ' values. It returns before any selection or scan handling happens.
        If e.Button = MouseButtons.Right Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Opening Build Menu")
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
                ' A value that is Nothing or not convertible to Boolean either compares as False
                ' or throws. In both cases the auto item ends up unchecked.
                If SLOT11_AUTO_PROFILE = True Then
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
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT11_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The three convert items show the version values for release, beta and alpha, so the
            ' user sees each target before converting.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' Cursor.Position is in screen coordinates, which is what this Show overload expects.
            ' The menu therefore opens at the pointer wherever the form sits.
            MASTER_BUILD_MENU.Show(Cursor.Position)
            Return
        End If
        If e.Button = MouseButtons.Left Then
            ' Or does not short-circuit, so all six threads are queried. If any one is running,
            ' the abort branch below is taken instead.
            If Not (T1.IsAlive Or T2.IsAlive Or T3.IsAlive Or T4.IsAlive Or T5.IsAlive Or T6.IsAlive) Then
                ' Selection is attempted only when the slot's sim folder exists. An empty or
                ' missing path is logged and skipped.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' A failure inside the build select is logged with its own message, so the
                        ' real cause is shown.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                    Return
                End If
            Else
                ' A click during a scan stops every running scan thread, then goes on with the
                ' same selection as the idle path. The user does not have to click twice.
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
                ' Repaints the form after the aborts and before the selection work starts, so the
                ' log line above is visible while the build is selected.
                Me.Update()
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' The " - SWITCH" suffix tells this failure apart in the log from the one
                        ' on the idle path.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking slot 11's update label copies the same slot values as the mouse handler and also
    ''' fills the SELECTED_*_NOW fields. It then starts the update directly, without a menu. The
    ''' model viewer selection is left as it was.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_11_INFO(Sender As Object, E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT11.Click
        MASTER_BUILD_SELECTION = "SLOT-11"
        MASTER_BUILD_SELECTION_NAME = SLOT11_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT11_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT11_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT11_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT11_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT11_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #11"
        MASTER_BUILD_SELECTION_UPDATER = SLOT11_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = CStr(SLOT11_LOCAL_SOURCE_PATH)
        MASTER_BUILD_SELECTION_PLATFORM = SLOT11_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT11"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT11_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT11_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT11_PARAMS
        ' These four values are taken from the selection fields just set. They therefore always
        ' match slot 11 when the update starts.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM
        ' The silent switch decides between "--quiet update" and "update". UPDATE_MODE is set
        ' before LAUNCHDCSUPDATE_NOW runs.
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched Then
            UPDATE_MODE = "--quiet update"
        Else
            UPDATE_MODE = "update"
        End If
        LAUNCHDCSUPDATE_NOW()
    End Sub
End Class
