' Two menu handlers set the local source: each logs the choice, assigns LOCAL_SOURCE_NAME and
' LOCAL_SOURCE_PATH, then calls LOCAL_SOURCE_SELECT.
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports System.Management
Imports MetroSet_UI
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form_Main
    Inherits MetroSetForm

#Region "Custom_Source_Code"

#Region "SL0T #6"

    Private Sub ToolStripMenuItem2_SLOT6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2_SLOT6.Click

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "SLOT #6 LOCAL SOURCE SELECTED")

        ' Slot 6's name and path are assigned before LOCAL_SOURCE_SELECT is called, so both are
        ' already in place when it runs.
        LOCAL_SOURCE_NAME = SLOT6_BUILDNAME
        LOCAL_SOURCE_PATH = SLOT6_BUILDPATH
        LOCAL_SOURCE_SELECT()
    End Sub
    Private Sub ToolStripMenuItem2_CLEAR_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2_CLEAR.Click
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "CLEAR LOCAL SOURCE SELECTED")

        ' Clearing stores the text "Not Configured" in both fields rather than emptying them.
        LOCAL_SOURCE_NAME = "Not Configured"
        LOCAL_SOURCE_PATH = "Not Configured"
        LOCAL_SOURCE_SELECT()
    End Sub
#End Region


#End Region

End Class
