Imports System.Management.Instrumentation
Imports System.Threading
Imports System.Windows.Forms
Imports System.Timers
Imports Newtonsoft
Imports Newtonsoft.Json

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Private Sub Button_MANAGE_Click(sender As Object, e As EventArgs) Handles BUILD_MANAGE_MANAGE_MODULES.Click
        TAB_CONTROL_MAIN.SelectedTab = TAB_CONTROL_MAIN_MODULES
        TAB_CONTROL_MODULES.SelectedTab = TAB_CONTROL_MODULE_HOME
    End Sub

    Public Sub SCAN_BUILD_DETAILS_INTERPOSER()

        BUILD_MANAGEMENT_BUILD_STATS_CHART.Hide()

        If T3.IsAlive = False Then
            T3 = New Thread(AddressOf SCAN_BUILD_DETAILS)
            Timer_SCAN_RESET()
            T3.Start()
            BUILD_MANAGEMENT_SCAN_STATUS.Visible = True
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Build Details Scan Active")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If

    End Sub
End Class
