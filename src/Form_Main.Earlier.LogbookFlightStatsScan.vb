' Fills the logbook statistics fields by pulling single lines out of the MissionEditor
' logbook_temp.lua file under the selected saved-games folder and peeling the Lua key syntax off
' each one. Each method calls SearchFile with its own Stage4 key and stores the result in a form
' field. It then runs the same chain of Replace calls to leave only the value. The three
' flight-time methods also build a rounded hours-or-minutes string in a matching _RND field.
' SELECTED_SAVEGPATH must be set before any of them runs, and a failure in one method affects only
' its own field.
Imports System.IO
Imports System.Management
Imports Logger
Imports Microsoft.Win32
Imports MetroSet_UI
Imports MetroSet_UI.Child
Imports MetroSet_UI.Enums
Imports Newtonsoft.Json.Linq

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    '----------------------------------
    'SCAN DCS SAVED GAMES LOGBOOK FILE
    '----------------------------------
    ''' <summary>
    ''' Reads one stat line from logbook_temp.lua under the saved-games folder and strips it down to
    ''' the bare value. Every scan method below follows this same pattern with a different key.
    ''' </summary>
    Private Sub SCAN_DCS_LOGBOOK_COMMISSIONED()
        ' The search text is the key as it sits in the Lua file, "Stage4"["commissioned"], with
        ' each quote doubled for VB. The path is built fresh on each call, so every method reads
        ' the file on its own and they can run in any order.
        LOGBOOK_COMMISSIONED = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""commissioned""]")
        'CLEANUP STRING
        Try
            ' The order of the strip steps matters. Removing the key name and brackets first
            ' leaves `"" = 42,` from a line like `"Stage4"["commissioned"] = 42,`. Dropping the
            ' quotes then gives ` = 42,`, and the last two steps reduce that to `42`.
            LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace("Stage4", "")
            LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace("commissioned", "")
            LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace("[", "")
            LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace("]", "")
            LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace("""", "")
            ' Only an exact space-equals-space is removed. A line written as `=42` or with tabs
            ' around the equals sign keeps those characters. Leading indentation is never stripped
            ' either.
            LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace(" = ", "")
            ' The trailing Lua table comma goes last, so the field ends up holding just the value
            ' text.
            LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace(",", "")
        Catch ex As Exception
            ' The Catch runs if SearchFile hands back Nothing, because the first Replace then
            ' throws. The user only sees a warning line in the log box, and the field is set to
            ' the "No Data" sentinel.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Commisioned")
            LOGBOOK_COMMISSIONED = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_TIME()
        ' Unlike the count stats, the raw flightHours value is treated as seconds. It is kept
        ' unchanged in LOGBOOK_FLT_TIME, while the readable form goes to LOGBOOK_FLT_TIME_RND.
        LOGBOOK_FLT_TIME = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""flightHours""]")

        'CLEANUP STRING
        Try
            ' Same strip chain as the commissioned scan, so the comparison below sees only the
            ' number text.
            LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace("Stage4", "")
            LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace("flightHours", "")
            LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace("[", "")
            LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace("]", "")
            LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace("""", "")
            LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace(" = ", "")
            LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace(",", "")

            'GET PROPER TIME
            If LOGBOOK_FLT_TIME >= 3600 Then
                ' Comparing the string with 3600 makes VB convert it to a number. Text that isn't
                ' numeric throws here and falls to the Catch. As an example, 5400 seconds becomes
                ' 5400/60/60 = 1.5, which gives "1.5 Hour(s)".
                LOGBOOK_FLT_TIME_RND = Math.Round((LOGBOOK_FLT_TIME / 60 / 60), 2) & " Hour(s)"
            ElseIf LOGBOOK_FLT_TIME < 3600 Then
                ' Below one hour the value is shown in minutes instead. For example, 1800 gives
                ' "30 Minute(s)" and 90 gives "1.5 Minute(s)". Math.Round to 2 places uses
                ' banker's rounding by default, so exact midpoints go to the even digit.
                LOGBOOK_FLT_TIME_RND = Math.Round((LOGBOOK_FLT_TIME / 60), 2) & " Minute(s)"
            End If
        Catch ex As Exception
            ' On failure only LOGBOOK_FLT_TIME is reset to "No Data". LOGBOOK_FLT_TIME_RND is not
            ' assigned in this path and keeps whatever it held before.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Flight Time")
            LOGBOOK_FLT_TIME = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_TIME_DAY()
        ' The daytime key follows the same seconds-to-hours-or-minutes path as total flight time,
        ' writing into the _DAY field pair.
        LOGBOOK_FLT_TIME_DAY = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""daytime""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace("Stage4", "")
            LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace("daytime", "")
            LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace("[", "")
            LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace("]", "")
            LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace("""", "")
            LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace(" = ", "")
            LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace(",", "")

            'GET PROPER TIME
            If LOGBOOK_FLT_TIME_DAY >= 3600 Then
                ' At 3600 seconds or more the value is shown in hours. For example, 7200 gives "2
                ' Hour(s)".
                LOGBOOK_FLT_TIME_DAY_RND = Math.Round((LOGBOOK_FLT_TIME_DAY / 60 / 60), 2) & " Hour(s)"
            ElseIf LOGBOOK_FLT_TIME_DAY < 3600 Then
                ' Below 3600 the value is shown in minutes. For example, 45 seconds gives 0.75,
                ' which reads "0.75 Minute(s)".
                LOGBOOK_FLT_TIME_DAY_RND = Math.Round((LOGBOOK_FLT_TIME_DAY / 60), 2) & " Minute(s)"
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Daytime Flight Hours")
            ' As with total flight time, the _RND string is left untouched when this path runs.
            LOGBOOK_FLT_TIME_DAY = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_TIME_NIGHT()
        ' The nighttime key uses the same conversion as the daytime scan, writing into the _NIGHT
        ' field pair.
        LOGBOOK_FLT_TIME_NIGHT = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""nighttime""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace("Stage4", "")
            LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace("nighttime", "")
            LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace("[", "")
            LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace("]", "")
            LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace("""", "")
            LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace(" = ", "")
            LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace(",", "")

            'GET PROPER TIME
            If LOGBOOK_FLT_TIME_NIGHT >= 3600 Then
                ' For example, 3600 exactly meets the ">=" test, which gives "1 Hour(s)" rather
                ' than "60 Minute(s)".
                LOGBOOK_FLT_TIME_NIGHT_RND = Math.Round((LOGBOOK_FLT_TIME_NIGHT / 60 / 60), 2) & " Hour(s)"
            ElseIf LOGBOOK_FLT_TIME_NIGHT < 3600 Then
                ' One second short of the threshold, 3599, gives 59.983…, which rounds to "59.98
                ' Minute(s)".
                LOGBOOK_FLT_TIME_NIGHT_RND = Math.Round((LOGBOOK_FLT_TIME_NIGHT / 60), 2) & " Minute(s)"
            End If
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Nighttime Flight Hours")
            LOGBOOK_FLT_TIME_NIGHT = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_TIME_MISSIONS()
        ' missionsCount is a plain count, so after stripping the text is stored as-is with no unit
        ' conversion.
        LOGBOOK_FLT_MISSIONS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""missionsCount""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace("Stage4", "")
            LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace("missionsCount", "")
            LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace("[", "")
            LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace("]", "")
            LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace("""", "")
            LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace(" = ", "")
            LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Missions Flown")
            LOGBOOK_FLT_MISSIONS = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_TIME_CAMPAIGNS()
        ' campaignsCount is a count, handled exactly like the missions count.
        LOGBOOK_FLT_CAMPAIGNS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""campaignsCount""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace("Stage4", "")
            LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace("campaignsCount", "")
            LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace("[", "")
            LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace("]", "")
            LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace("""", "")
            LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace(" = ", "")
            LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Campaigns Flown")
            LOGBOOK_FLT_CAMPAIGNS = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_AAREFUELS()
        ' The value is kept as the stripped text of the refuelings key, with no numeric check. A
        ' non-numeric value would pass through without reaching the Catch.
        LOGBOOK_FLT_AAREFUELS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""refuelings""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace("Stage4", "")
            LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace("refuelings", "")
            LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace("[", "")
            LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace("]", "")
            LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace("""", "")
            LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace(" = ", "")
            LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Aerial Refuels")
            LOGBOOK_FLT_AAREFUELS = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_LANDINGS()
        ' The landings count is stored as stripped text. Only a Nothing result from SearchFile
        ' leads to "No Data".
        LOGBOOK_FLT_LANDINGS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""landings""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace("Stage4", "")
            LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace("landings", "")
            LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace("[", "")
            LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace("]", "")
            LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace("""", "")
            LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace(" = ", "")
            LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Landings")
            LOGBOOK_FLT_LANDINGS = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_EJECTIONS()
        ' The ejections count is stripped and stored like the other counts.
        LOGBOOK_FLT_EJECTIONS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""ejections""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace("Stage4", "")
            LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace("ejections", "")
            LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace("[", "")
            LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace("]", "")
            LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace("""", "")
            LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace(" = ", "")
            LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Ejections")
            LOGBOOK_FLT_EJECTIONS = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_AAKILLS()
        ' The search key is case-sensitive text, aaKills, and the same casing must be used in the
        ' Replace below. Otherwise the key name would stay in the value.
        LOGBOOK_FLT_AAKILLS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""aaKills""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace("Stage4", "")
            LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace("aaKills", "")
            LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace("[", "")
            LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace("]", "")
            LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace("""", "")
            LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace(" = ", "")
            LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful AA Kills")
            LOGBOOK_FLT_AAKILLS = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_AGKILLS()
        ' The agKills key is handled exactly like aaKills, stored as stripped text.
        LOGBOOK_FLT_AGKILLS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""agKills""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace("Stage4", "")
            LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace("agKills", "")
            LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace("[", "")
            LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace("]", "")
            LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace("""", "")
            LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace(" = ", "")
            LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful AG Kills")
            LOGBOOK_FLT_AGKILLS = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_DEATHS()
        ' The deaths count is stripped and stored without conversion.
        LOGBOOK_FLT_DEATHS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""deaths""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace("Stage4", "")
            LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace("deaths", "")
            LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace("[", "")
            LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace("]", "")
            LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace("""", "")
            LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace(" = ", "")
            LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Deaths")
            LOGBOOK_FLT_DEATHS = "No Data"
        End Try
    End Sub
    Private Sub SCAN_DCS_LOGBOOK_FLIGHT_KDRATIO()
        ' killRatio may be fractional. The strip chain removes commas but not periods, so a value
        ' like 1.5 survives intact.
        LOGBOOK_FLT_KDRATIO = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""killRatio""]")

        'CLEANUP STRING
        Try
            LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace("Stage4", "")
            LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace("killRatio", "")
            LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace("[", "")
            LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace("]", "")
            LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace("""", "")
            LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace(" = ", "")
            ' The comma removal is the same as in the other scans. It would also delete a comma
            ' used inside the number itself.
            LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful K:D Ratio")
            ' "No Data" is the same sentinel every scan uses, so display code can test one string
            ' for a missing value.
            LOGBOOK_FLT_KDRATIO = "No Data"
        End Try
    End Sub
End Class
