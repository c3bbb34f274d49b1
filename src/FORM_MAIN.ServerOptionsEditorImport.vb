' Copies server settings that an earlier scan stored in form-level string variables into the
' settings editor, and reports its progress in HOME_LOG_TEXTBOX. First it shows the scan file's
' raw text in the import box. Then it runs a fixed sequence of per-field blocks, and each block
' reads one stored variable and writes one control: text boxes get the value, the resume-mode
' combobox gets an item picked from a digit, and the switch controls get an on or off state. Last,
' it writes the scan's counters into the stats label. The state it shares with the rest of the
' form is the *_IMPORT variables, the counters and the controls themselves. Because it writes
' controls directly, it has to run on the form's UI thread.
Imports System
Imports System.IO
Imports System.Net.Sockets
Imports System.Threading.Thread
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Windows
Imports System.ComponentModel
Imports System.Math
Imports System.Management
Imports MetroSet_UI.Forms
Imports MetroSet_UI
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Components
Imports MetroSet_UI.Extender
Imports MetroSet_UI.Native
Imports MetroSet_UI.Design
Imports MetroSet_UI.Animates
Imports System.Runtime.CompilerServices
Imports DGVPrinterHelper
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Net.WebRequestMethods

Partial Public Class FORM_MAIN
    Inherits MetroSetForm
    '############################
    'SUB ROUTINES
    '############################

    Sub SERVER_OPTIONS_EDITOR_IMPORT()

        ' Fills the settings editor from values that an earlier scan stored in the
        ' SERVER_OPTIONS_EDITOR_*_IMPORT fields. Those fields and the scan file path must be set
        ' before this runs. This sub does not parse the file itself. A value equal to "UNREAD"
        ' disables its control and logs a warning. Any other value is shown, and its control is
        ' enabled. The sub ends by showing the scan counters.
        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Importing Server Settings to UI")

        ' This runs before the Try below. If the file is missing or can't be read, the exception
        ' goes to the caller before any field changes, and neither the success line nor the
        ' failure line is logged. The raw text is only displayed here; the fields below take their
        ' values from the stored variables, not from this text.
        SERVER_SETTINGS_IMPORT_TEXTBOX.Text = System.IO.File.ReadAllText(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT)

        ' This outer Try only catches what the per-field blocks don't wrap, which in practice
        ' means building the stats text. Every field block swallows its own exception, so a bad
        ' field never reaches the outer Catch.
        Try

            ' Each field has its own Try, so one failure doesn't stop the rest from loading.
            Try
                ' The check relies on the exact string "UNREAD". Any other value, including an
                ' empty string, counts as read.
                If Not SERVER_OPTIONS_EDITOR_NAME_IMPORT = "UNREAD" Then
                    ' Re-enabling is needed because an earlier import may have disabled this box
                    ' in the Else branch. Without it, a field that reads fine now would stay
                    ' greyed out.
                    SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Enabled = True
                    ' Enabled becomes True before this call, so if LUA_UNESCAPE throws, the Catch
                    ' logs the warning and the box stays enabled, still holding the text from
                    ' before. The name, description and password go through LUA_UNESCAPE, while
                    ' the port, ping and player max are copied exactly as stored.
                    SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = LUA_UNESCAPE(SERVER_OPTIONS_EDITOR_NAME_IMPORT)
                    ' An empty name stays empty. Only the ping box swaps in a default.
                    If SERVER_SETTINGS_SERVER_NAME_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Text = ""
                    End If
                Else
                    ' Each log entry starts with Environment.NewLine, so it lands on a new line
                    ' under the existing log text. CUR_DATE, TIME and the category are joined here
                    ' with nothing added between them, so any spacing must come from those values.
                    ' Warnings use CAT_WRN, and the opening and closing progress lines use
                    ' CAT_SCN. Every message in this sub goes to this same log box.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Name")
                    ' The text isn't cleared, so the disabled box keeps whatever it showed before
                    ' this import.
                    SERVER_SETTINGS_SERVER_NAME_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                ' This logs the same message as the UNREAD branch but leaves Enabled as it was
                ' when the exception hit. The control can therefore stay enabled after a failure.
                ' Every field block below follows the same pattern.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Name")
            End Try

            ' The description takes the same steps as the name: enable, unescape, then the
            ' empty-text check. The Else and the Catch log identical text, so the log alone can't
            ' show whether the stored value was UNREAD or an exception was thrown.
            Try
                ' VB's = on strings treats Nothing as an empty string, so a variable the scan left
                ' as Nothing compares unequal to "UNREAD" and is handled as read rather than
                ' disabled. The comparison also follows the project's Option Compare setting.
                ' Under the default Binary mode, a lowercase "unread" would not match and would be
                ' shown as a value.
                If Not SERVER_OPTIONS_EDITOR_DESC_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Enabled = True
                    SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text = LUA_UNESCAPE(SERVER_OPTIONS_EDITOR_DESC_IMPORT)
                    ' TextLength is measured after the assignment, so the check tests whatever
                    ' LUA_UNESCAPE returned rather than the stored string itself.
                    If SERVER_SETTINGS_SERVER_DESC_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Text = ""
                    End If
                Else
                    ' The warning is appended before Enabled is set to False. If that write
                    ' throws, the Catch appends the same warning again, so the log shows it twice.
                    ' Every Else branch in this sub uses this order.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Description")
                    SERVER_SETTINGS_SERVER_DESC_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Description")
            End Try

            ' This sub sets only Enabled and Text on the password box. No masking or other
            ' property is touched here, so how the password appears on screen depends on how the
            ' control itself is configured.
            Try
                If Not SERVER_OPTIONS_EDITOR_PASS_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Enabled = True
                    ' The stored value is placed in the box with the file's escapes undone.
                    SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text = LUA_UNESCAPE(SERVER_OPTIONS_EDITOR_PASS_IMPORT)
                    ' A password that is empty after unescaping stays empty, but the box is
                    ' enabled. The editor then shows a blank, editable password, which differs
                    ' from the disabled box an UNREAD password produces.
                    If SERVER_SETTINGS_SERVER_PASS_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Text = ""
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Password")
                    ' Disabling on UNREAD doesn't clear Text, so a password from an earlier import
                    ' stays in the box's Text property. Any code that reads the box later will
                    ' still find it there.
                    SERVER_SETTINGS_SERVER_PASS_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Password")
            End Try

            ' Port, ping and player max skip LUA_UNESCAPE, so any escape sequences in those stored
            ' strings appear in the box exactly as written.
            Try
                If Not SERVER_OPTIONS_EDITOR_PORT_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Enabled = True
                    ' There is no numeric check here. Any value other than "UNREAD", such as
                    ' "abc", goes into the port box unchanged.
                    SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Text = SERVER_OPTIONS_EDITOR_PORT_IMPORT
                    ' There is no fallback here, so an empty stored port leaves the box enabled
                    ' and blank. The same empty value in the ping block would end as "250".
                    If SERVER_SETTINGS_SERVER_PORT_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Text = ""
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Port")
                    ' An UNREAD port and an empty port look different on screen. The first is
                    ' disabled and keeps its old text, and the second is enabled and blank.
                    SERVER_SETTINGS_SERVER_PORT_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Port")
            End Try

            Try
                ' Example: a stored ping of "" is not "UNREAD", so the box is enabled and given
                ' "". TextLength is then 0 and the text becomes "250". A stored " " has length 1,
                ' skips the fallback and stays as a single space, and a stored "0" likewise stays
                ' "0".
                If Not SERVER_OPTIONS_EDITOR_PING_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERVER_PING_TEXTBOX.Enabled = True
                    SERVER_SETTINGS_SERVER_PING_TEXTBOX.Text = SERVER_OPTIONS_EDITOR_PING_IMPORT
                    If SERVER_SETTINGS_SERVER_PING_TEXTBOX.TextLength = 0 Then
                        ' Ping is the only text field with a fallback. An empty stored value, "",
                        ' shows as "250".
                        SERVER_SETTINGS_SERVER_PING_TEXTBOX.Text = "250"
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Ping")
                    ' The fallback sits inside the read branch, so an UNREAD ping never gets
                    ' "250". The disabled box keeps its earlier text, which may be blank.
                    SERVER_SETTINGS_SERVER_PING_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Ping")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_PLYR_IMPORT = "UNREAD" Then
                    ' Example: a stored "16" is not UNREAD, so the box is enabled and shows "16".
                    ' A stored "sixteen" is shown exactly as written, since nothing parses it.
                    SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Enabled = True
                    ' As with the port, the player max is not checked as a number.
                    SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Text = SERVER_OPTIONS_EDITOR_PLYR_IMPORT
                    ' An empty stored player max leaves the box enabled and blank, the same as the
                    ' port block.
                    If SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.TextLength = 0 Then
                        SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Text = ""
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Player Max")
                    SERVER_SETTINGS_SERVER_PLAYERS_TEXTBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Player Max")
            End Try

            Try
                ' Resume mode is compared as text and never parsed as a number. A stored "1"
                ' passes one test, but " 1" or "01" match none of the three.
                If Not SERVER_OPTIONS_EDITOR_RSMD_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Enabled = True
                    ' Only "0", "1" and "2" are mapped. Any other read value, such as "3", keeps
                    ' the previous selection while the combobox stays enabled, and no warning is
                    ' logged.
                    If SERVER_OPTIONS_EDITOR_RSMD_IMPORT = "0" Then 'MANUAL
                        ' These strings have to match the item texts in the combobox.
                        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME MANUAL"
                    ElseIf SERVER_OPTIONS_EDITOR_RSMD_IMPORT = "1" Then 'RESUME ON LOAD
                        ' Example: a stored "1" fails the "0" test, passes this one and selects
                        ' the "RESUME ON LOAD" item. The ElseIf chain then skips the "2" test.
                        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME ON LOAD"
                    ElseIf SERVER_OPTIONS_EDITOR_RSMD_IMPORT = "2" Then 'LAUNCH ON CLIENT CONNECT
                        SERVER_SETTINGS_RESUME_MODE_COMBOBOX.SelectedItem = "RESUME WITH CLIENTS"
                    End If
                Else
                    ' Unmapped digits log nothing, but an UNREAD resume mode logs this warning and
                    ' greys the combobox out. A missing value and a value that can't be mapped
                    ' therefore look different in the log.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Resume Mode")
                    ' Disabling keeps whatever selection the combobox already had.
                    SERVER_SETTINGS_RESUME_MODE_COMBOBOX.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Resume Mode")
            End Try

            Try
                ' From here to the end, each block drives one switch through only its Enabled and
                ' Switched properties. Each block reads only its own variable and writes only its
                ' own control, so the blocks don't depend on one another. Their order only decides
                ' the order in which warnings appear in the log, and a new switch block can go
                ' anywhere in this run as long as it keeps its own Try.
                If Not SERVER_OPTIONS_EDITOR_PUBL_IMPORT = "UNREAD" Then
                    ' This is re-enabled for the same reason as the name box: an earlier import
                    ' may have disabled it.
                    SERVER_STTINGS_SERV_PUBL_SWITCH.Enabled = True
                    ' Only lowercase "true" and "false" are recognised. A value like "True" or "1"
                    ' matches neither branch, so the switch keeps its prior state, stays enabled,
                    ' and no warning is logged. Every switch below follows this rule.
                    If SERVER_OPTIONS_EDITOR_PUBL_IMPORT = "true" Then
                        ' Example: a stored "true" enables the switch and turns it on. A later
                        ' import that stores "false" enables it again and turns it off, replacing
                        ' the earlier position.
                        SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_PUBL_IMPORT = "false" Then
                        SERVER_STTINGS_SERV_PUBL_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Public Mode")
                    ' Switched isn't reset here, so the disabled switch shows its previous
                    ' position.
                    SERVER_STTINGS_SERV_PUBL_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Public Mode")
            End Try

            ' Nothing here checks that related switches agree. Pause on load and the client pause
            ' switch handled next can end up in any combination the scan produced.
            Try
                If Not SERVER_OPTIONS_EDITOR_PAUSE_IMPORT = "UNREAD" Then
                    ' Enabled is written before Switched. A switch that an earlier UNREAD import
                    ' disabled is therefore enabled first and then takes its new position.
                    SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PAUSE_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_PAUSE_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pause on Load")
                    SERVER_SETTINGS_SERV_PAUSELOAD_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pause on Load")
            End Try

            ' To add a setting, copy a whole block and change four things: the variable in the
            ' UNREAD test and in both value tests, the control in every Enabled and Switched
            ' write, and both warning strings. Keep the warning strings identical in the Else and
            ' the Catch. If one control reference is missed, the new value lands on an existing
            ' switch and the real one is never updated.
            Try
                If Not SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Switched = False
                    End If
                Else
                    ' The warning calls this setting "Pause no Clients", while the variable is
                    ' PAUSEUSERS and the switch is PAUSECLIENT. Search the log by the message
                    ' wording.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pause no Clients")
                    SERVER_SETTINGS_SERV_PAUSECLIENT_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pause no Clients")
            End Try

            Try
                ' Mission loop and mission shuffle, handled in this block and the next, are set
                ' independently from their own stored values. No rule links the two.
                If Not SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Mission Loop")
                    SERVER_SETTINGS_SERV_MSNLOOP_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Mission Loop")
            End Try

            Try
                ' Example for shuffle: a stored "false" with the switch currently on ends enabled
                ' and off. A stored "UNREAD" with the switch on ends disabled and still on.
                If Not SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Mission Shuffle")
                    SERVER_SETTINGS_SERV_MSNSHFL_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Mission Shuffle")
            End Try

            Try
                ' A throw while writing Enabled or Switched goes to the Catch below, which changes
                ' neither property back. The switch keeps any part of the update that had already
                ' happened, for example enabled but not yet switched.
                If Not SERVER_OPTIONS_EDITOR_PLYPL_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_POOL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PLYPL_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_PLYPL_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_POOL_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Player Pool")
                    SERVER_SETTINGS_SERV_POOL_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Player Pool")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_TRIAL_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_TRIAL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_TRIAL_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_TRIAL_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_TRIAL_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Trial Accounts")
                    SERVER_SETTINGS_SERV_TRIAL_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Trial Accounts")
            End Try

            Try
                ' The value is compared to "true" first and to "false" only if that fails. At most
                ' one Switched write happens per block, and none happens for any other string.
                If Not SERVER_OPTIONS_EDITOR_DYNR_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_RADIO_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_DYNR_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_DYNR_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_RADIO_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Dynamic Radio")
                    SERVER_SETTINGS_SERV_RADIO_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Dynamic Radio")
            End Try

            Try
                ' The three export switches for sensors, objects and ownship are read
                ' independently. After an import, any subset of them can be enabled, on or off.
                If Not SERVER_OPTIONS_EDITOR_SNSR_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_SNSR_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_SNSR_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Sensor Export")
                    SERVER_SETTINGS_SERV_EXPORT_SENSORS_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Sensor Export")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_OBJE_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_OBJE_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_OBJE_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Switched = False
                    End If
                Else
                    ' This warning and the ownship one begin "Unable To Import Sensor" rather than
                    ' "Unable To Import Server". A log search on the second phrase won't list
                    ' them.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Sensor Object Export")
                    SERVER_SETTINGS_SERV_EXPORT_OBJ_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Sensor Object Export")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_OWNE_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_OWNE_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_OWNE_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Sensor Ownship Export")
                    SERVER_SETTINGS_SERV_EXPORT_SHIP_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Sensor Ownship Export")
            End Try

            Try
                ' Livery and tail number, in this block and the next, are separate switches with
                ' separate stored values. A value for one has no effect on the other here.
                If Not SERVER_OPTIONS_EDITOR_LVRY_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_LIVERY_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_LVRY_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_LVRY_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_LIVERY_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Change Livery")
                    SERVER_SETTINGS_SERV_LIVERY_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Change Livery")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_TAIL_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_TAIL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_TAIL_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_TAIL_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_TAIL_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Change Tail Number")
                    SERVER_SETTINGS_SERV_TAIL_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Change Tail Number")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_SCRS_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_SCRS_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_SCRS_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Allow Screenshots")
                    SERVER_SETTINGS_SERV_SCRNSHOT_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Allow Screenshots")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_VOICE_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_VOICE_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_VOICE_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_VOICE_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_VOICE_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Voice Chat")
                    SERVER_SETTINGS_SERV_VOICE_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Voice Chat")
            End Try

            Try
                ' The four pure switches for client, model, textures and scripts share the same
                ' block shape, and each depends only on its own stored value. A file that was only
                ' partly read can leave some of them enabled and others disabled and greyed, and
                ' each disabled one still shows its previous position.
                If Not SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PURECL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_PURECL_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pure Client")
                    SERVER_SETTINGS_SERV_PURECL_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pure Client")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PUREMD_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_PUREMD_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pure Model")
                    SERVER_SETTINGS_SERV_PUREMD_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pure Model")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_PURETEX_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PURETX_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PURETEX_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_PURETEX_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_PURETX_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pure Textures")
                    SERVER_SETTINGS_SERV_PURETX_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pure Textures")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_PURESC_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_PURESC_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pure Scripts")
                    SERVER_SETTINGS_SERV_PURESC_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Pure Scripts")
            End Try

            Try
                ' The event switches from here to the end are the last field blocks. A warning in
                ' any of them doesn't stop the stats text or the success line that follow.
                If Not SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Connect")
                    SERVER_SETTINGS_SERV_EVENT_CON_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Connect")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Role")
                    SERVER_SETTINGS_SERV_EVENT_ROL_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Role")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Eject")
                    SERVER_SETTINGS_SERV_EVENT_EJT_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Eject")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Kill")
                    SERVER_SETTINGS_SERV_EVENT_KIL_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Kill")
            End Try

            Try
                If Not SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Crash")
                    SERVER_SETTINGS_SERV_EVENT_CRH_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Crash")
            End Try

            Try
                ' Take off is the last field. After its Catch, control falls through to the stats
                ' text, still inside the outer Try. If building that text throws, the success line
                ' is skipped and "Server Settings Not Loaded" is logged instead.
                If Not SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT = "UNREAD" Then
                    SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Enabled = True
                    If SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT = "true" Then
                        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = True
                    ElseIf SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT = "false" Then
                        SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Switched = False
                    End If
                Else
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Take Off")
                    SERVER_SETTINGS_SERV_EVENT_TOF_SWITCH.Enabled = False
                End If
            Catch ex As Exception
                ' Like every field Catch, this one discards ex without logging its message. The
                ' log shows which setting failed but not the cause.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Import Server Event Take Off")
            End Try

            ' The counters are filled by the scan. This sub only displays them and does not add
            ' its own field warnings to any of them. "Values Loaded Failed" shows the EXCEPTIONS
            ' counter, while "Values Failed" shows FAIL.
            SERVER_SETTINGS_LOAD_STATS.Text = "Server Setting Loading Stats:" & System.Environment.NewLine & _
                                             "  Values Scanned: " & SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED.ToString & System.Environment.NewLine & _
                                             "  Values Skipped: " & SERVER_OPTIONS_EDITOR_SETTINGS_SKIPPED.ToString & System.Environment.NewLine & _
                                             "  Values Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_FAIL & System.Environment.NewLine & _
                                             "  Values Loaded Success: " & SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS.ToString & System.Environment.NewLine & _
                                             "  Values Loaded Failed: " & SERVER_OPTIONS_EDITOR_SETTINGS_EXCEPTIONS.ToString

            ' This line is logged whenever the stats text is set, even if individual fields logged
            ' warnings above.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Server Settings Successfully Loaded")
        Catch ex As Exception
            ' This is reached only when something outside the per-field blocks throws. Values
            ' already placed into controls stay as they are.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Server Settings Not Loaded")
        End Try

    End Sub

End Class
