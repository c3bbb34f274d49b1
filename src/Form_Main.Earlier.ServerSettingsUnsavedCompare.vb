' Checks whether the server settings shown in the form differ from the settings text loaded into
' TextBox_SERVER_OPTIONS_A, and offers to save them if they do. For each setting it first builds a
' *_NEW line by putting the control's current value in place of the *_OLD value inside the *_RAW
' line. It then swaps each *_RAW line for its *_NEW line in a copy of the loaded text. If the
' rebuilt text differs from the original, it logs the change and asks the user whether to save,
' calling PRESET_SERVER_SAVE on Yes. The *_RAW and *_OLD fields must already describe that same
' text for the comparison to mean anything.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32

Partial Public Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    ''' <summary>
    ''' The *_NEW pass must finish before the substitution pass that starts after the local working
    ''' copy is made. The *_NEW fields are class-level, so their values stay set after this method
    ''' returns. Each step sits in its own Try, so a failing setting is skipped and the remaining
    ''' settings are still processed.
    ''' </summary>
    Sub PRESET_SERVER_COMPARE_NEW_OLD()
        '###==================================================================================================###

        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Checking Settings For unsaved changes")

        ' This method only clears the B box; it reads nothing back from it and writes nothing else
        ' to it.
        TextBox_SERVER_OPTIONS_B.Clear()

        ' Baseline snapshot for the final comparison. .NET strings are immutable, so the Replace
        ' calls below return new strings, and this value keeps the text exactly as it was loaded.
        Dim NEW_SERV_OPTS = TextBox_SERVER_OPTIONS_A.Text
        ' String.Replace swaps every occurrence of the old name inside the raw line. For example,
        ' if the raw line holds "Alpha", the old name is "Alpha" and the box holds "Beta", the new
        ' line holds "Beta". If a field is Nothing, the exception is swallowed and
        ' SG_SERV_NAME_NEW keeps whatever value it held before.
        Try : SG_SERV_NAME_NEW = SG_SERV_NAME_RAW.Replace(SG_SERV_NAME_OLD, TextBox_SERVER_NAME.Text) : Catch ex As Exception : End Try

        Try
            ' With no old description captured there is nothing to search for, and String.Replace
            ' throws on an empty search value. So a complete description line is built from the
            ' box instead. In VB, the = "" test is also true when the field is Nothing.
            If SG_SERV_DESC_OLD = "" Then : SG_SERV_DESC_NEW = "    [""description""] = """ + TextBox_SERVER_DESC.Text + ""","
            Else : SG_SERV_DESC_NEW = SG_SERV_DESC_RAW.Replace(SG_SERV_DESC_OLD, TextBox_SERVER_DESC.Text) : End If
        Catch ex As Exception : End Try

        Try
            ' Same fallback as the description: with no stored password value, a full password
            ' line is built from the text box.
            If SG_SERV_PASS_OLD = "" Then : SG_SERV_PASS_NEW = "    [""password""] = """ + TextBox_SERVER_PASS.Text + ""","
            Else : SG_SERV_PASS_NEW = SG_SERV_PASS_RAW.Replace(SG_SERV_PASS_OLD, TextBox_SERVER_PASS.Text) : End If
        Catch ex As Exception : End Try

        ' The port, ping and player boxes are inserted as typed, with no numeric check. An empty
        ' box simply produces a line with an empty value.
        Try : SG_SERV_PORT_NEW = SG_SERV_PORT_RAW.Replace(SG_SERV_PORT_OLD, TextBox_SERVER_PORT.Text) : Catch ex As Exception : End Try
        Try : SG_SERV_PING_NEW = SG_SERV_PING_RAW.Replace(SG_SERV_PING_OLD, TextBox_SERVER_PING.Text) : Catch ex As Exception : End Try
        Try : SG_SERV_PLYR_NEW = SG_SERV_PLYR_RAW.Replace(SG_SERV_PLYR_OLD, TextBox_SERVER_PLAYERS.Text) : Catch ex As Exception : End Try

        Try
            ' Maps the three combo box entries to "0", "1" and "2". If the selected item matches
            ' none of them, for example when nothing is selected, SG_SERV_RSMD_NEW is not
            ' reassigned here and keeps its earlier value.
            If MetroSetComboBox_RESUME_MODE.SelectedItem = "RESUME MANUAL" Then
                SG_SERV_RSMD_NEW = SG_SERV_RSMD_RAW.Replace(SG_SERV_RSMD_OLD, "0")
            ElseIf MetroSetComboBox_RESUME_MODE.SelectedItem = "RESUME ON LOAD" Then
                SG_SERV_RSMD_NEW = SG_SERV_RSMD_RAW.Replace(SG_SERV_RSMD_OLD, "1")
            ElseIf MetroSetComboBox_RESUME_MODE.SelectedItem = "RESUME WITH CLIENTS" Then
                SG_SERV_RSMD_NEW = SG_SERV_RSMD_RAW.Replace(SG_SERV_RSMD_OLD, "2")
            End If
        Catch ex As Exception : End Try

        ' From here to the last switch, every block follows one pattern: Switched True writes
        ' "true" and False writes "false" in place of the stored old value. Because the two
        ' branches cover both states, each of these *_NEW fields is rewritten on every call unless
        ' Replace throws.
        Try
            If MetroSetSwitch_SERV_PUBL.Switched = True Then
                SG_SERV_PUBL_NEW = SG_SERV_PUBL_RAW.Replace(SG_SERV_PUBL_OLD, "true")
            ElseIf MetroSetSwitch_SERV_PUBL.Switched = False Then
                SG_SERV_PUBL_NEW = SG_SERV_PUBL_RAW.Replace(SG_SERV_PUBL_OLD, "false")
            End If
        Catch ex As Exception : End Try

        ' This switch drives the PAUSE fields, and the next one drives the PAUSEUSERS fields.
        Try
            If MetroSetSwitch_SERV_PAUSELOAD.Switched = True Then
                SG_SERV_PAUSE_NEW = SG_SERV_PAUSE_RAW.Replace(SG_SERV_PAUSE_OLD, "true")
            ElseIf MetroSetSwitch_SERV_PAUSELOAD.Switched = False Then
                SG_SERV_PAUSE_NEW = SG_SERV_PAUSE_RAW.Replace(SG_SERV_PAUSE_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_PAUSECLIENT.Switched = True Then
                SG_SERV_PAUSEUSERS_NEW = SG_SERV_PAUSEUSERS_RAW.Replace(SG_SERV_PAUSEUSERS_OLD, "true")
            ElseIf MetroSetSwitch_SERV_PAUSECLIENT.Switched = False Then
                SG_SERV_PAUSEUSERS_NEW = SG_SERV_PAUSEUSERS_RAW.Replace(SG_SERV_PAUSEUSERS_OLD, "false")
            End If
        Catch ex As Exception : End Try

        ' The mission loop and shuffle switches follow the same true/false replacement.
        Try
            If MetroSetSwitch_SERV_MSNLOOP.Switched = True Then
                SG_SERV_MSNLOOP_NEW = SG_SERV_MSNLOOP_RAW.Replace(SG_SERV_MSNLOOP_OLD, "true")
            ElseIf MetroSetSwitch_SERV_MSNLOOP.Switched = False Then
                SG_SERV_MSNLOOP_NEW = SG_SERV_MSNLOOP_RAW.Replace(SG_SERV_MSNLOOP_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_MSNSHFL.Switched = True Then
                SG_SERV_MSNSHFL_NEW = SG_SERV_MSNSHFL_RAW.Replace(SG_SERV_MSNSHFL_OLD, "true")
            ElseIf MetroSetSwitch_SERV_MSNSHFL.Switched = False Then
                SG_SERV_MSNSHFL_NEW = SG_SERV_MSNSHFL_RAW.Replace(SG_SERV_MSNSHFL_OLD, "false")
            End If
        Catch ex As Exception : End Try

        ' The pairing is fixed by this code, not by matching names: MetroSetSwitch_SERV_POOL
        ' writes the PLYPL fields.
        Try
            If MetroSetSwitch_SERV_POOL.Switched = True Then
                SG_SERV_PLYPL_NEW = SG_SERV_PLYPL_RAW.Replace(SG_SERV_PLYPL_OLD, "true")
            ElseIf MetroSetSwitch_SERV_POOL.Switched = False Then
                SG_SERV_PLYPL_NEW = SG_SERV_PLYPL_RAW.Replace(SG_SERV_PLYPL_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_TRIAL.Switched = True Then
                SG_SERV_TRIAL_NEW = SG_SERV_TRIAL_RAW.Replace(SG_SERV_TRIAL_OLD, "true")
            ElseIf MetroSetSwitch_SERV_TRIAL.Switched = False Then
                SG_SERV_TRIAL_NEW = SG_SERV_TRIAL_RAW.Replace(SG_SERV_TRIAL_OLD, "false")
            End If
        Catch ex As Exception : End Try

        ' MetroSetSwitch_SERV_RADIO writes the DYNR fields.
        Try
            If MetroSetSwitch_SERV_RADIO.Switched = True Then
                SG_SERV_DYNR_NEW = SG_SERV_DYNR_RAW.Replace(SG_SERV_DYNR_OLD, "true")
            ElseIf MetroSetSwitch_SERV_RADIO.Switched = False Then
                SG_SERV_DYNR_NEW = SG_SERV_DYNR_RAW.Replace(SG_SERV_DYNR_OLD, "false")
            End If
        Catch ex As Exception : End Try

        ' The three export switches feed SNSR, OBJE and OWNE in that order.
        ' SWITCH_SERV_EXPORT_SHIP pairs with the OWNE fields.
        Try
            If MetroSetSwitch_SERV_EXPORT_SENSORS.Switched = True Then
                SG_SERV_SNSR_NEW = SG_SERV_SNSR_RAW.Replace(SG_SERV_SNSR_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EXPORT_SENSORS.Switched = False Then
                SG_SERV_SNSR_NEW = SG_SERV_SNSR_RAW.Replace(SG_SERV_SNSR_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_EXPORT_OBJ.Switched = True Then
                SG_SERV_OBJE_NEW = SG_SERV_OBJE_RAW.Replace(SG_SERV_OBJE_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EXPORT_OBJ.Switched = False Then
                SG_SERV_OBJE_NEW = SG_SERV_OBJE_RAW.Replace(SG_SERV_OBJE_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_EXPORT_SHIP.Switched = True Then
                SG_SERV_OWNE_NEW = SG_SERV_OWNE_RAW.Replace(SG_SERV_OWNE_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EXPORT_SHIP.Switched = False Then
                SG_SERV_OWNE_NEW = SG_SERV_OWNE_RAW.Replace(SG_SERV_OWNE_OLD, "false")
            End If
        Catch ex As Exception : End Try

        ' The livery, tail, screenshot and voice switches each write their own matching field set.
        Try
            If MetroSetSwitch_SERV_LIVERY.Switched = True Then
                SG_SERV_LVRY_NEW = SG_SERV_LVRY_RAW.Replace(SG_SERV_LVRY_OLD, "true")
            ElseIf MetroSetSwitch_SERV_LIVERY.Switched = False Then
                SG_SERV_LVRY_NEW = SG_SERV_LVRY_RAW.Replace(SG_SERV_LVRY_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_TAIL.Switched = True Then
                SG_SERV_TAIL_NEW = SG_SERV_TAIL_RAW.Replace(SG_SERV_TAIL_OLD, "true")
            ElseIf MetroSetSwitch_SERV_TAIL.Switched = False Then
                SG_SERV_TAIL_NEW = SG_SERV_TAIL_RAW.Replace(SG_SERV_TAIL_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_SCRNSHOT.Switched = True Then
                SG_SERV_SCRS_NEW = SG_SERV_SCRS_RAW.Replace(SG_SERV_SCRS_OLD, "true")
            ElseIf MetroSetSwitch_SERV_SCRNSHOT.Switched = False Then
                SG_SERV_SCRS_NEW = SG_SERV_SCRS_RAW.Replace(SG_SERV_SCRS_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_VOICE.Switched = True Then
                SG_SERV_VOICE_NEW = SG_SERV_VOICE_RAW.Replace(SG_SERV_VOICE_OLD, "true")
            ElseIf MetroSetSwitch_SERV_VOICE.Switched = False Then
                SG_SERV_VOICE_NEW = SG_SERV_VOICE_RAW.Replace(SG_SERV_VOICE_OLD, "false")
            End If
        Catch ex As Exception : End Try

        ' The four PURE switches (CL, MD, TX, SC) pair with the PURECLIENT, PUREMODEL, PURETEX and
        ' PURESCRIPT fields.
        Try
            If MetroSetSwitch_SERV_PURECL.Switched = True Then
                SG_SERV_PURECLIENT_NEW = SG_SERV_PURECLIENT_RAW.Replace(SG_SERV_PURECLIENT_OLD, "true")
            ElseIf MetroSetSwitch_SERV_PURECL.Switched = False Then
                SG_SERV_PURECLIENT_NEW = SG_SERV_PURECLIENT_RAW.Replace(SG_SERV_PURECLIENT_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_PUREMD.Switched = True Then
                SG_SERV_PUREMODEL_NEW = SG_SERV_PUREMODEL_RAW.Replace(SG_SERV_PUREMODEL_OLD, "true")
            ElseIf MetroSetSwitch_SERV_PUREMD.Switched = False Then
                SG_SERV_PUREMODEL_NEW = SG_SERV_PUREMODEL_RAW.Replace(SG_SERV_PUREMODEL_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_PURETX.Switched = True Then
                SG_SERV_PURETEX_NEW = SG_SERV_PURETEX_RAW.Replace(SG_SERV_PURETEX_OLD, "true")
            ElseIf MetroSetSwitch_SERV_PURETX.Switched = False Then
                SG_SERV_PURETEX_NEW = SG_SERV_PURETEX_RAW.Replace(SG_SERV_PURETEX_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_PURESC.Switched = True Then
                SG_SERV_PURESCRIPT_NEW = SG_SERV_PURESCRIPT_RAW.Replace(SG_SERV_PURESCRIPT_OLD, "true")
            ElseIf MetroSetSwitch_SERV_PURESC.Switched = False Then
                SG_SERV_PURESCRIPT_NEW = SG_SERV_PURESCRIPT_RAW.Replace(SG_SERV_PURESCRIPT_OLD, "false")
            End If
        Catch ex As Exception : End Try

        ' The event switches (CON, ROL, EJT, KIL, CRH, TOF) pair in order with EVENTCONN,
        ' EVENTROLE, EVENTEJECT, EVENTKILL, EVENTCRASH and EVENTTAKEOFF.
        Try
            If MetroSetSwitch_SERV_EVENT_CON.Switched = True Then
                SG_SERV_EVENTCONN_NEW = SG_SERV_EVENTCONN_RAW.Replace(SG_SERV_EVENTCONN_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EVENT_CON.Switched = False Then
                SG_SERV_EVENTCONN_NEW = SG_SERV_EVENTCONN_RAW.Replace(SG_SERV_EVENTCONN_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_EVENT_ROL.Switched = True Then
                SG_SERV_EVENTROLE_NEW = SG_SERV_EVENTROLE_RAW.Replace(SG_SERV_EVENTROLE_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EVENT_ROL.Switched = False Then
                SG_SERV_EVENTROLE_NEW = SG_SERV_EVENTROLE_RAW.Replace(SG_SERV_EVENTROLE_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_EVENT_EJT.Switched = True Then
                SG_SERV_EVENTEJECT_NEW = SG_SERV_EVENTEJECT_RAW.Replace(SG_SERV_EVENTEJECT_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EVENT_EJT.Switched = False Then
                SG_SERV_EVENTEJECT_NEW = SG_SERV_EVENTEJECT_RAW.Replace(SG_SERV_EVENTEJECT_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_EVENT_KIL.Switched = True Then
                SG_SERV_EVENTKILL_NEW = SG_SERV_EVENTKILL_RAW.Replace(SG_SERV_EVENTKILL_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EVENT_KIL.Switched = False Then
                SG_SERV_EVENTKILL_NEW = SG_SERV_EVENTKILL_RAW.Replace(SG_SERV_EVENTKILL_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_EVENT_CRH.Switched = True Then
                SG_SERV_EVENTCRASH_NEW = SG_SERV_EVENTCRASH_RAW.Replace(SG_SERV_EVENTCRASH_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EVENT_CRH.Switched = False Then
                SG_SERV_EVENTCRASH_NEW = SG_SERV_EVENTCRASH_RAW.Replace(SG_SERV_EVENTCRASH_OLD, "false")
            End If
        Catch ex As Exception : End Try

        Try
            If MetroSetSwitch_SERV_EVENT_TOF.Switched = True Then
                SG_SERV_EVENTTAKEOFF_NEW = SG_SERV_EVENTTAKEOFF_RAW.Replace(SG_SERV_EVENTTAKEOFF_OLD, "true")
            ElseIf MetroSetSwitch_SERV_EVENT_TOF.Switched = False Then
                SG_SERV_EVENTTAKEOFF_NEW = SG_SERV_EVENTTAKEOFF_RAW.Replace(SG_SERV_EVENTTAKEOFF_OLD, "false")
            End If
        Catch ex As Exception : End Try


        ' Working copy that the substitutions below rewrite step by step. NEW_SERV_OPTS stays
        ' untouched for the comparison.
        Dim SERV_CFG_OPTS = NEW_SERV_OPTS

        ' This log line marks the start of the substitution pass.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Updating Server Settings File")

        ' The Contains guard skips a setting whose raw line no longer appears in the text. That
        ' setting then cannot register as a change, even if its control was edited. Replace
        ' changes every copy of the raw line, and the steps run in order on the evolving string.
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_NAME_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_NAME_RAW, SG_SERV_NAME_NEW) : End If : Catch ex As Exception : End Try
        ' This is the only substitution whose failure is logged (as a warning). A failure in any
        ' other step is silent and leaves that setting as it was.
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_DESC_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_DESC_RAW, SG_SERV_DESC_NEW) : End If : Catch ex As Exception : TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "Unable To Save Server Description") : End Try
        ' Takes SG_SERV_PASS_NEW from either branch above: an edited raw line, or a freshly built
        ' line if no password value was stored.
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PASS_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PASS_RAW, SG_SERV_PASS_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PORT_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PORT_RAW, SG_SERV_PORT_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PING_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PING_RAW, SG_SERV_PING_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PLYR_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PLYR_RAW, SG_SERV_PLYR_NEW) : End If : Catch ex As Exception : End Try
        ' Worked case: if the raw line ends in 1 ("RESUME ON LOAD" when loaded) and the combo now
        ' shows "RESUME MANUAL", the new line ends in 0. The text therefore changes here.
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_RSMD_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_RSMD_RAW, SG_SERV_RSMD_NEW) : End If : Catch ex As Exception : End Try
        ' Worked case: a raw line holding true with the switch now off yields the same line
        ' holding false. The working copy then differs from the baseline.
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PUBL_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PUBL_RAW, SG_SERV_PUBL_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PAUSE_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PAUSE_RAW, SG_SERV_PAUSE_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PAUSEUSERS_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PAUSEUSERS_RAW, SG_SERV_PAUSEUSERS_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_MSNLOOP_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_MSNLOOP_RAW, SG_SERV_MSNLOOP_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_MSNSHFL_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_MSNSHFL_RAW, SG_SERV_MSNSHFL_NEW) : End If : Catch ex As Exception : End Try
        ' Like the other switch settings, this only alters the text when the switch state differs
        ' from the value captured in the raw line. Otherwise the new line equals the raw line.
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PLYPL_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PLYPL_RAW, SG_SERV_PLYPL_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_TRIAL_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_TRIAL_RAW, SG_SERV_TRIAL_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_DYNR_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_DYNR_RAW, SG_SERV_DYNR_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_SNSR_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_SNSR_RAW, SG_SERV_SNSR_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_OBJE_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_OBJE_RAW, SG_SERV_OBJE_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_OWNE_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_OWNE_RAW, SG_SERV_OWNE_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_LVRY_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_LVRY_RAW, SG_SERV_LVRY_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_TAIL_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_TAIL_RAW, SG_SERV_TAIL_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_SCRS_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_SCRS_RAW, SG_SERV_SCRS_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_VOICE_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_VOICE_RAW, SG_SERV_VOICE_NEW) : End If : Catch ex As Exception : End Try
        ' The four PURE settings are substituted in the same order their new values were built
        ' above.
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PURECLIENT_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PURECLIENT_RAW, SG_SERV_PURECLIENT_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PUREMODEL_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PUREMODEL_RAW, SG_SERV_PUREMODEL_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PURETEX_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PURETEX_RAW, SG_SERV_PURETEX_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_PURESCRIPT_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_PURESCRIPT_RAW, SG_SERV_PURESCRIPT_NEW) : End If : Catch ex As Exception : End Try
        ' The event settings come last. Any of them that changed its switch will make the final
        ' comparison report unsaved changes.
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_EVENTCONN_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_EVENTCONN_RAW, SG_SERV_EVENTCONN_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_EVENTROLE_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_EVENTROLE_RAW, SG_SERV_EVENTROLE_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_EVENTEJECT_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_EVENTEJECT_RAW, SG_SERV_EVENTEJECT_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_EVENTKILL_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_EVENTKILL_RAW, SG_SERV_EVENTKILL_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_EVENTCRASH_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_EVENTCRASH_RAW, SG_SERV_EVENTCRASH_NEW) : End If : Catch ex As Exception : End Try
        Try : If SERV_CFG_OPTS.Contains(SG_SERV_EVENTTAKEOFF_RAW) Then : SERV_CFG_OPTS = SERV_CFG_OPTS.Replace(SG_SERV_EVENTTAKEOFF_RAW, SG_SERV_EVENTTAKEOFF_NEW) : End If : Catch ex As Exception : End Try


        ' String equality compares content. If every new line matches its raw line, for example
        ' description "My server" still showing "My server", the rebuilt text equals the baseline
        ' and nothing is reported.
        If SERV_CFG_OPTS = NEW_SERV_OPTS Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Server Settings has no changes")
        Else
            ' Reached when at least one found raw line was replaced by a different new line.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Server Settings has Unsaved changes")
            ' The prompt offers only Yes or No. On No, this method itself discards nothing; it
            ' only logs the choice.
            If MessageBox.Show("Server Settings has unsaved changes that will be cleared if not saved now, Save Preset Now?", "Server Settings Changes", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Prompt to Save Changes")
                ' The locally rebuilt SERV_CFG_OPTS is not passed to PRESET_SERVER_SAVE. It served
                ' only to detect whether anything differs.
                PRESET_SERVER_SAVE()
            Else
                ' Declining leaves the form controls and the loaded text exactly as they were.
                TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_USR & "User Prompt to Discard Changes")
            End If
        End If

        '###==================================================================================================###
    End Sub

End Class
