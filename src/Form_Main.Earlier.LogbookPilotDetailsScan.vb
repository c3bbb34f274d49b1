' Reads pilot details from the Mission Editor's logbook_temp.lua under the selected saved-games
' path and stores each one in a form-level string field. Five subs follow the same pattern.
' SearchFile is asked for the text that matches a "Stage3" key. A chain of Replace calls then
' strips the key, brackets, quotes, " = " and commas, and whatever remains is kept as the value.
' If the stripping throws, a warning is appended to TextBox_LOG_NEWUI and the field is set to "No
' Data". The nation sub then maps a numeric country id to a country name.
Imports System.IO.Compression
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Win32
Imports MetroSet_UI.Components
Imports Newtonsoft.Json

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Fills LOGBOOK_NAME with the pilot name taken from the logbook's Stage3 "name" entry.
    ''' </summary>
    Private Sub SCAN_DCS_LOGBOOK_NAME()
        ' The search text is "Stage3"["name"], with the quotes included. Doubled quotes in the VB
        ' literal are escaped quote characters.
        Dim SCANFORSTRING = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""name""]")
        LOGBOOK_NAME = SCANFORSTRING
        ' The Try guards the Replace chain. If SearchFile returned Nothing, the first Replace call
        ' throws, and the Catch sets the fallback value.
        Try
            ' Worked example: suppose the matched text is "Stage3"["name"] = "Viper",. Removing
            ' Stage3 and then name gives ""[""] = "Viper",. Dropping the brackets and quotes
            ' leaves  = Viper,. Removing " = " and the comma leaves Viper.
            LOGBOOK_NAME = LOGBOOK_NAME.Replace("Stage3", "")
            LOGBOOK_NAME = LOGBOOK_NAME.Replace("name", "")
            LOGBOOK_NAME = LOGBOOK_NAME.Replace("[", "")
            LOGBOOK_NAME = LOGBOOK_NAME.Replace("]", "")
            ' Quotes must be removed before " = " is matched, because in the raw text the equals
            ' sign sits between a bracket and a quote. Any of these tokens inside the value itself
            ' is removed as well, and Replace does no trimming, so leading tabs or spaces stay.
            LOGBOOK_NAME = LOGBOOK_NAME.Replace("""", "")
            LOGBOOK_NAME = LOGBOOK_NAME.Replace(" = ", "")
            LOGBOOK_NAME = LOGBOOK_NAME.Replace(",", "")
        Catch ex As Exception
            ' The log line is built from CUR_DATE, TIME and CAT_WRN followed by the message. Each
            ' call starts it on a new line of the log box.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Name")
            LOGBOOK_NAME = "No Data"
        End Try
    End Sub
    ''' <summary>
    ''' Fills LOGBOOK_NATION from the Stage3 "countryId" entry. It strips the text the same way as
    ''' the name sub, then replaces a numeric id with a country name.
    ''' </summary>
    Private Sub SCAN_DCS_LOGBOOK_NATION()
        ' Only the key differs from the name sub. The value found here is expected to be a bare
        ' number once stripped.
        Dim SCANFORSTRING = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""countryId""]")
        LOGBOOK_NATION = SCANFORSTRING
        Try
            LOGBOOK_NATION = LOGBOOK_NATION.Replace("Stage3", "")
            LOGBOOK_NATION = LOGBOOK_NATION.Replace("countryId", "")
            LOGBOOK_NATION = LOGBOOK_NATION.Replace("[", "")
            LOGBOOK_NATION = LOGBOOK_NATION.Replace("]", "")
            LOGBOOK_NATION = LOGBOOK_NATION.Replace("""", "")
            LOGBOOK_NATION = LOGBOOK_NATION.Replace(" = ", "")
            LOGBOOK_NATION = LOGBOOK_NATION.Replace(",", "")
        Catch ex As Exception
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Name")
            ' "No Data" is not numeric, so the check below returns early and the fallback is kept
            ' unchanged.
            LOGBOOK_NATION = "No Data"
        End Try

        ' Any text that IsNumeric rejects is left exactly as stripped and skips the mapping.
        ' Numeric text outside 0 to 89 also matches no branch below, so it stays as the digits,
        ' for example "90".
        If Not IsNumeric(LOGBOOK_NATION) Then Return

        'https://wiki.hoggit.us/view/Countries_and_Coalitions

        If LOGBOOK_NATION = 0 Then
            ' LOGBOOK_NATION is a string compared with integer literals, so VB converts it to a
            ' number for each comparison. For example, "2" reaches the third branch and becomes
            ' "United States". The chain stops at the first match and the value is overwritten, so
            ' no later branch is tested against a name.
            LOGBOOK_NATION = "Russia"
        ElseIf LOGBOOK_NATION = 1 Then
            LOGBOOK_NATION = "Ukriane"
        ElseIf LOGBOOK_NATION = 2 Then
            LOGBOOK_NATION = "United States"
        ElseIf LOGBOOK_NATION = 3 Then
            LOGBOOK_NATION = "Turkey"
        ElseIf LOGBOOK_NATION = 4 Then
            LOGBOOK_NATION = "United Kingdom"
        ElseIf LOGBOOK_NATION = 5 Then
            LOGBOOK_NATION = "France"
        ElseIf LOGBOOK_NATION = 6 Then
            LOGBOOK_NATION = "Germany"
        ElseIf LOGBOOK_NATION = 7 Then
            LOGBOOK_NATION = "United States Aggressors"
        ElseIf LOGBOOK_NATION = 8 Then
            LOGBOOK_NATION = "Canada"
        ElseIf LOGBOOK_NATION = 9 Then
            LOGBOOK_NATION = "Spain"
        ElseIf LOGBOOK_NATION = 10 Then
            LOGBOOK_NATION = "The Netherlands"
        ElseIf LOGBOOK_NATION = 11 Then
            LOGBOOK_NATION = "Belgium"
        ElseIf LOGBOOK_NATION = 12 Then
            LOGBOOK_NATION = "Norway"
        ElseIf LOGBOOK_NATION = 13 Then
            LOGBOOK_NATION = "Denmark"
        ElseIf LOGBOOK_NATION = 14 Then
            ' Id 14 is mapped to the literal text "Unknown", just as the other ids are mapped to
            ' their names.
            LOGBOOK_NATION = "Unknown"
        ElseIf LOGBOOK_NATION = 15 Then
            LOGBOOK_NATION = "Israel"
        ElseIf LOGBOOK_NATION = 16 Then
            LOGBOOK_NATION = "Georgia"
        ElseIf LOGBOOK_NATION = 17 Then
            LOGBOOK_NATION = "Insurgents"
        ElseIf LOGBOOK_NATION = 18 Then
            LOGBOOK_NATION = "Abkhazia"
        ElseIf LOGBOOK_NATION = 19 Then
            LOGBOOK_NATION = "South Ossetia"
        ElseIf LOGBOOK_NATION = 20 Then
            LOGBOOK_NATION = "Italy"
        ElseIf LOGBOOK_NATION = 21 Then
            LOGBOOK_NATION = "Australia"
        ElseIf LOGBOOK_NATION = 22 Then
            LOGBOOK_NATION = "Switzerland"
        ElseIf LOGBOOK_NATION = 23 Then
            LOGBOOK_NATION = "Austria"
        ElseIf LOGBOOK_NATION = 24 Then
            LOGBOOK_NATION = "Belarus"
        ElseIf LOGBOOK_NATION = 25 Then
            LOGBOOK_NATION = "Bulgaria"
        ElseIf LOGBOOK_NATION = 26 Then
            LOGBOOK_NATION = "Czech Republic"
        ElseIf LOGBOOK_NATION = 27 Then
            LOGBOOK_NATION = "China"
        ElseIf LOGBOOK_NATION = 28 Then
            LOGBOOK_NATION = "Croatia"
        ElseIf LOGBOOK_NATION = 29 Then
            LOGBOOK_NATION = "Egypt"
        ElseIf LOGBOOK_NATION = 30 Then
            LOGBOOK_NATION = "Finland"
        ElseIf LOGBOOK_NATION = 31 Then
            LOGBOOK_NATION = "Greece"
        ElseIf LOGBOOK_NATION = 32 Then
            LOGBOOK_NATION = "Hungary"
        ElseIf LOGBOOK_NATION = 33 Then
            LOGBOOK_NATION = "India"
        ElseIf LOGBOOK_NATION = 34 Then
            LOGBOOK_NATION = "Iran"
        ElseIf LOGBOOK_NATION = 35 Then
            LOGBOOK_NATION = "Iraq"
        ElseIf LOGBOOK_NATION = 36 Then
            LOGBOOK_NATION = "Japan"
        ElseIf LOGBOOK_NATION = 37 Then
            LOGBOOK_NATION = "Kazakhstan"
        ElseIf LOGBOOK_NATION = 38 Then
            LOGBOOK_NATION = "North Korea"
        ElseIf LOGBOOK_NATION = 39 Then
            LOGBOOK_NATION = "Pakistan"
        ElseIf LOGBOOK_NATION = 40 Then
            LOGBOOK_NATION = "Poland"
        ElseIf LOGBOOK_NATION = 41 Then
            LOGBOOK_NATION = "Romania"
        ElseIf LOGBOOK_NATION = 42 Then
            LOGBOOK_NATION = "Saudi Arabia"
        ElseIf LOGBOOK_NATION = 43 Then
            LOGBOOK_NATION = "Serbia"
        ElseIf LOGBOOK_NATION = 44 Then
            LOGBOOK_NATION = "Slovakia"
        ElseIf LOGBOOK_NATION = 45 Then
            LOGBOOK_NATION = "South Korea"
        ElseIf LOGBOOK_NATION = 46 Then
            LOGBOOK_NATION = "Sweden"
        ElseIf LOGBOOK_NATION = 47 Then
            LOGBOOK_NATION = "Syria"
        ElseIf LOGBOOK_NATION = 48 Then
            LOGBOOK_NATION = "Yemen"
        ElseIf LOGBOOK_NATION = 49 Then
            LOGBOOK_NATION = "Vietnam"
        ElseIf LOGBOOK_NATION = 50 Then
            LOGBOOK_NATION = "Venezuela"
        ElseIf LOGBOOK_NATION = 51 Then
            LOGBOOK_NATION = "Tunisia"
        ElseIf LOGBOOK_NATION = 52 Then
            LOGBOOK_NATION = "Thailand"
        ElseIf LOGBOOK_NATION = 53 Then
            LOGBOOK_NATION = "Sudan"
        ElseIf LOGBOOK_NATION = 54 Then
            LOGBOOK_NATION = "Philippines"
        ElseIf LOGBOOK_NATION = 55 Then
            LOGBOOK_NATION = "Morocco"
        ElseIf LOGBOOK_NATION = 56 Then
            LOGBOOK_NATION = "Mexico"
        ElseIf LOGBOOK_NATION = 57 Then
            LOGBOOK_NATION = "Malaysia"
        ElseIf LOGBOOK_NATION = 58 Then
            LOGBOOK_NATION = "Libya"
        ElseIf LOGBOOK_NATION = 59 Then
            LOGBOOK_NATION = "Jordan"
        ElseIf LOGBOOK_NATION = 60 Then
            LOGBOOK_NATION = "Indonesia"
        ElseIf LOGBOOK_NATION = 61 Then
            LOGBOOK_NATION = "Honduras"
        ElseIf LOGBOOK_NATION = 62 Then
            LOGBOOK_NATION = "Ethiopia"
        ElseIf LOGBOOK_NATION = 63 Then
            LOGBOOK_NATION = "Chile"
        ElseIf LOGBOOK_NATION = 64 Then
            LOGBOOK_NATION = "Brazil"
        ElseIf LOGBOOK_NATION = 65 Then
            LOGBOOK_NATION = "Bahrain"
        ElseIf LOGBOOK_NATION = 66 Then
            LOGBOOK_NATION = "Third Reich"
        ElseIf LOGBOOK_NATION = 67 Then
            LOGBOOK_NATION = "Yugoslavia"
        ElseIf LOGBOOK_NATION = 68 Then
            LOGBOOK_NATION = "USSR"
        ElseIf LOGBOOK_NATION = 69 Then
            LOGBOOK_NATION = "Italian Social Republic"
        ElseIf LOGBOOK_NATION = 70 Then
            LOGBOOK_NATION = "Algeria"
        ElseIf LOGBOOK_NATION = 71 Then
            LOGBOOK_NATION = "Kuwait"
        ElseIf LOGBOOK_NATION = 72 Then
            LOGBOOK_NATION = "Qatar"
        ElseIf LOGBOOK_NATION = 73 Then
            LOGBOOK_NATION = "Oman"
        ElseIf LOGBOOK_NATION = 74 Then
            LOGBOOK_NATION = "United Arab Emirates"
        ElseIf LOGBOOK_NATION = 75 Then
            LOGBOOK_NATION = "South Africa"
        ElseIf LOGBOOK_NATION = 76 Then
            LOGBOOK_NATION = "Cuba"
        ElseIf LOGBOOK_NATION = 77 Then
            LOGBOOK_NATION = "Portugal"
        ElseIf LOGBOOK_NATION = 78 Then
            LOGBOOK_NATION = "GDR"
        ElseIf LOGBOOK_NATION = 79 Then
            LOGBOOK_NATION = "Lebanon"
        ElseIf LOGBOOK_NATION = 80 Then
            ' Ids 80 and 81 are mapped to joint-force names rather than countries. This chain
            ' treats them like any other id.
            LOGBOOK_NATION = "Combined Joint Taks Forces Blue"
        ElseIf LOGBOOK_NATION = 81 Then
            LOGBOOK_NATION = "Combined Joint Task Forces Red"
        ElseIf LOGBOOK_NATION = 82 Then
            LOGBOOK_NATION = "United Nations Peacekeeprs"
        ElseIf LOGBOOK_NATION = 83 Then
            LOGBOOK_NATION = "Argentina"
        ElseIf LOGBOOK_NATION = 84 Then
            LOGBOOK_NATION = "Cyprus"
        ElseIf LOGBOOK_NATION = 85 Then
            LOGBOOK_NATION = "Slovenia"
        ElseIf LOGBOOK_NATION = 86 Then
            LOGBOOK_NATION = "Bolivia"
        ElseIf LOGBOOK_NATION = 87 Then
            LOGBOOK_NATION = "Ghana"
        ElseIf LOGBOOK_NATION = 88 Then
            LOGBOOK_NATION = "Nigeria"
        ElseIf LOGBOOK_NATION = 89 Then
            LOGBOOK_NATION = "Peru"
        End If
    End Sub
    ''' <summary>
    ''' Fills LOGBOOK_CALLSIGN from the Stage3 "callsign" entry. It uses the same strip-and-fallback
    ''' steps as the name sub.
    ''' </summary>
    Private Sub SCAN_DCS_LOGBOOK_CALLSIGN()
        ' If the callsign itself contains "callsign", "Stage3", a comma or a quote, those
        ' characters are removed from the stored value as well.
        Dim SCANFORSTRING = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""callsign""]")
        LOGBOOK_CALLSIGN = SCANFORSTRING
        Try
            LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace("Stage3", "")
            LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace("callsign", "")
            LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace("[", "")
            LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace("]", "")
            LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace("""", "")
            LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace(" = ", "")
            LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace(",", "")
        Catch ex As Exception
            ' This sub has its own message text, so a callsign failure can be told apart from the
            ' other fields in the log.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Callsign")
            LOGBOOK_CALLSIGN = "No Data"
        End Try
    End Sub
    ''' <summary>
    ''' Fills LOGBOOK_RANK from the Stage3 "rankName" entry. The result is stored as text and gets
    ''' no numeric mapping, unlike the nation.
    ''' </summary>
    Private Sub SCAN_DCS_LOGBOOK_RANK()
        ' Stripping "rankName" before the brackets turns ["rankName"] into [""], and the following
        ' steps then remove those characters.
        Dim SCANFORSTRING = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""rankName""]")
        LOGBOOK_RANK = SCANFORSTRING
        Try
            LOGBOOK_RANK = LOGBOOK_RANK.Replace("Stage3", "")
            LOGBOOK_RANK = LOGBOOK_RANK.Replace("rankName", "")
            LOGBOOK_RANK = LOGBOOK_RANK.Replace("[", "")
            LOGBOOK_RANK = LOGBOOK_RANK.Replace("]", "")
            LOGBOOK_RANK = LOGBOOK_RANK.Replace("""", "")
            LOGBOOK_RANK = LOGBOOK_RANK.Replace(" = ", "")
            LOGBOOK_RANK = LOGBOOK_RANK.Replace(",", "")
        Catch ex As Exception
            ' On failure the rank falls back to "No Data", like the other fields. The fields are
            ' independent, so a failure here leaves the values already read by the other subs
            ' unchanged.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Rank")
            LOGBOOK_RANK = "No Data"
        End Try
    End Sub
    ''' <summary>
    ''' Fills LOGBOOK_SQN from the Stage3 "squadron" entry, using the same steps as the name sub.
    ''' </summary>
    Private Sub SCAN_DCS_LOGBOOK_SQN()
        ' The squadron text is stored as returned after stripping, so a value made only of the
        ' removed tokens ends up as an empty string rather than "No Data".
        Dim SCANFORSTRING = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""squadron""]")
        LOGBOOK_SQN = SCANFORSTRING
        Try
            LOGBOOK_SQN = LOGBOOK_SQN.Replace("Stage3", "")
            LOGBOOK_SQN = LOGBOOK_SQN.Replace("squadron", "")
            LOGBOOK_SQN = LOGBOOK_SQN.Replace("[", "")
            LOGBOOK_SQN = LOGBOOK_SQN.Replace("]", "")
            LOGBOOK_SQN = LOGBOOK_SQN.Replace("""", "")
            LOGBOOK_SQN = LOGBOOK_SQN.Replace(" = ", "")
            LOGBOOK_SQN = LOGBOOK_SQN.Replace(",", "")
        Catch ex As Exception
            ' Only an exception reaches this fallback. An empty result from the stripping is
            ' stored as it is, with no warning.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Sqn")
            LOGBOOK_SQN = "No Data"
        End Try
    End Sub
End Class
