' Reads the Stage4 friendly air and friendly ground kill entries from the mission editor's
' logbook_temp.lua under SELECTED_SAVEGPATH and strips each match down to its bare value. Each
' routine fills its own field, and if stripping throws, it logs a warning and stores "No Data".
Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

#Region "READ DCS LOGBOOK DATA FOR FRIENDLY KILLS"

    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_FAAKILLS()

        'Scan DCS Logbook for Friendly Aircraft Kills
        'Perform File Search to Read Data

        Dim value As String = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""faaKills""]")
        ' The raw result is stored first and cleaned in place; if value is Nothing, the first
        ' Replace throws and the Catch sets "No Data".
        LOGBOOK_FLT_FAAKILLS = value

        'Remove Unnecesssary Data

        Try
            LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace("Stage4", "")
            LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace("faaKills", "")
            LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace("[", "")
            LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace("]", "")
            ' Example: "Stage4"["faaKills"] = 2, has lost its key names and brackets by here, and
            ' dropping the quotes leaves " = 2,", which the next two steps reduce to "2".
            LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace("""", "")
            LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace(" = ", "")
            LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace(",", "")

        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Friendly AA Kills")
            LOGBOOK_FLT_FAAKILLS = "No Data"
        End Try

    End Sub

    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_FAGKILLS()

        'Scan DCS Logbook for Friendly Ground Kills
        'Perform File Search to Read Data

        Dim value As String = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""fagKills""]")
        LOGBOOK_FLT_FAGKILLS = value

        'Remove Unnecessary Data

        Try
            LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace("Stage4", "")
            LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace("fagKills", "")
            LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace("[", "")
            LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace("]", "")
            LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace("""", "")
            ' Only " = " with a space on each side is removed, so any other whitespace around the
            ' value stays in the result.
            LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace(" = ", "")
            LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Friendldy AG Kills")
            LOGBOOK_FLT_FAGKILLS = "No Data"
        End Try

    End Sub

#End Region

End Class
