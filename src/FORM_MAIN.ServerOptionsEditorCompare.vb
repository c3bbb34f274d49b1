' Rebuilds the server options text from the editor's controls, compares it with the text in
' SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX, and logs, writes or offers to save the difference. For
' each option, the control's value replaces the current value (*_OLD) inside a field holding that
' option's raw line (*_RAW) to give *_NEW. *_RAW and *_OLD are only read here, so they must
' already match the loaded text. Each *_RAW is then replaced by its *_NEW in a copy of that text,
' and options whose line changed are listed in SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX. Helpers
' below replace a value's last occurrence, escape or unescape Lua string text, and extract a
' line's string value.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Text
Imports MetroSet_UI.Enums
Imports MetroSet_UI.Extenders
Imports MetroSet_UI.Forms

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Works in two passes over the options. The first builds each *_NEW inside its own Try. The
    ''' second folds them into TEXT_NEW in a fixed order. Because every step has its own Try, one
    ''' failing option is skipped and the rest still run. Nothing is returned. The outcome is the
    ''' changes list, the log entries, an optional COMPARE.LUA file and, on a Yes answer, a call to
    ''' SERVER_OPTIONS_EDITOR_SAVE.
    ''' </summary>
    Sub SERVER_OPTIONS_EDITOR_COMPARE_NEW_OLD()
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Checking Settings For unsaved changes")
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Clear()
        ' This header is the first line counted by the 21-line limit near the end, so the header
        ' plus 20 labels reaches that limit.
        SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Text = "Changed Values:"
        ' The B box is emptied here and is not written again anywhere in this method.
        SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Clear()
        ' The A box text is read once, before any *_NEW is built. It is both the starting text for
        ' TEXT_NEW and what TEXT_NEW is compared against at the end.
        Dim TEXT_SERVOPTS As String = SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.Text

        Try
            ' Each *_NEW is built by replacing the old value inside that option's raw line with
            ' the control's value. String.Replace changes every occurrence, so the old value must
            ' appear in the raw line only where the value sits; the name, description and password
            ' replace only the last occurrence, which is the value, so a value that also occurs in
            ' the key leaves the key intact. With no old name a whole line is built, as for the
            ' description below.
            If SERVER_OPTIONS_EDITOR_NAME_OLD = "" Then
                ' The typed name is passed through LUA_ESCAPE before it goes between the quotes,
                ' so a name typed as A"B is written as A\"B.
                SERVER_OPTIONS_EDITOR_NAME_NEW = "    [""name""] = """ & LUA_ESCAPE(SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text) & ""","
            Else
                SERVER_OPTIONS_EDITOR_NAME_NEW = REPLACE_LAST_VALUE(SERVER_OPTIONS_EDITOR_NAME_RAW, SERVER_OPTIONS_EDITOR_NAME_OLD, LUA_ESCAPE(SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text))
            End If
        Catch ex As Exception
            ' Any exception while building sets *_NEW back to *_RAW. At the merge step the
            ' option's line is then left as it was and no label is listed for it. Every option
            ' block below uses this same fallback.
            SERVER_OPTIONS_EDITOR_NAME_NEW = SERVER_OPTIONS_EDITOR_NAME_RAW
        End Try
        Try
            ' In VB, Nothing also compares equal to "". An empty old value can't be found in the
            ' line, so when there is no old description a whole line is built instead. That line then
            ' stands in for DESC_RAW at the merge step.
            If SERVER_OPTIONS_EDITOR_DESC_OLD = "" Then
                SERVER_OPTIONS_EDITOR_DESC_NEW = "    [""description""] = """ & LUA_ESCAPE(SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text) & ""","
            Else
                ' The description textbox text is inserted with its backslashes and quotes escaped.
                SERVER_OPTIONS_EDITOR_DESC_NEW = REPLACE_LAST_VALUE(SERVER_OPTIONS_EDITOR_DESC_RAW, SERVER_OPTIONS_EDITOR_DESC_OLD, LUA_ESCAPE(SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text))
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_DESC_NEW = SERVER_OPTIONS_EDITOR_DESC_RAW
        End Try
        Try
            If SERVER_OPTIONS_EDITOR_PASS_OLD = "" Then
                ' The built line has the same four leading spaces and trailing comma as the built
                ' name and description lines. It only reaches the text if PASS_RAW is found there
                ' at the merge step.
                SERVER_OPTIONS_EDITOR_PASS_NEW = "    [""password""] = """ & LUA_ESCAPE(SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text) & ""","
            Else
                SERVER_OPTIONS_EDITOR_PASS_NEW = REPLACE_LAST_VALUE(SERVER_OPTIONS_EDITOR_PASS_RAW, SERVER_OPTIONS_EDITOR_PASS_OLD, LUA_ESCAPE(SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text))
            End If

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PASS_NEW = SERVER_OPTIONS_EDITOR_PASS_RAW
        End Try
        Try
            ' The port, ping and player values go in as typed. Nothing here checks that they are
            ' numbers. An empty old value throws and sets *_NEW back to *_RAW.
            SERVER_OPTIONS_EDITOR_PORT_NEW = SERVER_OPTIONS_EDITOR_PORT_RAW.Replace(SERVER_OPTIONS_EDITOR_PORT_OLD, SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Text)
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PORT_NEW = SERVER_OPTIONS_EDITOR_PORT_RAW
        End Try
        Try
            ' Ping takes the same path as the port, reading its own textbox and its own PING
            ' fields.
            SERVER_OPTIONS_EDITOR_PING_NEW = SERVER_OPTIONS_EDITOR_PING_RAW.Replace(SERVER_OPTIONS_EDITOR_PING_OLD, SERVER_SETTINGS_SERVER_PING_TEXTBOX.Text)
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PING_NEW = SERVER_OPTIONS_EDITOR_PING_RAW
        End Try
        Try
            ' The PLYR fields are fed from the players textbox. Example: a raw line ending "= 16,"
            ' with old value "16" and a box of "32" ends in "= 32,".
            SERVER_OPTIONS_EDITOR_PLYR_NEW = SERVER_OPTIONS_EDITOR_PLYR_RAW.Replace(SERVER_OPTIONS_EDITOR_PLYR_OLD, SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Text)

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PLYR_NEW = SERVER_OPTIONS_EDITOR_PLYR_RAW
        End Try

        Try
            ' The three combo texts map to "0", "1" and "2" in that order. If the selected item
            ' matches none of them, or nothing is selected, no branch runs. RSMD_NEW then keeps
            ' whatever it held before this call.
            If SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME MANUAL" Then
                SERVER_OPTIONS_EDITOR_RSMD_NEW = SERVER_OPTIONS_EDITOR_RSMD_RAW.Replace(SERVER_OPTIONS_EDITOR_RSMD_OLD, "0")
            ElseIf SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME ON LOAD" Then
                SERVER_OPTIONS_EDITOR_RSMD_NEW = SERVER_OPTIONS_EDITOR_RSMD_RAW.Replace(SERVER_OPTIONS_EDITOR_RSMD_OLD, "1")
            ElseIf SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME WITH CLIENTS" Then
                SERVER_OPTIONS_EDITOR_RSMD_NEW = SERVER_OPTIONS_EDITOR_RSMD_RAW.Replace(SERVER_OPTIONS_EDITOR_RSMD_OLD, "2")
            End If

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_RSMD_NEW = SERVER_OPTIONS_EDITOR_RSMD_RAW
        End Try
        Try
            ' Switched is compared with True and then False, so one branch runs and the old value
            ' becomes the literal "true" or "false". Example: PUBL_OLD "false" with the switch on
            ' turns a raw line ending "= false," into one ending "= true,". With the switch off,
            ' the line comes out unchanged and no label is listed.
            If SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_PUBL_NEW = SERVER_OPTIONS_EDITOR_PUBL_RAW.Replace(SERVER_OPTIONS_EDITOR_PUBL_OLD, "true")
            ElseIf SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_PUBL_NEW = SERVER_OPTIONS_EDITOR_PUBL_RAW.Replace(SERVER_OPTIONS_EDITOR_PUBL_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PUBL_NEW = SERVER_OPTIONS_EDITOR_PUBL_RAW
        End Try
        Try
            ' This block and each switch block after it follow the public-server pattern. Only the
            ' switch and the pair of fields differ, and a switch's name does not always match its
            ' fields' name.
            If SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_PAUSE_NEW = SERVER_OPTIONS_EDITOR_PAUSE_RAW.Replace(SERVER_OPTIONS_EDITOR_PAUSE_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_PAUSE_NEW = SERVER_OPTIONS_EDITOR_PAUSE_RAW.Replace(SERVER_OPTIONS_EDITOR_PAUSE_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PAUSE_NEW = SERVER_OPTIONS_EDITOR_PAUSE_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW = SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW.Replace(SERVER_OPTIONS_EDITOR_PAUSEUSERS_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW = SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW.Replace(SERVER_OPTIONS_EDITOR_PAUSEUSERS_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW = SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_MSNLOOP_NEW = SERVER_OPTIONS_EDITOR_MSNLOOP_RAW.Replace(SERVER_OPTIONS_EDITOR_MSNLOOP_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_MSNLOOP_NEW = SERVER_OPTIONS_EDITOR_MSNLOOP_RAW.Replace(SERVER_OPTIONS_EDITOR_MSNLOOP_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_MSNLOOP_NEW = SERVER_OPTIONS_EDITOR_MSNLOOP_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_MSNSHFL_NEW = SERVER_OPTIONS_EDITOR_MSNSHFL_RAW.Replace(SERVER_OPTIONS_EDITOR_MSNSHFL_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_MSNSHFL_NEW = SERVER_OPTIONS_EDITOR_MSNSHFL_RAW.Replace(SERVER_OPTIONS_EDITOR_MSNSHFL_OLD, "false")
            End If

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_MSNSHFL_NEW = SERVER_OPTIONS_EDITOR_MSNSHFL_RAW
        End Try
        Try
            ' The POOL switch sets the PLYPL fields.
            If SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_PLYPL_NEW = SERVER_OPTIONS_EDITOR_PLYPL_RAW.Replace(SERVER_OPTIONS_EDITOR_PLYPL_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_PLYPL_NEW = SERVER_OPTIONS_EDITOR_PLYPL_RAW.Replace(SERVER_OPTIONS_EDITOR_PLYPL_OLD, "false")
            End If

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PLYPL_NEW = SERVER_OPTIONS_EDITOR_PLYPL_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_TRIAL_NEW = SERVER_OPTIONS_EDITOR_TRIAL_RAW.Replace(SERVER_OPTIONS_EDITOR_TRIAL_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_TRIAL_NEW = SERVER_OPTIONS_EDITOR_TRIAL_RAW.Replace(SERVER_OPTIONS_EDITOR_TRIAL_OLD, "false")
            End If

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_TRIAL_NEW = SERVER_OPTIONS_EDITOR_TRIAL_RAW
        End Try
        Try
            ' The RADIO switch sets the DYNR fields, whose merge label reads "Dynamic Radio".
            If SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_DYNR_NEW = SERVER_OPTIONS_EDITOR_DYNR_RAW.Replace(SERVER_OPTIONS_EDITOR_DYNR_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_DYNR_NEW = SERVER_OPTIONS_EDITOR_DYNR_RAW.Replace(SERVER_OPTIONS_EDITOR_DYNR_OLD, "false")
            End If

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_DYNR_NEW = SERVER_OPTIONS_EDITOR_DYNR_RAW
        End Try
        Try
            ' The three export switches each feed a differently named field set: EXPORT_SENSORS to
            ' SNSR, EXPORT_OBJ to OBJE and EXPORT_SHIP to OWNE.
            If SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_SNSR_NEW = SERVER_OPTIONS_EDITOR_SNSR_RAW.Replace(SERVER_OPTIONS_EDITOR_SNSR_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_SNSR_NEW = SERVER_OPTIONS_EDITOR_SNSR_RAW.Replace(SERVER_OPTIONS_EDITOR_SNSR_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_SNSR_NEW = SERVER_OPTIONS_EDITOR_SNSR_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_OBJE_NEW = SERVER_OPTIONS_EDITOR_OBJE_RAW.Replace(SERVER_OPTIONS_EDITOR_OBJE_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_OBJE_NEW = SERVER_OPTIONS_EDITOR_OBJE_RAW.Replace(SERVER_OPTIONS_EDITOR_OBJE_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_OBJE_NEW = SERVER_OPTIONS_EDITOR_OBJE_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_OWNE_NEW = SERVER_OPTIONS_EDITOR_OWNE_RAW.Replace(SERVER_OPTIONS_EDITOR_OWNE_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_OWNE_NEW = SERVER_OPTIONS_EDITOR_OWNE_RAW.Replace(SERVER_OPTIONS_EDITOR_OWNE_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_OWNE_NEW = SERVER_OPTIONS_EDITOR_OWNE_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_LVRY_NEW = SERVER_OPTIONS_EDITOR_LVRY_RAW.Replace(SERVER_OPTIONS_EDITOR_LVRY_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_LVRY_NEW = SERVER_OPTIONS_EDITOR_LVRY_RAW.Replace(SERVER_OPTIONS_EDITOR_LVRY_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_LVRY_NEW = SERVER_OPTIONS_EDITOR_LVRY_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_TAIL_NEW = SERVER_OPTIONS_EDITOR_TAIL_RAW.Replace(SERVER_OPTIONS_EDITOR_TAIL_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_TAIL_NEW = SERVER_OPTIONS_EDITOR_TAIL_RAW.Replace(SERVER_OPTIONS_EDITOR_TAIL_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_TAIL_NEW = SERVER_OPTIONS_EDITOR_TAIL_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_SCRS_NEW = SERVER_OPTIONS_EDITOR_SCRS_RAW.Replace(SERVER_OPTIONS_EDITOR_SCRS_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_SCRS_NEW = SERVER_OPTIONS_EDITOR_SCRS_RAW.Replace(SERVER_OPTIONS_EDITOR_SCRS_OLD, "false")
            End If

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_SCRS_NEW = SERVER_OPTIONS_EDITOR_SCRS_RAW
        End Try
        Try
            ' VOICE is built here, after the screenshot switch. Build order does not matter,
            ' because each *_NEW depends only on its own fields and control.
            If SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_VOICE_NEW = SERVER_OPTIONS_EDITOR_VOICE_RAW.Replace(SERVER_OPTIONS_EDITOR_VOICE_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_VOICE_NEW = SERVER_OPTIONS_EDITOR_VOICE_RAW.Replace(SERVER_OPTIONS_EDITOR_VOICE_OLD, "false")
            End If

        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_VOICE_NEW = SERVER_OPTIONS_EDITOR_VOICE_RAW
        End Try
        Try
            ' The four PURE switches map PURECL to PURECLIENT, PUREMD to PUREMODEL, PURETX to
            ' PURETEX and PURESC to PURESCRIPT.
            If SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_PURECLIENT_NEW = SERVER_OPTIONS_EDITOR_PURECLIENT_RAW.Replace(SERVER_OPTIONS_EDITOR_PURECLIENT_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_PURECLIENT_NEW = SERVER_OPTIONS_EDITOR_PURECLIENT_RAW.Replace(SERVER_OPTIONS_EDITOR_PURECLIENT_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PURECLIENT_NEW = SERVER_OPTIONS_EDITOR_PURECLIENT_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_PUREMODEL_NEW = SERVER_OPTIONS_EDITOR_PUREMODEL_RAW.Replace(SERVER_OPTIONS_EDITOR_PUREMODEL_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_PUREMODEL_NEW = SERVER_OPTIONS_EDITOR_PUREMODEL_RAW.Replace(SERVER_OPTIONS_EDITOR_PUREMODEL_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PUREMODEL_NEW = SERVER_OPTIONS_EDITOR_PUREMODEL_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_PURETEX_NEW = SERVER_OPTIONS_EDITOR_PURETEX_RAW.Replace(SERVER_OPTIONS_EDITOR_PURETEX_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_PURETEX_NEW = SERVER_OPTIONS_EDITOR_PURETEX_RAW.Replace(SERVER_OPTIONS_EDITOR_PURETEX_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PURETEX_NEW = SERVER_OPTIONS_EDITOR_PURETEX_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW = SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW.Replace(SERVER_OPTIONS_EDITOR_PURESCRIPT_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW = SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW.Replace(SERVER_OPTIONS_EDITOR_PURESCRIPT_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW = SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW
        End Try

        ' The six event switches feed the EVENT fields: CON to CONN, ROL to ROLE, EJT to EJECT,
        ' KIL to KILL, CRH to CRASH and TOF to TAKEOFF.
        Try
            If SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_EVENTCONN_NEW = SERVER_OPTIONS_EDITOR_EVENTCONN_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTCONN_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_EVENTCONN_NEW = SERVER_OPTIONS_EDITOR_EVENTCONN_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTCONN_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_EVENTCONN_NEW = SERVER_OPTIONS_EDITOR_EVENTCONN_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_EVENTROLE_NEW = SERVER_OPTIONS_EDITOR_EVENTROLE_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTROLE_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_EVENTROLE_NEW = SERVER_OPTIONS_EDITOR_EVENTROLE_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTROLE_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_EVENTROLE_NEW = SERVER_OPTIONS_EDITOR_EVENTROLE_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW = SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTEJECT_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW = SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTEJECT_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW = SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_EVENTKILL_NEW = SERVER_OPTIONS_EDITOR_EVENTKILL_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTKILL_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_EVENTKILL_NEW = SERVER_OPTIONS_EDITOR_EVENTKILL_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTKILL_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_EVENTKILL_NEW = SERVER_OPTIONS_EDITOR_EVENTKILL_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW = SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTCRASH_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW = SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTCRASH_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW = SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW
        End Try
        Try
            If SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = True Then
                SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_OLD, "true")
            ElseIf SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = False Then
                SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_OLD, "false")
            End If
        Catch ex As Exception
            SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW
        End Try
        ' TEXT_NEW starts as the snapshot, and each merge step below works on the result of the
        ' step before it. The order of these steps is therefore also the order of labels in the
        ' changes box.
        Dim TEXT_NEW As String = TEXT_SERVOPTS

        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating Server Settings File")
        Try
            ' Every merge step keeps three rules. The option is applied only if its raw line is
            ' still found in TEXT_NEW. A label is added only when the built line differs from the
            ' raw one. If the A box no longer holds the raw line, that option is neither listed
            ' nor written.
            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_NAME_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_NAME_RAW = SERVER_OPTIONS_EDITOR_NAME_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Name")
                End If
                ' Replace works on the whole raw line, so a raw line that appears twice in the
                ' text is changed in both places.
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_NAME_RAW, SERVER_OPTIONS_EDITOR_NAME_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_DESC_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_DESC_RAW = SERVER_OPTIONS_EDITOR_DESC_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Description")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_DESC_RAW, SERVER_OPTIONS_EDITOR_DESC_NEW)
            End If
        Catch ex As Exception
            ' Only the description step logs a warning on failure. The other merge steps have
            ' empty catches and leave TEXT_NEW as it was. An empty DESC_RAW makes Contains true
            ' and Replace throw, which lands here. A DESC_RAW of Nothing already throws in
            ' Contains.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Description")
        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PASS_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PASS_RAW = SERVER_OPTIONS_EDITOR_PASS_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Password")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PASS_RAW, SERVER_OPTIONS_EDITOR_PASS_NEW)
            End If
        Catch ex As Exception

        End Try
        Try
            ' The label strings only go to the changes box and the prompt. They are never written
            ' into the text.
            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PORT_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PORT_RAW = SERVER_OPTIONS_EDITOR_PORT_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Port #")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PORT_RAW, SERVER_OPTIONS_EDITOR_PORT_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PING_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PING_RAW = SERVER_OPTIONS_EDITOR_PING_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Max Ping (ms)")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PING_RAW, SERVER_OPTIONS_EDITOR_PING_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PLYR_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PLYR_RAW = SERVER_OPTIONS_EDITOR_PLYR_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Max Players")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PLYR_RAW, SERVER_OPTIONS_EDITOR_PLYR_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_RSMD_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_RSMD_RAW = SERVER_OPTIONS_EDITOR_RSMD_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Resume Mode")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_RSMD_RAW, SERVER_OPTIONS_EDITOR_RSMD_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PUBL_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PUBL_RAW = SERVER_OPTIONS_EDITOR_PUBL_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Public Server")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PUBL_RAW, SERVER_OPTIONS_EDITOR_PUBL_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            ' Voice is merged here, after the public-server step, so its label appears among the
            ' "Server Information" entries even though it was built later.
            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_VOICE_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_VOICE_RAW = SERVER_OPTIONS_EDITOR_VOICE_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Information / Voice Chat Enabled")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_VOICE_RAW, SERVER_OPTIONS_EDITOR_VOICE_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            ' From here on, the label prefixes follow the groups in order: Pause, Mission, Allow,
            ' Require and Event.
            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PAUSE_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PAUSE_RAW = SERVER_OPTIONS_EDITOR_PAUSE_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Pause / Load")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PAUSE_RAW, SERVER_OPTIONS_EDITOR_PAUSE_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW = SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Pause / Clients")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW, SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_MSNLOOP_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_MSNLOOP_RAW = SERVER_OPTIONS_EDITOR_MSNLOOP_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Mission / Loop")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_MSNLOOP_RAW, SERVER_OPTIONS_EDITOR_MSNLOOP_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_MSNSHFL_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_MSNSHFL_RAW = SERVER_OPTIONS_EDITOR_MSNSHFL_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Mission / Shuffle")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_MSNSHFL_RAW, SERVER_OPTIONS_EDITOR_MSNSHFL_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PLYPL_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PLYPL_RAW = SERVER_OPTIONS_EDITOR_PLYPL_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Player Pool")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PLYPL_RAW, SERVER_OPTIONS_EDITOR_PLYPL_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_TRIAL_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_TRIAL_RAW = SERVER_OPTIONS_EDITOR_TRIAL_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Trial Only Accounts")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_TRIAL_RAW, SERVER_OPTIONS_EDITOR_TRIAL_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_DYNR_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_DYNR_RAW = SERVER_OPTIONS_EDITOR_DYNR_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Dynamic Radio")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_DYNR_RAW, SERVER_OPTIONS_EDITOR_DYNR_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_SNSR_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_SNSR_RAW = SERVER_OPTIONS_EDITOR_SNSR_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Sensor Export")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_SNSR_RAW, SERVER_OPTIONS_EDITOR_SNSR_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_OBJE_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_OBJE_RAW = SERVER_OPTIONS_EDITOR_OBJE_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Object Exports")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_OBJE_RAW, SERVER_OPTIONS_EDITOR_OBJE_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_OWNE_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_OWNE_RAW = SERVER_OPTIONS_EDITOR_OWNE_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Ownship Exports")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_OWNE_RAW, SERVER_OPTIONS_EDITOR_OWNE_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_LVRY_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_LVRY_RAW = SERVER_OPTIONS_EDITOR_LVRY_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Player Change Livery")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_LVRY_RAW, SERVER_OPTIONS_EDITOR_LVRY_NEW)
            End If
        Catch ex As Exception

        End Try
        Try
            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_TAIL_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_TAIL_RAW = SERVER_OPTIONS_EDITOR_TAIL_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Player Change Tail #")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_TAIL_RAW, SERVER_OPTIONS_EDITOR_TAIL_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_SCRS_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_SCRS_RAW = SERVER_OPTIONS_EDITOR_SCRS_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Allow / Server Client Screenshots")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_SCRS_RAW, SERVER_OPTIONS_EDITOR_SCRS_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PURECLIENT_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PURECLIENT_RAW = SERVER_OPTIONS_EDITOR_PURECLIENT_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Require / Pure Clients")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PURECLIENT_RAW, SERVER_OPTIONS_EDITOR_PURECLIENT_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PUREMODEL_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PUREMODEL_RAW = SERVER_OPTIONS_EDITOR_PUREMODEL_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Require / Pure Models")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PUREMODEL_RAW, SERVER_OPTIONS_EDITOR_PUREMODEL_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PURETEX_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PURETEX_RAW = SERVER_OPTIONS_EDITOR_PURETEX_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Require / Pure Textures")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PURETEX_RAW, SERVER_OPTIONS_EDITOR_PURETEX_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW = SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Require / Pure Scripts")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW, SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW)
            End If
        Catch ex As Exception

        End Try

        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_EVENTCONN_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_EVENTCONN_RAW = SERVER_OPTIONS_EDITOR_EVENTCONN_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Event / Player Connect")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_EVENTCONN_RAW, SERVER_OPTIONS_EDITOR_EVENTCONN_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_EVENTROLE_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_EVENTROLE_RAW = SERVER_OPTIONS_EDITOR_EVENTROLE_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Event / Player Role Change")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_EVENTROLE_RAW, SERVER_OPTIONS_EDITOR_EVENTROLE_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW = SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Event / Player Ejection")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW, SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW)
            End If
        Catch ex As Exception

        End Try
        Try

            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_EVENTKILL_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_EVENTKILL_RAW = SERVER_OPTIONS_EDITOR_EVENTKILL_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Event / Player Kill")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_EVENTKILL_RAW, SERVER_OPTIONS_EDITOR_EVENTKILL_NEW)
            End If
        Catch ex As Exception

        End Try
        Try
            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW = SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Event / Player Crash")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW, SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW)
            End If
        Catch ex As Exception

        End Try
        Try
            ' The take-off step is the last merge, so TEXT_NEW now holds every change that was
            ' applied.
            If TEXT_NEW.Contains(SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW) Then
                If Not SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW Then
                    SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.AppendText(Environment.NewLine & "Server Event / Player Take Off")
                End If
                TEXT_NEW = TEXT_NEW.Replace(SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW, SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW)
            End If
        Catch ex As Exception

        End Try
        ' COMPARE.LUA is written only when the compare setting is on. It is written before the
        ' no-change test, so with the switch on it is rewritten on every run, even when nothing
        ' changed.
        If SETTINGS_APP_COMPARE_SWITCH.Switched = True Then
            Try
                ' UTF8Encoding(False) writes the file without a byte order mark at the start.
                Dim FINAL_SSF As New UTF8Encoding(False)
                ' The append argument is False, so any earlier COMPARE.LUA in
                ' USER_PROFILE_APP_PATH is overwritten rather than added to.
                Using SW As New System.IO.StreamWriter(USER_PROFILE_APP_PATH & "\COMPARE.LUA", False, FINAL_SSF)
                    ' WriteLine adds a line break after TEXT_NEW, so the file ends with one more
                    ' line break than the text holds.
                    SW.WriteLine(TEXT_NEW)
                End Using
            Catch ex As Exception
                ' A write failure is only logged. The line check and the prompt below still run.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Write new Options.lua")
            End Try
        End If
        ' Example: the header plus 20 labels makes 21 lines, and the list is replaced by one
        ' message line. The header plus 19 labels stays as it is. The prompt below shows whichever
        ' text remains.
        If SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Lines.Count >= 21 Then
            SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Clear()
            SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Text = "Multple Values, Greater Than 20"
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "TOO MANY LINES, ENABLE / CHECK COMPARE.LUA")
        End If

        ' The test compares whole texts, not labels. If every step left its line unchanged, or no
        ' raw line was found, TEXT_NEW still equals the snapshot and the method returns without
        ' prompting.
        If TEXT_NEW = TEXT_SERVOPTS Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Preset has no changes")
            Exit Sub
        ElseIf SETTINGS_COMPARE_PROMPT_SWITCH.Switched = True Then
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Preset has Unsaved changes, Prompting.")
            ' The dialog body ends with the changes box text, which is either the label list or
            ' the over-20 message. YesNo offers only those two answers.
            Dim MsgBoxResult As DialogResult = MessageBox.Show("Warning:" & Environment.NewLine & "Preset Editor has unsaved changes," & Environment.NewLine &
                    "These changes will be cleared if not saved now, Save Preset Now?" & Environment.NewLine & Environment.NewLine & SERVER_SETTINGS_SERVER_CHANGES_TEXTBOX.Text, "Preset Editor Changes",
            MessageBoxButtons.YesNo)
            If MsgBoxResult = DialogResult.Yes Then
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Prompt to Save Changes")
                ' This method neither passes TEXT_NEW to SERVER_OPTIONS_EDITOR_SAVE nor keeps it
                ' in a field.
                SERVER_OPTIONS_EDITOR_SAVE()
            ElseIf MsgBoxResult = DialogResult.No Then
                ' No only logs the choice. This method changes none of the editor controls, so
                ' they keep the values the user set.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Prompt to Discard Changes")
            End If
        Else
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Preset has Unsaved changes, Discarding")
        End If
    End Sub

    ''' <summary>
    ''' Swaps only the last ordinal match of OLD in RAW for NEW_VALUE. Example: RAW is     ["name"]
    ''' = "name", with OLD name and NEW_VALUE Alpha. LastIndexOf gives 16, Remove(16, 4) cuts the
    ''' value, and Insert(16, "Alpha") gives     ["name"] = "Alpha",. The key's earlier match at
    ''' index 6 is kept.
    ''' </summary>
    Private Function REPLACE_LAST_VALUE(ByVal RAW As String, ByVal OLD As String, ByVal NEW_VALUE As String) As String
        ' Ordinal comparison matches characters exactly, without culture rules. An OLD of Nothing
        ' throws here, and the caller's catch falls back to the raw line.
        Dim POS As Integer = RAW.LastIndexOf(OLD, StringComparison.Ordinal)
        ' A value that is not found leaves RAW unchanged. The caller's *_NEW then equals *_RAW,
        ' and the merge step lists no change for it.
        If POS < 0 Then Return RAW
        ' Removing and then inserting at the same index handles values of different lengths, for
        ' example 4 characters out and 5 in.
        Return RAW.Remove(POS, OLD.Length).Insert(POS, NEW_VALUE)
    End Function

    ' Typed text goes inside a Lua string literal, so a backslash or a double quote is escaped.
    Private Function LUA_ESCAPE(ByVal TEXT As String) As String
        ' Backslashes are doubled before quotes are escaped, so the backslash added before a quote
        ' is not doubled again. Example: a"b\c becomes a"b\\c and then a\"b\\c. In the reverse
        ' order it would become a\\"b\\c.
        Return TEXT.Replace("\", "\\").Replace("""", "\""")
    End Function

    ' The reverse of LUA_ESCAPE, for showing a value read from the file in its box.
    Private Function LUA_UNESCAPE(ByVal TEXT As String) As String
        ' The two replacements run in the opposite order to LUA_ESCAPE. Example: a\"b\\c becomes
        ' a\"b\c and then a"b\c, which is the text that LUA_ESCAPE started from.
        Return TEXT.Replace("\\", "\").Replace("\""", """")
    End Function

    ' The string value of a line such as ["name"] = "Alpha, Bravo", as the file writes it: the key,
    ' the "=" with any spacing, the line's comma and the enclosing quotes go. A line with no "="
    ' (the "UNREAD" marker) comes back as it is.
    Private Function LUA_STRING_VALUE(ByVal LINE As String) As String
        ' Only the first "=" splits the line, so an "=" inside the value stays in it. Example:
        ' ["name"] = "Alpha, Bravo", gives "Alpha, Bravo", after Trim, and "Alpha, Bravo" after
        ' the trailing comma goes. With no "=", IndexOf returns -1, so the whole line is taken but
        ' is still trimmed.
        Dim VALUE As String = LINE.Substring(LINE.IndexOf("=") + 1).Trim().TrimEnd(","c).TrimEnd()
        ' The quotes go only when both ends have one and the value is longer than one character,
        ' so a lone " is returned as it stands. A comma inside the quotes survives the TrimEnd
        ' because the closing quote shields it. Escaped characters inside stay escaped until
        ' LUA_UNESCAPE is applied.
        If VALUE.Length > 1 AndAlso VALUE.StartsWith("""") AndAlso VALUE.EndsWith("""") Then VALUE = VALUE.Substring(1, VALUE.Length - 2)
        Return VALUE
    End Function

End Class
