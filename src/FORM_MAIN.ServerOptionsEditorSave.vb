' Writes the values shown in the server options form back into serverSettings.lua under
' SELECTED_SAVEGPATH\Config by plain text substitution, without parsing the Lua. For each of 32
' settings, SERVER_OPTIONS_EDITOR_SAVE reads a RAW line and an OLD value that it never sets
' itself, so both must already match the A textbox text before it is called. The order inside the
' method is fixed: build every NEW line from its form control, swap each RAW line for its NEW line
' in one shared string, show that string in the B textbox, copy the file on disk to a backup, then
' overwrite the file. Five counters reset at the start feed the stats panel at the end.
' SERVER_OPTIONS_EDITOR_ENABLE and then SERVER_OPTIONS_EDITOR_SCAN are called last.
Imports System.IO
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.ComponentModel
Imports Newtonsoft.Json.Linq
Imports System.Xml.XPath
Imports System.Text
Imports DCS_Updater_GUI_Utility.Core_Imports
Imports DCS_Updater_GUI_Utility.Core_Schedule
Imports DCS_Updater_GUI_Utility.Core_Functions
Imports DCS_Updater_GUI_Utility.Core_DiscordEmbeds
Imports System.Management
Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Writes the form values back into serverSettings.lua in two stages. First, for each setting,
    ''' the stored OLD value inside its RAW line is replaced with the form value, giving a NEW line.
    ''' Then each RAW line found in the file text is replaced with its NEW line. The old file is
    ''' copied to a timestamped backup before the write. A field that throws is logged and counted,
    ''' and the other fields still run.
    ''' </summary>
    Public Sub SERVER_OPTIONS_EDITOR_SAVE()
        ' Each log entry is built by joining CUR_DATE, TIME, a category value and the message, and
        ' it starts with Environment.NewLine. Entries therefore stack one per line, and an empty
        ' log box gets a blank first line.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Save/Parsing Server Settings Values")
        ' B is cleared first so it stays empty if the save stage never reaches the line that fills
        ' it.
        SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Clear()
        ' The text comes from the A textbox, not from disk. Any change made to serverSettings.lua
        ' on disk after that text was taken is overwritten by the write below.
        Dim Server_Setting_File_Content As String = SERVER_SETTINGS_SERVER_OPTIONS_A_TEXTBOX.Text

        ' All counters are reset so the stats describe only this save. Values Skipped is not
        ' raised anywhere in this method.
        SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED = 0
        ' UPDATED and FAIL belong to the first stage, and SUCCESS and EXCEPTION belong to the
        ' second. Each stage has 32 blocks, and a block that finishes raises exactly one counter
        ' of its pair. When every block is reached, UPDATED plus FAIL is 32 and SUCCESS plus
        ' EXCEPTION is 32. For example, 30 updated and 2 failed means two settings had their NEW
        ' set back to RAW.
        SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SKIPPED = 0
        SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION = 0
        SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS = 0
        SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL = 0

        ' The panel is shown with zeros before the work starts and is filled in again at the end.
        SERVER_SETTINGS_SAVE_STATS.Visible = True
        ' The & operator turns the Integer FAIL into text, so the row without ToString prints the
        ' same way as the others. The same five rows, in the same order, are built again after the
        ' save, so a label changed here must also be changed there.
        SERVER_SETTINGS_SAVE_STATS.Text = "Server Setting Saving Stats:" &
                                           Environment.NewLine & "  Values Updated: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED.ToString &
                                           Environment.NewLine & "  Values Skipped: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SKIPPED.ToString &
                                           Environment.NewLine & "  Values Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL &
                                           Environment.NewLine & "  Values Saved Success: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS.ToString &
                                           Environment.NewLine & "  Values Saved Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION.ToString
        ' This outer Try has an empty Catch. Anything that escapes the inner blocks, such as a log
        ' append inside an inner catch that throws, ends the save with no log line. Control then
        ' goes straight to the final stats text and the two calls at the end.
        Try

            ' Only name, description and password pass through LUA_ESCAPE and have a branch for an
            ' empty OLD value. The other 29 settings run a plain String.Replace on their RAW line.
            Try
                ' The OLD value is swapped inside the stored RAW line, not in the file. Only the
                ' last occurrence of OLD within RAW, the value, is replaced. With no stored name a
                ' complete line is built, as for the description below.
                If SERVER_OPTIONS_EDITOR_NAME_OLD = "" Then
                    ' The doubled quotes are VB string escapes. The line produced is four spaces,
                    ' the key ["name"] with single quote characters, an equals sign, the escaped
                    ' name in quotes and a trailing comma. RAW is not read on this branch, but the
                    ' second stage still puts this line in only where RAW is found in the text.
                    SERVER_OPTIONS_EDITOR_NAME_NEW = "    [""name""] = """ & LUA_ESCAPE(SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text) & ""","
                Else
                    ' The arguments are the RAW line, the OLD value and the typed name. The typed
                    ' name is escaped before it reaches REPLACE_LAST_VALUE, not afterwards.
                    SERVER_OPTIONS_EDITOR_NAME_NEW = REPLACE_LAST_VALUE(SERVER_OPTIONS_EDITOR_NAME_RAW, SERVER_OPTIONS_EDITOR_NAME_OLD, LUA_ESCAPE(SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text))
                End If
                ' UPDATED counts blocks that did not throw. It still rises when OLD was not found
                ' in RAW and NEW equals RAW.
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Name")
                ' NEW is declared outside this method and keeps its value between saves, so it has
                ' to be reset here. Without the reset, the second stage would write whatever line
                ' an earlier save left in NEW.
                SERVER_OPTIONS_EDITOR_NAME_NEW = SERVER_OPTIONS_EDITOR_NAME_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The description block uses the same two branches and the same escaping as the name,
            ' so a change to one usually belongs in the other as well.
            Try
                ' An empty stored description has no value to replace, so a complete line is
                ' built instead. For example, "Training" gives
                ' ["description"] = "Training",
                If SERVER_OPTIONS_EDITOR_DESC_OLD = "" Then
                    ' The built line holds nothing taken from RAW. Any other text that RAW
                    ' carried, such as different indentation or a trailing Lua comment, is dropped
                    ' when the second stage puts this line in RAW's place.
                    SERVER_OPTIONS_EDITOR_DESC_NEW = "    [""description""] = """ & LUA_ESCAPE(SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text) & ""","
                Else
                    SERVER_OPTIONS_EDITOR_DESC_NEW = REPLACE_LAST_VALUE(SERVER_OPTIONS_EDITOR_DESC_RAW, SERVER_OPTIONS_EDITOR_DESC_OLD, LUA_ESCAPE(SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text))
                End If
                ' UPDATED rises on both branches, so a description built from scratch and one
                ' edited in place count the same in the stats.
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Description")
                SERVER_OPTIONS_EDITOR_DESC_NEW = SERVER_OPTIONS_EDITOR_DESC_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try


            Try
                ' Same rule as the description: with no stored password a complete line is built.
                ' For example, "abc" gives     ["password"] = "abc",
                If SERVER_OPTIONS_EDITOR_PASS_OLD = "" Then
                    SERVER_OPTIONS_EDITOR_PASS_NEW = "    [""password""] = """ & LUA_ESCAPE(SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text) & ""","
                Else
                    SERVER_OPTIONS_EDITOR_PASS_NEW = REPLACE_LAST_VALUE(SERVER_OPTIONS_EDITOR_PASS_RAW, SERVER_OPTIONS_EDITOR_PASS_OLD, LUA_ESCAPE(SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text))
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Password")
                SERVER_OPTIONS_EDITOR_PASS_NEW = SERVER_OPTIONS_EDITOR_PASS_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' Port, ping and players have no branch for an empty OLD. String.Replace throws when
            ' OLD is an empty string or Nothing, so in that case the catch logs a warning, counts
            ' a failure and keeps the RAW line.
            Try
                ' The port text goes in exactly as typed. Nothing here checks that it is a number.
                SERVER_OPTIONS_EDITOR_PORT_NEW = SERVER_OPTIONS_EDITOR_PORT_RAW.Replace(SERVER_OPTIONS_EDITOR_PORT_OLD, SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Text)
                ' UPDATED rises even when OLD is missing from RAW or the typed text equals OLD; in
                ' both cases NEW is the same text as RAW.
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Port")
                SERVER_OPTIONS_EDITOR_PORT_NEW = SERVER_OPTIONS_EDITOR_PORT_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            Try
                ' Max ping goes in as typed, like the port.
                SERVER_OPTIONS_EDITOR_PING_NEW = SERVER_OPTIONS_EDITOR_PING_RAW.Replace(SERVER_OPTIONS_EDITOR_PING_OLD, SERVER_SETTINGS_SERVER_PING_TEXTBOX.Text)
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Ping")
                SERVER_OPTIONS_EDITOR_PING_NEW = SERVER_OPTIONS_EDITOR_PING_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try


            Try
                ' Max players goes in as typed, like the port.
                SERVER_OPTIONS_EDITOR_PLYR_NEW = SERVER_OPTIONS_EDITOR_PLYR_RAW.Replace(SERVER_OPTIONS_EDITOR_PLYR_OLD, SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Text)
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Players Max")
                SERVER_OPTIONS_EDITOR_PLYR_NEW = SERVER_OPTIONS_EDITOR_PLYR_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try


            Try
                ' SelectedItem is compared as text, and the three labels map to 0, 1 and 2. If
                ' none of them is selected, RSMD_NEW keeps its previous value while UPDATED still
                ' rises.
                If SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME MANUAL" Then
                    ' For example, with OLD equal to 2 and RESUME MANUAL selected, the 2 in the
                    ' RAW line becomes 0. Because Replace is used, any other 2 in that line would
                    ' change as well.
                    SERVER_OPTIONS_EDITOR_RSMD_NEW = SERVER_OPTIONS_EDITOR_RSMD_RAW.Replace(SERVER_OPTIONS_EDITOR_RSMD_OLD, "0")
                ElseIf SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME ON LOAD" Then
                    SERVER_OPTIONS_EDITOR_RSMD_NEW = SERVER_OPTIONS_EDITOR_RSMD_RAW.Replace(SERVER_OPTIONS_EDITOR_RSMD_OLD, "1")
                ElseIf SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME WITH CLIENTS" Then
                    SERVER_OPTIONS_EDITOR_RSMD_NEW = SERVER_OPTIONS_EDITOR_RSMD_RAW.Replace(SERVER_OPTIONS_EDITOR_RSMD_OLD, "2")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Resume Mode")
                SERVER_OPTIONS_EDITOR_RSMD_NEW = SERVER_OPTIONS_EDITOR_RSMD_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            Try
                ' Switched is a Boolean, so exactly one branch runs and the value written is the
                ' lowercase literal true or false. Every switch block below follows this pattern.
                If SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = True Then
                    ' For example, with OLD equal to false and the switch on, every false in the
                    ' RAW line becomes true. If OLD is already true, NEW equals RAW and UPDATED
                    ' still rises.
                    SERVER_OPTIONS_EDITOR_PUBL_NEW = SERVER_OPTIONS_EDITOR_PUBL_RAW.Replace(SERVER_OPTIONS_EDITOR_PUBL_OLD, "true")
                ElseIf SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_PUBL_NEW = SERVER_OPTIONS_EDITOR_PUBL_RAW.Replace(SERVER_OPTIONS_EDITOR_PUBL_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Public Mode")
                SERVER_OPTIONS_EDITOR_PUBL_NEW = SERVER_OPTIONS_EDITOR_PUBL_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The PAUSELOAD switch feeds the PAUSE fields, and a failure here is logged as Pause
            ' On Load.
            Try
                If SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_PAUSE_NEW = SERVER_OPTIONS_EDITOR_PAUSE_RAW.Replace(SERVER_OPTIONS_EDITOR_PAUSE_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_PAUSE_NEW = SERVER_OPTIONS_EDITOR_PAUSE_RAW.Replace(SERVER_OPTIONS_EDITOR_PAUSE_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Pause On Load")
                SERVER_OPTIONS_EDITOR_PAUSE_NEW = SERVER_OPTIONS_EDITOR_PAUSE_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The PAUSECLIENT switch feeds the PAUSEUSERS fields, so the control and the variables
            ' do not share a name. A failure is logged as Pause No Clients.
            Try
                If SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW = SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW.Replace(SERVER_OPTIONS_EDITOR_PAUSEUSERS_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW = SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW.Replace(SERVER_OPTIONS_EDITOR_PAUSEUSERS_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Pause No Clients")
                SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW = SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The MSNLOOP switch feeds the MSNLOOP fields, and a failure here is logged as Mission
            ' Loop.
            Try
                If SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_MSNLOOP_NEW = SERVER_OPTIONS_EDITOR_MSNLOOP_RAW.Replace(SERVER_OPTIONS_EDITOR_MSNLOOP_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_MSNLOOP_NEW = SERVER_OPTIONS_EDITOR_MSNLOOP_RAW.Replace(SERVER_OPTIONS_EDITOR_MSNLOOP_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Mission Loop")
                SERVER_OPTIONS_EDITOR_MSNLOOP_NEW = SERVER_OPTIONS_EDITOR_MSNLOOP_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The MSNSHFL switch feeds the MSNSHFL fields, and a failure here is logged as Mission
            ' Shuffle.
            Try
                If SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_MSNSHFL_NEW = SERVER_OPTIONS_EDITOR_MSNSHFL_RAW.Replace(SERVER_OPTIONS_EDITOR_MSNSHFL_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_MSNSHFL_NEW = SERVER_OPTIONS_EDITOR_MSNSHFL_RAW.Replace(SERVER_OPTIONS_EDITOR_MSNSHFL_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Mission Shuffle")
                SERVER_OPTIONS_EDITOR_MSNSHFL_NEW = SERVER_OPTIONS_EDITOR_MSNSHFL_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The POOL switch feeds the PLYPL fields. Searching for one of these names will not
            ' find the other.
            Try
                If SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_PLYPL_NEW = SERVER_OPTIONS_EDITOR_PLYPL_RAW.Replace(SERVER_OPTIONS_EDITOR_PLYPL_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_PLYPL_NEW = SERVER_OPTIONS_EDITOR_PLYPL_RAW.Replace(SERVER_OPTIONS_EDITOR_PLYPL_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Player Pool")
                SERVER_OPTIONS_EDITOR_PLYPL_NEW = SERVER_OPTIONS_EDITOR_PLYPL_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The TRIAL switch feeds the TRIAL fields, and this stage logs a failure as Trial
            ' Clients.
            Try
                If SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_TRIAL_NEW = SERVER_OPTIONS_EDITOR_TRIAL_RAW.Replace(SERVER_OPTIONS_EDITOR_TRIAL_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_TRIAL_NEW = SERVER_OPTIONS_EDITOR_TRIAL_RAW.Replace(SERVER_OPTIONS_EDITOR_TRIAL_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Trial Clients")
                SERVER_OPTIONS_EDITOR_TRIAL_NEW = SERVER_OPTIONS_EDITOR_TRIAL_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The RADIO switch feeds the DYNR fields, and a failure here is logged as Dynamic
            ' Radio.
            Try
                If SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_DYNR_NEW = SERVER_OPTIONS_EDITOR_DYNR_RAW.Replace(SERVER_OPTIONS_EDITOR_DYNR_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_DYNR_NEW = SERVER_OPTIONS_EDITOR_DYNR_RAW.Replace(SERVER_OPTIONS_EDITOR_DYNR_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Dynamic Radio")
                SERVER_OPTIONS_EDITOR_DYNR_NEW = SERVER_OPTIONS_EDITOR_DYNR_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EXPORT_SENSORS switch feeds the SNSR fields, and a failure here is logged as
            ' Sensors Export.
            Try
                If SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_SNSR_NEW = SERVER_OPTIONS_EDITOR_SNSR_RAW.Replace(SERVER_OPTIONS_EDITOR_SNSR_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_SNSR_NEW = SERVER_OPTIONS_EDITOR_SNSR_RAW.Replace(SERVER_OPTIONS_EDITOR_SNSR_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Sensors Export")
                SERVER_OPTIONS_EDITOR_SNSR_NEW = SERVER_OPTIONS_EDITOR_SNSR_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EXPORT_OBJ switch feeds the OBJE fields, and a failure here is logged as Object
            ' Export.
            Try
                If SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_OBJE_NEW = SERVER_OPTIONS_EDITOR_OBJE_RAW.Replace(SERVER_OPTIONS_EDITOR_OBJE_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_OBJE_NEW = SERVER_OPTIONS_EDITOR_OBJE_RAW.Replace(SERVER_OPTIONS_EDITOR_OBJE_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Object Export")
                SERVER_OPTIONS_EDITOR_OBJE_NEW = SERVER_OPTIONS_EDITOR_OBJE_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EXPORT_SHIP switch feeds the OWNE fields, and a failure here is logged as
            ' OwnShip Export.
            Try
                If SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_OWNE_NEW = SERVER_OPTIONS_EDITOR_OWNE_RAW.Replace(SERVER_OPTIONS_EDITOR_OWNE_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_OWNE_NEW = SERVER_OPTIONS_EDITOR_OWNE_RAW.Replace(SERVER_OPTIONS_EDITOR_OWNE_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server OwnShip Export")
                SERVER_OPTIONS_EDITOR_OWNE_NEW = SERVER_OPTIONS_EDITOR_OWNE_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The LIVERY switch feeds the LVRY fields, and a failure here is logged as Allow
            ' Livery Change.
            Try
                If SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_LVRY_NEW = SERVER_OPTIONS_EDITOR_LVRY_RAW.Replace(SERVER_OPTIONS_EDITOR_LVRY_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_LVRY_NEW = SERVER_OPTIONS_EDITOR_LVRY_RAW.Replace(SERVER_OPTIONS_EDITOR_LVRY_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Allow Livery Change")
                SERVER_OPTIONS_EDITOR_LVRY_NEW = SERVER_OPTIONS_EDITOR_LVRY_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The TAIL switch feeds the TAIL fields, and a failure here is logged as Allow Tail
            ' Number.
            Try
                If SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_TAIL_NEW = SERVER_OPTIONS_EDITOR_TAIL_RAW.Replace(SERVER_OPTIONS_EDITOR_TAIL_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_TAIL_NEW = SERVER_OPTIONS_EDITOR_TAIL_RAW.Replace(SERVER_OPTIONS_EDITOR_TAIL_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Allow Tail Number")
                SERVER_OPTIONS_EDITOR_TAIL_NEW = SERVER_OPTIONS_EDITOR_TAIL_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try


            ' The SCRNSHOT switch feeds the SCRS fields, and a failure here is logged as Allow
            ' Screenshot.
            Try
                If SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_SCRS_NEW = SERVER_OPTIONS_EDITOR_SCRS_RAW.Replace(SERVER_OPTIONS_EDITOR_SCRS_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_SCRS_NEW = SERVER_OPTIONS_EDITOR_SCRS_RAW.Replace(SERVER_OPTIONS_EDITOR_SCRS_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Allow Screenshot")
                SERVER_OPTIONS_EDITOR_SCRS_NEW = SERVER_OPTIONS_EDITOR_SCRS_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The VOICE switch feeds the VOICE fields, and a failure here is logged as Voice Chat.
            Try
                If SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_VOICE_NEW = SERVER_OPTIONS_EDITOR_VOICE_RAW.Replace(SERVER_OPTIONS_EDITOR_VOICE_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_VOICE_NEW = SERVER_OPTIONS_EDITOR_VOICE_RAW.Replace(SERVER_OPTIONS_EDITOR_VOICE_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Voice Chat")
                SERVER_OPTIONS_EDITOR_VOICE_NEW = SERVER_OPTIONS_EDITOR_VOICE_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The PURECL switch feeds the PURECLIENT fields. This is the first of four pure blocks
            ' with the same shape.
            Try
                If SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_PURECLIENT_NEW = SERVER_OPTIONS_EDITOR_PURECLIENT_RAW.Replace(SERVER_OPTIONS_EDITOR_PURECLIENT_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_PURECLIENT_NEW = SERVER_OPTIONS_EDITOR_PURECLIENT_RAW.Replace(SERVER_OPTIONS_EDITOR_PURECLIENT_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Pure Client")
                SERVER_OPTIONS_EDITOR_PURECLIENT_NEW = SERVER_OPTIONS_EDITOR_PURECLIENT_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The PUREMD switch feeds the PUREMODEL fields.
            Try
                If SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_PUREMODEL_NEW = SERVER_OPTIONS_EDITOR_PUREMODEL_RAW.Replace(SERVER_OPTIONS_EDITOR_PUREMODEL_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_PUREMODEL_NEW = SERVER_OPTIONS_EDITOR_PUREMODEL_RAW.Replace(SERVER_OPTIONS_EDITOR_PUREMODEL_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Pure Models")
                SERVER_OPTIONS_EDITOR_PUREMODEL_NEW = SERVER_OPTIONS_EDITOR_PUREMODEL_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The PURETX switch feeds the PURETEX fields.
            Try
                If SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_PURETEX_NEW = SERVER_OPTIONS_EDITOR_PURETEX_RAW.Replace(SERVER_OPTIONS_EDITOR_PURETEX_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_PURETEX_NEW = SERVER_OPTIONS_EDITOR_PURETEX_RAW.Replace(SERVER_OPTIONS_EDITOR_PURETEX_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Pure Textures")
                SERVER_OPTIONS_EDITOR_PURETEX_NEW = SERVER_OPTIONS_EDITOR_PURETEX_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try


            ' The PURESC switch feeds the PURESCRIPT fields, which ends the four pure blocks.
            Try
                If SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW = SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW.Replace(SERVER_OPTIONS_EDITOR_PURESCRIPT_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW = SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW.Replace(SERVER_OPTIONS_EDITOR_PURESCRIPT_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Pure Scripts")
                SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW = SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EVENT_CON switch feeds the EVENTCONN fields. This is the first of six event
            ' blocks, each pairing an abbreviated switch name with a longer field name.
            Try
                If SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_EVENTCONN_NEW = SERVER_OPTIONS_EDITOR_EVENTCONN_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTCONN_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_EVENTCONN_NEW = SERVER_OPTIONS_EDITOR_EVENTCONN_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTCONN_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Event Connect")
                SERVER_OPTIONS_EDITOR_EVENTCONN_NEW = SERVER_OPTIONS_EDITOR_EVENTCONN_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EVENT_ROL switch feeds the EVENTROLE fields.
            Try
                If SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_EVENTROLE_NEW = SERVER_OPTIONS_EDITOR_EVENTROLE_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTROLE_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_EVENTROLE_NEW = SERVER_OPTIONS_EDITOR_EVENTROLE_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTROLE_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Event Role")
                SERVER_OPTIONS_EDITOR_EVENTROLE_NEW = SERVER_OPTIONS_EDITOR_EVENTROLE_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EVENT_EJT switch feeds the EVENTEJECT fields.
            Try
                If SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW = SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTEJECT_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW = SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTEJECT_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Event Eject")
                SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW = SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EVENT_KIL switch feeds the EVENTKILL fields.
            Try
                If SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_EVENTKILL_NEW = SERVER_OPTIONS_EDITOR_EVENTKILL_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTKILL_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_EVENTKILL_NEW = SERVER_OPTIONS_EDITOR_EVENTKILL_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTKILL_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Event Kill")
                SERVER_OPTIONS_EDITOR_EVENTKILL_NEW = SERVER_OPTIONS_EDITOR_EVENTKILL_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EVENT_CRH switch feeds the EVENTCRASH fields.
            Try
                If SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW = SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTCRASH_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW = SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTCRASH_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Event Crash")
                SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW = SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' The EVENT_TOF switch feeds the EVENTTAKEOFF fields. This is the last first-stage
            ' block, so UPDATED and FAIL hold their final values once it finishes.
            Try
                If SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = True Then
                    SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_OLD, "true")
                ElseIf SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = False Then
                    SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW.Replace(SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_OLD, "false")
                End If
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED += 1
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Update Server Event Take Off")
                SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW
                SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL += 1
            End Try

            ' Strings are immutable, so each Replace below yields a new string and
            ' Server_Setting_File_Content keeps the text as read.
            Dim SERVER_SETTINGS_FILE As String = Server_Setting_File_Content
            ' This Try sits after all 32 first-stage blocks inside the outer Try, so every NEW
            ' value has been set before any replacement starts.
            Try
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating Server Settings File")
                ' If a first-stage block threw, its NEW variable was set back to its RAW line, so
                ' that setting's line is left as it stands.
                Try
                    ' Each RAW line must still appear in the file text exactly as stored, or that
                    ' setting is left unchanged. An empty RAW makes Contains return True and
                    ' Replace throw, and a Nothing RAW makes Contains throw. Both land in the
                    ' catch and count as Values Saved Failed.
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_NAME_RAW) Then
                        ' Replace rewrites every occurrence of the RAW line in the file text, not
                        ' only the first.
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_NAME_RAW, SERVER_OPTIONS_EDITOR_NAME_NEW)
                    End If
                    ' SUCCESS counts a block that did not throw, even when Contains was False and
                    ' the text did not change. Values Saved Success therefore does not show how
                    ' many lines were actually rewritten.
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Name")
                    ' On a throw, SERVER_SETTINGS_FILE keeps the text it had before this block,
                    ' and the blocks after it still run on that text.
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try
                Try
                    ' The replacements run one after another on the same string. A NEW line
                    ' written by an earlier block can contain a later RAW line and be rewritten
                    ' again, so the order of these blocks matters.
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_DESC_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_DESC_RAW, SERVER_OPTIONS_EDITOR_DESC_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Description")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PASS_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PASS_RAW, SERVER_OPTIONS_EDITOR_PASS_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Password")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PORT_RAW) Then
                        ' Port, ping and players reach this stage with unescaped typed text in
                        ' NEW, and Replace copies that text into the file text unchanged.
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PORT_RAW, SERVER_OPTIONS_EDITOR_PORT_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Port")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PING_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PING_RAW, SERVER_OPTIONS_EDITOR_PING_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' This stage logs Max Ping and Max Players, where the first stage logs Ping
                    ' and Players Max. Search for both forms when tracing one setting through the
                    ' log.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Max Ping")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PLYR_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PLYR_RAW, SERVER_OPTIONS_EDITOR_PLYR_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Max Players")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_RSMD_RAW) Then
                        ' If no resume label was selected, RSMD_NEW still holds what an earlier
                        ' save left in it, and that value replaces the RAW line here.
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_RSMD_RAW, SERVER_OPTIONS_EDITOR_RSMD_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Resume Mode")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PUBL_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PUBL_RAW, SERVER_OPTIONS_EDITOR_PUBL_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' This stage logs Publicity for the PUBL fields, where the first stage logs
                    ' Public Mode.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Publicity")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PAUSE_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PAUSE_RAW, SERVER_OPTIONS_EDITOR_PAUSE_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Pause On Load")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    ' For example, if PAUSE_RAW and PAUSEUSERS_RAW held identical text, the PAUSE
                    ' block would already have rewritten that line. Contains would then be False
                    ' here, nothing would change, and SUCCESS would still rise.
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PAUSEUSERS_RAW, SERVER_OPTIONS_EDITOR_PAUSEUSERS_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Pause No Clients")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_MSNLOOP_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_MSNLOOP_RAW, SERVER_OPTIONS_EDITOR_MSNLOOP_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Mission Loop")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_MSNSHFL_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_MSNSHFL_RAW, SERVER_OPTIONS_EDITOR_MSNSHFL_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Mission Shuffle")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PLYPL_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PLYPL_RAW, SERVER_OPTIONS_EDITOR_PLYPL_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Player Pool")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_TRIAL_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_TRIAL_RAW, SERVER_OPTIONS_EDITOR_TRIAL_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' This stage logs Trial Only Clients, where the first stage logs Trial Clients
                    ' for the same TRIAL fields.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Trial Only Clients")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_DYNR_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_DYNR_RAW, SERVER_OPTIONS_EDITOR_DYNR_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Dynamic Radio")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_SNSR_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_SNSR_RAW, SERVER_OPTIONS_EDITOR_SNSR_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' This stage logs Export Sensors and, in the next two blocks, Export Objects
                    ' and Export Ownship, reversing the word order used in the first stage.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Export Sensors")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_OBJE_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_OBJE_RAW, SERVER_OPTIONS_EDITOR_OBJE_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Export Objects")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_OWNE_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_OWNE_RAW, SERVER_OPTIONS_EDITOR_OWNE_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Export Ownship")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_LVRY_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_LVRY_RAW, SERVER_OPTIONS_EDITOR_LVRY_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' This stage logs Change Liveries and, next, Change Tail #, where the first
                    ' stage logs Allow Livery Change and Allow Tail Number.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Change Liveries")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_TAIL_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_TAIL_RAW, SERVER_OPTIONS_EDITOR_TAIL_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Change Tail #")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_SCRS_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_SCRS_RAW, SERVER_OPTIONS_EDITOR_SCRS_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' This stage logs Screenshots, where the first stage logs Allow Screenshot.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Screenshots")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_VOICE_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_VOICE_RAW, SERVER_OPTIONS_EDITOR_VOICE_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Voice Chat")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PURECLIENT_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PURECLIENT_RAW, SERVER_OPTIONS_EDITOR_PURECLIENT_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' The four pure blocks log with a Req. prefix in this stage and without it in
                    ' the first stage.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Req. Pure Client")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PUREMODEL_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PUREMODEL_RAW, SERVER_OPTIONS_EDITOR_PUREMODEL_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Req. Pure Models")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PURETEX_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PURETEX_RAW, SERVER_OPTIONS_EDITOR_PURETEX_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Req. Pure Textures")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_PURESCRIPT_RAW, SERVER_OPTIONS_EDITOR_PURESCRIPT_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Req. Pure Scripts")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_EVENTCONN_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_EVENTCONN_RAW, SERVER_OPTIONS_EDITOR_EVENTCONN_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' The six event blocks use a slash form here, such as Event / Connection,
                    ' where the first stage uses Event Connect.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Event / Connection")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_EVENTROLE_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_EVENTROLE_RAW, SERVER_OPTIONS_EDITOR_EVENTROLE_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Event / Role")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_EVENTEJECT_RAW, SERVER_OPTIONS_EDITOR_EVENTEJECT_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Event / Ejection")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_EVENTKILL_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_EVENTKILL_RAW, SERVER_OPTIONS_EDITOR_EVENTKILL_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Event / Player Kill")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW) Then
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_EVENTCRASH_RAW, SERVER_OPTIONS_EDITOR_EVENTCRASH_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    ' This message ends with a space after Crash, unlike the other messages, so an
                    ' exact-text search of the log must include it.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Event / Crash ")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try

                Try
                    If SERVER_SETTINGS_FILE.Contains(SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW) Then
                        ' After this last replacement, SERVER_SETTINGS_FILE holds the final text
                        ' that is shown in the B textbox and written to disk.
                        SERVER_SETTINGS_FILE = SERVER_SETTINGS_FILE.Replace(SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_RAW, SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_NEW)
                    End If
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS += 1
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Event / Take Off")
                    SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION += 1
                End Try
            Catch ex As Exception
                ' Every setting has its own catch, so this outer catch is reached only when the
                ' log append at the top of the block throws.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating Server Settings File")
            End Try
            Try
                ' This line is logged before the backup and the write, so it appears even when
                ' both fail. Only the CAT_ERR line below tells the two outcomes apart.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Saving Server Settings File")
                ' The B textbox receives the rewritten text, and that textbox text is what gets
                ' written below.
                SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Text = SERVER_SETTINGS_FILE
                Dim UserInputBackup As String
                ' The backup goes next to the live file in the Config folder under
                ' SELECTED_SAVEGPATH. Nothing here removes older backups, so each successful save
                ' adds one more file.
                UserInputBackup = "serverSettings.lua"
                ' The backup name carries month, day, year, hour, minute and second. A save at
                ' 14:25:30 gives serverSettings_MMddyyyy_142530.lua with the date digits filled
                ' in. Two saves within the same second get the same backup name.
                UserInputBackup = UserInputBackup.Replace(".lua", "_" & System.DateTime.Now.ToString("MMddyyyy_HHmmss") & ".lua")
                ' The backup is taken before the file is overwritten. If the copy throws, for
                ' example because the file is missing, the catch skips the write and the file on
                ' disk stays as it was.
                FileCopy(SELECTED_SAVEGPATH & "\Config\serverSettings.lua", SELECTED_SAVEGPATH & "\Config\" & UserInputBackup)
                ' UTF8Encoding(False) writes no byte-order mark, so the file starts with the
                ' settings text itself.
                Dim encoding As New System.Text.UTF8Encoding(False)
                ' Append is False, so the whole file is replaced. WriteLine adds one newline after
                ' the text.
                Using writer = New StreamWriter(SELECTED_SAVEGPATH & "\Config\serverSettings.lua", False, encoding)
                    ' Creating the StreamWriter with append False truncates the file before
                    ' WriteLine runs. If WriteLine then throws, the file on disk may be left short
                    ' or empty, while the backup made just above keeps the previous content. Using
                    ' disposes the writer, which flushes and closes the file on both paths.
                    writer.WriteLine(SERVER_SETTINGS_SERVER_OPTIONS_B_TEXTBOX.Text)
                End Using
            Catch ex As Exception
                ' The message carries no exception detail, so the log does not show whether the
                ' copy, the open or the write failed.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_ERR & "Unable to Save serverSettings.lua File")
            End Try
            ' This line follows the save block's Try, so it is logged whether or not that block
            ' threw. The error line above it is the only sign of a failed write.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SAV & "Server Settings Saved Successfully")
        Catch ex As Exception
        End Try
        ' Every failure above is caught, so this always runs and shows the final counts, even when
        ' the write failed.
        SERVER_SETTINGS_SAVE_STATS.Text = "Server Setting Saving Stats:" &
                                          Environment.NewLine & "  Values Updated: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED.ToString &
                                          Environment.NewLine & "  Values Skipped: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SKIPPED.ToString &
                                          Environment.NewLine & "  Values Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL &
                                          Environment.NewLine & "  Values Saved Success: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS.ToString &
                                          Environment.NewLine & "  Values Saved Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION.ToString
        ' These run after every save, whether or not the write succeeded.
        SERVER_OPTIONS_EDITOR_ENABLE()
        ' SCAN runs only after ENABLE and after the stats text is final. Both calls sit outside
        ' every Try, so an exception from either one is not caught in this method and goes to its
        ' caller.
        SERVER_OPTIONS_EDITOR_SCAN()
    End Sub

End Class
