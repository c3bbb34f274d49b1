' Handles a mouse-down on the slot 10 button of the mini form. It first copies slot 10's stored
' settings into FORM_MAIN's shared selection fields, so every later step reads slot 10. A right
' click relabels FORM_MAIN's build menu with the slot name and opens it at the cursor. A left
' click starts build selection, but only when none of FORM_MAIN's six scan threads is running and
' the sim path exists. Each outcome is logged to the home log box.
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Components
Imports System.Resources
Imports System.IO
Imports System.IO.Compression
Imports Microsoft.Win32

Partial Public Class FORM_MINI
    Inherits MetroSet_UI.Forms.MetroSetForm

    Sub MASTER_BUILD_MENU_SLOT10_INFO(sender As Object, e As MouseEventArgs) Handles MINI_HOME_SLOT10_BUTON.MouseDown

        'Send selected build data to main for processing.
        FORM_MAIN.MASTER_BUILD_SELECTION = "SLOT-10"
        ' These fields are overwritten on every mouse-down, for any button and even when the click
        ' is later refused, so FORM_MAIN's menu actions afterwards work on slot 10.
        FORM_MAIN.MASTER_BUILD_SELECTION_NAME = FORM_MAIN.SLOT10_BUILDNAME
        FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH = FORM_MAIN.SLOT10_BRANCH
        FORM_MAIN.MASTER_BUILD_SELECTION_VERSION = FORM_MAIN.SLOT10_BUILDVERSION
        FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH = FORM_MAIN.SLOT10_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PROFILE_PATH = FORM_MAIN.SLOT10_SGPATH
        ' The update path takes the same build path as the sim path.
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATE_PATH = FORM_MAIN.SLOT10_BUILDPATH
        FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #10"
        FORM_MAIN.MASTER_BUILD_SELECTION_UPDATER = FORM_MAIN.SLOT10_UPDATER
        FORM_MAIN.MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = FORM_MAIN.SLOT10_LOCAL_SOURCE_PATH
        FORM_MAIN.MASTER_BUILD_SELECTION_PLATFORM = FORM_MAIN.SLOT10_PLATFORM
        FORM_MAIN.SELECTED_SLOT_LOCAL_SOURCE = "SLOT10"
        ' Runs only after the slot key above is set, so the check sees SLOT10.
        FORM_MAIN.MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        'Right click menu opening.
        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' Log lines are built as date, time, category prefix and message, each on a new line.
            FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_APP & "Opening Build Menu")

            FORM_MAIN.MASTER_BUILD_MENU_NAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Build: " & FORM_MAIN.MASTER_BUILD_SELECTION_NAME
            FORM_MAIN.MASTER_BUILD_MENU_VERSION.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Branch: " & FORM_MAIN.MASTER_BUILD_SELECTION_BRANCH & ", Version: " & FORM_MAIN.MASTER_BUILD_SELECTION_VERSION
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear Sim Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear User Profile Path"
            FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Auto Set User Profile Path"

            ' Any exception while reading the auto-profile flag leaves the option unchecked, so
            ' the menu still opens.
            Try
                If FORM_MAIN.SLOT10_AUTO_PROFILE = True Then
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
                Else
                    FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
                End If
            Catch ex As Exception
                FORM_MAIN.MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try


            FORM_MAIN.MASTER_BUILD_MENU_RENAME.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Rename Slot"
            FORM_MAIN.MASTER_BUILD_MENU_RESTORE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Restore Default Name"
            ' This item holds the slot's raw launch parameters rather than a prefixed label.
            FORM_MAIN.MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = FORM_MAIN.SLOT10_PARAMS
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Set Updater Local Source Path"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Update this build now"
            ' The release, beta and alpha labels embed the version values held in FORM_MAIN's
            ' versions chart when the menu opens.
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_RELEASE.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Release Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_REL_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_BETA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Beta Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_OPB_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_ALPHA.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Alpha Branch and Update ( " & FORM_MAIN.VERSIONS_CHART_SIM_DCS_ALP_VER_A & " )"
            FORM_MAIN.MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Convert to Custom Branch / Version and Update"
            FORM_MAIN.MASTER_BUILD_MENU_RESET.Text = FORM_MAIN.MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME & " | Clear and Reset Slot"

            ' Opens the menu at the cursor's screen position.
            FORM_MAIN.MASTER_BUILD_MENU.Show(Cursor.Position)

            ' Ends the handler once the menu is open, so the left-click branch below is never
            ' reached.
            Exit Sub
        End If

        '#################################
        '#################################

        'Run Upon Left Click.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            'Do not allow Data Scan to Run If a Build is Being Scanned Already
            If Not (FORM_MAIN.T1.IsAlive _
                Or FORM_MAIN.T2.IsAlive _
                Or FORM_MAIN.T3.IsAlive _
                Or FORM_MAIN.T4.IsAlive _
                Or FORM_MAIN.T5.IsAlive _
                Or FORM_MAIN.T6.IsAlive) Then

                ' This point is reached only when none of T1 to T6 is alive. A sim path that does
                ' not exist as a directory goes to the warning below instead.
                If My.Computer.FileSystem.DirectoryExists(FORM_MAIN.MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        ' MASTER_BUILD_MENU_BUILD_SELECT takes no arguments, so it works from the
                        ' selection fields set at the top of the handler.
                        FORM_MAIN.MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        ' The SWITCH suffix tells this failure apart from the missing-path message
                        ' below.
                        FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                    Exit Sub
                End If
            Else
                ' While a scan is running, the click only writes these three log lines, but the
                ' selection fields have already been switched to slot 10.
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "A Scan is Active")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "Please wait for scan to finish")
                FORM_MAIN.HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & FORM_MAIN.CUR_DATE & FORM_MAIN.TIME & CAT_SCN & "################################")
            End If
        End If

    End Sub

End Class
