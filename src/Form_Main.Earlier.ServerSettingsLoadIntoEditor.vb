' Pushes the stored server settings onto the settings screen in a fixed order: the scan file text
' first, then the free-text fields, then the resume mode list, and last the on/off switches. Each
' setting goes from its SG_SERV_* variable to one control. Each block writes its own CAT_WRN line
' to TextBox_LOG_NEWUI when it fails, so the log shows which items did not load. The SG_SERV_*
' variables must hold their values before PRESET_SERVER_LOAD runs. The method only reads them, and
' the ping default is the one value it writes back.
Imports System.IO

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' Copies the SG_SERV_* settings into the settings screen and records each loaded value in its
    ''' matching _OLD variable, so a later comparison between a setting and its _OLD copy shows
    ''' whether it was changed on screen.
    ''' </summary>
    Sub PRESET_SERVER_LOAD()
        ' Each log entry starts with Environment.NewLine and then the CUR_DATE, TIME and category
        ' prefixes, so every message lands on its own line of the log box. CAT_SCN marks the start
        ' and end messages of this load, and CAT_WRN marks each failure.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Loading Server Settings to UI")
        Try
            ' This read has its own Try. A missing or unreadable SERVERSCANFILE logs a warning
            ' and the remaining settings still load.
            Try
                ' File.ReadAllText returns the whole file as one string, line breaks included, and
                ' replaces whatever the box held. If the read throws, the assignment never happens
                ' and the box keeps its earlier text. SERVERSCANFILE is used as the path exactly
                ' as it stands, so a relative path resolves against the process's current
                ' directory.
                TextBox_SERVER_OPTIONS_A.Text = File.ReadAllText(SERVERSCANFILE)
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Scan File")
            End Try
            ' Each setting has its own Try so that one failure logs a single warning and the
            ' remaining settings still load. A new setting needs its own block for the same
            ' reason.
            Try
                ' Setting Text replaces the box's contents, so any text typed earlier but not
                ' stored in SG_SERV_NAME is lost on each call. A Nothing value shows as an empty
                ' box and gives a TextLength of 0.
                TextBox_SERVER_NAME.Text = SG_SERV_NAME
                If TextBox_SERVER_NAME.TextLength = 0 Then TextBox_SERVER_NAME.Text = ""
                ' The _OLD copy comes from the source variable, not from the text box, and is
                ' taken only after the box was filled. If filling the box throws, the _OLD value
                ' from before this call stays in place.
                SG_SERV_NAME_OLD = SG_SERV_NAME
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Name")
            End Try
            Try
                ' The description, like the name, is copied exactly as stored, with no length or
                ' content check. Whatever SG_SERV_DESC holds is shown and also becomes
                ' SG_SERV_DESC_OLD.
                TextBox_SERVER_DESC.Text = SG_SERV_DESC
                If TextBox_SERVER_DESC.TextLength = 0 Then TextBox_SERVER_DESC.Text = ""
                SG_SERV_DESC_OLD = SG_SERV_DESC
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Description")
            End Try
            Try
                ' The password goes through the same copy-then-snapshot steps as the other text
                ' fields. Whether it is masked on screen depends on the control's own settings,
                ' not on anything done here.
                TextBox_SERVER_PASS.Text = SG_SERV_PASS
                If TextBox_SERVER_PASS.TextLength = 0 Then TextBox_SERVER_PASS.Text = ""
                SG_SERV_PASS_OLD = SG_SERV_PASS
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Password")
            End Try
            Try
                ' The port is shown as text with no number or range check. A value such as abc or
                ' 70000 appears unchanged and is also what SG_SERV_PORT_OLD records.
                TextBox_SERVER_PORT.Text = SG_SERV_PORT
                If TextBox_SERVER_PORT.TextLength = 0 Then TextBox_SERVER_PORT.Text = ""
                SG_SERV_PORT_OLD = SG_SERV_PORT
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Port")
            End Try
            Try
                ' Worked cases: if SG_SERV_PING is 100, the box shows 100 and SG_SERV_PING_OLD
                ' becomes 100. If SG_SERV_PING is empty or Nothing, the box is empty with
                ' TextLength 0, so the branch below fills in 250. Only an empty value triggers the
                ' default, so a value such as 0, or text made only of spaces, is kept as it is.
                TextBox_SERVER_PING.Text = SG_SERV_PING
                ' An empty ping falls back to 250, unlike the other text fields, which stay empty.
                If TextBox_SERVER_PING.TextLength = 0 Then
                    TextBox_SERVER_PING.Text = "250"
                    ' The default is written back into SG_SERV_PING before the _OLD copy is taken,
                    ' so both hold "250" and the filled-in default does not count as a user
                    ' change. Without this line the variable would stay empty while the box shows
                    ' 250.
                    SG_SERV_PING = TextBox_SERVER_PING.Text
                End If
                ' This line sits outside the If, so it runs in both cases. The _OLD copy therefore
                ' matches what the ping box now shows, whether that is the stored value or the
                ' default.
                SG_SERV_PING_OLD = SG_SERV_PING
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Ping")
            End Try
            Try
                ' The player limit is also passed through as text. Nothing here checks that it is
                ' a whole number or within any range.
                TextBox_SERVER_PLAYERS.Text = SG_SERV_PLYR
                If TextBox_SERVER_PLAYERS.TextLength = 0 Then TextBox_SERVER_PLAYERS.Text = ""
                SG_SERV_PLYR_OLD = SG_SERV_PLYR
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Player Max")
            End Try
            Try
                ' Only "0", "1" and "2" are recognised. Any other value, including an empty one,
                ' leaves the list selection and SG_SERV_RSMD_OLD untouched and logs nothing. For
                ' example, "1" selects RESUME ON LOAD and sets the _OLD copy to "1". The item
                ' strings are matched against the list entries by value, so renaming an entry
                ' means changing its string here too.
                If SG_SERV_RSMD = "0" Then
                    MetroSetComboBox_RESUME_MODE.SelectedItem = "RESUME MANUAL"
                    ' The _OLD value is the literal of the matched branch, which equals
                    ' SG_SERV_RSMD, so the stored code and the displayed entry stay paired.
                    SG_SERV_RSMD_OLD = "0"
                ElseIf SG_SERV_RSMD = "1" Then
                    MetroSetComboBox_RESUME_MODE.SelectedItem = "RESUME ON LOAD"
                    SG_SERV_RSMD_OLD = "1"
                ElseIf SG_SERV_RSMD = "2" Then
                    MetroSetComboBox_RESUME_MODE.SelectedItem = "RESUME WITH CLIENTS"
                    SG_SERV_RSMD_OLD = "2"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Resume Mode")
            End Try
            Try
                ' This rule holds for every switch below. Only the exact strings "true" and
                ' "false" set the switch and its _OLD copy. Any other value, such as an empty
                ' string, matches neither branch: the switch keeps its prior state, the _OLD
                ' variable keeps its prior value, and no warning is logged because nothing throws.
                If SG_SERV_PUBL = "true" Then
                    ' As with the text fields, the switch is set before its _OLD copy. If setting
                    ' Switched throws, the Catch logs a warning and SG_SERV_PUBL_OLD keeps the
                    ' value it had before this call.
                    MetroSetSwitch_SERV_PUBL.Switched = True
                    SG_SERV_PUBL_OLD = "true"
                ElseIf SG_SERV_PUBL = "false" Then
                    MetroSetSwitch_SERV_PUBL.Switched = False
                    SG_SERV_PUBL_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Public Mode")
            End Try
            Try
                ' SG_SERV_PAUSE drives the pause-on-load switch, MetroSetSwitch_SERV_PAUSELOAD.
                ' Its warning text calls it Pause on Load.
                If SG_SERV_PAUSE = "true" Then
                    MetroSetSwitch_SERV_PAUSELOAD.Switched = True
                    SG_SERV_PAUSE_OLD = "true"
                ElseIf SG_SERV_PAUSE = "false" Then
                    MetroSetSwitch_SERV_PAUSELOAD.Switched = False
                    SG_SERV_PAUSE_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pause on Load")
            End Try
            Try
                ' SG_SERV_PAUSEUSERS pairs with MetroSetSwitch_SERV_PAUSECLIENT, and its warning
                ' calls it Pause no Clients.
                If SG_SERV_PAUSEUSERS = "true" Then
                    MetroSetSwitch_SERV_PAUSECLIENT.Switched = True
                    SG_SERV_PAUSEUSERS_OLD = "true"
                ElseIf SG_SERV_PAUSEUSERS = "false" Then
                    MetroSetSwitch_SERV_PAUSECLIENT.Switched = False
                    SG_SERV_PAUSEUSERS_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pause no Clients")
            End Try
            Try
                ' Mission loop and mission shuffle are separate settings with separate blocks.
                ' Nothing here prevents both switches from being on at the same time.
                If SG_SERV_MSNLOOP = "true" Then
                    MetroSetSwitch_SERV_MSNLOOP.Switched = True
                    SG_SERV_MSNLOOP_OLD = "true"
                ElseIf SG_SERV_MSNLOOP = "false" Then
                    MetroSetSwitch_SERV_MSNLOOP.Switched = False
                    SG_SERV_MSNLOOP_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Mission Loop")
            End Try
            Try
                If SG_SERV_MSNSHFL = "true" Then
                    MetroSetSwitch_SERV_MSNSHFL.Switched = True
                    SG_SERV_MSNSHFL_OLD = "true"
                ElseIf SG_SERV_MSNSHFL = "false" Then
                    MetroSetSwitch_SERV_MSNSHFL.Switched = False
                    SG_SERV_MSNSHFL_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Mission Shuffle")
            End Try
            Try
                ' SG_SERV_PLYPL pairs with MetroSetSwitch_SERV_POOL, and its warning calls it
                ' Player Pool.
                If SG_SERV_PLYPL = "true" Then
                    MetroSetSwitch_SERV_POOL.Switched = True
                    SG_SERV_PLYPL_OLD = "true"
                ElseIf SG_SERV_PLYPL = "false" Then
                    MetroSetSwitch_SERV_POOL.Switched = False
                    SG_SERV_PLYPL_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Player Pool")
            End Try
            Try
                ' The trial switch follows the same rule as the others. A stored value other than
                ' the exact strings true or false leaves the switch showing whatever state it had
                ' before this call.
                If SG_SERV_TRIAL = "true" Then
                    MetroSetSwitch_SERV_TRIAL.Switched = True
                    SG_SERV_TRIAL_OLD = "true"
                ElseIf SG_SERV_TRIAL = "false" Then
                    MetroSetSwitch_SERV_TRIAL.Switched = False
                    SG_SERV_TRIAL_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Trial Accounts")
            End Try
            Try
                ' SG_SERV_DYNR pairs with MetroSetSwitch_SERV_RADIO, and its warning calls it
                ' Dynamic Radio.
                If SG_SERV_DYNR = "true" Then
                    MetroSetSwitch_SERV_RADIO.Switched = True
                    SG_SERV_DYNR_OLD = "true"
                ElseIf SG_SERV_DYNR = "false" Then
                    MetroSetSwitch_SERV_RADIO.Switched = False
                    SG_SERV_DYNR_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Dynamic Radio")
            End Try
            Try
                ' The three export blocks map SG_SERV_SNSR to EXPORT_SENSORS, SG_SERV_OBJE to
                ' EXPORT_OBJ and SG_SERV_OWNE to EXPORT_SHIP. Each loads on its own, so one export
                ' switch can change while another keeps its prior state.
                If SG_SERV_SNSR = "true" Then
                    MetroSetSwitch_SERV_EXPORT_SENSORS.Switched = True
                    SG_SERV_SNSR_OLD = "true"
                ElseIf SG_SERV_SNSR = "false" Then
                    MetroSetSwitch_SERV_EXPORT_SENSORS.Switched = False
                    SG_SERV_SNSR_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Sensor Export")
            End Try
            Try
                If SG_SERV_OBJE = "true" Then
                    MetroSetSwitch_SERV_EXPORT_OBJ.Switched = True
                    SG_SERV_OBJE_OLD = "true"
                ElseIf SG_SERV_OBJE = "false" Then
                    MetroSetSwitch_SERV_EXPORT_OBJ.Switched = False
                    SG_SERV_OBJE_OLD = "false"
                End If
            Catch ex As Exception
                ' This warning and the ownship warning below begin with Unable To Load Sensor
                ' instead of Unable To Load Server. A log search on the Server wording will miss
                ' them.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Sensor Object Export")
            End Try
            Try
                If SG_SERV_OWNE = "true" Then
                    MetroSetSwitch_SERV_EXPORT_SHIP.Switched = True
                    SG_SERV_OWNE_OLD = "true"
                ElseIf SG_SERV_OWNE = "false" Then
                    MetroSetSwitch_SERV_EXPORT_SHIP.Switched = False
                    SG_SERV_OWNE_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Sensor Ownship Export")
            End Try
            Try
                ' The livery and tail number switches load independently. If only one of the two
                ' stored values is true or false, only that switch moves and the other keeps its
                ' prior state.
                If SG_SERV_LVRY = "true" Then
                    MetroSetSwitch_SERV_LIVERY.Switched = True
                    SG_SERV_LVRY_OLD = "true"
                ElseIf SG_SERV_LVRY = "false" Then
                    MetroSetSwitch_SERV_LIVERY.Switched = False
                    SG_SERV_LVRY_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Change Livery")
            End Try
            Try
                If SG_SERV_TAIL = "true" Then
                    MetroSetSwitch_SERV_TAIL.Switched = True
                    SG_SERV_TAIL_OLD = "true"
                ElseIf SG_SERV_TAIL = "false" Then
                    MetroSetSwitch_SERV_TAIL.Switched = False
                    SG_SERV_TAIL_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Change Tail Number")
            End Try
            Try
                ' SG_SERV_SCRS pairs with MetroSetSwitch_SERV_SCRNSHOT, and its warning calls it
                ' Allow Screenshots.
                If SG_SERV_SCRS = "true" Then
                    MetroSetSwitch_SERV_SCRNSHOT.Switched = True
                    SG_SERV_SCRS_OLD = "true"
                ElseIf SG_SERV_SCRS = "false" Then
                    MetroSetSwitch_SERV_SCRNSHOT.Switched = False
                    SG_SERV_SCRS_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Allow Screenshots")
            End Try
            Try
                ' The voice switch reads SG_SERV_VOICE and writes SG_SERV_VOICE_OLD, with the same
                ' true and false strings as every other switch.
                If SG_SERV_VOICE = "true" Then
                    MetroSetSwitch_SERV_VOICE.Switched = True
                    SG_SERV_VOICE_OLD = "true"
                ElseIf SG_SERV_VOICE = "false" Then
                    MetroSetSwitch_SERV_VOICE.Switched = False
                    SG_SERV_VOICE_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Voice Chat")
            End Try
            Try
                ' The four pure blocks pair SG_SERV_PURECLIENT, PUREMODEL, PURETEX and PURESCRIPT
                ' with the switches ending PURECL, PUREMD, PURETX and PURESC, in that order.
                If SG_SERV_PURECLIENT = "true" Then
                    MetroSetSwitch_SERV_PURECL.Switched = True
                    SG_SERV_PURECLIENT_OLD = "true"
                ElseIf SG_SERV_PURECLIENT = "false" Then
                    MetroSetSwitch_SERV_PURECL.Switched = False
                    SG_SERV_PURECLIENT_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Client")
            End Try
            Try
                If SG_SERV_PUREMODEL = "true" Then
                    MetroSetSwitch_SERV_PUREMD.Switched = True
                    SG_SERV_PUREMODEL_OLD = "true"
                ElseIf SG_SERV_PUREMODEL = "false" Then
                    MetroSetSwitch_SERV_PUREMD.Switched = False
                    SG_SERV_PUREMODEL_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Model")
            End Try
            Try
                If SG_SERV_PURETEX = "true" Then
                    MetroSetSwitch_SERV_PURETX.Switched = True
                    SG_SERV_PURETEX_OLD = "true"
                ElseIf SG_SERV_PURETEX = "false" Then
                    MetroSetSwitch_SERV_PURETX.Switched = False
                    SG_SERV_PURETEX_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Textures")
            End Try
            Try
                If SG_SERV_PURESCRIPT = "true" Then
                    MetroSetSwitch_SERV_PURESC.Switched = True
                    SG_SERV_PURESCRIPT_OLD = "true"
                ElseIf SG_SERV_PURESCRIPT = "false" Then
                    MetroSetSwitch_SERV_PURESC.Switched = False
                    SG_SERV_PURESCRIPT_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Pure Scripts")
            End Try
            Try
                ' The six event blocks that follow pair each SG_SERV_EVENT variable with a
                ' MetroSetSwitch_SERV_EVENT_ switch that has a three-letter suffix: CON, ROL, EJT,
                ' KIL, CRH and TOF.
                If SG_SERV_EVENTCONN = "true" Then
                    MetroSetSwitch_SERV_EVENT_CON.Switched = True
                    SG_SERV_EVENTCONN_OLD = "true"
                ElseIf SG_SERV_EVENTCONN = "false" Then
                    MetroSetSwitch_SERV_EVENT_CON.Switched = False
                    SG_SERV_EVENTCONN_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Connect")
            End Try
            Try
                If SG_SERV_EVENTROLE = "true" Then
                    MetroSetSwitch_SERV_EVENT_ROL.Switched = True
                    SG_SERV_EVENTROLE_OLD = "true"
                ElseIf SG_SERV_EVENTROLE = "false" Then
                    MetroSetSwitch_SERV_EVENT_ROL.Switched = False
                    SG_SERV_EVENTROLE_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Role")
            End Try
            Try
                If SG_SERV_EVENTEJECT = "true" Then
                    MetroSetSwitch_SERV_EVENT_EJT.Switched = True
                    SG_SERV_EVENTEJECT_OLD = "true"
                ElseIf SG_SERV_EVENTEJECT = "false" Then
                    MetroSetSwitch_SERV_EVENT_EJT.Switched = False
                    SG_SERV_EVENTEJECT_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Eject")
            End Try
            Try
                If SG_SERV_EVENTKILL = "true" Then
                    MetroSetSwitch_SERV_EVENT_KIL.Switched = True
                    SG_SERV_EVENTKILL_OLD = "true"
                ElseIf SG_SERV_EVENTKILL = "false" Then
                    MetroSetSwitch_SERV_EVENT_KIL.Switched = False
                    SG_SERV_EVENTKILL_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Kill")
            End Try
            Try
                If SG_SERV_EVENTCRASH = "true" Then
                    MetroSetSwitch_SERV_EVENT_CRH.Switched = True
                    SG_SERV_EVENTCRASH_OLD = "true"
                ElseIf SG_SERV_EVENTCRASH = "false" Then
                    MetroSetSwitch_SERV_EVENT_CRH.Switched = False
                    SG_SERV_EVENTCRASH_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Crash")
            End Try
            Try
                ' A new setting block belongs before the success message below, so that the
                ' message is written only after every block has run.
                If SG_SERV_EVENTTAKEOFF = "true" Then
                    MetroSetSwitch_SERV_EVENT_TOF.Switched = True
                    SG_SERV_EVENTTAKEOFF_OLD = "true"
                ElseIf SG_SERV_EVENTTAKEOFF = "false" Then
                    MetroSetSwitch_SERV_EVENT_TOF.Switched = False
                    SG_SERV_EVENTTAKEOFF_OLD = "false"
                End If
            Catch ex As Exception
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Load Server Event Take Off")
            End Try
            ' This line is reached whenever the inner blocks finish, even after some of them
            ' logged warnings, so this message does not mean every setting loaded.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Server Settings Successfully Loaded")
        Catch ex As Exception
            ' Only reached when something escapes the per-setting handlers, such as a log write
            ' inside one of their Catch blocks or the success message itself.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Server Settings Not Loaded")
        End Try
    End Sub
End Class
