' Starts the Saved Games build-details scan on a background thread when the button is clicked, and
' logs a wait message instead if that scan is still running.
Imports System.Management
Imports MetroSet_UI.Forms
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Data.OleDb
Imports System.Security.Policy
Imports DCS_Updater_GUI_Utility.FORM_MAIN
Imports DCS_Updater_GUI_Utility.FORM_SPLASHSCREEN
Imports DCS_Updater_GUI_Utility.FORM_SETTINGS

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Private Sub Button_SCANSG_DETAILS_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGEMENT_SCANSG_DETAILS.Click
        SCAN_BUILD_DETAILS_SG_INTERPOSER()
    End Sub

    Public Sub SCAN_BUILD_DETAILS_SG_INTERPOSER()
        ' The chart is hidden before the check, so it is hidden even when a scan is already
        ' active.
        BUILD_MANAGEMENT_USER_STATS_CHART.Hide()

        ' T4 is replaced with a new Thread only after its last run ended, since a finished Thread
        ' cannot be restarted.
        If T4.IsAlive = False Then
            T4 = New Thread(AddressOf SCAN_BUILD_DETAILS_SG)
            If T3.IsAlive = False Then
                Timer_SCAN_RESET()
            End If
            ' The status indicator shows right after start, while the scan continues
            ' asynchronously.
            T4.Start()
            BUILD_MANAGEMENT_USER_PROFILE_STATUS.Visible = True
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Saved Games Scan Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If
    End Sub

End Class
