' Drives the main form's module filter menu and the entry points for module scans. Each filter
' item's CheckedChanged handler stores a keyword in MODULE_FILTER_STRING and the item's checked
' state in MODULE_FILTER_VISIBILITY, then calls MODULE_FILTER_GLOBAL_PANEL_SCAN, so the two fields
' always describe the item that changed most recently. Theater items flip their own Checked state
' on Click, which fires their CheckedChanged handler before the menu is shown again. The scan
' buttons run a version check and then MODULE_SCAN_AND_VERIFY, which runs the scan on the calling
' thread or on a new T1 thread depending on APP_STARTUP and whether FORM_MINI is visible.
' MODULE_SCAN_ABORTED sets every per-category count and size to "0" and then redraws the chart.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Declared with no type, so it is an Object field; every filter handler overwrites it, and the
    ''' last handler to run sets the value MODULE_FILTER_GLOBAL_PANEL_SCAN is called with.
    ''' </summary>
    Dim MODULE_FILTER_STRING
    ''' <summary>
    ''' Also an untyped Object field; each handler stores the Boolean True or False here, copied
    ''' from the Checked state of the item that just changed.
    ''' </summary>
    Dim MODULE_FILTER_VISIBILITY
    ''' <summary>
    ''' Counts and sizes are stored as strings rather than numbers, and MODULE_SCAN_ABORTED resets
    ''' each of them to the text "0".
    ''' </summary>
    Dim JTMODS As String
    ' List of modules [MODULE ACTIVE, MODULE VISIBILITY[TRUE DEFAULT]], Update Statistics
    Dim JTMODS_SIZE As String
    Dim PRMODS As String
    Dim PRMODS_SIZE As String
    Dim RWMODS As String
    Dim RWMODS_SIZE As String
    Dim CPMODS As String
    Dim CPMODS_SIZE As String
    Dim TRMODS As String
    Dim TRMODS_SIZE As String
    Dim APMODS As String
    Dim APMODS_SIZE As String
    Dim THMODS As String
    Dim THMODS_SIZE As String
    Dim DCMODS As String
    Dim DCMODS_SIZE As String
    Dim FCMACMODS As String
    Dim FCMACMODS_SIZE As String
    Dim FCPRMODS As String
    Dim FCPRMODS_SIZE As String
    Dim UTMODS As String
    Dim UTMODS_SIZE As String
    Dim ULMODS As String
    Dim ULMODS_SIZE As String
    ''' <summary>
    ''' TOTALMODS is a string like the per-category fields and is also set to "0" when a scan is
    ''' aborted.
    ''' </summary>
    Dim TOTALMODS As String

    ''' <summary>
    ''' SHOWBYTRNMENU opens this item's dropdown after each theater toggle.
    ''' </summary>
    Friend WithEvents CAMPAIGN_FILTER_THEATER As ToolStripMenuItem

    'MODULE FILTER [TRUE]

    Private Sub MODULE_FILTER_CPNAC_MI8_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MI8.CheckedChanged
        ' The If/ElseIf covers both values of Checked, so the visibility field is always assigned.
        ' For example, checking this item gives keyword "MI8MTV2" with True, and unchecking it
        ' gives "MI8MTV2" with False.
        MODULE_FILTER_STRING = "MI8MTV2"
        If MODULE_FILTER_CPNAC_MI8.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MI8.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        ' The call comes after both fields are set. If it ran first, it would use the keyword and
        ' state left by the previous handler.
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNAC_MI24_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MI24.CheckedChanged
        ' Same pattern as the MI-8 handler, using the keyword "MI24P". Every aircraft handler
        ' below differs only in its keyword.
        MODULE_FILTER_STRING = "MI24P"
        If MODULE_FILTER_CPNAC_MI24.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MI24.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNAC_MOSQUITO_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MOSQUITO.CheckedChanged
        MODULE_FILTER_STRING = "MOSQUITO"
        If MODULE_FILTER_CPNAC_MOSQUITO.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MOSQUITO.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNAC_MIG21_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_MIG21.CheckedChanged
        MODULE_FILTER_STRING = "MIG21"
        If MODULE_FILTER_CPNAC_MIG21.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_MIG21.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNAC_P47D_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_P47D.CheckedChanged
        MODULE_FILTER_STRING = "P47D"
        If MODULE_FILTER_CPNAC_P47D.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_P47D.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNAC_P51D_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_P51D.CheckedChanged
        MODULE_FILTER_STRING = "P51D"
        If MODULE_FILTER_CPNAC_P51D.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_P51D.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNAC_SPIT_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_SPIT.CheckedChanged
        MODULE_FILTER_STRING = "SPIT"
        If MODULE_FILTER_CPNAC_SPIT.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_SPIT.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    Private Sub MODULE_FILTER_CPNAC_UH1H_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNAC_UH1H.CheckedChanged
        MODULE_FILTER_STRING = "UH1H"
        If MODULE_FILTER_CPNAC_UH1H.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNAC_UH1H.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

    ''' <summary>
    ''' Shows MODULE_FILTER_MENU and the theater dropdown again after each theater click, so the
    ''' theater list is visible right after an item is toggled.
    ''' </summary>
    Private Sub SHOWBYTRNMENU()
        MODULE_FILTER_MENU.Show()
        CAMPAIGN_FILTER_THEATER.ShowDropDown()
    End Sub
    ''' <summary>
    ''' Checked is flipped here in code. The assignment raises CheckedChanged, so
    ''' MODULE_FILTER_CPNTRN_CAUCASUS_CheckedChanged and its filter scan finish before SHOWBYTRNMENU
    ''' runs.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_CAUCASUS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_CAUCASUS.Click
        If MODULE_FILTER_CPNTRN_CAUCASUS.Checked = False Then
            MODULE_FILTER_CPNTRN_CAUCASUS.Checked = True
        Else
            MODULE_FILTER_CPNTRN_CAUCASUS.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    ''' <summary>
    ''' Same toggle-then-reshow pattern as the Caucasus item. Each theater Click handler below
    ''' follows it.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_NTTR_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_NTTR.Click
        If MODULE_FILTER_CPNTRN_NTTR.Checked = False Then
            MODULE_FILTER_CPNTRN_NTTR.Checked = True
        Else
            MODULE_FILTER_CPNTRN_NTTR.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_PG_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_PG.Click
        If MODULE_FILTER_CPNTRN_PG.Checked = False Then
            MODULE_FILTER_CPNTRN_PG.Checked = True
        Else
            MODULE_FILTER_CPNTRN_PG.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_SYRIA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_SYRIA.Click
        If MODULE_FILTER_CPNTRN_SYRIA.Checked = False Then
            MODULE_FILTER_CPNTRN_SYRIA.Checked = True
        Else
            MODULE_FILTER_CPNTRN_SYRIA.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_MARIANAS_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_MARIANAS.Click
        If MODULE_FILTER_CPNTRN_MARIANAS.Checked = False Then
            MODULE_FILTER_CPNTRN_MARIANAS.Checked = True
        Else
            MODULE_FILTER_CPNTRN_MARIANAS.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_SA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_SA.Click
        If MODULE_FILTER_CPNTRN_SA.Checked = False Then
            MODULE_FILTER_CPNTRN_SA.Checked = True
        Else
            MODULE_FILTER_CPNTRN_SA.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_NORMANDY_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_NORMANDY.Click
        If MODULE_FILTER_CPNTRN_NORMANDY.Checked = False Then
            MODULE_FILTER_CPNTRN_NORMANDY.Checked = True
        Else
            MODULE_FILTER_CPNTRN_NORMANDY.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_CHANNEL_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_CHANNEL.Click
        If MODULE_FILTER_CPNTRN_CHANNEL.Checked = False Then
            MODULE_FILTER_CPNTRN_CHANNEL.Checked = True
        Else
            MODULE_FILTER_CPNTRN_CHANNEL.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    Private Sub MODULE_FILTER_CPNTRN_KOLA_Click(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_KOLA.Click
        If MODULE_FILTER_CPNTRN_KOLA.Checked = False Then
            MODULE_FILTER_CPNTRN_KOLA.Checked = True
        Else
            MODULE_FILTER_CPNTRN_KOLA.Checked = False
        End If
        SHOWBYTRNMENU()
    End Sub

    ''' <summary>
    ''' Theater handlers follow the same keyword and visibility pattern as the aircraft handlers, so
    ''' both groups share the same two fields.
    ''' </summary>
    Private Sub MODULE_FILTER_CPNTRN_CAUCASUS_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_CAUCASUS.CheckedChanged
        MODULE_FILTER_STRING = "CAUCASUS"
        If MODULE_FILTER_CPNTRN_CAUCASUS.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_CAUCASUS.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub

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
        ' The keyword is "GULF", not the item's PG suffix, so matching must use "GULF".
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
        ' The keyword is "FALKLANDS", not the item's SA suffix.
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

    Private Sub MODULE_FILTER_CPNTRN_KOLA_CheckedChanged(sender As Object, e As EventArgs) Handles MODULE_FILTER_CPNTRN_KOLA.CheckedChanged
        MODULE_FILTER_STRING = "KOLA"
        If MODULE_FILTER_CPNTRN_KOLA.Checked = True Then
            MODULE_FILTER_VISIBILITY = True
        ElseIf MODULE_FILTER_CPNTRN_KOLA.Checked = False Then
            MODULE_FILTER_VISIBILITY = False
        End If
        MODULE_FILTER_GLOBAL_PANEL_SCAN()
    End Sub


    ''' <summary>
    ''' The version check always runs first, even when the scan that follows only logs that a
    ''' previous scan is still active.
    ''' </summary>
    Private Sub HOME_MODULE_STATS_Click(sender As Object, e As EventArgs) Handles HOME_MODULE_STATS.Click
        MODULE_SCAN_CHECK_VERSIONS()
        MODULE_SCAN_AND_VERIFY()
    End Sub

    ''' <summary>
    ''' Clicking the tab only redraws the chart; no scan is started.
    ''' </summary>
    Private Sub TAB_CONTROL_MODULE_HOME_Click(sender As Object, e As EventArgs) Handles TAB_CONTROL_MODULE_HOME.Click
        MODULE_SCAN_CHART()
    End Sub

    ''' <summary>
    ''' Has three possible outcomes: a scan on the calling thread, a scan on a new T1 thread, or
    ''' only a busy message when T1 is still running.
    ''' </summary>
    Public Sub MODULE_SCAN_AND_VERIFY()
        'CREATE THREAD
        'IF THREAD ALIVE NOTIFY USER 
        'IF THREAD NOT ALIVE BEGIN SCAN


        If T1.IsAlive = False Then
            ' APP_STARTUP is compared as text, so only the exact string "True" selects this
            ' branch. During startup, the DCS World check and the scan both run synchronously on
            ' the calling thread.
            If APP_STARTUP = "True" Then
                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Starting Module Scan Engine on Thread 00")
                MODULE_SCAN_AND_VERIFY_DCSWORLD_CHECK()
                MODULE_SCAN_AND_VERIFY_MULTI_THREAD()

            ElseIf APP_STARTUP = "False" And FORM_MINI.Visible = False Then
                'RESET TIMER 
                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Starting Module Scan Engine on Thread 01")
                ' This is the only branch that resets and re-enables the scan timer before
                ' scanning.
                Timer_SCAN_RESET()
                Try
                    ' Invoke runs TimerEnable through the SCAN_TimerEnable delegate on the form's
                    ' thread, passing True. If that fails, the error is only logged and the scan
                    ' still starts.
                    Invoke(New SCAN_TimerEnable(AddressOf TimerEnable), True)
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Reset Timer")
                End Try
                ' The DCS World check runs on the calling thread and finishes before the
                ' background thread is created.
                MODULE_SCAN_AND_VERIFY_DCSWORLD_CHECK()
                ' A new Thread replaces the finished one in T1, so the IsAlive guard sees this
                ' scan on the next call.
                T1 = New Threading.Thread(AddressOf MODULE_SCAN_AND_VERIFY_MULTI_THREAD)
                T1.Start()
            ElseIf APP_STARTUP = "False" And FORM_MINI.Visible = True Then
                HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Starting Module Scan Engine on Thread 00")
                MODULE_SCAN_AND_VERIFY_DCSWORLD_CHECK()
                MODULE_SCAN_AND_VERIFY_MULTI_THREAD()
            End If

        Else
            ' Reached only while T1 is alive. Nothing is queued, so the user must start the scan
            ' again after the current one ends.
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Module Scan Active")
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Please Wait for scan to finish")
            HOME_LOG_TEXTBOX.AppendText(System.Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "################################")
        End If

    End Sub

    ''' <summary>
    ''' Same two steps in the same order as HOME_MODULE_STATS_Click, so both buttons start a scan
    ''' the same way.
    ''' </summary>
    Private Sub MODULES_MANAGER_SCAN_MODULES_Click(sender As Object, e As EventArgs) Handles MODULES_MANAGER_SCAN_MODULES.Click
        MODULE_SCAN_CHECK_VERSIONS()
        MODULE_SCAN_AND_VERIFY()
    End Sub

    ''' <summary>
    ''' Sets all twelve count/size pairs and the total to "0". The resets come before
    ''' MODULE_SCAN_CHART, so the chart is redrawn only after every field holds "0".
    ''' </summary>
    Private Sub MODULE_SCAN_ABORTED()


        JTMODS = "0"
        JTMODS_SIZE = "0"
        PRMODS = "0"
        PRMODS_SIZE = "0"
        RWMODS = "0"
        RWMODS_SIZE = "0"
        CPMODS = "0"
        CPMODS_SIZE = "0"
        TRMODS = "0"
        TRMODS_SIZE = "0"
        APMODS = "0"
        APMODS_SIZE = "0"
        THMODS = "0"
        THMODS_SIZE = "0"
        DCMODS = "0"
        DCMODS_SIZE = "0"
        FCMACMODS = "0"
        FCMACMODS_SIZE = "0"
        FCPRMODS = "0"
        FCPRMODS_SIZE = "0"
        UTMODS = "0"
        UTMODS_SIZE = "0"
        ULMODS = "0"
        ULMODS_SIZE = "0"
        TOTALMODS = "0"

        ' Runs last so that the chart redraw happens with all twenty-five fields already set to
        ' "0".
        MODULE_SCAN_CHART()
    End Sub
End Class
