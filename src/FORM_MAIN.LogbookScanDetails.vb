' Reads pilot details and flight statistics from the temporary Lua logbook file in the
' MissionEditor folder under SELECTED_SAVEGPATH and shows them on the main form's home page.
' LOGBOOK_SCAN_DETAILS asks SearchFile for one key at a time, strips the key prefix, quotes and
' commas from each match, and stores the result in class-level LOGBOOK_* fields. Along the way it
' turns the country number into a name and the three flight-time counts into hour or minute
' strings. Before each lookup it appends a line to HOME_LOG_TEXTBOX, moves HOME_PROGRESS_BAR_01
' forward from 5 to 100 and repaints, because the whole scan runs synchronously inside this one
' call. At the end the fields are written into three summary text boxes, the temporary file is
' deleted, SCAN_ACTIVE is cleared and, outside startup, the status controls return to idle. Each
' lookup has its own Try blocks, so one unreadable value logs a warning and the scan moves on to
' the next key.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Expects logbook_temp.lua to have been written under SELECTED_SAVEGPATH\MissionEditor before
    ''' the call. It deletes that file when done. It leaves its results in the shared LOGBOOK_*
    ''' fields, which keep their values between scans: any key that is neither read nor reset here
    ''' still shows the previous scan's value in the summary boxes.
    ''' </summary>
    Private Sub LOGBOOK_SCAN_DETAILS()

        ' This outer Try catches whatever the per-key Try blocks do not, including a failure to
        ' delete the temporary file. In every such case it runs the same idle reset as the normal
        ' path.
        Try

            'Begin Logbook Scan
            Me.Update()

            ' Every later SearchFile call rebuilds this same path, so a change to the file
            ' location must be made in each lookup, in the delete call below and in this check.
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua") = True Then
                ' Every log line uses the same prefix: CUR_DATE and TIME, then a category marker.
                ' CAT_SCN marks progress lines and CAT_WRN marks warnings, which keeps scan output
                ' and failures apart in the log box.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning Logbook File")

                'Get Logbook Nationality
                Try
                    ' The nation lookup runs before any progress step, so the bar only begins to
                    ' move at 5 once this block has finished.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Country")
                    ' The doubled quotes in the VB literal stand for single quote characters, so
                    ' the key passed is "Stage3"["countryId"]. The Replace calls below expect a
                    ' match that holds the whole assignment, for example "Stage3"["countryId"] =
                    ' 2, which strips down to 2.
                    Dim SELECT_LOGBOOK_NATION = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""countryId""]")
                    LOGBOOK_NATION = SELECT_LOGBOOK_NATION
                    ' The inner Try covers only the string cleanup. If the match is Nothing, the
                    ' Replace call throws, and this block logs a warning and sets the field to No
                    ' Data instead of leaving it empty.
                    Try
                        ' The prefix must be removed before the quote strip below, because the
                        ' prefix itself contains quote marks. If quotes went first, this text
                        ' would no longer match and the key would stay in the value.
                        LOGBOOK_NATION = LOGBOOK_NATION.Replace("""Stage3""[""countryId""] = ", "")
                        ' Removes the quotes around string values. The key prefix has already gone
                        ' at this point, so only the value's own quotes are left to strip.
                        LOGBOOK_NATION = LOGBOOK_NATION.Replace("""", "")
                        ' Removes the trailing comma that ends each Lua table entry. Any comma
                        ' inside the value is removed too.
                        LOGBOOK_NATION = LOGBOOK_NATION.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Country")
                        LOGBOOK_NATION = "No Data"
                    End Try

                    ' The stripped text is compared with numbers, so VB converts it to a number
                    ' first. The numbers 0 to 89 each map to a display name. A number outside that
                    ' range leaves the digits as they are. Text that cannot convert, such as No
                    ' Data, throws here, so the outer Catch logs a warning and the field keeps
                    ' that text. Worked case: the match "Stage3"["countryId"] = 4, strips to 4 and
                    ' becomes United Kingdom.
                    If LOGBOOK_NATION = 0 Then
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

                Catch ex As Exception
                    ' Reached when SearchFile fails or when the country text is not numeric.
                    ' LOGBOOK_NATION keeps whatever it held at that moment.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Country")
                End Try

                'Logbook Picture Box Update / Logo
                HOME_PROGRESS_BAR_01.Value = 5
                ' Form.Update repaints the form at once, so the new progress value and log line
                ' appear while this method is still running. Without it, the screen would not
                ' refresh until the scan returned.
                Me.Update()
                Try
                    ' The picture lookup only changes HOME_LOGBOOK_PILOT_PICTURE; it stores
                    ' nothing in a LOGBOOK_* field, so the summary text further down does not
                    ' depend on it.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Picture")
                    ' Uses the same key format as the other Stage3 lookups. A successful match is
                    ' expected to look like "Stage3"["picture"] = followed by a quoted path and a
                    ' comma.
                    Dim LOGBOOK_PILOT_PICTURE = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""picture""]")
                    ' The fallback image is read from SELECTED_BUILDPATH, not from the save path
                    ' that holds the logbook. This default is therefore unaffected by what the
                    ' logbook contains.
                    Dim imgPath = SELECTED_BUILDPATH & "\MissionEditor\images\pilot-1.png"

                    ' In VB, comparing a String to Nothing with = is the same as testing for an
                    ' empty string, so both tests catch a missing match. Or evaluates both sides,
                    ' which causes no problem here.
                    If LOGBOOK_PILOT_PICTURE = Nothing Or LOGBOOK_PILOT_PICTURE = "" Then
                        ' UNREAD is a marker chosen only so that the Select Case below takes the
                        ' default-image branch.
                        LOGBOOK_PILOT_PICTURE = "UNREAD"
                    End If

                    ' Declared as Object, so the Replace calls below are bound at run time. Any
                    ' failure there lands in the inner Catch of the Case Else branch.
                    Dim PILOT_PICTURE_PATH As Object = LOGBOOK_PILOT_PICTURE
                    Select Case PILOT_PICTURE_PATH
                        ' No picture entry was found: the fallback pilot image is shown, zoomed to
                        ' fit the box.
                        Case "UNREAD"
                            ' If the fallback image cannot be loaded, the empty Catch swallows the
                            ' error. No warning is logged, and the box keeps whatever image it
                            ' already had.
                            Try
                                HOME_LOGBOOK_PILOT_PICTURE.SizeMode = PictureBoxSizeMode.Zoom
                                ' PictureBox.Load reads the file synchronously from the given
                                ' path. It throws if the file is missing or is not a readable
                                ' image.
                                HOME_LOGBOOK_PILOT_PICTURE.Load(imgPath)
                            Catch ex As Exception

                            End Try
                        ' A picture entry was found. It goes through the same prefix, quote and
                        ' comma stripping as the other keys, which leaves the bare image path.
                        Case Else
                            Try
                                PILOT_PICTURE_PATH = PILOT_PICTURE_PATH.Replace("""Stage3""[""picture""] = ", "")
                                PILOT_PICTURE_PATH = PILOT_PICTURE_PATH.Replace("""", "")
                                PILOT_PICTURE_PATH = PILOT_PICTURE_PATH.Replace(",", "")

                                ' An entry that strips down to nothing, such as an empty quoted
                                ' string, falls back to the same default image as a missing entry.
                                If PILOT_PICTURE_PATH = "" Then
                                    HOME_LOGBOOK_PILOT_PICTURE.SizeMode = PictureBoxSizeMode.Zoom
                                    HOME_LOGBOOK_PILOT_PICTURE.Load(imgPath)
                                Else
                                    HOME_LOGBOOK_PILOT_PICTURE.SizeMode = PictureBoxSizeMode.Zoom
                                    ' Loads the path exactly as stored in the logbook. If it
                                    ' points nowhere, the Catch below logs warning A.
                                    HOME_LOGBOOK_PILOT_PICTURE.Load(PILOT_PICTURE_PATH)
                                End If

                            Catch ex As Exception
                                ' Warning A means a picture entry existed but cleanup or loading
                                ' failed. Warning B, further down, means the lookup itself failed.
                                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Picture A")
                                ' Only this local variable changes; the picture box keeps its
                                ' previous image.
                                PILOT_PICTURE_PATH = "No Data"
                            End Try
                    End Select
                Catch ex As Exception
                    ' Reached when SearchFile throws during the picture lookup, before any image
                    ' load is attempted.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Picture B")
                End Try

                'Get Logbook Name
                HOME_PROGRESS_BAR_01.Value = 7
                ' The remaining Stage3 keys (name, callsign, rank, squadron) each follow the same
                ' pattern: log, look up, copy to a field, strip, and fall back to No Data if the
                ' strip fails.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Name")
                    ' Worked case for the strip: "Stage3"["name"] = "Ace", loses its prefix,
                    ' quotes and comma and becomes Ace. A name that itself contains a comma or a
                    ' quote mark loses those characters as well.
                    Dim LOGBOOK_PILOT_NAME = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""name""]")
                    LOGBOOK_NAME = LOGBOOK_PILOT_NAME
                    Try
                        LOGBOOK_NAME = LOGBOOK_NAME.Replace("""Stage3""[""name""] = ", "")
                        LOGBOOK_NAME = LOGBOOK_NAME.Replace("""", "")
                        LOGBOOK_NAME = LOGBOOK_NAME.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Name")
                        ' No Data is the same text the summary boxes show when the file is
                        ' missing, so a failed field reads the same as absent data.
                        LOGBOOK_NAME = "No Data"
                    End Try

                Catch ex As Exception
                    ' An outer failure here does not reset LOGBOOK_NAME, so the summary shows
                    ' whatever the field held before, possibly from an earlier scan.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Name")
                End Try

                'Get Pilot Callsign
                HOME_PROGRESS_BAR_01.Value = 10
                ' Progress values only rise through this method (5, 7, 10, 15 and so on up to
                ' 100). Adding a new lookup means choosing a value between its neighbours.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Callsign")
                    ' Stripping works as for the name: the key prefix, every quote mark and every
                    ' comma are removed from the matched line.
                    Dim LOGBOOK_PILOT_CALLSIGN = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""callsign""]")
                    LOGBOOK_CALLSIGN = LOGBOOK_PILOT_CALLSIGN
                    Try
                        LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace("""Stage3""[""callsign""] = ", "")
                        LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace("""", "")
                        LOGBOOK_CALLSIGN = LOGBOOK_CALLSIGN.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Callsign")
                        LOGBOOK_CALLSIGN = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Callsign")
                End Try

                'Get Pilot Rank
                HOME_PROGRESS_BAR_01.Value = 15
                ' The rank is read from the rankName key, not from a numeric rank, so it is shown
                ' as stored text.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Rank")
                    Dim LOGBOOK_PILOT_RANK = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""rankName""]")
                    LOGBOOK_RANK = LOGBOOK_PILOT_RANK
                    Try
                        LOGBOOK_RANK = LOGBOOK_RANK.Replace("""Stage3""[""rankName""] = ", "")
                        LOGBOOK_RANK = LOGBOOK_RANK.Replace("""", "")
                        LOGBOOK_RANK = LOGBOOK_RANK.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Rank")
                        LOGBOOK_RANK = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Rank")
                End Try

                'Get Pilot Squadron
                HOME_PROGRESS_BAR_01.Value = 20
                ' Squadron text goes through the same strip, so any commas inside a squadron name
                ' are removed.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Squadron")
                    Dim LOGBOOK_PILOT_SQN = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage3""[""squadron""]")
                    LOGBOOK_SQN = LOGBOOK_PILOT_SQN
                    Try
                        LOGBOOK_SQN = LOGBOOK_SQN.Replace("""Stage3""[""squadron""] = ", "")
                        LOGBOOK_SQN = LOGBOOK_SQN.Replace("""", "")
                        LOGBOOK_SQN = LOGBOOK_SQN.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Sqn")
                        LOGBOOK_SQN = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Sqn")
                End Try

                'Get Pilot Commissioned
                HOME_PROGRESS_BAR_01.Value = 25
                ' From here on the keys come from the Stage4 table. The prefixes removed below
                ' must name Stage4 as well, or the strip will leave the key text in the value.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Commissioned Date")
                    ' The commissioned value is kept as text after stripping, with no date
                    ' parsing, so the summary shows it in whatever format the logbook uses.
                    Dim LOGBOOK_PILOT_COMMISSIONED = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""commissioned""]")
                    LOGBOOK_COMMISSIONED = LOGBOOK_PILOT_COMMISSIONED
                    Try
                        LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace("""Stage4""[""commissioned""] = ", "")
                        LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace("""", "")
                        LOGBOOK_COMMISSIONED = LOGBOOK_COMMISSIONED.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Commisioned")
                        LOGBOOK_COMMISSIONED = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Commissioned")
                End Try

                'Get Flight Time
                HOME_PROGRESS_BAR_01.Value = 30
                ' The three flight-time lookups each also build a display string in a _RND field,
                ' and the summary shows that string instead of the raw count.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Total Flight Time")
                    ' Worked case: "Stage4"["flightHours"] = 5400, strips to 5400, which the
                    ' branch below turns into 1.5 Hour(s).
                    Dim LOGBOOK_PILOT_FLT_TIME = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""flightHours""]")
                    LOGBOOK_FLT_TIME = LOGBOOK_PILOT_FLT_TIME
                    Try
                        LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace("""Stage4""[""flightHours""] = ", "")
                        LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace("""", "")
                        LOGBOOK_FLT_TIME = LOGBOOK_FLT_TIME.Replace(",", "")

                        'Logic to Display Flight Time on Home Page
                        If LOGBOOK_FLT_TIME >= 3600 Then
                            ' Counts of 3600 and above are divided by 3600 and rounded to two
                            ' places. For example, 7261 becomes 2.02 Hour(s). The string-to-number
                            ' conversion for the comparison happens implicitly.
                            LOGBOOK_FLT_TIME_RND = Math.Round(LOGBOOK_FLT_TIME / 60 / 60, 2) & " Hour(s)"
                        ElseIf LOGBOOK_FLT_TIME < 3600 Then
                            ' Counts below 3600 are divided by 60 instead. For example, 1800
                            ' becomes 30 Minute(s) and 90 becomes 1.5 Minute(s).
                            LOGBOOK_FLT_TIME_RND = Math.Round(LOGBOOK_FLT_TIME / 60, 2) & " Minute(s)"
                        End If

                    Catch ex As Exception
                        ' Non-numeric text makes the comparison above throw and lands here.
                        ' LOGBOOK_FLT_TIME_RND is not assigned on this path, so it keeps its
                        ' earlier value.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Flight Time")
                        LOGBOOK_FLT_TIME = "No Data"
                    End Try

                Catch ex As Exception
                    ' Reached only when SearchFile itself fails. Neither the raw field nor the
                    ' _RND field is reset.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Flight Hours")
                End Try

                'Get Flight Time Day
                HOME_PROGRESS_BAR_01.Value = 35
                ' Daytime follows the same seconds-to-hours-or-minutes rule as total flight time,
                ' with its own _RND field.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Daytime Flight Hours")
                    Dim LOGBOOK_PILOT_FLT_TIME_DAY = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""daytime""]")
                    LOGBOOK_FLT_TIME_DAY = LOGBOOK_PILOT_FLT_TIME_DAY
                    Try
                        LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace("""Stage4""[""daytime""] = ", "")
                        LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace("""", "")
                        LOGBOOK_FLT_TIME_DAY = LOGBOOK_FLT_TIME_DAY.Replace(",", "")

                        'Logic to Display Flight Time on Home Page
                        If LOGBOOK_FLT_TIME_DAY >= 3600 Then
                            ' Worked case: a daytime count of 3600 meets the >= test and shows as
                            ' 1 Hour(s).
                            LOGBOOK_FLT_TIME_DAY_RND = Math.Round(LOGBOOK_FLT_TIME_DAY / 60 / 60, 2) & " Hour(s)"
                        ElseIf LOGBOOK_FLT_TIME_DAY < 3600 Then
                            ' A daytime count of 59 shows as 0.98 Minute(s) after rounding to two
                            ' places.
                            LOGBOOK_FLT_TIME_DAY_RND = Math.Round(LOGBOOK_FLT_TIME_DAY / 60, 2) & " Minute(s)"
                        End If

                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Daytime Flight Hours")
                        LOGBOOK_FLT_TIME_DAY = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Daytime Flight Hours")
                End Try

                'Get Pilot Nighttime Flight Hours
                HOME_PROGRESS_BAR_01.Value = 40
                ' Nighttime uses the identical conversion, so the three time lines in the summary
                ' can mix hours and minutes depending on each count.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Nighttime Flight Hours")
                    Dim LOGBOOK_PILOT_FLT_TIME_NIGHT = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""nighttime""]")
                    LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_PILOT_FLT_TIME_NIGHT
                    Try
                        LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace("""Stage4""[""nighttime""] = ", "")
                        LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace("""", "")
                        LOGBOOK_FLT_TIME_NIGHT = LOGBOOK_FLT_TIME_NIGHT.Replace(",", "")

                        'Logic to Display Flight Time on Home Page
                        If LOGBOOK_FLT_TIME_NIGHT >= 3600 Then
                            ' Worked case: 10800 becomes 3 Hour(s).
                            LOGBOOK_FLT_TIME_NIGHT_RND = Math.Round(LOGBOOK_FLT_TIME_NIGHT / 60 / 60, 2) & " Hour(s)"
                        ElseIf LOGBOOK_FLT_TIME_NIGHT < 3600 Then
                            ' A count of 0 shows as 0 Minute(s).
                            LOGBOOK_FLT_TIME_NIGHT_RND = Math.Round(LOGBOOK_FLT_TIME_NIGHT / 60, 2) & " Minute(s)"
                        End If

                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Logbook Nighttime Flight Hours")
                        LOGBOOK_FLT_TIME_NIGHT = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Nighttime Flight Hours")
                End Try

                'Get Pilot Total Campaigns Flown
                HOME_PROGRESS_BAR_01.Value = 45
                ' The remaining Stage4 counters are stored as stripped text without numeric
                ' conversion. A non-numeric value is therefore shown as it stands rather than
                ' raising an error.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Total Campaigns Flown")
                    ' The campaign count fills LOGBOOK_FLT_CAMPAIGNS, which appears in the
                    ' flight-statistics box beneath the missions line.
                    Dim LOGBOOK_PILOT_CMPN_FLOWN = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""campaignsCount""]")
                    LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_PILOT_CMPN_FLOWN
                    Try
                        LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace("""Stage4""[""campaignsCount""] = ", "")
                        LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace("""", "")
                        LOGBOOK_FLT_CAMPAIGNS = LOGBOOK_FLT_CAMPAIGNS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Campaigns Flown")
                        LOGBOOK_FLT_CAMPAIGNS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Campaigns Flown")
                End Try

                'Get Pilot Total Missions Flown
                HOME_PROGRESS_BAR_01.Value = 50
                ' Missions and campaigns are read in this order, but the summary lists missions
                ' first. The order of the reads does not affect the display.
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Total Missions Flown")
                    Dim LOGBOOK_PILOT_MSN_FLOWN = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""missionsCount""]")
                    LOGBOOK_FLT_MISSIONS = LOGBOOK_PILOT_MSN_FLOWN
                    Try
                        LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace("""Stage4""[""missionsCount""] = ", "")
                        LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace("""", "")
                        LOGBOOK_FLT_MISSIONS = LOGBOOK_FLT_MISSIONS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Missions Flown")
                        LOGBOOK_FLT_MISSIONS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Missions Flown")
                End Try

                'Get Pilot Successful Refuels
                HOME_PROGRESS_BAR_01.Value = 55
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Successful Refuels")
                    ' The refuelings key feeds the Successful Aerial Refuels line.
                    Dim LOGBOOK_PILOT_AAREFUELS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""refuelings""]")
                    LOGBOOK_FLT_AAREFUELS = LOGBOOK_PILOT_AAREFUELS
                    Try
                        LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace("""Stage4""[""refuelings""] = ", "")
                        LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace("""", "")
                        LOGBOOK_FLT_AAREFUELS = LOGBOOK_FLT_AAREFUELS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Aerial Refuels")
                        LOGBOOK_FLT_AAREFUELS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total Successful Refuels")
                End Try

                'Get Pilot Successful Landings
                HOME_PROGRESS_BAR_01.Value = 60
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Successful Landings")
                    ' Landings and ejections are read separately but shown together on one line of
                    ' the flight-statistics box.
                    Dim LOGBOOK_PILOT_LANDINGS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""landings""]")
                    LOGBOOK_FLT_LANDINGS = LOGBOOK_PILOT_LANDINGS
                    Try
                        LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace("""Stage4""[""landings""] = ", "")
                        LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace("""", "")
                        LOGBOOK_FLT_LANDINGS = LOGBOOK_FLT_LANDINGS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Landings")
                        LOGBOOK_FLT_LANDINGS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total Successful Landings")
                End Try

                'Get Pilot Successful Ejections
                HOME_PROGRESS_BAR_01.Value = 65
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Successful Ejections")
                    ' Ejections fill the second half of the Landings / Ejections line.
                    Dim LOGBOOK_PILOT_EJECTIONS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""ejections""]")
                    LOGBOOK_FLT_EJECTIONS = LOGBOOK_PILOT_EJECTIONS
                    Try
                        LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace("""Stage4""[""ejections""] = ", "")
                        LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace("""", "")
                        LOGBOOK_FLT_EJECTIONS = LOGBOOK_FLT_EJECTIONS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Ejections")
                        LOGBOOK_FLT_EJECTIONS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total Successful Ejections")
                End Try

                'Get Pilot Total Air Air Kills
                HOME_PROGRESS_BAR_01.Value = 70
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Total AA KILLS")
                    ' The aaKills key feeds the Air To Air Kills line of the mission-statistics
                    ' box.
                    Dim LOGBOOK_PILOT_AA_KILLS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""aaKills""]")
                    LOGBOOK_FLT_AAKILLS = LOGBOOK_PILOT_AA_KILLS
                    Try
                        LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace("""Stage4""[""aaKills""] = ", "")
                        ' Unlike the other blocks, the comma is stripped before the quotes here.
                        ' The result is the same, since both only delete characters once the
                        ' prefix is gone.
                        LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace(",", "")
                        LOGBOOK_FLT_AAKILLS = LOGBOOK_FLT_AAKILLS.Replace("""", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful AA Kills")
                        LOGBOOK_FLT_AAKILLS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total AA KILLS")
                End Try

                'Get Pilot Total Air GND Kills
                HOME_PROGRESS_BAR_01.Value = 75
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Total AG KILLS")
                    ' Air-to-ground kills use the agKills key and the usual strip order.
                    Dim LOGBOOK_PILOT_AG_KILLS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""agKills""]")
                    LOGBOOK_FLT_AGKILLS = LOGBOOK_PILOT_AG_KILLS
                    Try
                        LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace("""Stage4""[""agKills""] = ", "")
                        LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace("""", "")
                        LOGBOOK_FLT_AGKILLS = LOGBOOK_FLT_AGKILLS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful AG Kills")
                        LOGBOOK_FLT_AGKILLS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total AG KILLS")
                End Try

                'Get Pilot Total Deaths
                HOME_PROGRESS_BAR_01.Value = 80
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Total Deaths")
                    ' Deaths and the kill ratio share one line in the mission-statistics box.
                    Dim LOGBOOK_PILOT_DEATHS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""deaths""]")
                    LOGBOOK_FLT_DEATHS = LOGBOOK_PILOT_DEATHS
                    Try
                        LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace("""Stage4""[""deaths""] = ", "")
                        LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace("""", "")
                        LOGBOOK_FLT_DEATHS = LOGBOOK_FLT_DEATHS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Deaths")
                        LOGBOOK_FLT_DEATHS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total Deaths")
                End Try

                'Get Pilot Total Kill : Death Ratio
                HOME_PROGRESS_BAR_01.Value = 85
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Total K:D Ratio")
                    ' The ratio is taken as stored in the logbook. Nothing here computes it from
                    ' kills and deaths.
                    Dim LOGBOOK_PILOT_KILLRATIO = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""killRatio""]")
                    LOGBOOK_FLT_KDRATIO = LOGBOOK_PILOT_KILLRATIO
                    Try
                        LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace("""Stage4""[""killRatio""] = ", "")
                        LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace("""", "")
                        LOGBOOK_FLT_KDRATIO = LOGBOOK_FLT_KDRATIO.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful K:D Ratio")
                        LOGBOOK_FLT_KDRATIO = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total K:D Ratio")
                End Try

                'Get Pilot Friendly AA Kills
                HOME_PROGRESS_BAR_01.Value = 90
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Friendly AA KILLS")
                    ' The faaKills and fagKills values fill the friendly-fire line as AA and AG.
                    Dim LOGBOOK_PILOT_FRIENDLY_AA_KILLS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""faaKills""]")
                    LOGBOOK_FLT_FAAKILLS = LOGBOOK_PILOT_FRIENDLY_AA_KILLS
                    Try
                        LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace("""Stage4""[""faaKills""] = ", "")
                        LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace("""", "")
                        LOGBOOK_FLT_FAAKILLS = LOGBOOK_FLT_FAAKILLS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Friendly AA Kills")
                        LOGBOOK_FLT_FAAKILLS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total Friendly AA KILLS")
                End Try

                'Get Pilot Friendly AG Kills
                HOME_PROGRESS_BAR_01.Value = 95
                Me.Update()
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Logbook / Pilot Friendly AG KILLS")
                    Dim LOGBOOK_PILOT_FRIENDLY_AG_KILLS = SearchFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua", """Stage4""[""fagKills""]")
                    LOGBOOK_FLT_FAGKILLS = LOGBOOK_PILOT_FRIENDLY_AG_KILLS
                    Try
                        LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace("""Stage4""[""fagKills""] = ", "")
                        LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace("""", "")
                        LOGBOOK_FLT_FAGKILLS = LOGBOOK_FLT_FAGKILLS.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Successful Friendldy AG Kills")
                        LOGBOOK_FLT_FAGKILLS = "No Data"
                    End Try

                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Logbook Total Friendly AG KILLS")
                End Try

                'Logbook Data Retrieved
                HOME_PROGRESS_BAR_01.Value = 100
                ' Marks the end of the per-key lookups. The summary boxes are written after End If
                ' below, on both branches.
                Me.Update()

            Else
                ' The file was not found, so no lookup ran and the LOGBOOK_* fields still hold
                ' whatever they held before this call.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Generate Logbook Data")
                ' These placeholder texts use the same three-box layout as the populated texts
                ' below. Execution continues past End If, so the block below immediately writes
                ' the boxes again from the current field values.
                HOME_LOGBOOK_PILOT_DATA.Text = "Logbook Pilot Information" & Environment.NewLine &
                    "    Pilot Nation: No Data" & Environment.NewLine &
                    "    Pilot Name: No Data" & Environment.NewLine &
                    "    Pilot Callsign: No Data" & Environment.NewLine &
                    "    Pilot Rank: No Data" & Environment.NewLine &
                    "    Pilot Sqn.: No Data" & Environment.NewLine &
                    "    Pilot Commission Date: No Data"

                ' The seven-line flight-statistics layout here matches the populated version, so
                ' both states look the same apart from the values.
                HOME_LOGBOOK_FLIGHT_DATA.Text = "Logbook Flight Statistics" & Environment.NewLine &
                    "    Total Flight Time (Hrs): No Data" & Environment.NewLine &
                    "    Total Daytime (Hrs): No Data" & Environment.NewLine &
                    "    Total Nighttime (Hrs): No Data" & Environment.NewLine &
                    "    Total Missions Flown: No Data" & Environment.NewLine &
                    "    Total Campaigns Flown: No Data" & Environment.NewLine &
                    "    Successful Aerial Refuels: No Data" & Environment.NewLine &
                    "    Landings: No Data / Ejections: No Data"

                ' The mission-statistics placeholders pair deaths with the kill ratio and AA with
                ' AG friendly fire, as the populated text does.
                HOME_LOGBOOK_MISSION_DATA.Text = "Logbook Mission Statistics" & Environment.NewLine &
                    "    Air To Air Kills: No Data" & Environment.NewLine &
                    "    Air To Ground Kills: No Data" & Environment.NewLine &
                    "    Deaths: No Data / Kill : Death Ratio: No Data" & Environment.NewLine &
                    "    Friendly Fire AA: No Data / AG: No Data"

            End If

            'Populate Logbook Text Box
            Try
                ' Runs on both branches. Concatenating with & turns a field that is Nothing into
                ' an empty string, so a never-set field shows as blank rather than throwing.
                ' Unlike the placeholder version, this pilot text ends with a trailing newline.
                HOME_LOGBOOK_PILOT_DATA.Text = "Logbook Pilot Information" & Environment.NewLine &
                    "    Pilot Nation: " & LOGBOOK_NATION & Environment.NewLine &
                    "    Pilot Name: " & LOGBOOK_NAME & Environment.NewLine &
                    "    Pilot Callsign: " & LOGBOOK_CALLSIGN & Environment.NewLine &
                    "    Pilot Rank: " & LOGBOOK_RANK & Environment.NewLine &
                    "    Pilot Sqn.: " & LOGBOOK_SQN & Environment.NewLine &
                    "    Pilot Commission Date: " & LOGBOOK_COMMISSIONED & Environment.NewLine

                ' The time lines use the _RND display strings, not the raw second counts, even
                ' though the labels say Hrs.
                HOME_LOGBOOK_FLIGHT_DATA.Text = "Logbook Flight Statistics" & Environment.NewLine &
                    "    Total Flight Time (Hrs): " & LOGBOOK_FLT_TIME_RND & Environment.NewLine &
                    "    Total Daytime (Hrs): " & LOGBOOK_FLT_TIME_DAY_RND & Environment.NewLine &
                    "    Total Nighttime (Hrs): " & LOGBOOK_FLT_TIME_NIGHT_RND & Environment.NewLine &
                    "    Total Missions Flown: " & LOGBOOK_FLT_MISSIONS & Environment.NewLine &
                    "    Total Campaigns Flown: " & LOGBOOK_FLT_CAMPAIGNS & Environment.NewLine &
                    "    Successful Aerial Refuels: " & LOGBOOK_FLT_AAREFUELS & Environment.NewLine &
                    "    Landings: " & LOGBOOK_FLT_LANDINGS & " / Ejections: " & LOGBOOK_FLT_EJECTIONS

                ' Pairs are joined with a slash on one line: deaths with kill ratio, and friendly
                ' AA with friendly AG kills.
                HOME_LOGBOOK_MISSION_DATA.Text = "Logbook Mission Statistics" & Environment.NewLine &
                    "    Air To Air Kills: " & LOGBOOK_FLT_AAKILLS & Environment.NewLine &
                    "    Air To Ground Kills: " & LOGBOOK_FLT_AGKILLS & Environment.NewLine &
                    "    Deaths: " & LOGBOOK_FLT_DEATHS & " / Kill : Death Ratio: " & LOGBOOK_FLT_KDRATIO & Environment.NewLine &
                    "    Friendly Fire AA: " & LOGBOOK_FLT_FAAKILLS & " / AG: " & LOGBOOK_FLT_FAGKILLS

            Catch ex As Exception
                ' If building the summary throws, the same No Data layout used for a missing file
                ' is shown instead.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Generate Logbook Data")
                ' Mirrors the missing-file placeholders line for line, so any layout change has to
                ' be made in both places.
                HOME_LOGBOOK_PILOT_DATA.Text = "Logbook Pilot Information" & Environment.NewLine &
                    "    Pilot Nation: No Data" & Environment.NewLine &
                    "    Pilot Name: No Data" & Environment.NewLine &
                    "    Pilot Callsign: No Data" & Environment.NewLine &
                    "    Pilot Rank: No Data" & Environment.NewLine &
                    "    Pilot Sqn.: No Data" & Environment.NewLine &
                    "    Pilot Commission Date: No Data"

                ' Kept in step with the flight-statistics layout above.
                HOME_LOGBOOK_FLIGHT_DATA.Text = "Logbook Flight Statistics" & Environment.NewLine &
                    "    Total Flight Time (Hrs): No Data" & Environment.NewLine &
                    "    Total Daytime (Hrs): No Data" & Environment.NewLine &
                    "    Total Nighttime (Hrs): No Data" & Environment.NewLine &
                    "    Total Missions Flown: No Data" & Environment.NewLine &
                    "    Total Campaigns Flown: No Data" & Environment.NewLine &
                    "    Successful Aerial Refuels: No Data" & Environment.NewLine &
                    "    Landings: No Data / Ejections: No Data"

                ' Kept in step with the mission-statistics layout above.
                HOME_LOGBOOK_MISSION_DATA.Text = "Logbook Mission Statistics" & Environment.NewLine &
                    "    Air To Air Kills: No Data" & Environment.NewLine &
                    "    Air To Ground Kills: No Data" & Environment.NewLine &
                    "    Deaths: No Data / Kill : Death Ratio: No Data" & Environment.NewLine &
                    "    Friendly Fire AA: No Data / AG: No Data"

            End Try

            'Delete logbook Temp File
            My.Computer.FileSystem.DeleteFile(SELECTED_SAVEGPATH & "\MissionEditor\logbook_temp.lua")

            'Logbook Scan Complete
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Pilot Logbook Scan Complete")
            ' At this point the temporary file has just been deleted. If it did not exist, that
            ' delete throws, and the outer Catch clears this flag instead.
            SCAN_ACTIVE = False
            ' Repaints once more so the completion line shows before the idle reset.
            Me.Update()

            'Set App Status Idle
            If APP_STARTUP = "False" Then
                ' Blocks the calling thread for 100 ms before the status controls are reset.
                Threading.Thread.Sleep(100)
                ' During startup these controls are left as they are. The reset only happens when
                ' APP_STARTUP holds the text False.
                HOME_APP_STATUS.Text = "APP STATUS: IDLE"
                HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Idle"
                ' The value is set to 0 before the bar is hidden, so it starts empty the next time
                ' it is shown.
                HOME_PROGRESS_BAR_01.Value = 0
                HOME_PROGRESS_BAR_01.Visible = False
                HOME_PROGRESS_PERCENT.Visible = False
            End If

        Catch ex As Exception
            ' Reached, for example, when the temporary file cannot be deleted, including when it
            ' was never there. The Lua file name in this message differs from logbook_temp.lua.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read logbook.lua File")
            ' Cleared here as well, so the flag does not stay set after a failure.
            SCAN_ACTIVE = False

            'Set App Status Idle
            If APP_STARTUP = "False" Then
                ' Same idle reset as the success path, but without the 100 ms pause.
                HOME_APP_STATUS.Text = "APP STATUS: IDLE"
                HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Idle"
                HOME_PROGRESS_BAR_01.Value = 0
                HOME_PROGRESS_BAR_01.Visible = False
                HOME_PROGRESS_PERCENT.Visible = False
            End If

        End Try
    End Sub

End Class
