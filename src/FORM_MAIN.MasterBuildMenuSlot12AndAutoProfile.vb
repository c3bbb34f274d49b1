' Handles slot 12's home-screen button and its update label, and drives the build context menu
' that all slots share. A mouse press on the slot button copies slot 12's stored settings into the
' MASTER_BUILD_SELECTION_* and SELECTED_* fields. It then decides whether to offer the embedded
' launcher. After that it either fills in and shows the context menu (right button) or selects the
' build (left button). The update label copies a similar set of fields and starts the updater at
' once. MASTER_BUILD_MENU_BUILD_SELECT and the auto-profile handlers act on
' MASTER_BUILD_SELECTION, so a slot handler must set that field before they run.
Imports System
Imports System.IO
Imports System.IO.Compression
Imports System.Net.Sockets
Imports System.Management
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Diagnostics
Imports Microsoft.Win32
Imports Newtonsoft
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' The launcher check, the local source check and the menu handlers read the shared selection
    ''' fields, not the SLOT12_ ones, so all of them are copied first. The update path gets the same
    ''' value as the sim path.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_SLOT12_INFO(sender As Object, e As MouseEventArgs) Handles HOME_SLOT12_BUTTON.MouseDown
        MASTER_BUILD_SELECTION = "SLOT-12"
        MASTER_BUILD_SELECTION_NAME = SLOT12_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT12_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT12_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT12_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT12_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT12_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #12"
        MASTER_BUILD_SELECTION_UPDATER = SLOT12_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT12_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT12_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT12"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT12_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT12_BUILDVERSION
        SELECTED_MODELVIEWER_NOW = SLOT12_MODELVIEWER
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT12_PARAMS
        ' The embedded launcher check is skipped when no version was detected, and the launcher
        ' item is hidden.
        If Not SELECTED_BUILDVERSION_NOW = "Not Detected" Then
            'CHECK SIM LAUNCHER AVAILABLE
            HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_SCN & CURRENT_SLOT_NAME & " Start Current Version Revision Check Test:")
            ' Indexing the split result needs at least four dot-separated parts, and this handler
            ' has no Try around it. A shorter string throws, and so do non-numeric parts once they
            ' reach the Version constructor. Longer strings are cut to four parts, e.g.
            ' "2.9.3.51704.1" becomes "2.9.3.51704".
            Dim SELECTED_BUILDVERSIONV1 As String = Split(SELECTED_BUILDVERSION_NOW, ".")(0)
            Dim SELECTED_BUILDVERSIONV2 As String = Split(SELECTED_BUILDVERSION_NOW, ".")(1)
            Dim SELECTED_BUILDVERSIONV3 As String = Split(SELECTED_BUILDVERSION_NOW, ".")(2)
            Dim SELECTED_BUILDVERSIONV4 As String = Split(SELECTED_BUILDVERSION_NOW, ".")(3)
            Dim SELECTED_BUILDVERSION_NOW_FOUR_PARTS As String = SELECTED_BUILDVERSIONV1 + "." + SELECTED_BUILDVERSIONV2 + "." + SELECTED_BUILDVERSIONV3 + "." + SELECTED_BUILDVERSIONV4
            Dim CHECK_VERSION As New Version(SELECTED_BUILDVERSION_NOW_FOUR_PARTS) ' Convert to a version number to compare
            Dim CHECK_SIM_LAUNCHER_AVAIL As New Version(VERSIONS_CHART_SIM_LAUNCHER)
            Select Case CHECK_SIM_LAUNCHER_AVAIL.CompareTo(CHECK_VERSION)
                Case <= 0

                    ' A branch whose text contains "Dedicated Server" never shows the launcher
                    ' item, even when its version qualifies.
                    If MASTER_BUILD_SELECTION_BRANCH.Contains("Dedicated Server") Then
                        'HIDE SIM LAUNCHER
                        MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False

                    Else

                        MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch DCS Embedded Launcher"
                        MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = True

                    End If


                Case > 0
                    MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
            End Select

        Else
            MASTER_BUILD_MENU_LAUNCH_LAUNCHER.Visible = False
        End If

        ' Runs on every press, whichever button was used, once the selection fields hold slot 12's
        ' values.
        MASTER_BUILD_MENU_LOCAL_SOURCE_CHECK()

        ' Only the right and left buttons have branches. Any other button stops after the field
        ' copy, the launcher check and the local source check.
        If e.Button = MouseButtons.Right Then

            HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_APP & "Opening Build Menu")

            'UPDATE UI
            MASTER_BUILD_MENU_NAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Build: " + MASTER_BUILD_SELECTION_NAME
            MASTER_BUILD_MENU_VERSION.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Branch: " + MASTER_BUILD_SELECTION_BRANCH + ", Version: " + MASTER_BUILD_SELECTION_VERSION
            MASTER_BUILD_MENU_SIM_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear Sim Path"
            MASTER_BUILD_MENU_SIM_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Open Selected Sim Folder In New Window"
            MASTER_BUILD_MENU_PROFILE_PATH.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_CLEAR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Auto Set User Profile Path"
            MASTER_BUILD_MENU_PROFILE_PATH_NAVIGATE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Open Selected Saved Games Folder In New Window"
            ' Any exception while reading SLOT12_AUTO_PROFILE leaves the item unchecked. Setting
            ' Checked here raises CheckedChanged, but that handler ignores the change while the
            ' menu is hidden, so loading the saved value neither writes it back nor logs it.
            Try
                If SLOT12_AUTO_PROFILE = True Then MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True Else MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            Catch ex As Exception
                MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
            End Try
            MASTER_BUILD_MENU_RENAME.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Rename Slot"
            MASTER_BUILD_MENU_RESTORE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Restore Default Name"
            MASTER_BUILD_MENU_LAUNCH_VRON.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Sim in VR Mode"
            MASTER_BUILD_MENU_LAUNCH_VROFF.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Sim in 2D Mode"
            MASTER_BUILD_MENU_LAUNCH_MDLVWR.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Selected ModelViewer"
            MASTER_BUILD_MENU_LAUNCH_SERVER.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Server Mode"

            MASTER_BUILD_MENU_LAUNCH_SERVER_GUI.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Server GUI"


            MASTER_BUILD_MENU_LAUNCH_PARAMETERS.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Launch Parameters / Arguments"
            ' The value item holds slot 12's raw stored parameters, not a label like the other
            ' items.
            MASTER_BUILD_MENU_LAUNCH_PARAMETERS_VALUE.Text = SLOT12_PARAMS
            MASTER_BUILD_MENU_UPDATE_LOCALSOURCE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Set Updater Local Source Path"
            MASTER_BUILD_MENU_UPDATE_DEFAULT.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Update this build now"
            ' Each branch item quotes that branch's current version from the version chart fields.
            ' The custom item has no version.
            MASTER_BUILD_MENU_UPDATE_RELEASE.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Release Branch and Update ( " + VERSIONS_CHART_SIM_DCS_REL_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_BETA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Beta Branch and Update ( " + VERSIONS_CHART_SIM_DCS_OPB_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_ALPHA.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Alpha Branch and Update ( " + VERSIONS_CHART_SIM_DCS_ALP_VER_A + " )"
            MASTER_BUILD_MENU_UPDATE_CUSTOM.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Convert to Custom Branch / Version and Update"

            MASTER_BUILD_MENU_RESET.Text = MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME + " | Clear and Reset Slot"

            ' The menu is shown last, at the cursor, so every label and the checkbox state are set
            ' before it appears. Its visibility is also what lets the CheckedChanged handler store
            ' changes.
            MASTER_BUILD_MENU.Show(Cursor.Position)
        ElseIf e.Button = MouseButtons.Left Then
            ' And does not short-circuit, so all six IsAlive calls are made. The else branch runs
            ' when any of T1 to T6 is alive.
            If T1.IsAlive = False And T2.IsAlive = False And T3.IsAlive = False And T4.IsAlive = False And T5.IsAlive = False And T6.IsAlive = False Then
                ' A build is selected only when the sim path names an existing directory.
                ' Otherwise a warning is logged and the selection is left alone.
                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then

                    Try
                        ' Any exception from the selection is logged as a warning with its
                        ' message.
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message)
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            Else
                'LOG
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_SCN & "An Scan is Active, Aborting Scans")

                ' Only the threads still alive are aborted. The selection then repeats the idle
                ' case's path check, but " - SWITCH" is added to any failure message so the two
                ' cases can be told apart in the log.
                If T1.IsAlive = True Then T1.Abort()
                If T2.IsAlive = True Then T2.Abort()
                If T3.IsAlive = True Then T3.Abort()
                If T4.IsAlive = True Then T4.Abort()
                If T5.IsAlive = True Then T5.Abort()
                If T6.IsAlive = True Then T6.Abort()

                ' Update repaints the form's invalidated areas synchronously, so the log line
                ' above is drawn before the selection work starts.
                Me.Update()


                If My.Computer.FileSystem.DirectoryExists(MASTER_BUILD_SELECTION_SIM_PATH) Then
                    Try
                        MASTER_BUILD_MENU_BUILD_SELECT()
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_WRN & "Build Selection Failed: " & ex.Message & " - SWITCH")
                    End Try
                Else
                    HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_WRN & "Build Path Not Configured, Skipping")
                End If
            End If

        End If

    End Sub
    ''' <summary>
    ''' Sets the same shared selection fields as the button handler, plus the SELECTED_*_NOW path,
    ''' updater, local source and platform fields. It then starts the update without the menu.
    ''' SELECTED_MODELVIEWER_NOW is not touched here.
    ''' </summary>
    Private Sub MASTER_BUILD_UPDATE_SLOT_12_INFO(Sender As Object, E As EventArgs) Handles HOME_UPDATE_AVAILABLE_LABEL_SLOT12.Click
        MASTER_BUILD_SELECTION = "SLOT-12"
        MASTER_BUILD_SELECTION_NAME = SLOT12_BUILDNAME
        MASTER_BUILD_SELECTION_BRANCH = SLOT12_BRANCH
        MASTER_BUILD_SELECTION_VERSION = SLOT12_BUILDVERSION
        MASTER_BUILD_SELECTION_SIM_PATH = SLOT12_BUILDPATH
        MASTER_BUILD_SELECTION_PROFILE_PATH = SLOT12_SGPATH
        MASTER_BUILD_SELECTION_UPDATE_PATH = SLOT12_BUILDPATH
        MASTER_BUILD_SELECTION_DEFAULT_BUILD_NAME = "SLOT #12"
        MASTER_BUILD_SELECTION_UPDATER = SLOT12_UPDATER
        MASTER_BUILD_SELECTION_LOCALSOURCE_PATH = SLOT12_LOCAL_SOURCE_PATH
        MASTER_BUILD_SELECTION_PLATFORM = SLOT12_PLATFORM
        SELECTED_SLOT_LOCAL_SOURCE = "SLOT12"
        SELECTED_SIM_LAUNCHER_MT_MODE = SLOT12_MT_MODE
        SELECTED_BUILDVERSION_NOW = SLOT12_BUILDVERSION
        SELECTED_BUILDVERSION_NOW_PARAMS = SLOT12_PARAMS
        ' These four come from the selection fields just assigned, so they end up equal to slot
        ' 12's build path, updater, local source and platform.
        SELECTED_BUILDPATH_NOW = MASTER_BUILD_SELECTION_SIM_PATH
        SELECTED_UPDATER_NOW = MASTER_BUILD_SELECTION_UPDATER
        SELECTED_LOCAL_SOURCE_NOW = MASTER_BUILD_SELECTION_LOCALSOURCE_PATH
        SELECTED_PLATFORM_NOW = MASTER_BUILD_SELECTION_PLATFORM

        ' UPDATE_MODE is set here, before the call below, so LAUNCHDCSUPDATE_NOW sees it. The
        ' silent switch on gives "--quiet update"; off gives "update".
        If ADV_UPD_OPTIONS_UPDATER_SILENT.Switched = True Then UPDATE_MODE = "--quiet update" Else UPDATE_MODE = "update"

        'UPDATE NOW
        LAUNCHDCSUPDATE_NOW()
    End Sub
    ''' <summary>
    ''' Turning AutoClose back on when the pointer leaves the item restores normal closing of the
    ''' menu.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_AUTO_MouseLeave(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_AUTO.MouseLeave
        MASTER_BUILD_MENU.AutoClose = True
    End Sub
    ''' <summary>
    ''' While the pointer rests on the auto-profile item, AutoClose is off, so the menu stays open
    ''' when that item is clicked and toggled.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_AUTO_MouseHover(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_AUTO.MouseHover
        MASTER_BUILD_MENU.AutoClose = False
    End Sub
    ''' <summary>
    ''' Dispatches on the exact slot code, e.g. "SLOT-12". The "SLOT12" form stored in
    ''' SELECTED_SLOT_LOCAL_SOURCE would match nothing. An unknown or empty code does nothing and
    ''' raises no error.
    ''' </summary>
    Sub MASTER_BUILD_MENU_BUILD_SELECT()
        If MASTER_BUILD_SELECTION = "SLOT-01" Then
            SLOT1_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
            SLOT2_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
            SLOT3_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
            SLOT4_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
            SLOT5_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
            SLOT6_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
            SLOT7_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
            SLOT8_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
            SLOT9_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
            SLOT10_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
            SLOT11_BUILD_SELECT()
        ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
            SLOT12_BUILD_SELECT()
        End If
    End Sub
    ''' <summary>
    ''' Each click flips the check state. The resulting CheckedChanged event is what stores the new
    ''' value for the current slot.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_AUTO_Clicked(Sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Click
        If MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True Then
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False
        ElseIf MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False Then
            MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Acts only while the menu is visible, so Checked changes made while it is closed (such as
    ''' loading the saved state before showing it) are neither stored nor logged. The log names
    ''' MASTER_BUILD_SELECTION_NAME, the build name, not the slot label.
    ''' </summary>
    Private Sub MASTER_BUILD_MENU_PROFILE_PATH_AUTO_CheckedChanged(sender As Object, e As EventArgs) Handles MASTER_BUILD_MENU_PROFILE_PATH_AUTO.CheckedChanged
        If MASTER_BUILD_MENU.Visible = True Then

            If MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = True Then
                ' Slot codes use two digits ("SLOT-01"), matching the two-digit flag names. If no
                ' code matches, no flag changes, but the enabled line is still logged.
                If MASTER_BUILD_SELECTION = "SLOT-01" Then
                    SLOT01_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
                    SLOT02_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
                    SLOT03_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
                    SLOT04_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
                    SLOT05_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
                    SLOT06_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
                    SLOT07_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
                    SLOT08_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
                    SLOT09_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
                    SLOT10_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
                    SLOT11_AUTO_PROFILE = True
                ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
                    SLOT12_AUTO_PROFILE = True
                End If
                'LOG
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_APP & "AUTO SET PROFILE FOLDER ENABLED FOR " & MASTER_BUILD_SELECTION_NAME)

            ElseIf MASTER_BUILD_MENU_PROFILE_PATH_AUTO.Checked = False Then
                ' Mirrors the enabling branch: it clears only the current slot's flag and still
                ' logs when no slot code matches.
                If MASTER_BUILD_SELECTION = "SLOT-01" Then
                    SLOT01_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-02" Then
                    SLOT02_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-03" Then
                    SLOT03_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-04" Then
                    SLOT04_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-05" Then
                    SLOT05_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-06" Then
                    SLOT06_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-07" Then
                    SLOT07_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-08" Then
                    SLOT08_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-09" Then
                    SLOT09_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-10" Then
                    SLOT10_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-11" Then
                    SLOT11_AUTO_PROFILE = False
                ElseIf MASTER_BUILD_SELECTION = "SLOT-12" Then
                    SLOT12_AUTO_PROFILE = False
                End If
                'LOG
                HOME_LOG_TEXTBOX.AppendText((Environment.NewLine & CUR_DATE) & TIME & CAT_APP & "AUTO SET PROFILE FOLDER DISABLED FOR " & MASTER_BUILD_SELECTION_NAME)


            End If

        End If
    End Sub

End Class
