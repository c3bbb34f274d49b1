' Reads serverSettings.lua under the selected save folder one setting at a time and leaves two
' results per setting in shared form fields: a raw copy taken right after SearchFile returns, and
' a cleaned value. The name, description and password are cleaned by LUA_STRING_VALUE. Every
' setting from the port onward instead loses its key prefix, all double quotes and all commas
' through plain Replace calls. Each of the 32 lookups has its own Try, so a failing setting logs a
' warning, adds to the failed counter and lets the rest continue, while progress bar steps and
' Me.Update keep the screen current. After the last lookup SERVER_OPTIONS_EDITOR_LOAD is called,
' the status controls return to idle and the stats panel is rewritten; when the file is missing
' under a configured folder, the user is asked whether to generate a default file or disable the
' editor.
Imports System.IO
Imports System.Net.Mail
Imports System.Net.NetworkInformation
Imports System.Threading
Imports MetroSet_UI.Components
Imports MetroSet_UI.Controls
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Does all of its work on the calling thread and never yields to the message loop, so the form
    ''' repaints only where Me.Update forces it or where the prompt box appears. SELECTED_SAVEGPATH
    ''' has to be set before the call, because the file path is built from it. The text "Not
    ''' Configured" in that field skips the missing-file prompt entirely.
    ''' </summary>
    Private Sub SERVER_OPTIONS_EDITOR_SCAN()
        ' The outer Try catches whatever the per-setting handlers let through, such as an error in
        ' the existence check, the prompt, file generation or a progress bar assignment. Its catch
        ' resets the status controls so the form does not keep showing an active scan, but it does
        ' not rewrite the stats panel.
        Try
            ' Every read below uses SERVER_OPTIONS_EDITOR_SERVERSCANFILE, set here to the file the
            ' existence check looks at.
            SERVER_OPTIONS_EDITOR_SERVERSCANFILE = SELECTED_SAVEGPATH & "\Config\serverSettings.lua"
            ' The check builds the same path string again instead of reading the field set just
            ' above, so both places must change together. Only an existing file leads to the 32
            ' lookups; otherwise control goes to the Else branch, and the counters are not reset
            ' there, so the closing stats text shows the values left from the previous run.
            If My.Computer.FileSystem.FileExists(SELECTED_SAVEGPATH & "\Config\serverSettings.lua") = True Then
                'Start Up App Status
                HOME_APP_STATUS.Text = "APP STATUS: SCANNING SERVER VALUES..."
                ' The status label and the scanner button are switched to their active text before
                ' any work starts; the closing block and the outer catch both set them back to
                ' their idle text.
                HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Active"
                HOME_PROGRESS_PERCENT.Visible = True
                ' The bar stays visible until the closing block or the outer catch hides it,
                ' whether or not SERVER_OPTIONS_EDITOR_LOAD succeeds.
                HOME_PROGRESS_BAR_01.Visible = True
                'Start Up Scan for serverSettings.lua
                SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED = 0
                ' Of the five counters, only SCANNED and FAIL change inside this method; SKIPPED,
                ' SUCCESS and EXCEPTIONS are only zeroed here, and the closing stats text shows
                ' whatever they hold once SERVER_OPTIONS_EDITOR_LOAD has returned.
                SERVER_OPTIONS_EDITOR_SETTINGS_SKIPPED = 0
                SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = 0
                SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = 0
                SERVER_OPTIONS_EDITOR_SETTINGS_EXCEPTIONS = 0

                ' All five counters are zero at this point, so the panel shows zeros for the whole
                ' scan; it is written only once more, after SERVER_OPTIONS_EDITOR_LOAD, not after
                ' each setting. The Values Failed term lets the & operator convert the Integer,
                ' which gives the same text as the ToString calls on the other terms.
                SERVER_SETTINGS_LOAD_STATS.Text = "Server Setting Loading Stats:" & Environment.NewLine & _
                "  Values Scanned: " & SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED.ToString & Environment.NewLine & _
                "  Values Skipped: " & SERVER_OPTIONS_EDITOR_SETTINGS_SKIPPED.ToString & Environment.NewLine & _
                "  Values Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_FAIL & Environment.NewLine & _
                "  Values Loaded Success: " & SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS.ToString & Environment.NewLine & _
                "  Values Loaded Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_EXCEPTIONS.ToString
                ' The reset matters because every section adds to the current Value. The steps are
                ' 4, 5, 4, 4, 4 and 4 for the first six settings and 3 for each of the next 25, so
                ' the bar reaches 25 + 75 = 100 after event_Crash. Without the reset a second scan
                ' would start from the first scan's total.
                HOME_PROGRESS_BAR_01.Value = 0
                ' Control.Update repaints the form's invalidated areas at once. Because the scan
                ' holds the thread, each Me.Update is the point at which the new label text, log
                ' lines and bar value actually appear on screen.
                Me.Update()

                'Server Name Option
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning Server Settings File")
                ' Each log entry is built as newline, then CUR_DATE, TIME, a category and the
                ' message; because the newline comes first, the textbox never ends with an empty
                ' line after an append.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Name")
                ' Each setting has its own Try, so an exception while reading one setting is
                ' logged and counted and the scan moves on to the next. The order of the sections
                ' fixes the order of the log lines and of the progress steps.
                Try
                    ' The search key is the Lua table key with its brackets and quotes, ["name"].
                    ' Nothing here checks that the returned text belongs to that key; the cleanup
                    ' below works on whatever comes back, and the raw copy keeps it as it was
                    ' returned.
                    SERVER_OPTIONS_EDITOR_NAME = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""name""]") 'OK
                    ' In Visual Basic, comparing a String with = Nothing is also true for the
                    ' empty string, so both a missing result and "" become "UNREAD". That marker
                    ' has no "=" and no quotes, so it passes through the cleanup below unchanged.
                    ' It is then counted as scanned, not failed, and the raw copy holds "UNREAD"
                    ' rather than Nothing.
                    If SERVER_OPTIONS_EDITOR_NAME = Nothing Then
                        SERVER_OPTIONS_EDITOR_NAME = "UNREAD"
                    End If
                    'Store Raw Result for Later Compare
                    SERVER_OPTIONS_EDITOR_NAME_RAW = SERVER_OPTIONS_EDITOR_NAME
                    'Trim UnNecessary Data
                    SERVER_OPTIONS_EDITOR_NAME = SERVER_OPTIONS_EDITOR_NAME.Trim
                    ' Worked example: ["name"] = "My Server", loses the key, the "=" with any
                    ' spacing, the enclosing quotes and the line's comma, and ends as My Server.
                    ' Quotes, commas and escapes inside the value stay, so "Alpha, Bravo" ends as
                    ' Alpha, Bravo, in the file's own form that the save looks for.
                    SERVER_OPTIONS_EDITOR_NAME = LUA_STRING_VALUE(SERVER_OPTIONS_EDITOR_NAME)
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    ' Reached when SearchFile or LUA_STRING_VALUE throws. The name gets the same
                    ' UNREAD marker as an empty result, but the count moves to FAIL instead of
                    ' SCANNED. The raw copy is only updated if the exception came after it was
                    ' taken, so a SearchFile failure leaves the previous scan's raw copy in place.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Name")
                    SERVER_OPTIONS_EDITOR_NAME = "UNREAD"
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                ' Only the description steps the bar by 5; the name, password, port, ping and
                ' player settings step it by 4, and all later settings by 3.
                HOME_PROGRESS_BAR_01.Value += 4
                Me.Update()

                'Server Description Setting
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Description")
                Try
                    ' Same pattern as the name under the ["description"] key. An empty result
                    ' becomes UNREAD before the raw copy is taken, so after a normal pass through
                    ' this block the raw copy never holds an empty string or Nothing.
                    SERVER_OPTIONS_EDITOR_DESC = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""description""]") 'OK
                    If SERVER_OPTIONS_EDITOR_DESC = Nothing Then
                        SERVER_OPTIONS_EDITOR_DESC = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_DESC_RAW = SERVER_OPTIONS_EDITOR_DESC
                    SERVER_OPTIONS_EDITOR_DESC = SERVER_OPTIONS_EDITOR_DESC.Trim
                    ' Description text keeps its own commas and quotes because it goes through
                    ' LUA_STRING_VALUE. The blanket Replace calls used from the port onward would
                    ' turn ["description"] = "Fly, fight, win", into Fly fight win, since they
                    ' drop every quote and every comma.
                    SERVER_OPTIONS_EDITOR_DESC = LUA_STRING_VALUE(SERVER_OPTIONS_EDITOR_DESC)
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Description")
                    SERVER_OPTIONS_EDITOR_DESC = "UNREAD"
                    ' A failed description gets the UNREAD marker just like the name, so later
                    ' code cannot tell a thrown read from an empty one by the value alone, only
                    ' through the counters and the log.
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 5
                Me.Update()

                'Server Passowrd
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Password")
                Try
                    ' The log never contains the password value, only the fixed step text.
                    SERVER_OPTIONS_EDITOR_PASS = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""password""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_PASS = Nothing Then
                        SERVER_OPTIONS_EDITOR_PASS = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PASS_RAW = SERVER_OPTIONS_EDITOR_PASS
                    SERVER_OPTIONS_EDITOR_PASS = SERVER_OPTIONS_EDITOR_PASS.Trim
                    ' The password also goes through LUA_STRING_VALUE, so commas or quotes inside
                    ' it are kept rather than removed by the port-style cleanup.
                    SERVER_OPTIONS_EDITOR_PASS = LUA_STRING_VALUE(SERVER_OPTIONS_EDITOR_PASS)
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Password")
                    ' Unlike the name and description handlers, this catch leaves
                    ' SERVER_OPTIONS_EDITOR_PASS as it stood when the exception happened: the
                    ' previous scan's value if SearchFile threw, or the trimmed result if
                    ' LUA_STRING_VALUE threw. Every handler from the port to event_Takeoff behaves
                    ' the same way.
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 4
                Me.Update()

                'Server Port
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Port #")
                Try
                    ' From the port onward no LUA_STRING_VALUE call is made; the three Replace
                    ' calls below do the cleanup. String.Replace is ordinal and case-sensitive,
                    ' and it removes every occurrence, not just a leading one.
                    SERVER_OPTIONS_EDITOR_PORT = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""port""]") 'OK
                    If SERVER_OPTIONS_EDITOR_PORT = Nothing Then
                        SERVER_OPTIONS_EDITOR_PORT = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PORT_RAW = SERVER_OPTIONS_EDITOR_PORT
                    SERVER_OPTIONS_EDITOR_PORT = SERVER_OPTIONS_EDITOR_PORT.Trim
                    ' Worked example: ["port"] = 12345, trims to itself, loses the key prefix to
                    ' leave 12345, and then loses the comma to end as 12345. The prefix text needs
                    ' exactly one space on each side of the =. For ["port"]=12345, the prefix
                    ' stays, quote removal leaves [port]=12345, and comma removal gives
                    ' [port]=12345.
                    SERVER_OPTIONS_EDITOR_PORT = SERVER_OPTIONS_EDITOR_PORT.Replace("[""port""] = ", "")
                    ' Removes every double quote, not only an enclosing pair, so a quoted value
                    ' and an unquoted one both end bare; the UNREAD marker has no quotes and
                    ' passes through unchanged.
                    SERVER_OPTIONS_EDITOR_PORT = SERVER_OPTIONS_EDITOR_PORT.Replace("""", "")
                    ' Trim has already run, so whitespace between the value and its comma stays:
                    ' ["port"] = 12345 , ends as 12345 with a trailing space. If the returned text
                    ' carries anything after the comma, such as a Lua comment, that is kept too,
                    ' minus its commas and quotes.
                    SERVER_OPTIONS_EDITOR_PORT = SERVER_OPTIONS_EDITOR_PORT.Replace(",", "")
                    ' The count rises even when the value is UNREAD or still holds an unmatched
                    ' prefix, so it counts lookups that completed, not values that are usable.
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Port")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 4
                Me.Update()

                'Server Max Ping (ms)
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Ping (ms)")
                Try
                    ' The key is ["maxPing"] in camel case. Since the prefix Replace is
                    ' case-sensitive, any other casing in the returned text would leave the prefix
                    ' in the cleaned value, as in the port example.
                    SERVER_OPTIONS_EDITOR_PING = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""maxPing""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_PING = Nothing Then
                        SERVER_OPTIONS_EDITOR_PING = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PING_RAW = SERVER_OPTIONS_EDITOR_PING
                    SERVER_OPTIONS_EDITOR_PING = SERVER_OPTIONS_EDITOR_PING.Trim
                    SERVER_OPTIONS_EDITOR_PING = SERVER_OPTIONS_EDITOR_PING.Replace("[""maxPing""] = ", "")
                    SERVER_OPTIONS_EDITOR_PING = SERVER_OPTIONS_EDITOR_PING.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PING = SERVER_OPTIONS_EDITOR_PING.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Ping")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                ' This is the fifth step of 4, bringing the bar to 21 after the ping setting.
                HOME_PROGRESS_BAR_01.Value += 4
                Me.Update()

                'Server Maximum Players
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Max Players")
                Try
                    ' Like the port and ping, the player limit stays a String; no numeric parse
                    ' happens in this method, so a non-numeric entry reaches
                    ' SERVER_OPTIONS_EDITOR_LOAD as it is.
                    SERVER_OPTIONS_EDITOR_PLYR = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""maxPlayers""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_PLYR = Nothing Then
                        SERVER_OPTIONS_EDITOR_PLYR = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PLYR_RAW = SERVER_OPTIONS_EDITOR_PLYR
                    SERVER_OPTIONS_EDITOR_PLYR = SERVER_OPTIONS_EDITOR_PLYR.Trim
                    SERVER_OPTIONS_EDITOR_PLYR = SERVER_OPTIONS_EDITOR_PLYR.Replace("[""maxPlayers""] = ", "")
                    SERVER_OPTIONS_EDITOR_PLYR = SERVER_OPTIONS_EDITOR_PLYR.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PLYR = SERVER_OPTIONS_EDITOR_PLYR.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Player Max")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 4
                Me.Update()

                'Server Resume Mode
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Resume Mode")
                Try
                    ' Keys with underscores are handled like any other; only the exact text of the
                    ' bracketed key followed by " = " decides whether the prefix comes off.
                    SERVER_OPTIONS_EDITOR_RSMD = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""resume_mode""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_RSMD = Nothing Then
                        SERVER_OPTIONS_EDITOR_RSMD = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_RSMD_RAW = SERVER_OPTIONS_EDITOR_RSMD
                    SERVER_OPTIONS_EDITOR_RSMD = SERVER_OPTIONS_EDITOR_RSMD.Trim
                    SERVER_OPTIONS_EDITOR_RSMD = SERVER_OPTIONS_EDITOR_RSMD.Replace("[""resume_mode""] = ", "")
                    SERVER_OPTIONS_EDITOR_RSMD = SERVER_OPTIONS_EDITOR_RSMD.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_RSMD = SERVER_OPTIONS_EDITOR_RSMD.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Resume Mode")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                ' The first of the 25 steps of 3. The bar stood at 25 after the six earlier
                ' settings and ends at 100 after event_Crash.
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Public Visibility
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Public Visibility")
                Try
                    ' Settings that look like switches are still stored as text. A line such as
                    ' ["isPublic"] = true, ends as the string true, and no conversion to Boolean
                    ' happens here.
                    SERVER_OPTIONS_EDITOR_PUBL = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""isPublic""]") 'OK
                    If SERVER_OPTIONS_EDITOR_PUBL = Nothing Then
                        SERVER_OPTIONS_EDITOR_PUBL = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PUBL_RAW = SERVER_OPTIONS_EDITOR_PUBL
                    SERVER_OPTIONS_EDITOR_PUBL = SERVER_OPTIONS_EDITOR_PUBL.Trim
                    SERVER_OPTIONS_EDITOR_PUBL = SERVER_OPTIONS_EDITOR_PUBL.Replace("[""isPublic""] = ", "")
                    SERVER_OPTIONS_EDITOR_PUBL = SERVER_OPTIONS_EDITOR_PUBL.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PUBL = SERVER_OPTIONS_EDITOR_PUBL.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Public Visibility")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Voice Chat Enabled
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Voice Chat Enabled")
                Try
                    ' The field is named for voice chat, but the file key is voice_chat_server;
                    ' the key in SearchFile and in the Replace text is what has to match the file.
                    SERVER_OPTIONS_EDITOR_VOICE = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""voice_chat_server""]") 'OK
                    If SERVER_OPTIONS_EDITOR_VOICE = Nothing Then
                        SERVER_OPTIONS_EDITOR_VOICE = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_VOICE_RAW = SERVER_OPTIONS_EDITOR_VOICE
                    SERVER_OPTIONS_EDITOR_VOICE = SERVER_OPTIONS_EDITOR_VOICE.Trim
                    SERVER_OPTIONS_EDITOR_VOICE = SERVER_OPTIONS_EDITOR_VOICE.Replace("[""voice_chat_server""] = ", "")
                    SERVER_OPTIONS_EDITOR_VOICE = SERVER_OPTIONS_EDITOR_VOICE.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_VOICE = SERVER_OPTIONS_EDITOR_VOICE.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Voice Chat")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Pause on Load
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Pause / Load")
                Try
                    SERVER_OPTIONS_EDITOR_PAUSE = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""pause_on_load""]") 'OK
                    If SERVER_OPTIONS_EDITOR_PAUSE = Nothing Then
                        SERVER_OPTIONS_EDITOR_PAUSE = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PAUSE_RAW = SERVER_OPTIONS_EDITOR_PAUSE
                    SERVER_OPTIONS_EDITOR_PAUSE = SERVER_OPTIONS_EDITOR_PAUSE.Trim
                    ' Each section's Replace text has to repeat its SearchFile key exactly;
                    ' changing the key in one place but not the other leaves the prefix inside the
                    ' cleaned value.
                    SERVER_OPTIONS_EDITOR_PAUSE = SERVER_OPTIONS_EDITOR_PAUSE.Replace("[""pause_on_load""] = ", "")
                    SERVER_OPTIONS_EDITOR_PAUSE = SERVER_OPTIONS_EDITOR_PAUSE.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PAUSE = SERVER_OPTIONS_EDITOR_PAUSE.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pause on Load")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Pause without Clients
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Pause / Clients")
                Try
                    ' The pause_without_clients lookup does not depend on the pause_on_load
                    ' result; each pause setting is read and cleaned on its own.
                    SERVER_OPTIONS_EDITOR_PAUSEUSERS = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""pause_without_clients""]") 'OK
                    If SERVER_OPTIONS_EDITOR_PAUSEUSERS = Nothing Then
                        SERVER_OPTIONS_EDITOR_PAUSEUSERS = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW = SERVER_OPTIONS_EDITOR_PAUSEUSERS
                    SERVER_OPTIONS_EDITOR_PAUSEUSERS = SERVER_OPTIONS_EDITOR_PAUSEUSERS.Trim
                    SERVER_OPTIONS_EDITOR_PAUSEUSERS = SERVER_OPTIONS_EDITOR_PAUSEUSERS.Replace("[""pause_without_clients""] = ", "")
                    SERVER_OPTIONS_EDITOR_PAUSEUSERS = SERVER_OPTIONS_EDITOR_PAUSEUSERS.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PAUSEUSERS = SERVER_OPTIONS_EDITOR_PAUSEUSERS.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pause Users")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Mission Loop
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Mission / Loop")
                Try
                    ' Loop and shuffle are two separate lookups, and a failure in one does not
                    ' affect the other.
                    SERVER_OPTIONS_EDITOR_MSNLOOP = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""listLoop""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_MSNLOOP = Nothing Then
                        SERVER_OPTIONS_EDITOR_MSNLOOP = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_MSNLOOP_RAW = SERVER_OPTIONS_EDITOR_MSNLOOP
                    SERVER_OPTIONS_EDITOR_MSNLOOP = SERVER_OPTIONS_EDITOR_MSNLOOP.Trim
                    SERVER_OPTIONS_EDITOR_MSNLOOP = SERVER_OPTIONS_EDITOR_MSNLOOP.Replace("[""listLoop""] = ", "")
                    SERVER_OPTIONS_EDITOR_MSNLOOP = SERVER_OPTIONS_EDITOR_MSNLOOP.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_MSNLOOP = SERVER_OPTIONS_EDITOR_MSNLOOP.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Mission Loop")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Mission Shuffle
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Mission / Shuffle")
                Try
                    SERVER_OPTIONS_EDITOR_MSNSHFL = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""listShuffle""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_MSNSHFL = Nothing Then
                        SERVER_OPTIONS_EDITOR_MSNSHFL = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_MSNSHFL_RAW = SERVER_OPTIONS_EDITOR_MSNSHFL
                    SERVER_OPTIONS_EDITOR_MSNSHFL = SERVER_OPTIONS_EDITOR_MSNSHFL.Trim
                    SERVER_OPTIONS_EDITOR_MSNSHFL = SERVER_OPTIONS_EDITOR_MSNSHFL.Replace("[""listShuffle""] = ", "")
                    SERVER_OPTIONS_EDITOR_MSNSHFL = SERVER_OPTIONS_EDITOR_MSNSHFL.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_MSNSHFL = SERVER_OPTIONS_EDITOR_MSNSHFL.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Mission Shuffle")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Players Pools
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Player Pool")
                Try
                    ' allow_players_pool begins the run of allow_ keys, each cleaned by the same
                    ' three Replace calls.
                    SERVER_OPTIONS_EDITOR_PLYPL = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""allow_players_pool""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_PLYPL = Nothing Then
                        SERVER_OPTIONS_EDITOR_PLYPL = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PLYPL_RAW = SERVER_OPTIONS_EDITOR_PLYPL
                    SERVER_OPTIONS_EDITOR_PLYPL = SERVER_OPTIONS_EDITOR_PLYPL.Trim
                    SERVER_OPTIONS_EDITOR_PLYPL = SERVER_OPTIONS_EDITOR_PLYPL.Replace("[""allow_players_pool""] = ", "")
                    SERVER_OPTIONS_EDITOR_PLYPL = SERVER_OPTIONS_EDITOR_PLYPL.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PLYPL = SERVER_OPTIONS_EDITOR_PLYPL.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Players Pools")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Dynamic Radio
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Dynamic Radio")
                Try
                    SERVER_OPTIONS_EDITOR_DYNR = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""allow_dynamic_radio""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_DYNR = Nothing Then
                        SERVER_OPTIONS_EDITOR_DYNR = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_DYNR_RAW = SERVER_OPTIONS_EDITOR_DYNR
                    SERVER_OPTIONS_EDITOR_DYNR = SERVER_OPTIONS_EDITOR_DYNR.Trim
                    SERVER_OPTIONS_EDITOR_DYNR = SERVER_OPTIONS_EDITOR_DYNR.Replace("[""allow_dynamic_radio""] = ", "")
                    SERVER_OPTIONS_EDITOR_DYNR = SERVER_OPTIONS_EDITOR_DYNR.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_DYNR = SERVER_OPTIONS_EDITOR_DYNR.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Dynamic Radio")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Allow Trial Only Clients
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Trial Only Accts")
                Try
                    ' The trial setting's field is named TRIAL while its key is
                    ' allow_trial_only_clients; the key text is what has to match the file.
                    SERVER_OPTIONS_EDITOR_TRIAL = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""allow_trial_only_clients""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_TRIAL = Nothing Then
                        SERVER_OPTIONS_EDITOR_TRIAL = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_TRIAL_RAW = SERVER_OPTIONS_EDITOR_TRIAL
                    SERVER_OPTIONS_EDITOR_TRIAL = SERVER_OPTIONS_EDITOR_TRIAL.Trim
                    SERVER_OPTIONS_EDITOR_TRIAL = SERVER_OPTIONS_EDITOR_TRIAL.Replace("[""allow_trial_only_clients""] = ", "")
                    SERVER_OPTIONS_EDITOR_TRIAL = SERVER_OPTIONS_EDITOR_TRIAL.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_TRIAL = SERVER_OPTIONS_EDITOR_TRIAL.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Trial Clients")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Sensor Export
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Sensor Export")
                Try
                    ' The three export settings that follow differ only in their key, field and
                    ' log text.
                    SERVER_OPTIONS_EDITOR_SNSR = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""allow_sensor_export""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_SNSR = Nothing Then
                        SERVER_OPTIONS_EDITOR_SNSR = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_SNSR_RAW = SERVER_OPTIONS_EDITOR_SNSR
                    SERVER_OPTIONS_EDITOR_SNSR = SERVER_OPTIONS_EDITOR_SNSR.Trim
                    SERVER_OPTIONS_EDITOR_SNSR = SERVER_OPTIONS_EDITOR_SNSR.Replace("[""allow_sensor_export""] = ", "")
                    SERVER_OPTIONS_EDITOR_SNSR = SERVER_OPTIONS_EDITOR_SNSR.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_SNSR = SERVER_OPTIONS_EDITOR_SNSR.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Sensor Export")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Object Export
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Object Export")
                Try
                    SERVER_OPTIONS_EDITOR_OBJE = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""allow_object_export""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_OBJE = Nothing Then
                        SERVER_OPTIONS_EDITOR_OBJE = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_OBJE_RAW = SERVER_OPTIONS_EDITOR_OBJE
                    SERVER_OPTIONS_EDITOR_OBJE = SERVER_OPTIONS_EDITOR_OBJE.Trim
                    SERVER_OPTIONS_EDITOR_OBJE = SERVER_OPTIONS_EDITOR_OBJE.Replace("[""allow_object_export""] = ", "")
                    SERVER_OPTIONS_EDITOR_OBJE = SERVER_OPTIONS_EDITOR_OBJE.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_OBJE = SERVER_OPTIONS_EDITOR_OBJE.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Object Export")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Ownship Export
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Ownship Export")
                Try
                    SERVER_OPTIONS_EDITOR_OWNE = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""allow_ownship_export""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_OWNE = Nothing Then
                        SERVER_OPTIONS_EDITOR_OWNE = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_OWNE_RAW = SERVER_OPTIONS_EDITOR_OWNE
                    SERVER_OPTIONS_EDITOR_OWNE = SERVER_OPTIONS_EDITOR_OWNE.Trim
                    SERVER_OPTIONS_EDITOR_OWNE = SERVER_OPTIONS_EDITOR_OWNE.Replace("[""allow_ownship_export""] = ", "")
                    SERVER_OPTIONS_EDITOR_OWNE = SERVER_OPTIONS_EDITOR_OWNE.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_OWNE = SERVER_OPTIONS_EDITOR_OWNE.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Ownship Export")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Change Livery Type
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Player Change Livery")
                Try
                    ' The livery field reads the allow_change_skin key. The log text and the field
                    ' name say livery, but the file key is what SearchFile and the Replace must
                    ' use.
                    SERVER_OPTIONS_EDITOR_LVRY = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""allow_change_skin""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_LVRY = Nothing Then
                        SERVER_OPTIONS_EDITOR_LVRY = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_LVRY_RAW = SERVER_OPTIONS_EDITOR_LVRY
                    SERVER_OPTIONS_EDITOR_LVRY = SERVER_OPTIONS_EDITOR_LVRY.Trim
                    SERVER_OPTIONS_EDITOR_LVRY = SERVER_OPTIONS_EDITOR_LVRY.Replace("[""allow_change_skin""] = ", "")
                    SERVER_OPTIONS_EDITOR_LVRY = SERVER_OPTIONS_EDITOR_LVRY.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_LVRY = SERVER_OPTIONS_EDITOR_LVRY.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Change Livery ")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Change Tail Number Edit
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Player Change Tail #")
                Try
                    SERVER_OPTIONS_EDITOR_TAIL = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""allow_change_tailno""]") 'OK
                    If SERVER_OPTIONS_EDITOR_TAIL = Nothing Then
                        SERVER_OPTIONS_EDITOR_TAIL = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_TAIL_RAW = SERVER_OPTIONS_EDITOR_TAIL
                    SERVER_OPTIONS_EDITOR_TAIL = SERVER_OPTIONS_EDITOR_TAIL.Trim
                    SERVER_OPTIONS_EDITOR_TAIL = SERVER_OPTIONS_EDITOR_TAIL.Replace("[""allow_change_tailno""] = ", "")
                    SERVER_OPTIONS_EDITOR_TAIL = SERVER_OPTIONS_EDITOR_TAIL.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_TAIL = SERVER_OPTIONS_EDITOR_TAIL.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Change Tail Number")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Screenshot Enabled
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Server Client Screenshots")
                Try
                    ' server_can_screenshot is cleaned the same way as the allow_ keys before it.
                    SERVER_OPTIONS_EDITOR_SCRS = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""server_can_screenshot""]")
                    If SERVER_OPTIONS_EDITOR_SCRS = Nothing Then
                        SERVER_OPTIONS_EDITOR_SCRS = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_SCRS_RAW = SERVER_OPTIONS_EDITOR_SCRS
                    SERVER_OPTIONS_EDITOR_SCRS = SERVER_OPTIONS_EDITOR_SCRS.Trim
                    SERVER_OPTIONS_EDITOR_SCRS = SERVER_OPTIONS_EDITOR_SCRS.Replace("[""server_can_screenshot""] = ", "")
                    SERVER_OPTIONS_EDITOR_SCRS = SERVER_OPTIONS_EDITOR_SCRS.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_SCRS = SERVER_OPTIONS_EDITOR_SCRS.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Can Screenshot")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Pure Client
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Require / Pure Client")
                Try
                    ' The four require_pure_ settings are read in the order clients, models,
                    ' textures, scripts, which is also the order of their log lines.
                    SERVER_OPTIONS_EDITOR_PURECLIENT = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""require_pure_clients""]") 'OK
                    If SERVER_OPTIONS_EDITOR_PURECLIENT = Nothing Then
                        SERVER_OPTIONS_EDITOR_PURECLIENT = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PURECLIENT_RAW = SERVER_OPTIONS_EDITOR_PURECLIENT
                    SERVER_OPTIONS_EDITOR_PURECLIENT = SERVER_OPTIONS_EDITOR_PURECLIENT.Trim
                    SERVER_OPTIONS_EDITOR_PURECLIENT = SERVER_OPTIONS_EDITOR_PURECLIENT.Replace("[""require_pure_clients""] = ", "")
                    SERVER_OPTIONS_EDITOR_PURECLIENT = SERVER_OPTIONS_EDITOR_PURECLIENT.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PURECLIENT = SERVER_OPTIONS_EDITOR_PURECLIENT.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pure Client")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Pure Models
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Require / Pure Models")
                Try
                    SERVER_OPTIONS_EDITOR_PUREMODEL = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""require_pure_models""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_PUREMODEL = Nothing Then
                        SERVER_OPTIONS_EDITOR_PUREMODEL = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PUREMODEL_RAW = SERVER_OPTIONS_EDITOR_PUREMODEL
                    SERVER_OPTIONS_EDITOR_PUREMODEL = SERVER_OPTIONS_EDITOR_PUREMODEL.Trim
                    SERVER_OPTIONS_EDITOR_PUREMODEL = SERVER_OPTIONS_EDITOR_PUREMODEL.Replace("[""require_pure_models""] = ", "")
                    SERVER_OPTIONS_EDITOR_PUREMODEL = SERVER_OPTIONS_EDITOR_PUREMODEL.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PUREMODEL = SERVER_OPTIONS_EDITOR_PUREMODEL.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pure Models")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Pure Textures
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Require / Pure Textures")
                Try
                    SERVER_OPTIONS_EDITOR_PURETEX = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""require_pure_textures""]") 'OK
                    If SERVER_OPTIONS_EDITOR_PURETEX = Nothing Then
                        SERVER_OPTIONS_EDITOR_PURETEX = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PURETEX_RAW = SERVER_OPTIONS_EDITOR_PURETEX
                    SERVER_OPTIONS_EDITOR_PURETEX = SERVER_OPTIONS_EDITOR_PURETEX.Trim
                    SERVER_OPTIONS_EDITOR_PURETEX = SERVER_OPTIONS_EDITOR_PURETEX.Replace("[""require_pure_textures""] = ", "")
                    SERVER_OPTIONS_EDITOR_PURETEX = SERVER_OPTIONS_EDITOR_PURETEX.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PURETEX = SERVER_OPTIONS_EDITOR_PURETEX.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pure Textures")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Server Pure Scripts
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Require / Pure Scripts")
                Try
                    SERVER_OPTIONS_EDITOR_PURESCRIPT = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""require_pure_scripts""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_PURESCRIPT = Nothing Then
                        SERVER_OPTIONS_EDITOR_PURESCRIPT = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW = SERVER_OPTIONS_EDITOR_PURESCRIPT
                    SERVER_OPTIONS_EDITOR_PURESCRIPT = SERVER_OPTIONS_EDITOR_PURESCRIPT.Trim
                    SERVER_OPTIONS_EDITOR_PURESCRIPT = SERVER_OPTIONS_EDITOR_PURESCRIPT.Replace("[""require_pure_scripts""] = ", "")
                    SERVER_OPTIONS_EDITOR_PURESCRIPT = SERVER_OPTIONS_EDITOR_PURESCRIPT.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_PURESCRIPT = SERVER_OPTIONS_EDITOR_PURESCRIPT.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pure Scripts")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Events Connect
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Connect")
                Try
                    ' The event keys have a capital letter after the underscore, as in
                    ' event_Connect. The case-sensitive prefix Replace only removes that exact
                    ' spelling.
                    SERVER_OPTIONS_EDITOR_EVENTCONN = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""event_Connect""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_EVENTCONN = Nothing Then
                        SERVER_OPTIONS_EDITOR_EVENTCONN = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_EVENTCONN_RAW = SERVER_OPTIONS_EDITOR_EVENTCONN
                    SERVER_OPTIONS_EDITOR_EVENTCONN = SERVER_OPTIONS_EDITOR_EVENTCONN.Trim
                    SERVER_OPTIONS_EDITOR_EVENTCONN = SERVER_OPTIONS_EDITOR_EVENTCONN.Replace("[""event_Connect""] = ", "")
                    SERVER_OPTIONS_EDITOR_EVENTCONN = SERVER_OPTIONS_EDITOR_EVENTCONN.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_EVENTCONN = SERVER_OPTIONS_EDITOR_EVENTCONN.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Connect")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Events Role
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Role")
                Try
                    SERVER_OPTIONS_EDITOR_EVENTROLE = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""event_Role""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_EVENTROLE = Nothing Then
                        SERVER_OPTIONS_EDITOR_EVENTROLE = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_EVENTROLE_RAW = SERVER_OPTIONS_EDITOR_EVENTROLE
                    SERVER_OPTIONS_EDITOR_EVENTROLE = SERVER_OPTIONS_EDITOR_EVENTROLE.Trim
                    SERVER_OPTIONS_EDITOR_EVENTROLE = SERVER_OPTIONS_EDITOR_EVENTROLE.Replace("[""event_Role""] = ", "")
                    SERVER_OPTIONS_EDITOR_EVENTROLE = SERVER_OPTIONS_EDITOR_EVENTROLE.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_EVENTROLE = SERVER_OPTIONS_EDITOR_EVENTROLE.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Role")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Events Ejecting
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Ejection")
                Try
                    SERVER_OPTIONS_EDITOR_EVENTEJECT = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""event_Ejecting""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_EVENTEJECT = Nothing Then
                        SERVER_OPTIONS_EDITOR_EVENTEJECT = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW = SERVER_OPTIONS_EDITOR_EVENTEJECT
                    SERVER_OPTIONS_EDITOR_EVENTEJECT = SERVER_OPTIONS_EDITOR_EVENTEJECT.Trim
                    SERVER_OPTIONS_EDITOR_EVENTEJECT = SERVER_OPTIONS_EDITOR_EVENTEJECT.Replace("[""event_Ejecting""] = ", "")
                    SERVER_OPTIONS_EDITOR_EVENTEJECT = SERVER_OPTIONS_EDITOR_EVENTEJECT.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_EVENTEJECT = SERVER_OPTIONS_EDITOR_EVENTEJECT.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Eject")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Events KIll
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Kill")
                Try
                    SERVER_OPTIONS_EDITOR_EVENTKILL = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""event_Kill""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_EVENTKILL = Nothing Then
                        SERVER_OPTIONS_EDITOR_EVENTKILL = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_EVENTKILL_RAW = SERVER_OPTIONS_EDITOR_EVENTKILL
                    SERVER_OPTIONS_EDITOR_EVENTKILL = SERVER_OPTIONS_EDITOR_EVENTKILL.Trim
                    SERVER_OPTIONS_EDITOR_EVENTKILL = SERVER_OPTIONS_EDITOR_EVENTKILL.Replace("[""event_Kill""] = ", "")
                    SERVER_OPTIONS_EDITOR_EVENTKILL = SERVER_OPTIONS_EDITOR_EVENTKILL.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_EVENTKILL = SERVER_OPTIONS_EDITOR_EVENTKILL.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Kill")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Events Crash
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Crash")
                Try
                    SERVER_OPTIONS_EDITOR_EVENTCRASH = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""event_Crash""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_EVENTCRASH = Nothing Then
                        SERVER_OPTIONS_EDITOR_EVENTCRASH = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW = SERVER_OPTIONS_EDITOR_EVENTCRASH
                    SERVER_OPTIONS_EDITOR_EVENTCRASH = SERVER_OPTIONS_EDITOR_EVENTCRASH.Trim
                    SERVER_OPTIONS_EDITOR_EVENTCRASH = SERVER_OPTIONS_EDITOR_EVENTCRASH.Replace("[""event_Crash""] = ", "")
                    SERVER_OPTIONS_EDITOR_EVENTCRASH = SERVER_OPTIONS_EDITOR_EVENTCRASH.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_EVENTCRASH = SERVER_OPTIONS_EDITOR_EVENTCRASH.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Crash")
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try
                ' This step brings the bar to 100; event_Crash is the last section that moves it.
                HOME_PROGRESS_BAR_01.Value += 3
                Me.Update()

                'Events Takeoff
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Takeoff")
                Try
                    ' event_Takeoff is the last lookup and has no progress step or Me.Update after
                    ' it. The bar stays at 100, and the takeoff log line appears only at the next
                    ' repaint.
                    SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE, "[""event_Takeoff""]") 'Ok
                    If SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = Nothing Then
                        SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = "UNREAD"
                    End If
                    SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF
                    SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF.Trim
                    SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF.Replace("[""event_Takeoff""] = ", "")
                    SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF.Replace("""", "")
                    SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF.Replace(",", "")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Take Off")
                    ' A takeoff failure is counted and logged like the others; control then goes
                    ' straight on to SERVER_OPTIONS_EDITOR_LOAD.
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL += 1
                End Try

                'Call All in Values for Loading Server Settings Tab
                Try
                    ' Runs only when the file was found, after all 32 lookups, so every value
                    ' field has been assigned or left as before by then. Its own Try keeps a
                    ' failure here from reaching the outer catch, so the closing block still
                    ' resets the status and rewrites the stats.
                    SERVER_OPTIONS_EDITOR_LOAD()
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Server Values")
                End Try

            Else
                ' The text "Not Configured" means no save folder was chosen. In that case nothing
                ' is logged and no prompt appears, and control goes straight to the closing block.
                If SELECTED_SAVEGPATH <> "Not Configured" Then
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Server Settings File not Found In Directory")
                    ' Logs the full path that was checked, taken from the field set at the top,
                    ' under the warning category.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & SERVER_OPTIONS_EDITOR_SERVERSCANFILE)
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Server Settings File not Found, Prompting.")
                    ' MessageBox.Show blocks until the user answers, and only Yes generates the
                    ' file. This method does not scan again after generating, so the value fields
                    ' and counters stay as they were until the scan is run again.
                    If MessageBox.Show("Server Settings File Not Found, Generate Default File Now?", "Server Settings", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Prompt to Generate File")
                        GENERATE_SERVER_SETTINGS_FILE()
                    Else
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Prompt to Not Generate File")
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Server Options Editor Disabled")
                        ' Any answer other than Yes takes this path, which logs two lines and
                        ' calls SERVER_OPTIONS_EDITOR_DISABLE.
                        SERVER_OPTIONS_EDITOR_DISABLE()
                    End If
                End If
            End If

            ' APP_STARTUP is compared with the text "False", so the 100 ms pause happens only
            ' outside start-up. Thread.Sleep blocks the calling thread for that time, while the
            ' status still shows the scan as active.
            If APP_STARTUP = "False" Then Thread.Sleep(100)
            'Startup App Status
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            ' Runs on both the found and the not-found paths, so the button and status return to
            ' idle even when no scan happened.
            HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Idle"
            HOME_PROGRESS_BAR_01.Visible = False
            HOME_PROGRESS_PERCENT.Visible = False

            ' Writes the final counts. The lookups alone leave SCANNED plus FAIL at 32, because
            ' each lookup adds to exactly one of them. When the file was not found, the panel
            ' repeats the counters left from the previous run.
            SERVER_SETTINGS_LOAD_STATS.Text = "Server Setting Loading Stats:" & Environment.NewLine & _
            "  Values Scanned: " & SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED.ToString & Environment.NewLine & _
            "  Values Skipped: " & SERVER_OPTIONS_EDITOR_SETTINGS_SKIPPED.ToString & Environment.NewLine & _
            "  Values Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_FAIL & Environment.NewLine & _
            "  Values Loaded Success: " & SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS.ToString & Environment.NewLine & _
            "  Values Loaded Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_EXCEPTIONS.ToString

        Catch ex As Exception
            ' Any exception that escapes a per-setting handler ends up here. Counters are not
            ' touched and the stats text is not rewritten, so the panel keeps the zeros written at
            ' the start of the scan, or the previous run's text if the failure came before that.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read or Write serverSettings.lua File")
            HOME_APP_STATUS.Text = "APP STATUS: IDLE"
            HOME_PROCESS_BUILD_SCANNER_BUTTON.Text = "Build Scan : Idle"
            HOME_PROGRESS_BAR_01.Visible = False
            HOME_PROGRESS_PERCENT.Visible = False
        End Try

    End Sub

End Class
