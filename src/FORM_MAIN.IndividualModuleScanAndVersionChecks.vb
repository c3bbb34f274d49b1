' Decides whether the currently selected module is installed and builds the multi-line status text
' on its button. It also compares the current build against version minimums, which sets the
' module's eligibility and the visibility of its controls. The three subs share no parameters.
' They read and write form-level fields such as SELECTED_MODULE_FOLDER, SELECTED_MODULE_BUTTON and
' SELECTED_MODULE_ELIGIBLE, so callers must fill these in for one module before each call. The
' not-installed branch of the scan reads SELECTED_MODULE_ELIGIBLE and FLAMING_CLIFFS_2024, so the
' two version checks must run first or the text reflects the previous module's results.
Imports Microsoft.Win32
Imports System.IO
Imports System.IO.Path
Imports System.Net.NetworkInformation
Imports System.Management
Imports System.Security.AccessControl
Imports System.Threading.Thread
Imports System.Environment

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' When switched on, the installed branch recomputes folder size and binary version. When off,
    ''' the size and version shown are whatever values those fields already held.
    ''' </summary>
    Friend WithEvents SETTINGS_DEEPSCAN_SWITCH As MetroSet_UI.Controls.MetroSetSwitch

    ' DECLARE GLOBAL VARIABLES FOR SUBS BELOW
    Dim CurrentFolder
    ''' <summary>
    ''' These fields are declared without a type, so they are Object and late-bound. Comparisons
    ''' such as "= True" are resolved at run time against whatever the caller stored.
    ''' </summary>
    Dim SELECTED_MODULE_DEVELOPER
    Dim SELECTED_MODULE_FOLDER
    Dim SELECTED_MODULE_BINARY
    Dim SELECTED_MODULE_BUTTON
    Dim INSTALL_STATUS
    Dim INSTALLED_TAG
    Dim AJS_REDFLAG
    Dim A10C_OPFury
    Dim A10C_TEW
    Dim MANIFEST_FILE
    Dim DCS_MAC


    ''' <summary>
    ''' The module counts as installed only when both its folder and the marker file exist. The
    ''' status wording is then chosen by the first matching module-kind flag.
    ''' </summary>
    Public Sub INDIVIDUAL_MODULE_SCAN_SUBROUTINE()

        ' The overrides below run in order, so if both flags are set, DCS_3RD_PARTY_MODULE wins
        ' and "entry.lua" is the marker.
        MANIFEST_FILE = "dcs_manifest.bin"

        'FC2024 REDFLAG AJS-37
        If AJS_REDFLAG = True Then
            MANIFEST_FILE = "RF-AJS37-1.miz"
        End If

        'DCS 3RD PARTY MODULE
        If DCS_3RD_PARTY_MODULE = True Then
            MANIFEST_FILE = "entry.lua"
        End If

        ' The folder and file name are joined with no separator, so SELECTED_MODULE_FOLDER must
        ' already end with one. For example, "...\X\" & "entry.lua" works, but "...\X" would look
        ' for "Xentry.lua".
        If Directory.Exists(SELECTED_MODULE_FOLDER) AndAlso File.Exists(SELECTED_MODULE_FOLDER & MANIFEST_FILE) Then
            '///////////////// INSTALLED/////////////////
            SELECTED_MODULE_BUTTON.Image = Nothing

            ' Both the installed branch and some not-installed branches set this tag, so
            ' "IS_INSTALLED" can also mean the module is provided by another package.
            INSTALLED_TAG = "IS_INSTALLED"

            'DEEPSCAN SWITCH CHECK
            If SETTINGS_DEEPSCAN_SWITCH.Switched = True Then
                ' Any exception is swallowed. SELECTED_MODULE_SIZE and SELECTED_MODULE_VERSION
                ' then keep the values from an earlier scan.
                Try
                    Dim DLLFolderSize As New IO.DirectoryInfo(SELECTED_MODULE_FOLDER)

                    Dim byteSize As Long = DirectorySize(DLLFolderSize, True)

                    ' 1073741824 is 2^30, so the result is gibibytes rounded to two places. For
                    ' example, 5,000,000,000 bytes gives 4.6566…, which becomes "4.66 GB".
                    CurrentFolder = Math.Round((byteSize / 1073741824), 2)

                    SELECTED_MODULE_SIZE = CurrentFolder.ToString & " GB"

                    SELECTED_MODULE_VERSION = GetFileVersionInfo(SELECTED_MODULE_BINARY).ToString
                Catch ex As Exception
                End Try

            End If

            ' Only the first true flag in this chain is used. An unflagged module falls through to
            ' plain "INSTALLED".
            If FC3_MODULE = True Then
                If FC3_INSTALLED = True Then
                    INSTALL_STATUS = "• " & "INSTALLED / DISABLED BY FC3"
                Else
                    INSTALL_STATUS = "• " & "INSTALLED"
                End If

            ElseIf FC24_MODULE = True Then
                If FC24_INSTALLED = True Then
                    INSTALL_STATUS = "• " & "INSTALLED BY FC 2024"
                ElseIf FC3_INSTALLED = True Then
                    INSTALL_STATUS = "• " & "INSTALLED / DISABLED BY FC3"
                Else
                    INSTALL_STATUS = "• " & "INSTALLED"
                End If

            ElseIf REMASTERED_MODULE = True Then
                ' If F5E_REMASTERED is neither True nor False, INSTALL_STATUS keeps its previous
                ' value.
                If F5E_REMASTERED = True Then
                    INSTALL_STATUS = "• " & "INSTALLED / DISABLED"
                ElseIf F5E_REMASTERED = False Then
                    INSTALL_STATUS = "• " & "INSTALLED"
                End If

            ElseIf DCS_MAC = True Then
                INSTALL_STATUS = "• " & "INSTALLED BY MAC"

            ElseIf AJS_REDFLAG = True Then
                INSTALL_STATUS = "• " & "INSTALLED BY AJS-37 MODULE"

            ElseIf A10C_TEW = True Then
                INSTALL_STATUS = "• " & "INSTALLED / DEPRECIATED"

            ElseIf A10C_OPFury = True Then
                INSTALL_STATUS = "• " & "INSTALLED / DEPRECIATED"

            Else
                INSTALL_STATUS = "• " & "INSTALLED"

            End If
            ' Five lines are built: badges, status, version, size and developer.
            SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & INSTALL_STATUS & Environment.NewLine & "• Ver: " & SELECTED_MODULE_VERSION & Environment.NewLine & "• Module Size: " & SELECTED_MODULE_SIZE & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
            '///////////////  INSTALLED /////////////////

        Else
            '///////////////// NOT INSTALLED/////////////////
            If FC3_MODULE = True Then
                ' Here an FC3 module with no marker file of its own is still tagged installed when
                ' FC3_INSTALLED is set. Its button image is kept in that case.
                If FC3_INSTALLED = True Then
                    SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• INSTALLED BY FC3" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                    INSTALLED_TAG = "IS_INSTALLED"
                Else
                    SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                    SELECTED_MODULE_BUTTON.Image = Nothing
                    INSTALLED_TAG = "NOT_INSTALLED"
                End If

            ElseIf FC24_MODULE = True Then
                ' The button image is cleared only when no package provides this module.
                If FC24_INSTALLED = True Then
                    INSTALL_STATUS = "• " & "INSTALLED BY FC 2024"
                    INSTALLED_TAG = "IS_INSTALLED"
                ElseIf FC3_INSTALLED = True Then
                    INSTALL_STATUS = "• " & "INSTALLED / DISABLED BY FC3"
                    INSTALLED_TAG = "IS_INSTALLED"
                Else
                    INSTALL_STATUS = "• " & "NOT INSTALLED"
                    SELECTED_MODULE_BUTTON.Image = Nothing
                    INSTALLED_TAG = "NOT_INSTALLED"
                End If
                SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & INSTALL_STATUS & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER


            ElseIf DCS_MAC = True Then
                SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                SELECTED_MODULE_BUTTON.Image = Nothing
                INSTALLED_TAG = "NOT_INSTALLED"

            ElseIf AJS_REDFLAG = True Then
                SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                SELECTED_MODULE_BUTTON.Image = Nothing
                INSTALLED_TAG = "NOT_INSTALLED"

            ElseIf SELECTED_MODULE_ELIGIBLE = True Then
                SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED / AVAILABLE" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                SELECTED_MODULE_BUTTON.Image = Nothing
                INSTALLED_TAG = "NOT_INSTALLED"

            ElseIf SELECTED_MODULE_ELIGIBLE = False Then
                SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED / UPDATE REQ." & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                SELECTED_MODULE_BUTTON.Image = Nothing
                INSTALLED_TAG = "NOT_INSTALLED"

            ElseIf SELECTED_MODULE_ELIGIBLE = False And FLAMING_CLIFFS_2024 = True Then
                SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED / DEPRECIATED" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                SELECTED_MODULE_BUTTON.Image = Nothing
                INSTALLED_TAG = "NOT_INSTALLED"
            End If
            '///////////////  NOT INSTALLED /////////////////

        End If
    End Sub

    Public Sub MODULE_SCAN_AND_VERIFY_VERSIONING_CHECK()

        ' Every log line is prefixed with CUR_DATE, TIME and CAT_SCN, then appended after a
        ' newline.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Checking: " & SELECTED_MODULE_NAME)

        Dim DCS_VERSION_CHECK As New Version(BUILD)
        Dim MODULE_VERSION_CHECK As New Version(SELECTED_MODULE_MIN_VERS)

        'THIS COMPARISON HERE
        Dim C2 As Integer = MODULE_VERSION_CHECK.CompareTo(DCS_VERSION_CHECK)

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Check: " & BUILD & " VS " & SELECTED_MODULE_MIN_VERS)
        If C2 > 0 Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Build Version Insufficient, Update Required")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & SELECTED_MODULE_NAME & ", Requires v: " & SELECTED_MODULE_MIN_VERS)
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Hiding " & SELECTED_MODULE_NAME & " Buttons/Checkbox")
            ' This False later selects the "UPDATE REQ." wording in
            ' INDIVIDUAL_MODULE_SCAN_SUBROUTINE when the module is not installed.
            SELECTED_MODULE_ELIGIBLE = False

        ElseIf C2 < 0 Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Current Version is Greater, Module Available")
            SELECTED_MODULE_ELIGIBLE = True
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Version Numbers Are Identical, Module Available")
            SELECTED_MODULE_ELIGIBLE = True
        End If

        ' The checkbox Tag records eligibility as text alongside the visibility change. Ineligible
        ' modules hide the checkbox and both install and uninstall buttons.
        If SELECTED_MODULE_ELIGIBLE = True Then
            SELECTED_MODULE_CHECKBOX.Tag = "Eligible"
            SELECTED_MODULE_CHECKBOX.Visible = True
            SELECTED_MODULE_INSTALL_BUTTON.Visible = True
            SELECTED_MODULE_UNINSTALL_BUTTON.Visible = True
        ElseIf SELECTED_MODULE_ELIGIBLE = False Then
            SELECTED_MODULE_CHECKBOX.Tag = "Not Eligible"
            SELECTED_MODULE_CHECKBOX.Visible = False
            SELECTED_MODULE_INSTALL_BUTTON.Visible = False
            SELECTED_MODULE_UNINSTALL_BUTTON.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Sets FLAMING_CLIFFS_2024 True when BUILD is equal to or newer than
    ''' VERSIONS_CHART_JETS_FCS_FC2024_VERS. For example, identical strings give C2 = 0 and
    ''' therefore True. A chart version newer than BUILD gives False.
    ''' </summary>
    Public Sub MODULE_SCAN_AND_VERIFY_FLAMINGCLIFFS_CHECK()

        Dim DCS_VERSION_CHECK As New Version(BUILD)
        Dim MODULE_VERSION_CHECK As New Version(VERSIONS_CHART_JETS_FCS_FC2024_VERS)

        'THIS COMPARISON HERE
        Dim C2 As Integer = MODULE_VERSION_CHECK.CompareTo(DCS_VERSION_CHECK)

        If C2 > 0 Then
            FLAMING_CLIFFS_2024 = False

        ElseIf C2 < 0 Then
            FLAMING_CLIFFS_2024 = True

        Else
            FLAMING_CLIFFS_2024 = True

        End If
    End Sub


End Class
