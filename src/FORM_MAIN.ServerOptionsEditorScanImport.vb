' Reads a server settings file and fills one form-level _IMPORT string field per setting, then
' hands the whole set to SERVER_OPTIONS_EDITOR_IMPORT. Control runs through a single method: a
' file-existence check, then a fixed run of independent look-ups. Each look-up calls SearchFile
' with a bracketed key, cleans the returned text, writes the matching field, and logs progress or
' warnings to HOME_LOG_TEXTBOX. Name, description and password are cleaned by LUA_STRING_VALUE;
' every later setting loses its exact key prefix, then every double quote, then every comma.
' SERVER_OPTIONS_EDITOR_IMPORT runs once, after all look-ups, because it shares those fields. A
' missing file leads to a Yes/No prompt that calls GENERATE_SERVER_SETTINGS_FILE or
' SERVER_OPTIONS_EDITOR_DISABLE, unless SELECTED_SAVEGPATH is "Not Configured".
Imports System.IO
Imports System.Net.Sockets
Imports System.ComponentModel
Imports System.IO.Compression
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports MetroSet_UI.Forms
Imports System.Windows.Forms.VisualStyles
Imports System.Management
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FORM_MAIN
    Inherits MetroSetForm

    ''' <summary>
    ''' Reads each option from the server settings file into its own SERVER_OPTIONS_EDITOR_*_IMPORT
    ''' string, one key after another in a fixed order. It then hands the whole set to
    ''' SERVER_OPTIONS_EDITOR_IMPORT. Each option has its own pair of Try blocks, so a failure on
    ''' one key is logged and the scan moves on to the next key instead of stopping.
    ''' </summary>
    Private Sub SERVER_OPTIONS_EDITOR_SCAN_IMPORT()
        ' Every statement in the body sits inside this Try, so an exception thrown anywhere in it
        ' ends at the last Catch instead of reaching the caller. The method is a Sub with no flag
        ' or return value, so a caller learns of a failure only through the log text.
        Try
            ' Only this branch reads anything. When the file is absent, no _IMPORT field is
            ' touched, and the user may be asked whether to generate a default file instead.
            If My.Computer.FileSystem.FileExists(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT) Then
                ' This line appears once per scan, before the first option. The "Retrieving" lines
                ' that follow come in the fixed option order, so the last one in the log shows how
                ' far the scan got.
                HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Scanning Server Settings File")

                ' The outer Try catches only what the inner block cannot. That means a failure of
                ' the progress log line below, or of the inner Catch's own log call. Its message
                ' differs from the inner one only by the lowercase "to" in "Unable to", which
                ' tells the two apart in the log.
                Try
                    ' The progress line is written before the read starts, so a warning that
                    ' follows it in the log belongs to the option it names. If this AppendText
                    ' throws, the inner Try is never entered.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Name")
                    ' The search, the Nothing test and every cleanup step share this one inner
                    ' Try. A failure at any of them therefore ends in the same Catch and the same
                    ' "UNREAD" fallback for the name.
                    Try
                        ' The search key is passed with its brackets and double quotes. SearchFile
                        ' compares ordinally and is case-sensitive.
                        Dim SERVER_OPTIONS_SERVERNAME As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""name""]")
                        ' In Visual Basic, comparing a String with = Nothing is true both for
                        ' Nothing and for an empty string, so either result becomes "UNREAD".
                        If SERVER_OPTIONS_SERVERNAME = Nothing Then
                            ' "UNREAD" contains no "=" and no quote. It passes through the cleanup
                            ' below unchanged and reaches the _IMPORT field as is.
                            SERVER_OPTIONS_SERVERNAME = "UNREAD"
                        Else
                        End If
                        ' The field takes the raw text first, and each step below reassigns it.
                        ' For the name, a throw part-way through leaves no half-cleaned text,
                        ' because the Catch overwrites the field with "UNREAD".
                        SERVER_OPTIONS_EDITOR_NAME_IMPORT = SERVER_OPTIONS_SERVERNAME
                        ' Trim runs on the whole line first, removing the indentation in front of
                        ' the key and any trailing spaces or line break after the comma.
                        SERVER_OPTIONS_EDITOR_NAME_IMPORT = SERVER_OPTIONS_EDITOR_NAME_IMPORT.Trim()
                        ' The key, the "=" with any spacing, the enclosing quotes and the line's
                        ' comma go; quotes, commas and escapes inside the value stay. Example:
                        ' ["name"]="Alpha, Bravo", gives Alpha, Bravo.
                        SERVER_OPTIONS_EDITOR_NAME_IMPORT = LUA_STRING_VALUE(SERVER_OPTIONS_EDITOR_NAME_IMPORT)
                    Catch ex As Exception
                        ' Reached when SearchFile or one of the string steps throws. The scan then
                        ' continues with the description.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Name")
                        ' The empty-result branch and this Catch both store "UNREAD". Code that
                        ' reads the name field afterwards therefore cannot tell a missing key from
                        ' a failed read; only the warning line written just above records the
                        ' difference.
                        SERVER_OPTIONS_EDITOR_NAME_IMPORT = "UNREAD"
                    End Try
                Catch ex As Exception
                    ' When the progress line above is what threw, none of the name steps ran, and
                    ' SERVER_OPTIONS_EDITOR_NAME_IMPORT keeps whatever it held before this scan.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Name")

                End Try

                ' The description block has the same shape as the name block: a progress line,
                ' then an inner search-and-clean, then an inner Catch that falls back to "UNREAD".
                Try
                    ' Progress lines are built with CAT_SCN and failure lines with CAT_WRN, so the
                    ' two kinds of entry differ in their prefix as well as their wording.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Description")
                    Try
                        ' The description goes through the same cleanup as the name, so quotes and
                        ' commas written inside the description text stay as well.
                        Dim SERVER_OPTIONS_SERVERDESC As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""description""]")
                        ' The Else branches in this method are all empty. Only the
                        ' Nothing-or-empty case changes the local before it is copied into the
                        ' field.
                        If SERVER_OPTIONS_SERVERDESC = Nothing Then
                            SERVER_OPTIONS_SERVERDESC = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_DESC_IMPORT = SERVER_OPTIONS_SERVERDESC
                        SERVER_OPTIONS_EDITOR_DESC_IMPORT = SERVER_OPTIONS_EDITOR_DESC_IMPORT.Trim()
                        ' LUA_STRING_VALUE receives the trimmed line with its key still in front.
                        ' The Trim comes first here, in the same order used for the name and the
                        ' password.
                        SERVER_OPTIONS_EDITOR_DESC_IMPORT = LUA_STRING_VALUE(SERVER_OPTIONS_EDITOR_DESC_IMPORT)
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Description")
                        ' Along with the name, this is one of only two Catch blocks in the method
                        ' that write their field.
                        SERVER_OPTIONS_EDITOR_DESC_IMPORT = "UNREAD"
                    End Try
                Catch ex As Exception
                    ' This is reached only when the description's progress line or the inner
                    ' Catch's log call throws. The inner "UNREAD" assignment may therefore not
                    ' have run.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Description")

                End Try
                Try
                    ' No log line in this method writes an option's value. The password text goes
                    ' only into SERVER_OPTIONS_EDITOR_PASS_IMPORT, never into HOME_LOG_TEXTBOX.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Password")
                    Try
                        ' The password is cleaned like the name, so a comma or double quote that
                        ' is part of the password stays in the stored text.
                        Dim SERVER_OPTIONS_PASSWRD As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""password""]")
                        ' An empty result is replaced before cleanup, so LUA_STRING_VALUE never
                        ' receives an empty string from this block.
                        If SERVER_OPTIONS_PASSWRD = Nothing Then
                            SERVER_OPTIONS_PASSWRD = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PASS_IMPORT = SERVER_OPTIONS_PASSWRD
                        SERVER_OPTIONS_EDITOR_PASS_IMPORT = SERVER_OPTIONS_EDITOR_PASS_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PASS_IMPORT = LUA_STRING_VALUE(SERVER_OPTIONS_EDITOR_PASS_IMPORT)
                    Catch ex As Exception
                        ' When this read fails, SERVER_OPTIONS_EDITOR_PASS_IMPORT is not assigned
                        ' and keeps whatever it held before this scan. The same holds for every
                        ' later option, because none of the later Catch blocks assigns its field.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Password")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Password")

                End Try

                ' From the port onward, every block uses three Replace calls instead of
                ' LUA_STRING_VALUE. These values lose all double quotes and commas, not only the
                ' enclosing ones.
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Port #")
                    Try
                        ' Numeric options are kept as text here, and nothing in this method
                        ' converts or range-checks them. Example: ["port"] = 12345, yields
                        ' "12345", while a Nothing or empty result yields "UNREAD", which is not a
                        ' number.
                        Dim SERVER_OPTIONS_PORT As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""port""]")
                        ' "UNREAD" contains no key prefix, quote or comma, so the three Replace
                        ' calls below leave it unchanged, and the port field holds exactly that
                        ' text.
                        If SERVER_OPTIONS_PORT = Nothing Then
                            SERVER_OPTIONS_PORT = "UNREAD"
                        Else
                        End If
                        ' From here on, the Catch does not touch the field. If one of the steps
                        ' below throws, the field keeps the text produced by the last step that
                        ' completed.
                        SERVER_OPTIONS_EDITOR_PORT_IMPORT = SERVER_OPTIONS_PORT
                        SERVER_OPTIONS_EDITOR_PORT_IMPORT = SERVER_OPTIONS_EDITOR_PORT_IMPORT.Trim()
                        ' The Replace prefix must keep the same spelling and case as the
                        ' SearchFile key above it. If the two differ, the key text stays in the
                        ' stored value.
                        SERVER_OPTIONS_EDITOR_PORT_IMPORT = SERVER_OPTIONS_EDITOR_PORT_IMPORT.Replace("[""port""] = ", "")
                        ' This step must follow the prefix removal, because the prefix itself
                        ' contains double quotes; stripping quotes first would leave [port] = in
                        ' the value. Example: ["port"] = "12345", loses its prefix to leave
                        ' "12345", and this step then leaves 12345 with its comma.
                        SERVER_OPTIONS_EDITOR_PORT_IMPORT = SERVER_OPTIONS_EDITOR_PORT_IMPORT.Replace("""", "")
                        ' Every comma goes, not only the trailing one, so a value written as
                        ' 12,345 is stored as 12345.
                        SERVER_OPTIONS_EDITOR_PORT_IMPORT = SERVER_OPTIONS_EDITOR_PORT_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' Here the inner message says Server Port and the outer one Server Port #,
                        ' so the two failure paths differ in wording as well as in the case of
                        ' "to".
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Port")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Port #")

                End Try

                Try
                    ' The log label carries the unit ms, but nothing in this block converts or
                    ' checks units. The stored text is exactly what is left after the key, quotes
                    ' and commas are removed.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Ping (ms)")
                    Try
                        ' The file key is maxPing, while the log and the field name say Ping. Both
                        ' the SearchFile key and the Replace prefix must keep the file's spelling
                        ' and capital P.
                        Dim SERVER_OPTIONS_PING As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""maxPing""]")
                        If SERVER_OPTIONS_PING = Nothing Then
                            SERVER_OPTIONS_PING = "UNREAD"
                        Else
                        End If
                        ' Stays text like the port. ["maxPing"] = 250, gives "250".
                        SERVER_OPTIONS_EDITOR_PING_IMPORT = SERVER_OPTIONS_PING
                        ' Without this Trim, indentation before the key and a trailing line break
                        ' would survive the Replace calls, which remove only the exact prefix,
                        ' quotes and commas.
                        SERVER_OPTIONS_EDITOR_PING_IMPORT = SERVER_OPTIONS_EDITOR_PING_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PING_IMPORT = SERVER_OPTIONS_EDITOR_PING_IMPORT.Replace("[""maxPing""] = ", "")
                        SERVER_OPTIONS_EDITOR_PING_IMPORT = SERVER_OPTIONS_EDITOR_PING_IMPORT.Replace("""", "")
                        SERVER_OPTIONS_EDITOR_PING_IMPORT = SERVER_OPTIONS_EDITOR_PING_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' The inner message ends in Server Ping and the outer one in Server Max
                        ' Ping, which tells the two failure paths apart in the log.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Ping")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Max Ping")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Max Players")
                    ' The player limit is read and cleaned like the port. An absent key leaves the
                    ' text "UNREAD" in SERVER_OPTIONS_EDITOR_PLYR_IMPORT instead of a number.
                    Try
                        ' The file key is maxPlayers with a capital P. The value stays text, so
                        ' ["maxPlayers"] = 16, gives "16".
                        Dim SERVER_OPTIONS_PLYRMAX As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""maxPlayers""]")
                        If SERVER_OPTIONS_PLYRMAX = Nothing Then
                            SERVER_OPTIONS_PLYRMAX = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PLYR_IMPORT = SERVER_OPTIONS_PLYRMAX
                        SERVER_OPTIONS_EDITOR_PLYR_IMPORT = SERVER_OPTIONS_EDITOR_PLYR_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PLYR_IMPORT = SERVER_OPTIONS_EDITOR_PLYR_IMPORT.Replace("[""maxPlayers""] = ", "")
                        SERVER_OPTIONS_EDITOR_PLYR_IMPORT = SERVER_OPTIONS_EDITOR_PLYR_IMPORT.Replace("""", "")
                        ' Trim ran before the Replace calls, so a space between the value and the
                        ' comma survives. Example: ["maxPlayers"] = 16 , becomes 16 followed by a
                        ' space once the comma is removed.
                        SERVER_OPTIONS_EDITOR_PLYR_IMPORT = SERVER_OPTIONS_EDITOR_PLYR_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' The inner message says Player Max and the outer one Max PLayers with a
                        ' trailing space, so searching the log for one wording misses the other.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Player Max")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Max PLayers ")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Resume Mode")
                    Try
                        ' The resume_mode value is stored as whatever text follows the "=". It is
                        ' not checked against any list of allowed values.
                        Dim SERVER_OPTIONS_RSMD As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""resume_mode""]")
                        If SERVER_OPTIONS_RSMD = Nothing Then
                            SERVER_OPTIONS_RSMD = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_RSMD_IMPORT = SERVER_OPTIONS_RSMD
                        SERVER_OPTIONS_EDITOR_RSMD_IMPORT = SERVER_OPTIONS_EDITOR_RSMD_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_RSMD_IMPORT = SERVER_OPTIONS_EDITOR_RSMD_IMPORT.Replace("[""resume_mode""] = ", "")
                        SERVER_OPTIONS_EDITOR_RSMD_IMPORT = SERVER_OPTIONS_EDITOR_RSMD_IMPORT.Replace("""", "")
                        ' Trace: ["resume_mode"] = 1, loses its prefix to give 1, and this step
                        ' removes the comma, giving 1. A quoted word value would lose its quotes
                        ' in the step before.
                        SERVER_OPTIONS_EDITOR_RSMD_IMPORT = SERVER_OPTIONS_EDITOR_RSMD_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Resume Mode")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Resume Mode")

                End Try
                Try
                    ' The flag blocks from here on all follow the port pattern. Each value is
                    ' whatever text is left after the key prefix, quotes and commas are removed.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Public Visibility")
                    Try
                        ' Flag options come out as the literal text after "=". Example:
                        ' ["isPublic"] = true, gives "true". Nothing here turns it into a Boolean,
                        ' so any later use has to compare against that text or against "UNREAD".
                        Dim SERVER_OPTIONS_PUB As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""isPublic""]")
                        If SERVER_OPTIONS_PUB = Nothing Then
                            SERVER_OPTIONS_PUB = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PUBL_IMPORT = SERVER_OPTIONS_PUB
                        SERVER_OPTIONS_EDITOR_PUBL_IMPORT = SERVER_OPTIONS_EDITOR_PUBL_IMPORT.Trim()
                        ' Any text after the comma stays in the value, minus its quotes and
                        ' commas. Example: if the text holds ["isPublic"] = true, -- note, the
                        ' result is true -- note.
                        SERVER_OPTIONS_EDITOR_PUBL_IMPORT = SERVER_OPTIONS_EDITOR_PUBL_IMPORT.Replace("[""isPublic""] = ", "")
                        SERVER_OPTIONS_EDITOR_PUBL_IMPORT = SERVER_OPTIONS_EDITOR_PUBL_IMPORT.Replace("""", "")
                        SERVER_OPTIONS_EDITOR_PUBL_IMPORT = SERVER_OPTIONS_EDITOR_PUBL_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Public Visibility")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Public Visibility")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Information / Voice Chat Enabled")
                    Try
                        ' The key is voice_chat_server, while the log line calls it Voice Chat
                        ' Enabled. The value is kept as text, like the other flags.
                        Dim SERVER_OPTIONS_VOICECHAT As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""voice_chat_server""]")
                        ' For a flag, a missing key gives "UNREAD", not a false value. A test of
                        ' this field against "true" is False both for "UNREAD" and for "false".
                        If SERVER_OPTIONS_VOICECHAT = Nothing Then
                            SERVER_OPTIONS_VOICECHAT = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_VOICE_IMPORT = SERVER_OPTIONS_VOICECHAT
                        SERVER_OPTIONS_EDITOR_VOICE_IMPORT = SERVER_OPTIONS_EDITOR_VOICE_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_VOICE_IMPORT = SERVER_OPTIONS_EDITOR_VOICE_IMPORT.Replace("[""voice_chat_server""] = ", "")
                        SERVER_OPTIONS_EDITOR_VOICE_IMPORT = SERVER_OPTIONS_EDITOR_VOICE_IMPORT.Replace("""", "")
                        ' Trace: ["voice_chat_server"] = false, loses its prefix to give false,
                        ' and this step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_VOICE_IMPORT = SERVER_OPTIONS_EDITOR_VOICE_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' Both messages for this option read Voice Chat, unlike the log's "Voice
                        ' Chat Enabled" progress line.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Voice Chat")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Voice Chat")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Pause / Load")
                    Try
                        ' The log line says Pause / Load, but the key read is pause_on_load.
                        Dim SERVER_OPTIONS_PAUSEONLOAD As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""pause_on_load""]")
                        ' An absent key leaves the text "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_PAUSE_IMPORT, which passes through the three
                        ' Replace calls unchanged.
                        If SERVER_OPTIONS_PAUSEONLOAD = Nothing Then
                            SERVER_OPTIONS_PAUSEONLOAD = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PAUSE_IMPORT = SERVER_OPTIONS_PAUSEONLOAD
                        SERVER_OPTIONS_EDITOR_PAUSE_IMPORT = SERVER_OPTIONS_EDITOR_PAUSE_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PAUSE_IMPORT = SERVER_OPTIONS_EDITOR_PAUSE_IMPORT.Replace("[""pause_on_load""] = ", "")
                        SERVER_OPTIONS_EDITOR_PAUSE_IMPORT = SERVER_OPTIONS_EDITOR_PAUSE_IMPORT.Replace("""", "")
                        ' Trace: ["pause_on_load"] = false, loses its prefix to give false, and
                        ' this step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_PAUSE_IMPORT = SERVER_OPTIONS_EDITOR_PAUSE_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pause on Load")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Pause On Load")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Pause / Clients")
                    Try
                        ' The log line says Pause / Clients, but the key read is
                        ' pause_without_clients. Both SearchFile and Replace must use that key.
                        Dim SERVER_OPTIONS_PAUSENOCLNTS As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""pause_without_clients""]")
                        If SERVER_OPTIONS_PAUSENOCLNTS = Nothing Then
                            SERVER_OPTIONS_PAUSENOCLNTS = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT = SERVER_OPTIONS_PAUSENOCLNTS
                        SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT = SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT = SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT.Replace("[""pause_without_clients""] = ", "")
                        ' The quote step runs after the prefix step for the same reason as for the
                        ' port: the prefix contains quotes and would no longer match once they
                        ' were gone.
                        SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT = SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT.Replace("""", "")
                        SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT = SERVER_OPTIONS_EDITOR_PAUSEUSERS_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' The inner message says Pause Users and the outer one Pause No Clients,
                        ' so the two failure paths differ in wording here, not only in the case of
                        ' "to".
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pause Users")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Pause No Clients")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Mission / Loop")
                    Try
                        ' The mission list flags use the keys listLoop and listShuffle, with a
                        ' capital L and S. Replace would not match a lowercase variant.
                        Dim SERVER_OPTIONS_MSNLOOP As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""listLoop""]")
                        ' The loop flag and the shuffle flag are read in separate blocks, so a
                        ' missing listLoop key does not prevent listShuffle from being read.
                        If SERVER_OPTIONS_MSNLOOP = Nothing Then
                            SERVER_OPTIONS_MSNLOOP = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT = SERVER_OPTIONS_MSNLOOP
                        SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT = SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT = SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT.Replace("[""listLoop""] = ", "")
                        SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT = SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT.Replace("""", "")
                        ' Trace: ["listLoop"] = true, loses its prefix to give true, and this step
                        ' removes the comma, giving true.
                        SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT = SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Mission Loop")
                    End Try
                Catch ex As Exception
                    ' Reached when the progress line for the loop flag throws.
                    ' SERVER_OPTIONS_EDITOR_MSNLOOP_IMPORT then keeps its value from before the
                    ' scan.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Mission Loop")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Mission / Shuffle")
                    Try
                        Dim SERVER_OPTIONS_MSNSHUFFLE As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""listShuffle""]")
                        If SERVER_OPTIONS_MSNSHUFFLE = Nothing Then
                            SERVER_OPTIONS_MSNSHUFFLE = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT = SERVER_OPTIONS_MSNSHUFFLE
                        SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT = SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT = SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT.Replace("[""listShuffle""] = ", "")
                        SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT = SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT.Replace("""", "")
                        ' Trace: ["listShuffle"] = false, loses its prefix to give false, and this
                        ' step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT = SERVER_OPTIONS_EDITOR_MSNSHFL_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Mission Shuffle")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Mission Shuffle")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Player Pool")
                    Try
                        ' The key is allow_players_pool, with "players" in the plural. The field
                        ' name PLYPL does not carry that spelling, so the key has to be copied
                        ' from the file.
                        Dim SERVER_OPTIONSPLAYPOOL As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""allow_players_pool""]")
                        If SERVER_OPTIONSPLAYPOOL = Nothing Then
                            SERVER_OPTIONSPLAYPOOL = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PLYPL_IMPORT = SERVER_OPTIONSPLAYPOOL
                        SERVER_OPTIONS_EDITOR_PLYPL_IMPORT = SERVER_OPTIONS_EDITOR_PLYPL_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PLYPL_IMPORT = SERVER_OPTIONS_EDITOR_PLYPL_IMPORT.Replace("[""allow_players_pool""] = ", "")
                        SERVER_OPTIONS_EDITOR_PLYPL_IMPORT = SERVER_OPTIONS_EDITOR_PLYPL_IMPORT.Replace("""", "")
                        ' A key written with a different number of spaces around "=" keeps its
                        ' prefix, for example [allow_players_pool]=true once the quotes and comma
                        ' are removed.
                        SERVER_OPTIONS_EDITOR_PLYPL_IMPORT = SERVER_OPTIONS_EDITOR_PLYPL_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' The inner message says Players Pools and the outer one Player Pool, so
                        ' the two failure paths differ in wording as well.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Players Pools")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Player Pool")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Dynamic Radio")
                    Try
                        ' The key is allow_dynamic_radio. Like every key here it is passed with
                        ' its brackets and quotes, and the Replace prefix below repeats it
                        ' exactly.
                        Dim SERVER_OPTIONS_DYNRADIO As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""allow_dynamic_radio""]")
                        If SERVER_OPTIONS_DYNRADIO = Nothing Then
                            SERVER_OPTIONS_DYNRADIO = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_DYNR_IMPORT = SERVER_OPTIONS_DYNRADIO
                        SERVER_OPTIONS_EDITOR_DYNR_IMPORT = SERVER_OPTIONS_EDITOR_DYNR_IMPORT.Trim()
                        ' The Replace prefix and the SearchFile key above it are written
                        ' separately. Renaming the key means changing both strings in this block.
                        SERVER_OPTIONS_EDITOR_DYNR_IMPORT = SERVER_OPTIONS_EDITOR_DYNR_IMPORT.Replace("[""allow_dynamic_radio""] = ", "")
                        SERVER_OPTIONS_EDITOR_DYNR_IMPORT = SERVER_OPTIONS_EDITOR_DYNR_IMPORT.Replace("""", "")
                        SERVER_OPTIONS_EDITOR_DYNR_IMPORT = SERVER_OPTIONS_EDITOR_DYNR_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Dynamic Radio")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Dynamic Radio")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Trial Only Accts")
                    Try
                        ' The key is allow_trial_only_clients. It is read like the other allow_
                        ' flags and kept as text.
                        Dim SERVER_OPTIONS_TRIALOLY As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""allow_trial_only_clients""]")
                        ' A missing allow_trial_only_clients key stores "UNREAD", the same marker
                        ' every other option uses for a Nothing or empty result.
                        If SERVER_OPTIONS_TRIALOLY = Nothing Then
                            SERVER_OPTIONS_TRIALOLY = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_TRIAL_IMPORT = SERVER_OPTIONS_TRIALOLY
                        SERVER_OPTIONS_EDITOR_TRIAL_IMPORT = SERVER_OPTIONS_EDITOR_TRIAL_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_TRIAL_IMPORT = SERVER_OPTIONS_EDITOR_TRIAL_IMPORT.Replace("[""allow_trial_only_clients""] = ", "")
                        SERVER_OPTIONS_EDITOR_TRIAL_IMPORT = SERVER_OPTIONS_EDITOR_TRIAL_IMPORT.Replace("""", "")
                        ' Trace: ["allow_trial_only_clients"] = false, loses its prefix to give
                        ' false, and this step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_TRIAL_IMPORT = SERVER_OPTIONS_EDITOR_TRIAL_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' The inner message says Trial Clients and the outer one Trial Only
                        ' Clients, which tells the two failure paths apart.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Trial Clients")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Trial Only Clients")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Sensor Export")
                    Try
                        ' The three export flags that follow (sensor, object, ownship) are
                        ' independent reads. A failure on one does not skip the others.
                        Dim SERVER_OPTIONSSENSOR As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""allow_sensor_export""]")
                        ' An absent sensor export key yields "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_SNSR_IMPORT. The object and ownship reads below
                        ' still run.
                        If SERVER_OPTIONSSENSOR = Nothing Then
                            SERVER_OPTIONSSENSOR = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_SNSR_IMPORT = SERVER_OPTIONSSENSOR
                        SERVER_OPTIONS_EDITOR_SNSR_IMPORT = SERVER_OPTIONS_EDITOR_SNSR_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_SNSR_IMPORT = SERVER_OPTIONS_EDITOR_SNSR_IMPORT.Replace("[""allow_sensor_export""] = ", "")
                        SERVER_OPTIONS_EDITOR_SNSR_IMPORT = SERVER_OPTIONS_EDITOR_SNSR_IMPORT.Replace("""", "")
                        ' Trace: ["allow_sensor_export"] = true, loses its prefix to give true,
                        ' and this step removes the comma, giving true.
                        SERVER_OPTIONS_EDITOR_SNSR_IMPORT = SERVER_OPTIONS_EDITOR_SNSR_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Sensor Export")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Sensor Export")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Object Export")
                    Try
                        ' The object export key follows the same allow_ plus _export pattern as
                        ' the sensor key, and it is matched as written, with all lowercase
                        ' letters.
                        Dim SERVER_OPTIONSOBJECT As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""allow_object_export""]")
                        If SERVER_OPTIONSOBJECT = Nothing Then
                            SERVER_OPTIONSOBJECT = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_OBJE_IMPORT = SERVER_OPTIONSOBJECT
                        SERVER_OPTIONS_EDITOR_OBJE_IMPORT = SERVER_OPTIONS_EDITOR_OBJE_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_OBJE_IMPORT = SERVER_OPTIONS_EDITOR_OBJE_IMPORT.Replace("[""allow_object_export""] = ", "")
                        SERVER_OPTIONS_EDITOR_OBJE_IMPORT = SERVER_OPTIONS_EDITOR_OBJE_IMPORT.Replace("""", "")
                        ' Trace: ["allow_object_export"] = false, loses its prefix to give false,
                        ' and this step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_OBJE_IMPORT = SERVER_OPTIONS_EDITOR_OBJE_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Object Export")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Object Export")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Ownship Export")
                    Try
                        ' The ownship key completes the three export flags. Its field,
                        ' SERVER_OPTIONS_EDITOR_OWNE_IMPORT, is not reset when this read fails.
                        Dim SERVER_OPTIONSOWNSHIP As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""allow_ownship_export""]")
                        If SERVER_OPTIONSOWNSHIP = Nothing Then
                            SERVER_OPTIONSOWNSHIP = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_OWNE_IMPORT = SERVER_OPTIONSOWNSHIP
                        SERVER_OPTIONS_EDITOR_OWNE_IMPORT = SERVER_OPTIONS_EDITOR_OWNE_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_OWNE_IMPORT = SERVER_OPTIONS_EDITOR_OWNE_IMPORT.Replace("[""allow_ownship_export""] = ", "")
                        SERVER_OPTIONS_EDITOR_OWNE_IMPORT = SERVER_OPTIONS_EDITOR_OWNE_IMPORT.Replace("""", "")
                        ' Trace: ["allow_ownship_export"] = true, loses its prefix to give true,
                        ' and this step removes the comma, giving true.
                        SERVER_OPTIONS_EDITOR_OWNE_IMPORT = SERVER_OPTIONS_EDITOR_OWNE_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Ownship Export")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Ownship Export")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Player Change Livery")
                    Try
                        ' The log line calls this livery, but the file key is allow_change_skin.
                        ' Search and Replace must both use that key.
                        Dim SERVER_OPTIONSLVRY As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""allow_change_skin""]")
                        ' A missing allow_change_skin key gives "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_LVRY_IMPORT, whose field name follows the log's
                        ' livery wording rather than the key.
                        If SERVER_OPTIONSLVRY = Nothing Then
                            SERVER_OPTIONSLVRY = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_LVRY_IMPORT = SERVER_OPTIONSLVRY
                        SERVER_OPTIONS_EDITOR_LVRY_IMPORT = SERVER_OPTIONS_EDITOR_LVRY_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_LVRY_IMPORT = SERVER_OPTIONS_EDITOR_LVRY_IMPORT.Replace("[""allow_change_skin""] = ", "")
                        SERVER_OPTIONS_EDITOR_LVRY_IMPORT = SERVER_OPTIONS_EDITOR_LVRY_IMPORT.Replace("""", "")
                        ' Trace: ["allow_change_skin"] = true, loses its prefix to give true, and
                        ' this step removes the comma, giving true.
                        SERVER_OPTIONS_EDITOR_LVRY_IMPORT = SERVER_OPTIONS_EDITOR_LVRY_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' This inner message ends with a trailing space, while the outer one does
                        ' not, so an exact-text search of the log has to allow for it.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Change Livery ")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Change Livery")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Player Change Tail #")
                    Try
                        ' The file key is allow_change_tailno, which differs from the "Tail #"
                        ' wording in the log.
                        Dim SERVER_OPTIONSTAIL As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""allow_change_tailno""]")
                        ' An absent allow_change_tailno key stores "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_TAIL_IMPORT.
                        If SERVER_OPTIONSTAIL = Nothing Then
                            SERVER_OPTIONSTAIL = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_TAIL_IMPORT = SERVER_OPTIONSTAIL
                        SERVER_OPTIONS_EDITOR_TAIL_IMPORT = SERVER_OPTIONS_EDITOR_TAIL_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_TAIL_IMPORT = SERVER_OPTIONS_EDITOR_TAIL_IMPORT.Replace("[""allow_change_tailno""] = ", "")
                        SERVER_OPTIONS_EDITOR_TAIL_IMPORT = SERVER_OPTIONS_EDITOR_TAIL_IMPORT.Replace("""", "")
                        ' Trace: ["allow_change_tailno"] = false, loses its prefix to give false,
                        ' and this step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_TAIL_IMPORT = SERVER_OPTIONS_EDITOR_TAIL_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        ' The inner message says Change Tail Number and the outer one Change Tail
                        ' #, which tells the two failure paths apart.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Change Tail Number")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Change Tail #")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Allow / Server Client Screenshots")
                    Try
                        ' This key is server_can_screenshot. It does not start with allow_, even
                        ' though the log groups it under Allow.
                        Dim SERVER_OPTIONSSCRS As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""server_can_screenshot""]")
                        ' A missing server_can_screenshot key leaves "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_SCRS_IMPORT. The Replace calls below pass it
                        ' through unchanged.
                        If SERVER_OPTIONSSCRS = Nothing Then
                            SERVER_OPTIONSSCRS = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_SCRS_IMPORT = SERVER_OPTIONSSCRS
                        SERVER_OPTIONS_EDITOR_SCRS_IMPORT = SERVER_OPTIONS_EDITOR_SCRS_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_SCRS_IMPORT = SERVER_OPTIONS_EDITOR_SCRS_IMPORT.Replace("[""server_can_screenshot""] = ", "")
                        SERVER_OPTIONS_EDITOR_SCRS_IMPORT = SERVER_OPTIONS_EDITOR_SCRS_IMPORT.Replace("""", "")
                        ' Trace: ["server_can_screenshot"] = false, loses its prefix to give
                        ' false, and this step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_SCRS_IMPORT = SERVER_OPTIONS_EDITOR_SCRS_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Can Screenshot")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Can Screenshot")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Require / Pure Client")
                    Try
                        ' The four require_pure_ keys are read in the order clients, models,
                        ' textures, scripts. Each stands alone, so one missing key does not affect
                        ' the other three.
                        Dim SERVER_OPTIONSPURECLIENT As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""require_pure_clients""]")
                        ' A missing require_pure_clients key stores "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT, whose name uses the singular
                        ' form although the key is plural.
                        If SERVER_OPTIONSPURECLIENT = Nothing Then
                            SERVER_OPTIONSPURECLIENT = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT = SERVER_OPTIONSPURECLIENT
                        SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT = SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT = SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT.Replace("[""require_pure_clients""] = ", "")
                        SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT = SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT.Replace("""", "")
                        ' Trace: ["require_pure_clients"] = true, loses its prefix to give true,
                        ' and this step removes the comma, giving true.
                        SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT = SERVER_OPTIONS_EDITOR_PURECLIENT_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pure Client")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Pure Client")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Require / Pure Models")
                    Try
                        ' The models key is require_pure_models, matched with the same exact
                        ' spelling in the Replace prefix below.
                        Dim SERVER_OPTIONSPUREMODEL As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""require_pure_models""]")
                        If SERVER_OPTIONSPUREMODEL = Nothing Then
                            SERVER_OPTIONSPUREMODEL = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT = SERVER_OPTIONSPUREMODEL
                        SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT = SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT = SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT.Replace("[""require_pure_models""] = ", "")
                        SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT = SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT.Replace("""", "")
                        ' Trace: ["require_pure_models"] = false, loses its prefix to give false,
                        ' and this step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT = SERVER_OPTIONS_EDITOR_PUREMODEL_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pure Models")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Pure Models")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Require / Pure Textures")
                    Try
                        ' The textures key is spelled out in full as require_pure_textures, while
                        ' the field name shortens it to PURETEX.
                        Dim SERVER_OPTIONSPURETEX As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""require_pure_textures""]")
                        If SERVER_OPTIONSPURETEX = Nothing Then
                            SERVER_OPTIONSPURETEX = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PURETEX_IMPORT = SERVER_OPTIONSPURETEX
                        SERVER_OPTIONS_EDITOR_PURETEX_IMPORT = SERVER_OPTIONS_EDITOR_PURETEX_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PURETEX_IMPORT = SERVER_OPTIONS_EDITOR_PURETEX_IMPORT.Replace("[""require_pure_textures""] = ", "")
                        SERVER_OPTIONS_EDITOR_PURETEX_IMPORT = SERVER_OPTIONS_EDITOR_PURETEX_IMPORT.Replace("""", "")
                        ' Trace: ["require_pure_textures"] = true, loses its prefix to give true,
                        ' and this step removes the comma, giving true.
                        SERVER_OPTIONS_EDITOR_PURETEX_IMPORT = SERVER_OPTIONS_EDITOR_PURETEX_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pure Textures")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Pure Textures")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Require / Pure Scripts")
                    Try
                        ' The last of the four require_pure_ reads. Its field name spells SCRIPT
                        ' in full, while the local shortens it to SCRPT.
                        Dim SERVER_OPTIONSPURESCRPT As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""require_pure_scripts""]")
                        If SERVER_OPTIONSPURESCRPT = Nothing Then
                            SERVER_OPTIONSPURESCRPT = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT = SERVER_OPTIONSPURESCRPT
                        SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT = SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT = SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT.Replace("[""require_pure_scripts""] = ", "")
                        SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT = SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT.Replace("""", "")
                        ' Trace: ["require_pure_scripts"] = false, loses its prefix to give false,
                        ' and this step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT = SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Pure Scripts")
                    End Try
                Catch ex As Exception
                    ' If this outer Catch runs, SERVER_OPTIONS_EDITOR_PURESCRIPT_IMPORT keeps its
                    ' earlier value, and the event reads below still run.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Pure Scripts")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Connect")
                    Try
                        ' The event keys keep a capital letter after "event_". Because Replace is
                        ' case-sensitive, writing event_connect in the Replace call would leave
                        ' the whole prefix inside the stored value.
                        Dim SERVER_OPTIONSEVENTCNCT As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""event_Connect""]")
                        ' An absent event_Connect key stores "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT, as for every other option.
                        If SERVER_OPTIONSEVENTCNCT = Nothing Then
                            SERVER_OPTIONSEVENTCNCT = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT = SERVER_OPTIONSEVENTCNCT
                        SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT = SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT = SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT.Replace("[""event_Connect""] = ", "")
                        SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT = SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT.Replace("""", "")
                        ' Event values lose every comma and quote, not just the enclosing ones.
                        ' Example: ["event_Connect"] = "a, b", loses its prefix to give "a, b",
                        ' and the last two steps turn that into a b.
                        SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT = SERVER_OPTIONS_EDITOR_EVENTCONN_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Connect")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Event / Player Connect")

                End Try

                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Role")
                    Try
                        ' The role key is event_Role, with a capital R after the underscore, and
                        ' it is repeated exactly in the Replace prefix.
                        Dim SERVER_OPTIONSEVENTRLE As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""event_Role""]")
                        If SERVER_OPTIONSEVENTRLE = Nothing Then
                            SERVER_OPTIONSEVENTRLE = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT = SERVER_OPTIONSEVENTRLE
                        SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT = SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT.Trim()
                        ' Removing the key prefix is the only step that depends on the option; the
                        ' quote and comma steps below are identical in every block from the port
                        ' onward.
                        SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT = SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT.Replace("[""event_Role""] = ", "")
                        SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT = SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT.Replace("""", "")
                        SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT = SERVER_OPTIONS_EDITOR_EVENTROLE_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Role")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Event / Player Role")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Ejection")
                    Try
                        ' The key is event_Ejecting, not event_Eject. Search and Replace must both
                        ' use the full word.
                        Dim SERVER_OPTIONSEVENTEJECT As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""event_Ejecting""]")
                        ' A missing event_Ejecting key leaves "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT.
                        If SERVER_OPTIONSEVENTEJECT = Nothing Then
                            SERVER_OPTIONSEVENTEJECT = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT = SERVER_OPTIONSEVENTEJECT
                        SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT = SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT = SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT.Replace("[""event_Ejecting""] = ", "")
                        SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT = SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT.Replace("""", "")
                        ' Trace: ["event_Ejecting"] = true, loses its prefix to give true, and
                        ' this step removes the comma, giving true.
                        SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT = SERVER_OPTIONS_EDITOR_EVENTEJECT_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Eject")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Event / Player Ejection")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Kill")
                    Try
                        ' The kill key is event_Kill, with a capital K. Like the other event keys,
                        ' it must match the file's case exactly for both the search and the
                        ' Replace.
                        Dim SERVER_OPTIONSEVENTKILL As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""event_Kill""]")
                        If SERVER_OPTIONSEVENTKILL = Nothing Then
                            SERVER_OPTIONSEVENTKILL = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT = SERVER_OPTIONSEVENTKILL
                        SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT = SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT.Trim()
                        ' Trace: ["event_Kill"] = true, loses its prefix to give true, and the
                        ' quote and comma steps then leave true.
                        SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT = SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT.Replace("[""event_Kill""] = ", "")
                        SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT = SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT.Replace("""", "")
                        SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT = SERVER_OPTIONS_EDITOR_EVENTKILL_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Kill")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Event / Player Kill")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Crash")
                    Try
                        ' The crash key is event_Crash. An absent key stores "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT.
                        Dim SERVER_OPTIONSEVENTCRSH As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""event_Crash""]")
                        If SERVER_OPTIONSEVENTCRSH = Nothing Then
                            SERVER_OPTIONSEVENTCRSH = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT = SERVER_OPTIONSEVENTCRSH
                        SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT = SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT = SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT.Replace("[""event_Crash""] = ", "")
                        SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT = SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT.Replace("""", "")
                        ' Trace: ["event_Crash"] = false, loses its prefix to give false, and this
                        ' step removes the comma, giving false.
                        SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT = SERVER_OPTIONS_EDITOR_EVENTCRASH_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Crash")
                    End Try
                Catch ex As Exception
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Event / Player Crash")

                End Try
                Try
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Retrieving Server Event / Player Takeoff")
                    Try
                        ' This is the last option read. Any option added later needs its own Try
                        ' pair and must come before the call below.
                        Dim SERVER_OPTIONSEVENTTKF As String = SearchFile(SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT, "[""event_Takeoff""]")
                        ' A missing event_Takeoff key stores "UNREAD" in
                        ' SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT, the last field set before the
                        ' import call.
                        If SERVER_OPTIONSEVENTTKF = Nothing Then
                            SERVER_OPTIONSEVENTTKF = "UNREAD"
                        Else
                        End If
                        SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT = SERVER_OPTIONSEVENTTKF
                        SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT.Trim()
                        SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT.Replace("[""event_Takeoff""] = ", "")
                        SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT.Replace("""", "")
                        ' Trace: ["event_Takeoff"] = true, loses its prefix to give true, and this
                        ' step removes the comma, giving true.
                        SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT = SERVER_OPTIONS_EDITOR_EVENTTAKEOFF_IMPORT.Replace(",", "")
                    Catch ex As Exception
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Read Server Event Take Off")
                    End Try
                Catch ex As Exception
                    ' The outer message for the takeoff event says Take Off as two words, while
                    ' the key uses the single word Takeoff.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read Server Event / Player Take Off")

                End Try
                ' This call runs after every option read has been attempted, whether or not any of
                ' them failed. Some _IMPORT fields may therefore hold "UNREAD" or a value left
                ' from an earlier scan. It must stay after the reads, so that anything it takes
                ' from the _IMPORT fields comes from this scan.
                Try
                    ' SERVER_OPTIONS_EDITOR_IMPORT runs only on the branch where the file exists.
                    ' The not-found branch never calls it, even after a default file is generated.
                    SERVER_OPTIONS_EDITOR_IMPORT()
                Catch ex As Exception
                    ' This only logs. No _IMPORT field is reset here, so a retry starts from the
                    ' same values.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Load Server Values")

                End Try

            Else
                ' With SELECTED_SAVEGPATH equal to "Not Configured", a missing file produces no
                ' log line and no prompt, and the editor is left as it is.
                If SELECTED_SAVEGPATH = "Not Configured" Then
                Else
                    ' This branch runs only when the file is missing and SELECTED_SAVEGPATH holds
                    ' any other text than "Not Configured". The three log lines below are written
                    ' before the prompt appears.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Server Settings File not Found In Directory")
                    ' The full path that was checked goes to the log at warning level, so the user
                    ' can see which location was searched.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT)
                    ' The missing path is logged before the prompt opens, so the log shows which
                    ' location was checked even if the user closes the application at the dialog.
                    HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Server Settings File not Found, Prompting.")
                    ' MessageBox.Show blocks until the user answers. The method continues only
                    ' after Yes or No is chosen.
                    Dim ResponseNew As DialogResult = MessageBox.Show("Server Settings File Not Found, Generate Default File Now?", "Server Settings", MessageBoxButtons.YesNo)

                    ' Only DialogResult.Yes leads to generation. The comparison is exact, so no
                    ' other result can start the file generation.
                    If ResponseNew = DialogResult.Yes Then
                        ' The answer is logged before generation starts, so the log records it
                        ' even if GENERATE_SERVER_SETTINGS_FILE throws. In that case the outer
                        ' Catch at the end logs the failure.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Prompt to Generate File")

                        ' After generation, this method does not scan the new file. Nothing in the
                        ' shown code calls SERVER_OPTIONS_EDITOR_IMPORT on this branch.
                        GENERATE_SERVER_SETTINGS_FILE()
                    Else
                        ' Any result other than Yes lands in this branch. With YesNo buttons, that
                        ' is No.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Prompt to Not Generate File")
                        ' This warning is written before SERVER_OPTIONS_EDITOR_DISABLE runs, so it
                        ' appears in the log even when the disable call throws and the last Catch
                        ' logs the failure.
                        HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Server Options Editor Disabled")
                        ' Declining turns the editor off. No _IMPORT field is written in this
                        ' branch.
                        SERVER_OPTIONS_EDITOR_DISABLE()
                    End If
                End If
            End If
        Catch ex As Exception
            ' This catches what escapes the per-option blocks: FileExists, the not-found prompt,
            ' GENERATE_SERVER_SETTINGS_FILE and SERVER_OPTIONS_EDITOR_DISABLE. Errors from
            ' SERVER_OPTIONS_EDITOR_IMPORT are already caught above. The message always names
            ' serverSettings.lua, whatever path SERVER_OPTIONS_EDITOR_SERVERSCANFILE_IMPORT holds.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable to Read or Write serverSettings.lua File")
        End Try

    End Sub
End Class
