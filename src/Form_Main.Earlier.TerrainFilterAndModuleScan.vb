' Handles the terrain filter checkboxes and module scanning on the main form. Each terrain
' checkbox writes a filter string and a visibility flag into shared form fields, then calls
' MODULE_FILTER_GLOBAL_PANEL_SCAN. Both scan buttons call MODULE_SCAN_CHECK_VERSIONS before
' MODULE_SCAN_AND_VERIFY, which starts the scan on a background thread held in T1 unless that
' thread is still alive. MODULE_SCAN_ABORTED zeroes the module counts and sizes and redraws the
' chart. INDIVIDUAL_MODULE_SCAN_SUBROUTINE fills one module button from the shared SELECTED_
' fields.
Imports System.IO
Imports System.Threading

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Each terrain handler follows this pattern. The filter string need not match the control
    ''' name: PG sets GULF and SA sets FALKLANDS. The visibility flag copies the checkbox state, and
    ''' both fields are set before the panel scan is called.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_NTTR_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_NTTR.CheckedChanged
        MODULE_FILTER_STRING = "NTTR"
        If MODULE_FILTER_CPNTRN_NTTR.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_NTTR.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_PG_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_PG.CheckedChanged
        MODULE_FILTER_STRING = "GULF"
        If MODULE_FILTER_CPNTRN_PG.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_PG.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_SYRIA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_SYRIA.CheckedChanged
        MODULE_FILTER_STRING = "SYRIA"
        If MODULE_FILTER_CPNTRN_SYRIA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_SYRIA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_MARIANAS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_MARIANAS.CheckedChanged
        MODULE_FILTER_STRING = "MARIANAS"
        If MODULE_FILTER_CPNTRN_MARIANAS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_MARIANAS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_SA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_SA.CheckedChanged
        MODULE_FILTER_STRING = "FALKLANDS"
        If MODULE_FILTER_CPNTRN_SA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_SA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_NORMANDY_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_NORMANDY.CheckedChanged
        MODULE_FILTER_STRING = "NORMANDY"
        If MODULE_FILTER_CPNTRN_NORMANDY.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_NORMANDY.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_CHANNEL_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_CHANNEL.CheckedChanged
        MODULE_FILTER_STRING = "CHANNEL"
        If MODULE_FILTER_CPNTRN_CHANNEL.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_CHANNEL.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' The version check is called before the scan thread starts. The scan button below uses the
    ''' same order.
    ''' </summary>
    Private Sub Button_MODULES_REFRESH_Click(sender As Object, e As EventArgs) Handles Button_MODULES_REFRESH.Click
        MODULE_SCAN_CHECK_VERSIONS()
        MODULE_SCAN_AND_VERIFY()
    End Sub

    Private Sub SCAN_LOCK_Enable(enable As Boolean)

    End Sub

    Private Sub SCAN_UNLOCK_Enable(enable As Boolean)

    End Sub

    Private Sub MetroSetSetTabPage_MOD_HOME_Click(sender As Object, e As EventArgs) Handles TAB_CONTROL_MODULE_HOME.Click
        MODULE_SCAN_CHART()
    End Sub

    ''' <summary>
    ''' Only one scan thread runs at a time. A new Thread object is built for each run because a
    ''' finished .NET thread cannot be started again. If T1 is alive, nothing starts and three lines
    ''' go to the log instead.
    ''' </summary>
    Public Sub MODULE_SCAN_AND_VERIFY()
        If Not T1.IsAlive Then
            T1 = New Thread(AddressOf MODULE_SCAN_AND_VERIFY_MULTI_THREAD)
            Timer_SCAN_RESET()
            T1.Start()
            Label_APP_STATUS.Text = "APP STATUS: SCANNING MODULES..."
        Else
            '########## APPEND TO LOG
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Module Scan Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for scan to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub

    Private Sub Button_SCAN_MODULES_Click(sender As Object, e As EventArgs) Handles Button_SCAN_MODULES.Click

        MODULE_SCAN_CHECK_VERSIONS()

        MODULE_SCAN_AND_VERIFY()

    End Sub

    ''' <summary>
    ''' Sets each category's count and size, and TOTALMODS, to zero (0R is a Double literal). It
    ''' then calls MODULE_SCAN_CHART so the chart is redrawn from the cleared values.
    ''' </summary>
    Private Sub MODULE_SCAN_ABORTED()

        JTMODS = 0R
        JTMODS_SIZE = 0R
        PRMODS = 0R
        PRMODS_SIZE = 0R
        RWMODS = 0R
        RWMODS_SIZE = 0R
        CPMODS = 0R
        CPMODS_SIZE = 0R
        TRMODS = 0R
        TRMODS_SIZE = 0R
        APMODS = 0R
        APMODS_SIZE = 0R
        THMODS = 0R
        THMODS_SIZE = 0R
        DCMODS = 0R
        DCMODS_SIZE = 0R
        FCMACMODS = 0R
        FCMACMODS_SIZE = 0R
        FCPRMODS = 0R
        FCPRMODS_SIZE = 0R
        UTMODS = 0R
        UTMODS_SIZE = 0R
        ULMODS = 0R
        ULMODS_SIZE = 0R
        TOTALMODS = 0R

        MODULE_SCAN_CHART()
    End Sub

    ''' <summary>
    ''' Reads only shared fields, so the caller must set the SELECTED_ folder, button, binary,
    ''' badges and developer, and the FC3, MAC and AJS flags, before calling. Whether the folder
    ''' exists decides the result written to the button and INSTALLED_TAG.
    ''' </summary>
    Public Sub INDIVIDUAL_MODULE_SCAN_SUBROUTINE()

        If Directory.Exists(SELECTED_MODULE_FOLDER) Then
            SELECTED_MODULE_BUTTON.Image = THEME_ICON_INSTALLED
            INSTALLED_TAG = "IS_INSTALLED"

            Dim DISINST_TXT

            ' With the deep scan switch off, size and version are not assigned here. The text
            ' below then uses whatever those fields already hold.
            If MetroSetSwitch_DEEPSCAN.Switched = True Then
                ' If measuring or reading the version throws, the error is swallowed. The module
                ' still shows as installed, with "Unknown" for any value that could not be read.
                SELECTED_MODULE_SIZE = "Unknown"
                SELECTED_MODULE_VERSION = "Unknown"
                Try
                    Dim di As New IO.DirectoryInfo(SELECTED_MODULE_FOLDER)
                    Dim diSize As Long

                    diSize = DirectorySize(di, True)

                    ' Dividing by 1024^3 turns the byte total into gigabytes, rounded to two
                    ' places. For example, 2,684,354,560 bytes gives 2.5, shown as "2.5 GB".
                    CurrentFolder = Math.Round(diSize / 1073741824, 2)

                    SELECTED_MODULE_SIZE = CurrentFolder.ToString + " GB"

                    ' The size is stored before the version is read. If only the version lookup
                    ' throws, the real size is kept.
                    SELECTED_MODULE_VERSION = (GetFileVersionInfo(SELECTED_MODULE_BINARY)).ToString
                Catch ex As Exception

                End Try
            End If

            ' The flags are checked in the order FC3_MODULE, DCS_MAC, AJS_REDFLAG, and the first
            ' one set chooses the label. An FC3 module with FC3_INSTALLED True reads "INSTALLED /
            ' DISABLED BY FC3".
            If FC3_MODULE = True Then

                If FC3_INSTALLED = True Then
                    DISINST_TXT = "• INSTALLED / DISABLED BY FC3"
                Else
                    DISINST_TXT = "• INSTALLED"
                End If

            ElseIf DCS_MAC = True Then
                DISINST_TXT = "• INSTALLED BY MAC"
            ElseIf AJS_REDFLAG = True Then
                DISINST_TXT = "• INSTALLED BY AJS-37 MODULE"
            Else
                DISINST_TXT = "• INSTALLED"
            End If


            ' The text has five lines: badges, status, version, size and developer.
            SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & DISINST_TXT & Environment.NewLine & "• Ver: " & SELECTED_MODULE_VERSION & Environment.NewLine & "• Module Size: " & SELECTED_MODULE_SIZE & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
        Else

            ' When the folder is missing, an FC3 module still counts as installed if FC3_INSTALLED
            ' is True. Its image is left unchanged, and the text omits version and size.
            If FC3_MODULE = True Then
                If FC3_INSTALLED = True Then
                    SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• INSTALLED BY FC3" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                    INSTALLED_TAG = "IS_INSTALLED"
                Else
                    SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                    SELECTED_MODULE_BUTTON.Image = Nothing
                    INSTALLED_TAG = "NOT_INSTALLED"
                End If
            ElseIf DCS_MAC = True Then
                SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                SELECTED_MODULE_BUTTON.Image = Nothing
                INSTALLED_TAG = "NOT_INSTALLED"
            Else
                SELECTED_MODULE_BUTTON.Text = "• " & SELECTED_MODULE_BADGES & Environment.NewLine & "• NOT INSTALLED" & Environment.NewLine & "• " & SELECTED_MODULE_DEVELOPER
                SELECTED_MODULE_BUTTON.Image = Nothing
                INSTALLED_TAG = "NOT_INSTALLED"
            End If

        End If

    End Sub

End Class
