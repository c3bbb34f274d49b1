' Puts server options that are already held in SERVER_OPTIONS_EDITOR_* fields onto the settings
' screen of FORM_MAIN, and keeps a copy of each loaded value in a matching _OLD field.
' SERVER_OPTIONS_EDITOR_LOAD first shows the raw option file in a text box. It then resets the
' per-load counters and writes the stats label. After that it walks 32 options in a fixed order:
' six text boxes, one resume-mode combo box and 25 switches. Each option either fills and enables
' its control and counts a success, or, when its field holds "UNREAD", logs a warning and disables
' the control. Whatever fills the option fields has to run before this method, because the method
' only reads them (ping aside). The success and fail counters it leaves behind are shared form
' state.
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Copies the server option values already held in the SERVER_OPTIONS_EDITOR_* fields onto the
    ''' settings screen. A field equal to "UNREAD" marks a value that could not be read: its control
    ''' is disabled and a warning is logged. Each loaded value is also kept in a matching _OLD
    ''' field. This method only reads the option fields, except for the ping fallback.
    ''' </summary>
    Sub SERVER_OPTIONS_EDITOR_LOAD()
        ' The start message is written before the file is read, so it appears in the log even when
        ' ReadAllText throws and ends the method. CAT_SCN tags the start and end messages, and
        ' CAT_WRN tags every warning below.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Loading Server Settings to UI")
        ' The raw file is read before the Try blocks. If it cannot be read, the exception leaves
        ' this method before the counters are reset or any option reaches the screen.
        SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.Text = System.IO.File.ReadAllText(SERVER_OPTIONS_EDITOR_SERVERSCANFILE)
        ' Reset on every call so a reload does not add to the previous counts. SCANNED and
        ' EXCEPTIONS are not reset here.
        SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = 0
        ' FAIL gathers two different kinds of event. Text and combo blocks add to it only from
        ' their catch, except for the description, whose catch does not count. Switch blocks add
        ' to it only on UNREAD.
        SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = 0
        ' SKIPPED is set to 0 here and nothing in this method adds to it, so after any load it
        ' still reads 0.
        SERVER_OPTIONS_EDITOR_SETTINGS_SKIPPED = 0

        ' This text is built right after the counters are reset and before any option is
        ' processed, so Skipped, Failed and Loaded Success always read 0 here. The counts gathered
        ' below are not written to this label anywhere in this method. Scanned and Loaded Failed
        ' show whatever values they held before this call.
        SERVER_SETTINGS_LOAD_STATS.Text = "Server Setting Loading Stats:" + Environment.NewLine +
            "  Values Scanned: " + SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED.ToString + Environment.NewLine +
            "  Values Skipped: " + SERVER_OPTIONS_EDITOR_SETTINGS_SKIPPED.ToString + Environment.NewLine +
            "  Values Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_FAIL & Environment.NewLine &
            "  Values Loaded Success: " & SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS.ToString & Environment.NewLine &
            "  Values Loaded Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_EXCEPTIONS.ToString

        ' Each option sits in its own Try, so one failing value does not stop the rest from
        ' loading.
        Try
            ' Each inner Try is nested in the outer one and catches its own exception, so an error
            ' in one option never reaches the outer catch or the options after it. The name is the
            ' first of the six text blocks.
            Try
                ' "UNREAD" marks a value that could not be read. Any other value, including an
                ' empty one, is loaded into the box.
                If Not SERVER_OPTIONS_EDITOR_NAME = "UNREAD" Then
                    ' Enabled is set in both branches, so a reload that reads the value turns a
                    ' previously disabled box back on.
                    SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Enabled = True
                    ' The box shows the text with the file's escaped backslashes and quotes
                    ' undone; NAME_OLD keeps the file's own form, which the save looks for.
                    SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = LUA_UNESCAPE(SERVER_OPTIONS_EDITOR_NAME)
                    ' For this and the other text fields, an empty value stays empty. Only ping
                    ' gets a fallback.
                    If SERVER_SETTINGS_SERVER_NAME_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = ""
                    End If

                    ' Keeps the value as it was loaded, next to the editable copy in the text box.
                    SERVER_OPTIONS_EDITOR_NAME_OLD = SERVER_OPTIONS_EDITOR_NAME
                    ' Counted only when the value was read, not when it was UNREAD.
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    ' The catch below writes this same warning text, so the log alone cannot tell
                    ' an UNREAD name from a thrown exception. Only the catch changes the fail
                    ' count.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Name")
                    ' Disabled so the user cannot edit a value that was never read. NAME_OLD is
                    ' left as it was before this call.
                    SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                ' If the unescape or the text assignment throws, the lines that set NAME_OLD and
                ' count a success are skipped. The box may already be enabled at that point, so it
                ' can stay enabled while showing its earlier text.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Name")
                ' For text fields, only an exception adds to the fail count. An UNREAD value is
                ' logged and its box disabled, but it is not counted.
                SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
            End Try

            ' The description goes through the same steps as the name: the UNREAD test, enable,
            ' unescape into the box, the empty-text check, then DESC_OLD and a success.
            Try
                ' The VB = operator treats a string that is Nothing as equal to an empty string. A
                ' Nothing description therefore does not match "UNREAD", takes the load branch and
                ' counts as a success.
                If Not SERVER_OPTIONS_EDITOR_DESC = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Enabled = True
                    ' DESC_OLD, set below, is copied from the field and not from the box. Any
                    ' change the unescape makes therefore shows up as a difference between
                    ' DESC_OLD and the box text.
                    SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text = LUA_UNESCAPE(SERVER_OPTIONS_EDITOR_DESC)
                    If SERVER_SETTINGS_SERVER_DESC_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text = ""
                    End If

                    SERVER_OPTIONS_EDITOR_DESC_OLD = SERVER_OPTIONS_EDITOR_DESC
                    ' When every option is read, SUCCESS ends this call at 32: six text fields,
                    ' one resume mode and 25 switches. Each UNREAD or throwing option takes one
                    ' away from that total.
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    ' With an UNREAD description, DESC_OLD keeps whatever an earlier load stored
                    ' and SUCCESS is not raised.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Description")
                    ' Only Enabled changes here. The box keeps whatever text it held before this
                    ' call.
                    SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                ' Description is the one text field where an exception is logged without touching
                ' the fail count.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Description")
            End Try

            ' The password follows the name pattern: it is unescaped into the box, the raw field
            ' goes into PASS_OLD, and FAIL rises only if the block throws.
            Try
                If Not SERVER_OPTIONS_EDITOR_PASS = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Enabled = True
                    SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text = LUA_UNESCAPE(SERVER_OPTIONS_EDITOR_PASS)
                    If SERVER_SETTINGS_SERVER_PASS_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text = ""
                    End If

                    ' PASS_OLD is written only on this path. After an UNREAD password it still
                    ' holds what an earlier successful load put there.
                    SERVER_OPTIONS_EDITOR_PASS_OLD = SERVER_OPTIONS_EDITOR_PASS
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Password")
                    SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                ' Here, unlike in the description catch, the exception does add one to FAIL. The
                ' log line matches the UNREAD warning word for word.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Password")
                SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
            End Try

            ' Port, ping and player max copy the field straight into the box with no unescape, so
            ' any escape sequences in these fields are shown as they are.
            Try
                If Not SERVER_OPTIONS_EDITOR_PORT = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Enabled = True
                    ' The port is loaded as text. No number or range check is made here.
                    SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Text = SERVER_OPTIONS_EDITOR_PORT
                    If SERVER_SETTINGS_SERVER_PORT_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Text = ""
                    End If

                    ' No conversion is applied, so PORT_OLD always equals the text the box was
                    ' given. For example, a field of "1234" puts "1234" in both, and so does a
                    ' non-numeric "abc".
                    SERVER_OPTIONS_EDITOR_PORT_OLD = SERVER_OPTIONS_EDITOR_PORT
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    ' A disabled port box keeps its previous text, and PORT_OLD is left unchanged.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Port")
                    SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Port")
                ' Counted like the name and password, so the fail count rises for a thrown
                ' exception but not for UNREAD.
                SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
            End Try

            ' Ping is the only block that writes back into its SERVER_OPTIONS_EDITOR_* field, and
            ' it does so only when the field is empty.
            Try
                ' A ping holding "UNREAD" never reaches the fallback. That value is logged and
                ' disabled, and only an empty value that passes this test becomes "250".
                If Not SERVER_OPTIONS_EDITOR_PING = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_PING_TEXTBOX.Enabled = True
                    ' Only a length of zero is tested. Text such as "abc" or "0" is shown as it
                    ' is, kept in PING_OLD and counted as a success.
                    SERVER_SETTINGS_SERVER_PING_TEXTBOX.Text = SERVER_OPTIONS_EDITOR_PING
                    If SERVER_SETTINGS_SERVER_PING_TEXTBOX.TextLength = 0 Then
                        ' An empty ping falls back to 250. The fallback is written back into
                        ' SERVER_OPTIONS_EDITOR_PING so the stored value, the box and PING_OLD
                        ' agree. Example: the file holds an empty ping, so all three end up as
                        ' "250" and the value counts as a success.
                        SERVER_SETTINGS_SERVER_PING_TEXTBOX.Text = "250"
                        ' The field is read back from the box text just set, so after this line
                        ' the field and the box hold the same string.
                        SERVER_OPTIONS_EDITOR_PING = SERVER_SETTINGS_SERVER_PING_TEXTBOX.Text
                    End If

                    ' This line runs after the fallback, so PING_OLD receives "250" for an empty
                    ' ping. If it ran first, PING_OLD would stay empty while the box and the field
                    ' showed "250".
                    SERVER_OPTIONS_EDITOR_PING_OLD = SERVER_OPTIONS_EDITOR_PING
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Ping")
                    ' The ping box keeps any earlier text while disabled, and neither the field
                    ' nor PING_OLD is changed.
                    SERVER_SETTINGS_SERVER_PING_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Ping")
                ' Matches the other text blocks: only a thrown exception adds to FAIL.
                SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
            End Try

            ' Last of the six text blocks. Field PLYR fills the box named PLAYERS, and the log
            ' calls it Player Max.
            Try
                If Not SERVER_OPTIONS_EDITOR_PLYR = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Enabled = True
                    ' Player max is loaded as text like the port, with no fallback when empty.
                    SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Text = SERVER_OPTIONS_EDITOR_PLYR
                    If SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Text = ""
                    End If

                    ' PLYR_OLD mirrors the field. An empty field leaves both the box and PLYR_OLD
                    ' empty and still counts one success.
                    SERVER_OPTIONS_EDITOR_PLYR_OLD = SERVER_OPTIONS_EDITOR_PLYR
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Player Max")
                    ' An UNREAD player max leaves the box text, PLYR_OLD and both counters as they
                    ' were.
                    SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Player Max")
                SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
            End Try

            ' Resume mode maps a code in the field to one of three item strings. These three
            ' strings are the only values this block ever assigns to SelectedItem.
            Try
                'Resume Mode
                If Not SERVER_OPTIONS_EDITOR_RSMD = "UNREAD" Then
                    ' Enabled and disabled the same way as the text boxes, so a later successful
                    ' load re-enables the combo box.
                    SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Enabled = True
                    ' Resume mode is held as a code from "0" to "2". Any other value leaves both
                    ' the selection and RSMD_OLD as they were, yet the block still counts a
                    ' success.
                    If SERVER_OPTIONS_EDITOR_RSMD = "0" Then
                        ' The match is exact, with no trimming, so a code such as " 0" with a
                        ' leading space fails all three tests.
                        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME MANUAL"
                        ' RSMD_OLD keeps the numeric code rather than the item text shown in the
                        ' combo box.
                        SERVER_OPTIONS_EDITOR_RSMD_OLD = "0"
                    ElseIf SERVER_OPTIONS_EDITOR_RSMD = "1" Then
                        ' Example: a field of "1" selects "RESUME ON LOAD" and sets RSMD_OLD to
                        ' "1". A field of "3" reaches no branch, so the earlier selection and
                        ' RSMD_OLD stay as they were.
                        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME ON LOAD"
                        SERVER_OPTIONS_EDITOR_RSMD_OLD = "1"
                    ElseIf SERVER_OPTIONS_EDITOR_RSMD = "2" Then
                        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME WITH CLIENTS"
                        ' After any of the three matches, RSMD_OLD holds exactly "0", "1" or "2".
                        SERVER_OPTIONS_EDITOR_RSMD_OLD = "2"
                    End If
                    ' Counted as a success whether or not the code matched one of the three
                    ' values.
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    ' As with the text fields, an UNREAD resume mode is logged and its control
                    ' disabled but is not added to FAIL.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Resume Mode")
                    SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Resume Mode")
                ' This block counts an exception as a failure, the same as the text fields and
                ' unlike the switch blocks that follow.
                SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
            End Try

            ' Each switch below follows the same steps: enable it, set its position from true or
            ' false, record the _OLD value and count a success. An UNREAD value disables the
            ' switch and counts a failure.
            Try
                ' Public mode is the first of 25 switch blocks. With the seven blocks above, that
                ' makes 32 options in all.
                If Not SERVER_OPTIONS_EDITOR_PUBL = "UNREAD" Then
                    SERVER_STTINGS_SERV_PUBL_SWITCH.Enabled = True
                    ' Only true and false are handled. Any other text leaves the switch position
                    ' and PUBL_OLD unchanged, but the block still counts a success.
                    If SERVER_OPTIONS_EDITOR_PUBL = "true" Then
                        ' Switched sets the position and Enabled is set separately, so a switch
                        ' disabled on a later UNREAD load still shows the position from an earlier
                        ' load.
                        SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = True
                        ' The _OLD value is set from the literal, so after a match it holds
                        ' exactly "true" or "false".
                        SERVER_OPTIONS_EDITOR_PUBL_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_PUBL = "false" Then
                        SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_PUBL_OLD = "false"
                    End If
                    ' Example: under VB's default binary string comparison, a field of "True" with
                    ' a capital T matches neither branch, yet it reaches this line and counts as a
                    ' success.
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    ' Reached only when the field is exactly "UNREAD". The switch keeps its last
                    ' position and PUBL_OLD its last value.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Public Mode")
                    SERVER_STTINGS_SERV_PUBL_SWITCH.Enabled = False
                    ' For switch options the counting is the reverse of the text fields. An UNREAD
                    ' value adds to the fail count, while an exception below is only logged.
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                ' An exception here is logged but not counted as a failure. The same holds for
                ' every switch block below.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Public Mode")
            End Try

            ' Pause on load: the field PAUSE drives the switch named PAUSELOAD. The counting is
            ' the same as for public mode.
            Try
                If Not SERVER_OPTIONS_EDITOR_PAUSE = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PAUSE = "true" Then
                        SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_PAUSE_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_PAUSE = "false" Then
                        SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_PAUSE_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pause on Load")
                    SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Enabled = False
                    ' Example: if public mode and pause on load are both UNREAD, FAIL is 2 here,
                    ' and at most 30 successes remain possible for this call.
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pause on Load")
            End Try

            ' The field PAUSEUSERS drives the switch named PAUSECLIENT. The names differ, so a
            ' search for one will not find the other.
            Try
                If Not SERVER_OPTIONS_EDITOR_PAUSEUSERS = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PAUSEUSERS = "true" Then
                        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_PAUSEUSERS_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_PAUSEUSERS = "false" Then
                        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_PAUSEUSERS_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pause no Clients")
                    SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Enabled = False
                    ' Each UNREAD switch adds exactly one to FAIL and never touches SUCCESS, so a
                    ' switch adds to only one of the two counters per call, unless it throws, in
                    ' which case it adds to neither.
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pause no Clients")
            End Try

            ' The field MSNLOOP drives the switch of the same name. The log calls this Mission
            ' Loop.
            Try
                If Not SERVER_OPTIONS_EDITOR_MSNLOOP = "UNREAD" Then
                    SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_MSNLOOP = "true" Then
                        SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_MSNLOOP_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_MSNLOOP = "false" Then
                        SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_MSNLOOP_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Mission Loop")
                    SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Enabled = False
                    ' MSNLOOP_OLD is not cleared on this path and keeps whatever an earlier load
                    ' stored.
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Mission Loop")
            End Try

            ' The field MSNSHFL drives the MSNSHFL switch. It is logged as Mission Shuffle.
            Try
                If Not SERVER_OPTIONS_EDITOR_MSNSHFL = "UNREAD" Then
                    SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_MSNSHFL = "true" Then
                        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_MSNSHFL_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_MSNSHFL = "false" Then
                        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_MSNSHFL_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Mission Shuffle")
                    SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                ' Exception only: logged under the same text as the UNREAD case, with neither
                ' counter changed.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Mission Shuffle")
            End Try

            ' The field PLYPL drives the switch named POOL. The log calls it Player Pool.
            Try
                If Not SERVER_OPTIONS_EDITOR_PLYPL = "UNREAD" Then
                    SERVER_SETTINGS_SERV_POOL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PLYPL = "true" Then
                        SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_PLYPL_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_PLYPL = "false" Then
                        SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_PLYPL_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Player Pool")
                    SERVER_SETTINGS_SERV_POOL_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Player Pool")
            End Try

            ' The field TRIAL drives the TRIAL switch. It is logged as Trial Accounts.
            Try
                If Not SERVER_OPTIONS_EDITOR_TRIAL = "UNREAD" Then
                    SERVER_SETTINGS_SERV_TRIAL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_TRIAL = "true" Then
                        SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_TRIAL_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_TRIAL = "false" Then
                        SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_TRIAL_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Trial Accounts")
                    SERVER_SETTINGS_SERV_TRIAL_SWITCH.Enabled = False
                    ' Counted here and never in the catch below, in line with the other switch
                    ' blocks.
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Trial Accounts")
            End Try

            ' The field DYNR drives the switch named RADIO. It is logged as Dynamic Radio.
            Try
                If Not SERVER_OPTIONS_EDITOR_DYNR = "UNREAD" Then
                    SERVER_SETTINGS_SERV_RADIO_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_DYNR = "true" Then
                        SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_DYNR_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_DYNR = "false" Then
                        SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_DYNR_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Dynamic Radio")
                    SERVER_SETTINGS_SERV_RADIO_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Dynamic Radio")
            End Try

            ' The field SNSR drives the switch named EXPORT_SENSORS. Its log text still begins
            ' with "Server", unlike the two export blocks that follow.
            Try
                If Not SERVER_OPTIONS_EDITOR_SNSR = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_SNSR = "true" Then
                        SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_SNSR_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_SNSR = "false" Then
                        SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_SNSR_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Sensor Export")
                    SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Sensor Export")
            End Try

            ' The field OBJE drives the switch named EXPORT_OBJ.
            Try
                If Not SERVER_OPTIONS_EDITOR_OBJE = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_OBJE = "true" Then
                        SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_OBJE_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_OBJE = "false" Then
                        SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_OBJE_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    ' This log text and the ownship one begin with "Sensor" rather than "Server",
                    ' so a log search for "Unable To Load Server" does not find these two.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Sensor Object Export")
                    SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Sensor Object Export")
            End Try

            ' The field OWNE drives the switch named EXPORT_SHIP. Like the block above, its
            ' warning begins with "Sensor".
            Try
                If Not SERVER_OPTIONS_EDITOR_OWNE = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_OWNE = "true" Then
                        SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_OWNE_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_OWNE = "false" Then
                        SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_OWNE_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Sensor Ownship Export")
                    SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Sensor Ownship Export")
            End Try

            ' The field LVRY drives the switch named LIVERY. It is logged as Change Livery.
            Try
                If Not SERVER_OPTIONS_EDITOR_LVRY = "UNREAD" Then
                    SERVER_SETTINGS_SERV_LIVERY_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_LVRY = "true" Then
                        SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_LVRY_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_LVRY = "false" Then
                        SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_LVRY_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Change Livery")
                    SERVER_SETTINGS_SERV_LIVERY_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Change Livery")
            End Try

            ' The field TAIL drives the TAIL switch. It is logged as Change Tail Number.
            Try
                If Not SERVER_OPTIONS_EDITOR_TAIL = "UNREAD" Then
                    SERVER_SETTINGS_SERV_TAIL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_TAIL = "true" Then
                        SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_TAIL_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_TAIL = "false" Then
                        SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_TAIL_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Change Tail Number")
                    SERVER_SETTINGS_SERV_TAIL_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Change Tail Number")
            End Try

            ' The field SCRS drives the switch named SCRNSHOT. It is logged as Allow Screenshots.
            Try
                If Not SERVER_OPTIONS_EDITOR_SCRS = "UNREAD" Then
                    SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_SCRS = "true" Then
                        SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_SCRS_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_SCRS = "false" Then
                        SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_SCRS_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Allow Screenshots")
                    SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Allow Screenshots")
            End Try

            ' The field VOICE drives the VOICE switch. It is logged as Voice Chat.
            Try
                If Not SERVER_OPTIONS_EDITOR_VOICE = "UNREAD" Then
                    SERVER_SETTINGS_SERV_VOICE_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_VOICE = "true" Then
                        SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_VOICE_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_VOICE = "false" Then
                        SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_VOICE_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Voice Chat")
                    SERVER_SETTINGS_SERV_VOICE_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Voice Chat")
            End Try

            ' First of four PURE blocks. The field PURECLIENT drives the switch named PURECL.
            Try
                If Not SERVER_OPTIONS_EDITOR_PURECLIENT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PURECL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PURECLIENT = "true" Then
                        SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_PURECLIENT_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_PURECLIENT = "false" Then
                        SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_PURECLIENT_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Client")
                    SERVER_SETTINGS_SERV_PURECL_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Client")
            End Try

            ' The field PUREMODEL drives the switch named PUREMD.
            Try
                If Not SERVER_OPTIONS_EDITOR_PUREMODEL = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PUREMD_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PUREMODEL = "true" Then
                        SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_PUREMODEL_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_PUREMODEL = "false" Then
                        SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_PUREMODEL_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Model")
                    SERVER_SETTINGS_SERV_PUREMD_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Model")
            End Try

            ' The field PURETEX drives the switch named PURETX.
            Try
                If Not SERVER_OPTIONS_EDITOR_PURETEX = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PURETX_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PURETEX = "true" Then
                        SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_PURETEX_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_PURETEX = "false" Then
                        SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_PURETEX_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Textures")
                    SERVER_SETTINGS_SERV_PURETX_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Textures")
            End Try

            ' The field PURESCRIPT drives the switch named PURESC. This is the last of the PURE
            ' group.
            Try
                If Not SERVER_OPTIONS_EDITOR_PURESCRIPT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PURESC_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PURESCRIPT = "true" Then
                        SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_PURESCRIPT_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_PURESCRIPT = "false" Then
                        SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_PURESCRIPT_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Scripts")
                    SERVER_SETTINGS_SERV_PURESC_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Scripts")
            End Try

            ' First of six EVENT blocks. The field EVENTCONN drives the switch named EVENT_CON.
            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTCONN = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTCONN = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_EVENTCONN_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTCONN = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_EVENTCONN_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Connect")
                    SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Connect")
            End Try

            ' The field EVENTROLE drives the switch named EVENT_ROL.
            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTROLE = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTROLE = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_EVENTROLE_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTROLE = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_EVENTROLE_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Role")
                    SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Role")
            End Try

            ' The field EVENTEJECT drives the switch named EVENT_EJT.
            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTEJECT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTEJECT = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_EVENTEJECT_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTEJECT = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_EVENTEJECT_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Eject")
                    SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Eject")
            End Try

            ' The field EVENTKILL drives the switch named EVENT_KIL.
            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTKILL = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTKILL = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_EVENTKILL_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTKILL = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_EVENTKILL_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Kill")
                    SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Kill")
            End Try

            ' The field EVENTCRASH drives the switch named EVENT_CRH.
            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTCRASH = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTCRASH = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_EVENTCRASH_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTCRASH = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_EVENTCRASH_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Crash")
                    SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Crash")
            End Try

            ' Last option in the fixed order. The field EVENTTAKEOFF drives the switch named
            ' EVENT_TOF, and once this block ends SUCCESS and FAIL hold their final values for
            ' this call.
            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = True
                        SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_OLD = "true"
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTTAKEOFF = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = False
                        SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_OLD = "false"
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS = SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS + 1
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Take Off")
                    SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Enabled = False
                    SERVER_OPTIONS_EDITOR_SETTINGS_FAIL = SERVER_OPTIONS_EDITOR_SETTINGS_FAIL + 1
                End If
            Catch ex As Exception
                ' Like every switch catch, this one only logs. A thrown exception here leaves both
                ' counters as the earlier blocks left them.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Take Off")
            End Try

            ' Every option block catches its own exceptions, so this message is written even when
            ' some options were UNREAD or threw.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Server Settings Successfully Loaded")
        Catch ex As Exception
            ' Reached only if something outside the per-option Try blocks throws.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Server Settings Not Loaded")
        End Try
    End Sub

End Class
