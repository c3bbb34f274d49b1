' Starts the saved-games detail scan on a background thread when the button is clicked, or logs a
' wait notice if that scan is still running.
Imports System.Threading

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Private Sub Button_SCANSG_DETAILS_Click(sender As Object, e As EventArgs) Handles Button_SCANSG_DETAILS.Click
        SCAN_BUILD_DETAILS_SG_INTERPOSER()
    End Sub
    Sub SCAN_BUILD_DETAILS_SG_INTERPOSER()
        'check if another thread is doing work
        Chart_USER_STATS.Hide()
        If T4.IsAlive = False Then
            ' A fresh Thread is built for each run because a finished .NET Thread cannot be
            ' started again.
            T4 = New Thread(AddressOf SCAN_BUILD_DETAILS_SG)

            'reset the timer if the other scan thread isn't running
            If T3.IsAlive = False Then
                Timer_SCAN_RESET()
            End If

            T4.Start()
            MetroSetLabel_SCANSG_STATUS.Visible = True
        Else
            ' A second click during a scan starts nothing and only writes these three log lines.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Saved Games Scan Active")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for scan to finish")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If

    End Sub
End Class
