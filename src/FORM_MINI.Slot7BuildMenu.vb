' Handles a mouse press on the slot 7 button of the mini form by copying slot 7's stored settings
' into FORM_MAIN's shared build-selection fields and then acting on the button pressed. A right
' click labels every item of FORM_MAIN's build menu with the slot name and opens that menu at the
' pointer. A left click switches to the slot's build through
' FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT, but only when no background work is running and the
' sim path exists. Every outcome writes a line to FORM_MAIN's home log.
Imports DCS_Updater_GUI_Utility.FORM_MAIN
Imports System.IO
Imports System.IO.Compression
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports System.Management
Imports System.Security.AccessControl
Imports System.Media
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm


    ''' <summary>
    ''' The selection fields are written before the button is checked, so any button, even one that
    ''' is neither left nor right, still updates the shared selection and runs the local source
    ''' check.
    ''' </summary>
    Public Sub MASTER_BUILD_MENU_SLOT07_INFO(sender As Object, e As MouseEventArgs) Handles MINI_HOME_SLOT7_BUTON.MouseDown
        FORM_MAIN.MASTER_BUILD_SELECTION = "SLOT-07"
        FORM_MAIN.MASTER_BUILD_SELECTION_NAME = FORM_MAIN.SLOT7_BUILDNAME
        FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH = FORM_MAIN.SLOT7_BRANCH
        FORM_MAIN.MASTER_BUILD_SELECTION_VERSION = FORM_MAIN.SLOT7_BUILDVERSION
        FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH = FORM_MAIN.SLOT7_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PROFILE_PATH = FORM_MAIN.SLOT7_SGPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATE_PATH = FORM_MAIN.SLOT7_BUILDPATH
        ' The fixed slot label is used as the prefix of every menu item below, and it stays the
        ' same even after the slot is renamed.
        FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #07"
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATER = FORM_MAIN.SLOT7_UPDATER
        FORM_MAIN.MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = FORM_MAIN.SLOT7_LOCAL_SOURCE_PATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PLATFORM = FORM_MAIN.SLOT7_PLATFORM
        FORM_MAIN.SELECTED_SLOT_LOCAL_SOURCE = "SLOT7"
        ' This runs only after every selection field, including SELECTED_SLOT_LOCAL_SOURCE, has
        ' been set for slot 7.
        FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        If e.Button = Windows.Forms.MouseButtons.Right Then

            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Opening Build Menu")
            ' With a build name of "Main", this reads "SLOT #07 | Build: Main". The labels come
            ' from the selection fields set above rather than from the SLOT7 fields directly.
            FORM_MAIN.MASTER_BUILD_MENU_NAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & FORM_MAIN.MASTER_BUILD_SELECTION_NAME
            FORM_MAIN.MASTER_BUILD_MENU_VERSION.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH & ", Version: " & FORM_MAIN.MASTER_BUILD_SELECTION_VERSION
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"
            ' If reading the auto-profile flag or setting the check mark throws, the catch leaves
            ' the item unchecked rather than letting the menu fail to open.
            Try
                If FORM_MAIN.SLOT07_AUTO_PROFILE = True Then
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try
            FORM_MAIN.MASTER_BUILD_MENU_RENAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Rename Slot"
            FORM_MAIN.MASTER_BUILD_MENU_RESTORE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Restore Default Name"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch DCS Embedded Launcher"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_VRON.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in VR Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_VROFF.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Sim in 2D Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Selected ModelViewer"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_SERVER.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server Mode"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Server GUI"
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Launch Parameters / Arguments"
            ' This field shows the raw stored parameter text without the slot prefix, so it can be
            ' read and edited as is.
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = FORM_MAIN.SLOT07_PARAMS
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' Each branch item shows the version currently held for that branch. With a release
            ' version of "2.9.1", it reads "SLOT #07 | Convert to Release Branch and Update (
            ' 2.9.1 )".
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_BETA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            FORM_MAIN.MASTER_BUILD_MENU_RESET.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"
            ' The menu opens at the pointer position in screen coordinates, so it appears where
            ' the slot was clicked.
            FORM_MAIN.MASTER_BUILD_MENU.Show(Windows.Forms.Cursor.Position)

        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then

            ' The operator is And rather than AndAlso, so all six IsAlive values are read. If any
            ' one of them is True, the switch is refused.
            If FORM_MAIN.T1.IsAlive = False And FORM_MAIN.T2.IsAlive = False _
                And FORM_MAIN.T3.IsAlive = False And FORM_MAIN.T4.IsAlive = False And FORM_MAIN.T5.IsAlive = False And FORM_MAIN.T6.IsAlive = False _
                Then
                ' A slot whose sim path is unset, or points to a folder that no longer exists, is
                ' never switched to. Instead it logs a warning and leaves the current build as it
                ' is.
                If My.Computer.FileSystem.DirectoryExists(FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH) Then
                    ' Failures inside the build selection get their message with a " - SWITCH"
                    ' suffix, which tells them apart from a missing path.
                    Try
                        FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                    Exit Sub
                End If
            Else
                ' These three lines form one block in the log, with the row of hashes closing it.
                ' No selection is attempted, so the user has to click again after the work
                ' finishes.
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "A Scan is Active")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "Please wait for scan to finish")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "################################")
                Exit Sub
            End If

        End If
    End Sub

End Class
