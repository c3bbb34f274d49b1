' Collects three settings through dialogs (the updater executable, a new install destination and a
' local source folder) and then starts a worker thread. Each value is stored in a form field
' before the worker runs. The updater and destination paths are each passed to their check routine
' as soon as they are set. The thread is started only if T8 is not already running.
Imports System.Runtime.InteropServices

Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Management
Imports System.Math
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Threading
Imports System.IO
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Private UPDATER_PATH
    Private UPDATER_MANUAL_INIT_STATUS

    Private NEW_INSTALL_PATH
    Private NEW_INSTALL_SOURCE

    Friend WithEvents MASTER_CUST_INSTALL_TIMER As System.Windows.Forms.Timer

    Private Sub INITIALIZE_INSTALL_MERGED()
        ' The status is set before the timer starts, and nothing in this method resets it.
        UPDATER_MANUAL_INIT_STATUS = "In Progress"
        MASTER_CUST_INSTALL_TIMER.Start()


        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Setting Path to DCS Updater")

        FILE_DIALOG_MAIN.Title = "Browse for DCS_Updater.exe"
        FILE_DIALOG_MAIN.FileName = "DCS_updater.exe"
        FILE_DIALOG_MAIN.Filter = "ED Updater|*.exe"

        If FILE_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            UPDATER_PATH = FILE_DIALOG_MAIN.FileName
            UPDATER_PATH_CHECK()
        End If
        ' FILE_DIALOG_MAIN is shared, so its title, name and filter are cleared here to keep them
        ' out of its next use.
        FILE_DIALOG_MAIN.Title = ""
        FILE_DIALOG_MAIN.FileName = ""
        FILE_DIALOG_MAIN.Filter = ""

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Setting New Destination Directory")

        FOLDER_DIALOG_MAIN.Description = "Select New Install Destination folder"

        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            NEW_INSTALL_PATH = FOLDER_DIALOG_MAIN.SelectedPath
            NEW_PATH_CHECK()
        Else
            ' If the folder dialog is cancelled, the path is typed in instead. NEW_PATH_CHECK
            ' still runs, even if the default text or an empty string comes back.
            NEW_INSTALL_PATH = InputBox("Enter a New Install Path For the Sim", "New Install Path Alternate Entry", "Not Configured")
            NEW_PATH_CHECK()
        End If


        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Setting Local Source Directory")

        FOLDER_DIALOG_MAIN.Description = "Select New Install Local Source folder"

        If FOLDER_DIALOG_MAIN.ShowDialog = DialogResult.OK Then
            NEW_INSTALL_SOURCE = FOLDER_DIALOG_MAIN.SelectedPath

        Else
            ' Cancelling leaves the literal text "Not Configured" rather than a path, and no check
            ' routine runs for it.
            NEW_INSTALL_SOURCE = "Not Configured"

        End If

        FOLDER_DIALOG_MAIN.Description = ""

        If T8.IsAlive = False Then
            ' A new Thread object is built each time, because a Thread that has finished cannot be
            ' started again.
            T8 = New Thread(AddressOf INITILIZE_INSTALL_MERGED_MULTI_THREAD)
            Timer_SCAN_RESET()
            T8.Start()
            Return
        End If

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "New DCS Install is Being Initialized")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for Process to finish")
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")

    End Sub

End Class
